/*
 * Shared helpers for the translator, all resolved against one home folder:
 * ConstantValue.ConfigPath when it is set, otherwise the folder of this assembly. putLog appends
 * timestamped lines to a daily file under the log folder and ignores any failure. xmlToObject and
 * objectToXml move objects to and from XML files through XmlSerializer. GetWorkFilePath makes sure
 * the work folder exists and returns a new, unique XML file name inside it.
 */
using System;
using System.IO;
using System.Reflection;
using System.Text;
using System.Xml;
using System.Xml.Serialization;

namespace lanrinia.jallator.translate.common.department.v1_0.utility
{
    /// <summary>
    /// Translator共通処理（ログ出力、XMLとオブジェクトの変換、作業ファイル）。
    /// </summary>
    public static class CommonProcs
    {
        /// <summary>
        /// ログ書込みの排他用
        /// </summary>
        private static readonly object logLock_ = new object();

        /// <summary>
        /// Translatorホーム（未設定時はこのアセンブリのフォルダ）を取得します。
        /// </summary>
        private static string GetHomePath()
        {
            if (!string.IsNullOrEmpty(ConstantValue.ConfigPath))
            {
                // A relative ConfigPath is resolved against the process's current directory.
                return Path.GetFullPath(ConstantValue.ConfigPath);
            }
            return Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location);
        }

        /// <summary>
        /// ログを出力します。（Translatorホーム\log\translator_yyyyMMdd.log）
        /// </summary>
        /// <param name="message">メッセージ</param>
        public static void putLog(string message)
        {
            try
            {
                // The log folder is created on every call; CreateDirectory does nothing when it
                // already exists.
                string dir = Path.Combine(GetHomePath(), ConstantValue.LogFolder);
                Directory.CreateDirectory(dir);
                // One log file per local day, named by the date at the moment of the call.
                string path = Path.Combine(dir, string.Format("translator_{0}.log", DateTime.Now.ToString("yyyyMMdd")));
                // The lock only orders writers inside this process, so lines from concurrent
                // threads are not interleaved.
                lock (logLock_)
                {
                    File.AppendAllText(path, string.Format("{0} {1}{2}", DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss.fff"), message, Environment.NewLine), Encoding.UTF8);
                }
            }
            catch (Exception)
            {
                // ログが書けなくても処理は続行する
            }
        }

        /// <summary>
        /// XMLファイルをオブジェクトに変換します。
        /// </summary>
        /// <param name="path">XMLファイルパス</param>
        /// <param name="type">オブジェクトの型</param>
        /// <returns>オブジェクト</returns>
        public static object xmlToObject(string path, Type type)
        {
            // Missing files and malformed XML are not caught here and reach the caller; the caller
            // must cast the returned object to the type it passed in.
            XmlSerializer serializer = new XmlSerializer(type);
            using (XmlReader reader = XmlReader.Create(path))
            {
                return serializer.Deserialize(reader);
            }
        }

        /// <summary>
        /// オブジェクトをXMLファイルに変換します。
        /// </summary>
        /// <param name="obj">オブジェクト</param>
        /// <param name="type">オブジェクトの型</param>
        /// <param name="path">XMLファイルパス</param>
        /// <param name="ns">名前空間の接頭辞</param>
        public static void objectToXml(object obj, Type type, string path, XmlSerializerNamespaces ns)
        {
            XmlSerializer serializer = new XmlSerializer(type);
            XmlWriterSettings settings = new XmlWriterSettings();
            // UTF-8 without a byte order mark; Indent puts each element on its own line.
            settings.Encoding = new UTF8Encoding(false);
            settings.Indent = true;
            // An existing file at the path is overwritten.
            using (XmlWriter writer = XmlWriter.Create(path, settings))
            {
                serializer.Serialize(writer, obj, ns);
            }
        }

        /// <summary>
        /// 作業用ファイルパスを取得します。（Translatorホーム\work\一意な名前.xml）
        /// </summary>
        /// <returns>作業用ファイルパス</returns>
        public static string GetWorkFilePath()
        {
            string dir = Path.Combine(GetHomePath(), ConstantValue.WorkFolder);
            Directory.CreateDirectory(dir);
            // The name combines a timestamp down to ten-millionths of a second with a 32-hex-digit
            // GUID, so two calls never return the same name; only the path is returned and no file
            // is created.
            return Path.Combine(dir, string.Format("{0}_{1}.xml", DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff"), Guid.NewGuid().ToString("N")));
        }
    }
}
