/*
 * Runs an external Java client as a child process to send or receive one document, and returns the
 * process exit code. Exec picks the send or receive argument string. CreateProcessStartInfo finds
 * java.exe and the client's bin folder from two environment variables. CreateArgument puts the JVM
 * options, classpath and main class in front of the arguments, and ExecProcess starts the process,
 * gathers stderr for the log and waits for it to exit. Nothing is kept between calls, and all
 * input comes from the OptionInfo that is passed in.
 */
namespace lanrinia.jallator.agent.batch
{
    using System;
    using System.Diagnostics;
    using System.IO;
    using System.Text;
    using System.Text.RegularExpressions;

    using lanrinia.jallator.translate.common.department.v1_0.utility;

    public class BizXProcs
    {

        /// <summary>
        /// The variable is read from the environment on every access. An unset variable yields
        /// null, and Path.Combine then throws ArgumentNullException, which
        /// TransferDocument.DoBizXProc turns into A999.
        /// </summary>
        public static string BIZX_CLIENT_HOME
        {
            get
            {
                return Environment.GetEnvironmentVariable("BIZXCLIENT_HOME");
            }
        }

        public static string BIZX_JAVA_HOME
        {
            get
            {
                return Environment.GetEnvironmentVariable("BIZXJAVA_HOME");
            }
        }


        /// <summary>
        /// Any mode that is not exactly ConstantValue.SendKind runs the receive sequence. A null
        /// mode throws NullReferenceException on Equals.
        /// </summary>
        public int Exec(string mode, OptionInfo optInfo)
        {
            int returnCode = 0;

            if (mode.Equals(ConstantValue.SendKind))
            {
                returnCode = this.ExecSendSequence(optInfo);
            }
            else
            {
                returnCode = this.ExecReceiveSequence(optInfo);
            }

            return returnCode;
        }

        /// <summary>
        /// Send passes mode 1 and only the file name of OutputFile, so C:\base\out\a.xml gives -f
        /// "a.xml" and the client gets a bare name, not a path.
        /// </summary>
        private int ExecSendSequence(OptionInfo optInfo)
        {

            ProcessStartInfo ps = this.CreateProcessStartInfo();

            string argStr =
                string.Format(
                "1 -f {0}",
                QuoteArgument(Path.GetFileName(optInfo.OutputFile)));

            ps.Arguments = this.CreateArgument(argStr);

            return this.ExecProcess(ps);
        }

        /// <summary>
        /// Receive passes mode 2 with the server id. The -m option with the data type is added only
        /// when DataType is non-empty, so server S1 with type INV gives 2 -s "S1" -m "INV".
        /// </summary>
        private int ExecReceiveSequence(OptionInfo optInfo)
        {
            ProcessStartInfo ps = this.CreateProcessStartInfo();

            string argStr =
                string.Format(
                "2 -s {0}",
                QuoteArgument(optInfo.ServerId));

            if (!string.IsNullOrEmpty(optInfo.DataType))
            {
                argStr = argStr + " -m " + QuoteArgument(optInfo.DataType);
            }

            ps.Arguments = this.CreateArgument(argStr);

            return this.ExecProcess(ps);
        }

        //コマンドライン引数として1つの値になるように引用符で囲む
        private static string QuoteArgument(string value)
        {
            // A null or empty value comes back as an empty string with no quotes.
            if (string.IsNullOrEmpty(value))
            {
                return value ?? string.Empty;
            }

            // Follows the Windows command-line rules: backslashes in front of a quote are doubled
            // and the quote is escaped. For example, a"b becomes a\"b and x\"y becomes x\\\"y.
            string escaped = Regex.Replace(value, "(\\\\*)\"", "$1$1\\\"");
            // Trailing backslashes are doubled so they do not escape the closing quote, so C:\dir\
            // ends up as "C:\dir\\".
            escaped = Regex.Replace(escaped, "(\\\\+)$", "$1$1");
            return "\"" + escaped + "\"";
        }

        private ProcessStartInfo CreateProcessStartInfo()
        {
            // java.exe under BIZXJAVA_HOME\bin is started directly rather than through the shell,
            // which is needed for the output streams to be redirected.
            string commandPath = Path.Combine(BIZX_JAVA_HOME, @"bin\java.exe");
            ProcessStartInfo ps = new ProcessStartInfo(commandPath);

            ps.CreateNoWindow = true;
            ps.UseShellExecute = false;
            ps.RedirectStandardOutput = true;
            ps.RedirectStandardError = true;
            // The working directory is the client's bin folder, and the relative .\ classpath
            // entries in CreateArgument depend on it.
            ps.WorkingDirectory = Path.Combine(BIZX_CLIENT_HOME, "bin");

            return ps;
        }

