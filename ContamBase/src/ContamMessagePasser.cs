using System;

namespace ContamBase
{
    /// <summary>
    /// Passes the library's messages on to the program's logger. A severity of 1 is a warning,
    /// 2 an error and 3 a fatal error.
    /// </summary>
    public class ContamMessagePasser
    {
        public enum Commands { warning = 1, error = 2 }

        /// <summary>
        /// Set by the program; without one, messages are dropped.
        /// </summary>
        public ILogger Logger;

        public void RaiseError(int Severity, string Message)
        {
            if (Logger != null) Logger.LogError(Severity, Message);
        }

        /// <summary>
        /// Raises the error and writes it to the log as well; the type's value is the severity.
        /// </summary>
        public void RaiseAndLogError(Enum Type, string Message)
        {
            RaiseError(Convert.ToInt32(Type), Message);
            if (Logger != null) Logger.LogMessage(Message);
        }
    }

    public class cError
    {
        public enum eErrorType { WARNING = 1 }
    }

    public enum DiagMsgTypes { Error = 2 }
}
