namespace ContamBase
{
    internal partial class clsProjectUpgrader
    {
        /// <summary>
        /// Copies one section line by line, unchanged and with its comment lines, up to and
        /// including the line that starts with -999. A section that has no such line is copied to
        /// the end of the file.
        /// </summary>
        internal static void same_data(clsBribemexReader read, System.IO.StreamWriter write)
        {
            string line;

            // The read before this one may have stopped inside the -999 line of the previous
            // section; the rest of that line belongs to it.
            read.ReadString(clsBribemexReader.ReadTypes.restofthisline);
            while ((line = read.ReadLine()) != null)
            {
                write.WriteLine(line);
                // The same test as clsBribemexReader.SkipSection, so copying and skipping end a
                // section at the same line.
                if ((line.Length > 3) && (line.Substring(0, 4) == "-999"))
                {
                    break;
                }
            }
            // The lines were read past the tokenizer, so it is told that it now sits at a line
            // start; the next firstwordnextline read then does not throw away a line.
            read.ReadString(clsBribemexReader.ReadTypes.reset);
        }

        /// <summary>
        /// Skips one section, up to and including the line that starts with -999.
        /// </summary>
        internal static void skip_data(clsBribemexReader read)
        {
            // As in same_data: finish the line the last read stopped in, and leave the reader at
            // a line start.
            read.ReadString(clsBribemexReader.ReadTypes.restofthisline);
            read.SkipSection(1);
            read.ReadString(clsBribemexReader.ReadTypes.reset);
        }
    }
}