        private string CreateArgument(string cmd)
        {

            // Classpath entries are relative to the working directory and joined with ';', the
            // Windows separator. The last entry has no trailing separator.
            StringBuilder clspath = new StringBuilder();
            clspath.Append(@".\stax2-api-3.1.1.jar").Append(";");
            clspath.Append(@".\xalan.jar").Append(";");
            clspath.Append(@".\xercesImpl.jar").Append(";");
            clspath.Append(@".\xml-apis.jar").Append(";");
            clspath.Append(@".\serializer.jar").Append(";");
            clspath.Append(@".\axiom-api-1.2.20_om_util.jar").Append(";");
            clspath.Append(@".\bizx-client.jar").Append(";");
            clspath.Append(@".\bizx-axis2reconst.jar").Append(";");
            clspath.Append(@".\bizx-axis2org.jar").Append(";");
            clspath.Append(@".\bizx-server-adapter.jar").Append(";");
            clspath.Append(@".\commons-codec-1.3.jar").Append(";");
            clspath.Append(@".\commons-collections-3.1.jar").Append(";");
            clspath.Append(@".\commons-dbcp-1.2.1.jar").Append(";");
            clspath.Append(@".\commons-discovery-0.2.jar").Append(";");
            
            clspath.Append(@".\commons-fileupload-1.1.1.jar").Append(";");
            clspath.Append(@".\commons-httpclient-3.0.1.jar").Append(";");
            clspath.Append(@".\commons-io-1.2.jar").Append(";");
            clspath.Append(@".\commons-logging-1.1.jar").Append(";");
            clspath.Append(@".\commons-pool-1.3.jar").Append(";");
            clspath.Append(@".\log4j-1.3alpha-8.jar").Append(";");
            clspath.Append(@".\servletapi-2.3.jar").Append(";");
            clspath.Append(@".\sqlite.jar");

            StringBuilder sb = new StringBuilder();
            // The client JVM gets a fixed 128 MB heap and a 512 KB thread stack.
            sb.Append("-Xms128M").Append(" ");
            sb.Append("-Xmx128M").Append(" ");
            sb.Append("-Xss512K").Append(" ");

            sb.Append("-classpath").Append(" ").Append(clspath.ToString()).Append(" ");
            sb.Append("-DConfigFileName=bizxcli.properties").Append(" ");
            sb.Append("-DErrorFileName=bizxcli_error").Append(" ");

            // The main class must come after all JVM options and before the client arguments in
            // cmd, because java treats everything after it as program arguments.
            sb.Append("jp.webedi.lanrinia.bizx.client.communication.BizXClientMain").Append(" ");

            sb.Append(cmd);
            
            return sb.ToString();
        }

        private int ExecProcess(ProcessStartInfo psInfo)
        {
            int exitCode = -1;

            this.PutLog(string.Format("AGENT INFO BizX起動 [作業フォルダ={0}][実行ファイル={1}][引数={2}]", psInfo.WorkingDirectory, psInfo.FileName, psInfo.Arguments));

            using (Process p = Process.Start(psInfo))
            {
                // Stderr is read asynchronously and stdout is read to the end before waiting, so
                // a child that writes a lot of output does not block on a full pipe buffer.
                StringBuilder errBuf = new StringBuilder();
                // The handler runs on a thread-pool thread, so appends are locked against the read
                // below. A null Data marks the end of the stream and is skipped.
                p.ErrorDataReceived += (sender, e) =>
                {
                    if (e.Data != null)
                    {
                        lock (errBuf)
                        {
                            errBuf.AppendLine(e.Data);
                        }
                    }
                };
                p.BeginErrorReadLine();
                string outStr = p.StandardOutput.ReadToEnd();
                // The parameterless WaitForExit also waits for the asynchronous stderr handler to
                // finish, so errBuf is complete when it is read.
                p.WaitForExit();
                string errStr;
                lock (errBuf)
                {
                    errStr = errBuf.ToString();
                }
                // Any stderr text is logged as a Java exception but does not change the exit code
                // that is returned.
                if (!string.IsNullOrEmpty(errStr))
                {
                    this.PutLog(string.Format("AGENT ERROR JAVA例外\n{0}", errStr));
                }
                // The raw exit code goes back to TransferDocument.DoBizXProc, where 1 means
                // success and 0 is reported as B000.
                exitCode = p.ExitCode;
            }

            return exitCode;
        }

        private void PutLog(string msg)
        {
            CommonProcs.putLog(msg);
        }


    }
}
