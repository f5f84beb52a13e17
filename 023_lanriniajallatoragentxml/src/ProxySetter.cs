/*
 * Reads and writes the proxy element of BIZXCLIENT_HOME\conf\client_basic_config.xml. SetProxy and
 * GetProxy both run CheckValidation first, which requires the file to exist, not be read-only and
 * have root element clientBasicConfig. Only then do they write or read the enable flag, host, port
 * and proxy credentials, moving them to or from an InputInformation. SetProxy reports its outcome
 * as an ImportReturnCode value, while GetProxy returns null on a failed check or an exception.
 * Each call loads the file afresh, so nothing is kept between calls.
 */
using lanrinia.jallator.agent.log;
using System;
using System.IO;
using System.Xml;

namespace lanrinia.jallator.agent.xml
{
    /// <summary>
    /// Proxyの設定を行うクラスです。
    /// </summary>
    public class ProxySetter
    {
        private static readonly string PATH_CLIENT_BASIC_CONFIG;

        static ProxySetter()
        {
            // On Windows this yields BIZXCLIENT_HOME\conf\client_basic_config.xml; an unset
            // variable makes Path.Combine throw during type initialization.
            PATH_CLIENT_BASIC_CONFIG = Path.Combine(
                Environment.GetEnvironmentVariable("BIZXCLIENT_HOME"),
                "conf\\client_basic_config.xml");
        }


        /// <summary>
        /// Proxyを設定します
        /// </summary>
        /// <param name="logger">ファイルロガー</param>
        /// <param name="inputInfo">入力情報</param>
        /// <returns>取り込み結果コード</returns>
        public static int SetProxy(FileLogger logger, InputInformation inputInfo)
        {
            logger.WriteLog(LogLevel.INFO, "プロキシ設定の更新を開始します。");
            // Validation runs inside the try, so an XML parse error during the content check is
            // logged and returned as UNKNOWN_ERROR (-999).
            try
            {
                //事前チェック
                int returnCode = ProxySetter.CheckValidation();
                // A failed check returns its own code and leaves the file untouched.
                if (returnCode != ImportReturnCode.IMPORT_SUCCESS)
                {
                    logger.WriteLog(LogLevel.INFO, ImportReturnCode.GetMessage(returnCode));
                    return returnCode;
                }
                //client_basic_config.xmlの更新
                ProxySetter.UpdateClientBasicConfig(inputInfo);
            }
            catch (Exception Exception)
            {
                logger.WriteLog(LogLevel.ERROR, Exception);
                logger.WriteLog(LogLevel.INFO, ImportReturnCode.GetMessage(ImportReturnCode.UNKNOWN_ERROR));
                return ImportReturnCode.UNKNOWN_ERROR;
            }
            logger.WriteLog(LogLevel.INFO, "プロキシ設定の更新に成功しました。");
            return ImportReturnCode.IMPORT_SUCCESS;
        }

        /// <summary>
        /// Proxyを読み込む
        /// </summary>
        /// <param name="logger">ファイルロガー</param>
        /// <returns>入力情報</returns>
        public static InputInformation GetProxy(FileLogger logger)
        {
            logger.WriteLog(LogLevel.INFO, "プロキシ設定の読込を開始します。");
            // The result stays null on every failure path, so callers must check for null before
            // using it.
            InputInformation inputInfo = null;
            try
            {
                //事前チェック
                int returnCode = ProxySetter.CheckValidation();
                // The same checks as SetProxy apply here, so a read-only file also makes GetProxy
                // return null, even though it only reads.
                if (returnCode != ImportReturnCode.IMPORT_SUCCESS)
                {
                    logger.WriteLog(LogLevel.INFO, ImportReturnCode.GetMessage(returnCode));
                    return null;
                }
                //client_basic_config.xmlの読込
                inputInfo = ProxySetter.LoadClientBasicConfig();
            }
            catch (Exception Exception)
            {
                logger.WriteLog(LogLevel.ERROR, Exception);
                logger.WriteLog(LogLevel.INFO, ImportReturnCode.GetMessage(ImportReturnCode.UNKNOWN_ERROR));
                return null;
            }
            logger.WriteLog(LogLevel.INFO, "プロキシ設定の読込に成功しました。");
            return inputInfo;
        }

