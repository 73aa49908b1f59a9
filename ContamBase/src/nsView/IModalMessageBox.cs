/*
 * Shows a message, with or without a title, through an interface.
 */
namespace ContamBase.nsView
{
    public interface IModalMessageBox
    {
        void Show(string Message, string Title);
        void Show(string Message);
        
    }
}
