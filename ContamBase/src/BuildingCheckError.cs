/*
 * Holds one building check error's grid position, level and message text.
 */
namespace ContamBase {
    internal class BuildingCheckError {
        internal int row;
        internal int col;
        internal ILevel lev;
        internal string msg;
        /// <summary>
        /// Fields keep their defaults until the caller assigns them.
        /// </summary>
        public BuildingCheckError() {
            return;
        }
    }
}
