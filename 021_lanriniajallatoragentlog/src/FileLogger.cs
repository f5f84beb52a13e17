/*
 * Appends tab-separated log lines, holding the time, the level number and the message text, to a
 * per-day file in a configured folder. Exceptions and objects become text and take the same path.
 * If a write fails, the error and the message go to a .err file beside the executing assembly; if
 * that also fails, the process exits.
 */
using System;
using System.Text;
using System.IO;
using System.Reflection;

namespace lanrinia.jallator.agent.log
{
    public class FileLogger : ILogger
    {
        private readonly string sFolderPath;

        private readonly string sLogId;

        private readonly Int32 iMinLogLevel;

        public FileLogger(string folderPath, string logId, Int32 minLogLevel)
        {
            this.sFolderPath = folderPath;
            this.sLogId = logId;
            this.iMinLogLevel = minLogLevel;
        }

        public void WriteLog(LogLevel level, string msg)
        {
            // The date stamp in the name starts a new file each day.
            string sFilePath = Path.Combine(this.sFolderPath, string.Format(@"{0}_{1}.log", this.sLogId, DateTime.Now.ToString("yyyyMMdd")));
            try
            {
                this.WriteLog(sFilePath, level, msg);
            }
            catch (Exception exception)
            {
                // Logging the failure first, then the message, keeps the unwritten text in the
                // .err file.
                this.WriteCurrentLog(exception);
                this.WriteCurrentLog(msg);
                return;
            }
        }

        public void WriteLog(LogLevel level, Exception ex)
        {
            // Only the first inner exception is logged, as a second entry with its own timestamp.
            this.WriteLog(level, ex.Message + Environment.NewLine + ex.StackTrace);
            if (ex.InnerException != null)
            {
                this.WriteLog(level, ex.InnerException.Message + Environment.NewLine + ex.InnerException.StackTrace);
            }
        }

        public void WriteLog(LogLevel level, object obj)
        {
            this.WriteLog(level, obj.ToString());
        }

        public void WriteCurrentLog(string msg)
        {
            string sFilePath = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), string.Format(@"{0}_{1}.err", this.sLogId, DateTime.Now.ToString("yyyyMMdd")));
            // A failure here has no fallback left, so the process ends with exit code -1.
            try { this.WriteLog(sFilePath, LogLevel.FATAL, msg); }
            catch { System.Environment.Exit(-1); }

        }

        public void WriteCurrentLog(Exception ex)
        {
            this.WriteCurrentLog(ex.Message + Environment.NewLine + ex.StackTrace);
        }

        public void WriteCurrentLog(object obj)
        {
            this.WriteCurrentLog(obj.ToString());
        }

        private void WriteLog(string path, LogLevel level, string msg)
        {
            // A null or empty message writes nothing and creates no folder.
            if (string.IsNullOrEmpty(path) || string.IsNullOrEmpty(msg)) return;
            var strDirPath = Path.GetDirectoryName(path);
            if (!Directory.Exists(strDirPath))
            {
                Directory.CreateDirectory(strDirPath);
            }
            string sFormat = "{0}\t{1}\t{2}";
            // All lines of one message share this timestamp.
            string sTime = DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss.fffffff");
            string sLog = null;
            StreamWriter sw = null;
            try
            {
                // Blank lines are dropped: "a", NewLine, NewLine, "b" gives two entries, while a
                // message of only newlines gives none, so nothing is written.
                string[] tLog = msg.Split(new string[] { Environment.NewLine }, StringSplitOptions.RemoveEmptyEntries);
                sw = new StreamWriter(path, true, Encoding.Default);
                if (tLog.Length == 1)
                {
                    sLog = string.Format(sFormat, sTime, ((int)level).ToString(), msg);
                    sw.WriteLine(sLog);
                }
                else
                {
                    for (int i = 0; i < tLog.Length; i++)
                    {
                        // Only the first line carries the given level; continuation lines are
                        // tagged with INFO's number, 3.
                        if (i == 0)
                            sLog = string.Format(sFormat, sTime, ((int)level).ToString(), tLog[i]);

                        else
                            sLog = string.Format(sFormat, sTime, ((int)LogLevel.INFO).ToString(), tLog[i]);
                        sw.WriteLine(sLog);
                    }
                }
            }
            finally
            {
                // Closing here releases the file even when a write throws; the exception still
                // reaches the caller.
                if (sw != null)
                {
                    sw.Flush();
                    sw.Close();
                    sw = null;
                }
            }
        }
    }
}
