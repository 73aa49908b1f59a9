/*
 * Thin wrappers over System.IO that the library reader and writer call to open text streams and to
 * copy files.
 */
using System.IO;

namespace ContamBase
{
    /// <summary>
    /// Opens the streams the readers and writers use.
    /// </summary>
    public static class FileIO
    {
        public static StreamReader GetInputStream(string FileName)
        {
            return new StreamReader(FileName);
        }

        public static StreamWriter GetOutputStream(string FileName, bool Append)
        {
            // Append false truncates an existing file, and true writes after its end.
            return new StreamWriter(FileName, Append);
        }

        public static void FileCopy(string Source, string Destination)
        {
            // An existing destination file is overwritten.
            File.Copy(Source, Destination, true);
        }
    }
}
