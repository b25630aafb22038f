// Stand-in for the ExceptionHandling library (unhandled/handled exception managers): logs, shows and
// ends as its settings say; the e-mail, event log and screenshot settings are only kept.
using System;
using System.IO;
using System.Windows.Forms;

namespace ExceptionHandling
{
    public static class UnhandledExceptionManager
    {
        static bool hooked;

        public static bool LogToFile { get; set; } = true;
        public static bool DisplayDialog { get; set; } = true;
        public static bool KillAppOnException { get; set; } = true;
        public static string ContactInfo { get; set; } = "";
        public static bool SendEmail { get; set; }
        public static string MailAddress { get; set; } = "";
        public static bool LogToEventLog { get; set; }
        public static bool TakeScreenshot { get; set; }
        public static bool EmailScreenshot { get; set; }
        public static bool IgnoreDebugErrors { get; set; }

        // A console program has no forms' message loop, so only the domain's exceptions are hooked.
        public static void AddHandler(bool consoleApp)
        {
            if (hooked) return;
            hooked = true;
            AppDomain.CurrentDomain.UnhandledException += (s, e) => Handle(e.ExceptionObject as Exception);
            if (!consoleApp) Application.ThreadException += (s, e) => Handle(e.Exception);
        }

        static void Handle(Exception ex)
        {
            string text = ex?.ToString() ?? "Unknown error";
            if (LogToFile)
            {
                try
                {
                    File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UnhandledExceptionLog.txt"),
                        DateTime.Now + " " + Application.ProductName + " " + Application.ProductVersion + Environment.NewLine + text + Environment.NewLine + Environment.NewLine);
                }
                catch (Exception) { }
            }
            if (DisplayDialog)
                MessageBox.Show("An unexpected error occurred" + (KillAppOnException ? " and the program will close." : ".") + Environment.NewLine + Environment.NewLine
                    + ex?.Message + Environment.NewLine + Environment.NewLine + ContactInfo, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error);
            if (KillAppOnException) Environment.Exit(1);
        }
    }

    public static class HandledExceptionManager
    {
        public static bool EmailError { get; set; }

        public static void ShowDialog(string what, string why, string action, Exception ex)
        {
            string nl = Environment.NewLine + Environment.NewLine;
            MessageBox.Show(what + nl + why + nl + action + nl + ex?.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning);
        }
    }
}
