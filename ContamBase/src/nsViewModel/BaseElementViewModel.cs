using System.Collections.ObjectModel;
using ContamBase.nsElements;

namespace ContamBase.nsViewModel
{
    /// <summary>
    /// The base of the view models that edit an element. The element's name must be given, must
    /// hold no space and must differ from the names of the other elements of its list.
    /// </summary>
    public abstract class BaseElementViewModel : ValidatedViewModel
    {
        private readonly IBaseElement element;
        private readonly ObservableCollection<IBaseElement> elementList;

        protected BaseElementViewModel(IBaseElement Element, ObservableCollection<IBaseElement> ElementList)
        {
            element = Element;
            elementList = ElementList;
        }

        public string Name
        {
            get { return element.Name; }
            set
            {
                element.Name = value;
                OnPropertyChanged("Name");
            }
        }

        protected override string ValidateProperty(string PropertyName)
        {
            if (PropertyName != "Name") return null;
            if (string.IsNullOrEmpty(Name)) return "A name must be given.";
            if (Name.Contains(" ")) return "A name must not contain a space.";
            foreach (IBaseElement other in elementList)
            {
                if (other != element && other.Name == Name) return "The name " + Name + " is already used.";
            }
            return null;
        }

        /// <summary>
        /// Checks the name; true when it and every property checked so far are valid.
        /// </summary>
        public bool IsValid()
        {
            Validate("Name");
            return Error == null;
        }

        public string GetErrorMessage()
        {
            return Error;
        }
    }
}
