/*
 * View model for editing a super source. It keeps the source's sub-source list, a pool of
 * available sources, and the current selection in each. Picking an available element fills three
 * display strings from it. AddSubElement adds the available selection to the sub-source list, and
 * RemoveSubElement takes the sub-source selection out. NewElement and EditElement hand their work
 * to the static NewSource and EditSource delegates, which must be assigned before use.
 * ValidateProperty reports an error while fewer than two sub-sources are listed.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Collections.ObjectModel;
using ContamBase.nsElements;
using ContamBase.nsElements.nsSourceSinkElements;

namespace ContamBase.nsViewModel
{
    public class SuperSourceViewModel : BaseElementViewModel
    {

        // properties
        #region Properties
        private Super_Source SupSource;

        private ObservableCollection<ITyped_Source> subElementList;
        public ObservableCollection<ITyped_Source> SubElementList
        {
            get { return subElementList; }
            set
            {
                subElementList = value;
                OnPropertyChanged("SubElementList");
            }
        }

        private ITyped_Source selectedSubElement;
        public ITyped_Source SelectedSubElement
        {
            get { return selectedSubElement; }
            set
            {
                selectedSubElement = value;
                OnPropertyChanged("SelectedSubElement");
            }
        }

        private ObservableCollection<ITyped_Source> availableElementsList;
        public ObservableCollection<ITyped_Source> AvailableElementsList
        {
            get { return availableElementsList; }
            set
            {
                availableElementsList = value;
            }
        }

        private ITyped_Source selectedAvailableElement;
        public ITyped_Source SelectedAvailableElement
        {
            get { return selectedAvailableElement; }
            set
            {
                selectedAvailableElement = value;
                OnPropertyChanged("SelectedAvailableElement");
                // Only a non-null pick refreshes the display, so clearing the selection leaves the
                // last element's details showing.
                if (selectedAvailableElement != null)
                    this.UpdateInfoDisplay();
            }
        }

        private string currentContam;
        private string currentModel;
        private string currentDescription;

        private void UpdateInfoDisplay()
        {

            // The cast throws InvalidCastException if the picked element is not a Simple_Source.
            // Its species name, model name and description feed the three display properties.
            Simple_Source ss = (Simple_Source)SelectedAvailableElement;

            this.CurrentContam = ss.Species.Name;
            this.CurrentModel = ss.model_name;
            this.CurrentDescription = ss.Description;

        }

        public string CurrentContam
        {
            get { return currentContam; }
            set
            {
                currentContam = value;
                OnPropertyChanged("CurrentContam");
            }
        }

        public string CurrentModel
        {
            get { return currentModel; }
            set
            {
                currentModel = value;
                OnPropertyChanged("CurrentModel");
            }
        }

        public string CurrentDescription
        {
            get { return currentDescription; }
            set
            {
                currentDescription = value;
                OnPropertyChanged("CurrentDescription");
            }
        }
        #endregion

        // constructor
        public SuperSourceViewModel(Super_Source Source, ObservableCollection<IBaseElement> SourceList, ObservableCollection<ITyped_Source> AvailableSubElements) : base(Source, SourceList)
        {
            this.SupSource = Source;
            this.AvailableElementsList = AvailableSubElements;
            // The list shown is the collection that SubSourceList returns, so adds and removes
            // made here act on that collection.
            this.SubElementList = SupSource.SubSourceList;

        }

        // Methods
        #region Methods
        public void AddSubElement()
        {
            // Skips a null selection and an element already in the list.
            if (SelectedAvailableElement != null && !SubElementList.Contains(SelectedAvailableElement))
            {
                // The property change for SubElementList is raised so that listeners bound to the
                // property name, not only to the collection, see the new count.
                SubElementList.Add(SelectedAvailableElement);
                OnPropertyChanged("SubElementList");
            }
        }

        public void RemoveSubElement()
        {
            // Removing a null or absent selection leaves the list as it was.
            SubElementList.Remove(SelectedSubElement);
            OnPropertyChanged("SubElementList");

            // When items remain, the first becomes selected. When the list is now empty, the
            // selection still refers to the removed element.
            if (SubElementList.Count > 0)
                SelectedSubElement = SubElementList[0];
        }

        /// <summary>
        /// Set by the program: edits a source in its own dialog, and makes a new source through
        /// the source-type picker, returning null when none was made.
        /// </summary>
        public static Action<ITyped_Source> EditSource;
        public static Func<ITyped_Source> NewSource;

        /// <summary>
        /// Does nothing without a selection. With one, EditSource must already be assigned, or the
        /// call throws NullReferenceException.
        /// </summary>
        public void EditElement()
        {
            if (SelectedSubElement != null)
                EditSource(SelectedSubElement);
        }

        public void NewElement()
        {
            // As in the program's lists, a super source can't be picked as a sub-source.
            ITyped_Source source = NewSource();
            // NewSource returns null when nothing was made. A new source goes into the available
            // pool, not straight into the sub-source list, so it still has to be added.
            if (source != null && source.Source_Type != enumSourceType.Super)
                AvailableElementsList.Add(source);
        }

        protected override string ValidateProperty(string PropertyName)
        {
            // The base checks run first and their message takes priority. Only then is the
            // sub-source count checked: one sub-source gives the error, and two give null.
            string result = base.ValidateProperty(PropertyName);
            if (result != null)
                return result;

            switch (PropertyName)
            {
                case "SubElementList":
                    if (SubElementList.Count < 2)
                        return "A super source element requires at least 2 sub elements.";
                    break;
            }

            return null;
        }
        #endregion

    }
}
