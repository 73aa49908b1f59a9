using System.Windows.Input;

namespace ContamBase.nsHelper
{
    /// <summary>
    /// A command binding whose CanExecute is set as a value in XAML rather than handled.
    /// </summary>
    public class CommandBindingEx : CommandBinding
    {
        public CommandBindingEx()
        {
            base.CanExecute += (sender, e) => e.CanExecute = CanExecute;
        }

        public new bool CanExecute { get; set; }
    }
}
