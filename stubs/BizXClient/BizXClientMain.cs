// Stand-in for the BizX client, the Java program the EDI agent (020) starts as
// %BIZXJAVA_HOME%\bin\java.exe <JVM options> <main class> <arguments>, with its working directory
// %BIZXCLIENT_HOME%\bin. It is built as java.exe (a .NET program, which Mono starts directly) and
// does the client's part locally, with the conf files under %BIZXCLIENT_HOME%\conf:
//   ...BizXClientMain 1 -f <file>          send: <applBaseDirectory>\out\<file> moves to outok, exit 1;
//                                          the file not in out: nothing to send, exit 0.
//   ...BizXClientMain 2 -s <server> [-m <type>]
//                                          receive: the files waiting in %BIZXCLIENT_HOME%\server\<server>
//                                          (the folder that plays the EDI server; with -m only those named
//                                          <type>.*) move into <applBaseDirectory>\in, exit 1; none waiting: exit 0.
//   ...BizXCleanerMain 2                   cleaner: nothing of the client's own store to clean here, exit 0.
// Other exit codes are the client's: 180 input check error (server id not in servers_config.xml,
// bad arguments), 110 GET failure (the server folder cannot be reached), 190 abnormal end.
namespace BizXClientStandIn
{
    using System;
    using System.Collections.Generic;
    using System.IO;
    using System.Xml;

    internal static class BizXClientMain
    {
        private const int ExitNothing = 0;
        private const int ExitOK = 1;
        private const int ExitGetFailed = 110;
        private const int ExitCheckError = 180;
        private const int ExitAbnormal = 190;

        private static int Main(string[] args)
        {
            try
            {
                // JVM options come first; -classpath/-cp take a value. The first other word is the main class.
                int i = 0;
                while (i < args.Length && args[i].StartsWith("-"))
                {
                    i += (args[i] == "-classpath" || args[i] == "-cp") ? 2 : 1;
                }
                if (i >= args.Length)
                {
                    return ExitCheckError;
                }
                string mainClass = args[i];
                List<string> prm = new List<string>(args).GetRange(i + 1, args.Length - i - 1);

                if (mainClass.EndsWith(".BizXCleanerMain"))
                {
                    return ExitNothing;
                }

                string home = Environment.GetEnvironmentVariable("BIZXCLIENT_HOME");
                string baseDir = ReadText(Path.Combine(home, "conf", "client_basic_config.xml"), "/clientBasicConfig/applBaseDirectory");

                if (prm.Count >= 3 && prm[0] == "1" && prm[1] == "-f")
                {
                    return Send(baseDir, prm[2]);
                }
                if (prm.Count >= 3 && prm[0] == "2" && prm[1] == "-s")
                {
                    string dataType = (prm.Count >= 5 && prm[3] == "-m") ? prm[4] : null;
                    return Receive(home, baseDir, prm[2], dataType);
                }
                return ExitCheckError;
            }
            catch (Exception ex)
            {
                Console.Error.WriteLine(ex.Message);
                return ExitAbnormal;
            }
        }

        /// <summary>
        /// 送信: out のファイルを相手に渡した印として outok へ移す。
        /// </summary>
        private static int Send(string baseDir, string fileName)
        {
            string outFile = Path.Combine(Path.Combine(baseDir, "out"), fileName);
            if (!File.Exists(outFile))
            {
                return ExitNothing;
            }
            string okDir = Path.Combine(baseDir, "outok");
            Directory.CreateDirectory(okDir);
            string okFile = Path.Combine(okDir, fileName);
            if (File.Exists(okFile))
            {
                File.Delete(okFile);
            }
            File.Move(outFile, okFile);
            return ExitOK;
        }

        /// <summary>
        /// 受信: サーバ役のフォルダに届いているファイルを in へ移す。
        /// </summary>
        private static int Receive(string home, string baseDir, string serverId, string dataType)
        {
            XmlDocument servers = new XmlDocument();
            servers.Load(Path.Combine(home, "conf", "servers_config.xml"));
            bool known = false;
            foreach (XmlNode server in servers.SelectNodes("/serversConfig/servers/server"))
            {
                known |= server.Attributes["id"] != null && server.Attributes["id"].Value == serverId;
            }
            if (!known)
            {
                Console.Error.WriteLine("server id not in servers_config.xml: " + serverId);
                return ExitCheckError;
            }

            string serverDir = Path.Combine(Path.Combine(home, "server"), serverId);
            if (!Directory.Exists(serverDir))
            {
                Console.Error.WriteLine("server not reachable: " + serverDir);
                return ExitGetFailed;
            }

            string inDir = Path.Combine(baseDir, "in");
            Directory.CreateDirectory(inDir);
            int count = 0;
            string[] waiting = Directory.GetFiles(serverDir, string.IsNullOrEmpty(dataType) ? "*" : dataType + ".*");
            Array.Sort(waiting, StringComparer.Ordinal);
            foreach (string file in waiting)
            {
                File.Move(file, Path.Combine(inDir, Path.GetFileName(file)));
                count++;
            }
            return count > 0 ? ExitOK : ExitNothing;
        }

        private static string ReadText(string xmlPath, string xpath)
        {
            XmlDocument doc = new XmlDocument();
            doc.Load(xmlPath);
            return doc.SelectSingleNode(xpath).InnerText;
        }
    }
}
