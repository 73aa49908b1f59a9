using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Collections.Specialized;
using System.Globalization;
using System.Linq;

namespace ContamBase.nsUnits
{
    /// <summary>
    /// This class is used by fan elements to store and pass between the 
    /// view and the model the Fan M values.  This class takes a comma delmited
    /// list of floats and convert them into an observable collection
    /// of floats.  The observable collection is subscribed to at this level
    /// and updates the comma list as changes occur in the underlying collection.
    /// </summary>
    public class CommaListWithUnits : nsViewModel.ValidatedViewModel
    {
        private string commaList = "";
        private ObservableCollection<float> theList;
        // a Delegate that is used to convert units on the list of floats
        public UnitConverterBase.UnitConverterFunction UnitConvertFunction;
        private short units;

        public CommaListWithUnits()
        {
            theList = new ObservableCollection<float>();
            theList.CollectionChanged += this.theList_CollectionChanged;
            units = 0;
        }

        /// <summary>
        /// Called by the collection when it is changed.  
        /// This item, which wraps the collection, still retains knowledge of
        /// units, and creates a list of comma separate values from the collection
        /// in the base units, and converts those values to the current (non-base) units.
        /// 
        /// Knowing about the collection, this class is responsible for initializing
        /// the fan model and updating the commalist when the collection changes.
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void theList_CollectionChanged(object sender, System.Collections.Specialized.NotifyCollectionChangedEventArgs e)
        {
            // Only Replace events rebuild the text; Add and Clear from validation do not, which
            // keeps parsing from rewriting the list the user is typing.
            if (e.Action == NotifyCollectionChangedAction.Replace)
            {
                string cList = BuildList();
                // The text is reassigned only when it differs, so an unchanged list raises no
                // change notice.
                if (cList != commaList)
                    CommaList = cList;
                return;
            }
        }
        
        private string BuildList()
        {
            string cList = "";

            if (theList.Count > 0)
            {
                foreach (float item in theList)
                {
                    float it = (float)item;
                    float rtn = it;

                    if (UnitConvertFunction != null)
                    {
                        // theList always holds base units; conversion to display units happens
                        // only when building the text.
                        rtn = (float)UnitConvertFunction(rtn, Units,
                            UnitDirection.base_to_non_base);
                    }

                    cList += NumberFormater.Format(rtn) + ", ";
                }

                // Drops the trailing ", " left by the loop; an empty list yields an empty string.
                cList = cList.Remove(cList.Length - 2);
            }

            return cList;
        }

        public string CommaList
        {
            get
            {
                return commaList;
            }
            set
            {
                commaList = value;
                OnPropertyChanged("CommaList");
            }
        }

        public short Units
        {
            get { return units; }
            set
            {
               // Changing units re-renders the same base values in the new units rather than
               // reinterpreting the numbers.
               units = value;
               CommaList = BuildList();
            }
        }

        protected override string ValidateProperty(string PropertyName)
        {
            switch (PropertyName)
            {
                // Validate our comma list
                case "CommaList":
                    try
                    {
                        // Convert to data points
                        string[] mlist = commaList.Split(',');
                        // The list is cleared before parsing, so a bad entry part way leaves only
                        // the entries before it, in base units.
                        theList.Clear();

                        foreach (string s in mlist)
                        {
                            // Empty pieces, as from a trailing comma, are skipped; whitespace-only
                            // pieces still go to the parser.
                            if (s == null || s.Length == 0)
                            {
                                continue;
                            }

                            float f = Convert.ToSingle(s, CultureInfo.InvariantCulture);
                            float cnvrt = f;
                            
                            if (UnitConvertFunction != null)
                            {
                                cnvrt = (float)UnitConvertFunction(f, Units,
                                    UnitDirection.non_base_to_base);
                            }

                            // Add the result to the base collection
                            theList.Add(cnvrt);
                        }
                    }
                    catch
                    {
                        return "The comma list is not valid.";
                    }
                    break;
            } // switch

            // retrun null for valid data
            return null;
        }

        public int Count
        {
            get { return theList.Count; }
        }

        /// <summary>
        /// The value is taken as already in base units.
        /// </summary>
        public void Add(float Value)
        {
           theList.Add(Value);
           CommaList = BuildList();
        }

        public ObservableCollection<float> GetList()
        {
            return theList;
        }
    }
}
