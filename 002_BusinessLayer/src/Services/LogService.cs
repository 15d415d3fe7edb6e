/*
 * Appends each message as a line to a per-day text file in a Logs folder under the base path,
 * creating the folder and the file on first use. The file name uses the current culture's short
 * date with slashes turned into underscores. Other separators, such as dots, stay as they are.
 */
using System;
using System.IO;

namespace BusinessLayer.Services
{
    public class LogService : ILogService
    {
        private readonly string _basePath;
        public LogService(string basePath)
        {
            _basePath = basePath;
        }

        public void Log(string message)
        {
            var logPath = _basePath + "\\Logs";
            if (!Directory.Exists(logPath))
            {
                Directory.CreateDirectory(logPath);
            }
            var path = logPath + "\\ServiceLog_" + DateTime.Now.Date.ToShortDateString().Replace('/', '_') + ".txt";
            if (!File.Exists(path))
            {
                using (StreamWriter sw = File.CreateText(path))
                {
                    sw.WriteLine(message);
                }
            }
            else
            {
                using (StreamWriter sw = File.AppendText(path))
                {
                    sw.WriteLine(message);
                }
            }
        }
    }

}
