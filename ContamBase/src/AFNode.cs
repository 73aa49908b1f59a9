/*
 * Holds an airflow node's type and number, fixed at construction, plus two public flags, Checked
 * and GroupAverage, that callers set freely.
 */
using System;

namespace ContamBase
{
    public class AFNode
    {
        private nodeType myType;
        private int myNumber;

        public bool Checked;
        public bool GroupAverage;

        public nodeType Type { get { return myType; } }
        public int Number { get { return myNumber; } }

        public AFNode(nodeType type, int number)
        {
            myType = type;
            myNumber = number;
        }
    }
}
