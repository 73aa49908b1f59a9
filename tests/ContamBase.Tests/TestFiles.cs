using System;
using System.Collections.Generic;
using System.IO;
using System.Text;
using ContamBase;
using Xunit;

// The message passer is static, so the tests that read its messages must not run side by side.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

/// <summary>
/// Helpers for tests: readers over text, temporary files and a logger that keeps what it gets.
/// </summary>
static class TestFiles
{
    public static clsBribemexReader Reader(string text, bool endOfFileStar = false) =>
        new clsBribemexReader(new StreamReader(new MemoryStream(Encoding.ASCII.GetBytes(text))), endOfFileStar);

    public static string Temp(string extension, string text = null)
    {
        string path = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") + extension);
        if (text != null) File.WriteAllText(path, text);
        return path;
    }

    /// <summary>Runs write on a StreamWriter and returns what it wrote.</summary>
    public static string Written(Action<StreamWriter> write)
    {
        var stream = new MemoryStream();
        using (var writer = new StreamWriter(stream)) write(writer);
        return Encoding.UTF8.GetString(stream.ToArray());
    }

    public static List<string> Errors()
    {
        var logger = new ListLogger();
        clsProject.MessagePasser.Logger = logger;
        return logger.Errors;
    }

    class ListLogger : ILogger
    {
        public List<string> Errors = new List<string>();
        public void LogError(int Severity, string Message) { Errors.Add(Severity + " " + Message); }
        public void LogMessage(string Message) { }
    }
}
