/*
 * Show returns nothing, so the outcome is read from DialogResult once DialogClosed is raised.
 */
using System;
namespace ContamBase.nsView
{
    public interface IFileDialog
    {
        void Show();

        event EventHandler DialogClosed;

        bool? DialogResult { get;}
        
        string Filter { get; set; }
        string FileName { get; set; }
        string Title { get; set; }
    }
}
