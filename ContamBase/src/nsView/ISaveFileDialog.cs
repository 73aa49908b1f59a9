/*
 * A save dialog that hands back a Stream for the chosen file.
 */
using System.IO;

namespace ContamBase.nsView
{
    public interface ISaveFileDialog
    {
        bool? ShowDialog();
        string Filter{get; set;}

        Stream OpenFile();
    }
}
