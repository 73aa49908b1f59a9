using System.Text;

namespace ContamBase.nsFileUtilities
{
    /// <summary>
    /// Writes the lines of the building check's log to the logger of clsProject.MessagePasser.
    /// </summary>
    public static class LogWriter
    {
        private static readonly StringBuilder line = new StringBuilder();

        public static void Write(string Text)
        {
            line.Append(Text);
        }

        public static void WriteLine(string Text)
        {
            line.Append(Text);
            if (clsProject.MessagePasser.Logger != null) clsProject.MessagePasser.Logger.LogMessage(line.ToString());
            line.Clear();
        }
    }
}
