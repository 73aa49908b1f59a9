using System;

namespace ContamBase.nsElements
{
    /// <summary>
    /// The key of an element in a SortedElementList. Keys are found through List.IndexOf, so two
    /// keys with the same name are equal.
    /// </summary>
    public class ElementName : IEquatable<ElementName>
    {
        private readonly string name;

        public ElementName(string Name)
        {
            this.name = Name;
        }

        public bool Equals(ElementName other)
        {
            return other != null && name == other.name;
        }

        public override bool Equals(object obj)
        {
            return Equals(obj as ElementName);
        }

        public override int GetHashCode()
        {
            return name == null ? 0 : name.GetHashCode();
        }
    }
}
