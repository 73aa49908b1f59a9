/*
 * Contract for reporting errors with a severity and for logging plain messages.
 */
namespace ContamBase
{
    public interface ILogger
    {
        void LogError(int Severity, string Message);
        void LogMessage(string Message);
    }
}
