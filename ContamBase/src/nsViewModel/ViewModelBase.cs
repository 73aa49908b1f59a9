using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;

namespace ContamBase.nsViewModel
{
    /// <summary>
    /// The base of the view models: it tells the bound views which property changed.
    /// </summary>
    public abstract class ViewModelBase : INotifyPropertyChanged
    {
        public event PropertyChangedEventHandler PropertyChanged;

        protected void OnPropertyChanged(string PropertyName)
        {
            PropertyChangedEventHandler handler = PropertyChanged;
            if (handler != null) handler(this, new PropertyChangedEventArgs(PropertyName));
        }
    }

    /// <summary>
    /// A view model whose properties are checked as the views set them (IDataErrorInfo). It
    /// keeps the last result of each property checked.
    /// </summary>
    public abstract class ValidatedViewModel : ViewModelBase, IDataErrorInfo
    {
        private readonly Dictionary<string, string> errors = new Dictionary<string, string>();

        /// <summary>
        /// Checks a property's value; returns the error, or null when it is valid.
        /// </summary>
        protected virtual string ValidateProperty(string PropertyName)
        {
            return null;
        }

        /// <summary>
        /// Checks a property and keeps the result.
        /// </summary>
        protected string Validate(string PropertyName)
        {
            return errors[PropertyName] = ValidateProperty(PropertyName);
        }

        string IDataErrorInfo.this[string PropertyName]
        {
            get { return Validate(PropertyName); }
        }

        /// <summary>
        /// The first error of the properties checked, or null.
        /// </summary>
        public string Error
        {
            get { return errors.Values.FirstOrDefault(e => e != null); }
        }
    }
}
