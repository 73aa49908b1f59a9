using System;
using System.Collections.ObjectModel;

namespace ContamBase.nsElements.nsSourceSinkElements
{
#if COVERT
    [Serializable()]
#endif
    public class Super_Source : Typed_Source, ITyped_Source, IBaseElement, IComparable<IBaseElement>
    {
        public ObservableCollection<ITyped_Source> SubSourceList; // http://msdn.microsoft.com/en-us/library/ms668604%28VS.90%29.aspx

        public int[] SubSourceNumbers;

        /// <summary>
        /// Create an uninitialized instance
        /// </summary>
        public Super_Source()
            : base(enumSourceType.Super)
        { 
            SubSourceList = new ObservableCollection<ITyped_Source>(); 
        }

        #region Method Implementations, IBaseElement
        IBaseElement IBaseElement.Copy()
        {
            return Copy();
        }
        #endregion

        #region Method Implementations, IComparable
        int IComparable<IBaseElement>.CompareTo(IBaseElement other)
        {
            return CompareTo(other);
        }
        #endregion

        public Super_Source Copy()
        {
            Super_Source ss = new Super_Source();

            ss.Description = this.Description;

            for (int i = 0; i < this.SubSourceList.Count; i++)
            {
                ss.SubSourceList.Add(this.SubSourceList[i]);
            }

            ss.Name = this.Name;

            return ss;
        }


        /// <summary>
        /// Copy the contents of this element into a destination element
        /// </summary>
        public ITyped_Source CopyTo(ITyped_Source SuperSource)
        {
            Super_Source ss = (Super_Source)SuperSource;

            ss.Description = this.Description;
            ss.SubSourceList.Clear();
            for (int i = 0; i < this.SubSourceList.Count; i++)
            {
                ss.SubSourceList.Add(this.SubSourceList[i]);
            }

            ss.Name = this.Name;

            return ss;
        }
    }
}
