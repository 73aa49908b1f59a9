/*
 * Describes a view given a DataContext and Owner and opened through ShowDialog.
 */
using System;

namespace ContamBase.nsView
{
    public interface IViewVB
    {
        object DataContext { get; set; }
        Nullable<bool> ShowDialog();
        object Owner { get; set; }
    }
}
