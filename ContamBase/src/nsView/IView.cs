/*
 * Describes a window by its data context, tag, title, nullable dialog result, Show method and
 * Closed event.
 */
using System;

namespace ContamBase.nsView
{
    public interface IView
    {
        object DataContext { get; set; }
        object Tag { get; set; }
        Nullable<bool> DialogResult { get; set; }
        void Show();
        event EventHandler Closed;
        object Title { get; set; }

    }
}
