/*
 * An open-file dialog whose chosen files come back as FileInfo objects, either a single file or
 * several.
 */
using System.Collections.Generic;
using System.IO;

namespace ContamBase.nsView
{
    public interface IOpenFileDialog
    {
        bool? ShowDialog();
        string Filter{get; set;}
        bool Multiselect{get;set;}

        FileInfo File{get;}
        IEnumerable<FileInfo> Files{get;}
    }
}