        /// <summary>
        /// The checks run in order: existence, read-only attribute, root element name. The first
        /// failure is returned.
        /// </summary>
        private static int CheckValidation()
        {
            // client_basic_config の存在チェック
            if (!File.Exists(PATH_CLIENT_BASIC_CONFIG))
            {
                return ImportReturnCode.CLIENT_BASIC_CONFIG_NOT_FOUND;
            }
            // client_basic_config の読込チェック
            if ((File.GetAttributes(PATH_CLIENT_BASIC_CONFIG) & FileAttributes.ReadOnly) == FileAttributes.ReadOnly)
            {
                // The read-only attribute is reported as CLIENT_BASIC_CONFIG_ACCESS_DENIED.
                return ImportReturnCode.CLIENT_BASIC_CONFIG_ACCESS_DENIED;
            }
            // client_basic_config の内容チェック
            if (!CheckClientBasicConfigContent())
            {
                return ImportReturnCode.CLIENT_BASIC_CONFIG_INCORRECT;
            }
            return ImportReturnCode.IMPORT_SUCCESS;
        }


        /// <summary>
        /// Checks only the root element name. Load errors are not caught here and reach the try
        /// block of the public caller.
        /// </summary>
        private static bool CheckClientBasicConfigContent()
        {
            XmlDocument oClientBasicDoc;

            oClientBasicDoc = new XmlDocument();
            oClientBasicDoc.Load(PATH_CLIENT_BASIC_CONFIG);

            XmlNode documentNode = oClientBasicDoc.DocumentElement;
            if (documentNode.Name != "clientBasicConfig")
            {
                return false;
            }
            return true;
        }



        private static void UpdateClientBasicConfig(InputInformation inputInfo)
        {
            XmlDocument oClientBasicDoc;
            XmlNode proxyNode;

            oClientBasicDoc = new XmlDocument();
            oClientBasicDoc.Load(PATH_CLIENT_BASIC_CONFIG);

            // Only the first proxy child of the root is used. It needs an enable attribute and
            // host, port, userId and password children, or the writes below throw.
            proxyNode = 
                oClientBasicDoc.DocumentElement.SelectSingleNode("proxy");
            proxyNode.SelectSingleNode("@enable").InnerText = inputInfo.ProxyEnable;
            proxyNode.SelectSingleNode("host").InnerText = inputInfo.Host;
            proxyNode.SelectSingleNode("port").InnerText = inputInfo.Port;
            proxyNode.SelectSingleNode("userId").InnerText = inputInfo.UserId;
            proxyNode.SelectSingleNode("password").InnerText = inputInfo.Password;
            // Only the proxy values change; the rest of the loaded document is saved back as read.
            oClientBasicDoc.Save(PATH_CLIENT_BASIC_CONFIG);
        }

        private static InputInformation LoadClientBasicConfig()
        {
            XmlDocument oClientBasicDoc;
            XmlNode proxyNode;
            InputInformation inputInfo;

            oClientBasicDoc = new XmlDocument();
            oClientBasicDoc.Load(PATH_CLIENT_BASIC_CONFIG);

            // The proxy element and the same five nodes that UpdateClientBasicConfig writes must
            // all exist.
            proxyNode = oClientBasicDoc.DocumentElement.SelectSingleNode("proxy");

            // Only the five proxy fields are filled in; PatternFilePath and every other property
            // stay null.
            inputInfo = new InputInformation();
            inputInfo.ProxyEnable = proxyNode.SelectSingleNode("@enable").InnerText;
            inputInfo.Host = proxyNode.SelectSingleNode("host").InnerText;
            inputInfo.Port = proxyNode.SelectSingleNode("port").InnerText;
            inputInfo.UserId = proxyNode.SelectSingleNode("userId").InnerText;
            inputInfo.Password = proxyNode.SelectSingleNode("password").InnerText;
            return inputInfo;
        }
    }

}
