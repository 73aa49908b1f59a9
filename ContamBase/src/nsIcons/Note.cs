/*
 * Holds one text note, empty by default, that can be XML-serialized and copied into a new,
 * separate Note.
 */
using System;
using System.Xml.Serialization;

namespace ContamBase.nsIcons
{
    [Serializable()]
    [XmlRoot(ElementName="Note",Namespace="ContamBase.nsIcons")]
    public class Note
    {
        public string note;

        public Note()
        {
            note = "";
        }

        public Note Copy()
        {
            Note n = new Note();
            n.note = note;
            return n;
        }
    }
}
