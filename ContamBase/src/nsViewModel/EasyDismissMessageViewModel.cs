namespace ContamBase.nsViewModel
{
    /// <summary>
    /// View model that works with a command to display a notification window
    /// that disappears after a certain amount of time
    /// </summary>
    public class EasyDismissMessageViewModel : ViewModelBase
    {
        /// <summary>
        /// Backing field for the notification
        /// </summary>
        private string popupMessage;

        /// <summary>
        /// The constructor, an easy way to display notifications
        /// </summary>
        /// <param name="Message">The message you wish to display in the class</param>
        public EasyDismissMessageViewModel(string Message)
        {
            // Setting through the property raises the change notice so a bound view shows the
            // message.
            PopupMessage = Message;
        }

        /// <summary>
        /// Wrapper for a string to be used in popup notifications.  Fires the property
        /// changed notification
        /// </summary>
        public string PopupMessage
        {
            // simple
            get
            {
                return popupMessage;
            }

            // Do the property changed notify
            set
            {
                popupMessage = value;
                OnPropertyChanged("PopupMessage");
            }
        }
    }
}
