/*
 * Imports a PATTERN XML file into three configuration files under BIZXCLIENT_HOME\conf and writes
 * the user's input back into a saved copy of the pattern file. Import is the entry point. It
 * creates an instance that builds the config paths and runs CheckValidation, which checks the path
 * argument and then, for each config file, its existence, read-only attribute and root element.
 * Only after that succeeds does it load the pattern into oPatternDoc, merge the serversConfig,
 * documentTypeConfig and applDataConfig sections by id into their files, and finally write an
 * inputConfig element. The merge steps read oPatternDoc, so it must be loaded first. Each config
 * file is loaded, changed and saved on its own, so an exception partway through leaves the files
 * saved before it already changed. The static helpers CheckPatternFile, GetInputInformation and
 * GetPatternFileInfo read a pattern file without creating an instance.
 */
using System;
using System.IO;
using System.Xml;
using lanrinia.jallator.agent.log;

namespace lanrinia.jallator.agent.xml
{
    /// <summary>
    /// パターンファイル取り込みを行うクラスです。
    /// </summary>
    public class PatternFileImporter
    {
        /// <summary>
        /// Folder BIZXCLIENT_HOME\ParameterFile where imported pattern files are saved; it is set
        /// once by the static constructor.
        /// </summary>
        private static readonly string PATTERN_FILE_SAVE_FOLDER;

        /// <summary>
        /// Read when each instance is created; the constructor appends \conf\ to it to build the
        /// three config file paths.
        /// </summary>
        private readonly string BIZXCLIENT_HOME = Environment.GetEnvironmentVariable("BIZXCLIENT_HOME");
        private readonly string SERVERS_CONFIG;
        private readonly string DOCUMENT_TYPE_CONFIG;
        private readonly string APPL_DATA_CONFIG;

        /// <summary>
        /// Path given to Import; CheckValidation tests it for null and blank before anything else
        /// uses it.
        /// </summary>
        private string sPatternFilePath;
        /// <summary>
        /// Parsed pattern document, set by LoadPatternFile. The three Import* methods and
        /// SetInputInformation both read and modify it, and SetInputInformation saves it at the
        /// end.
        /// </summary>
        private XmlDocument oPatternDoc;
        private FileLogger oLogger;


        /// <summary>
        /// Runs once, before the class is first used. Path.Combine throws if BIZXCLIENT_HOME is
        /// unset, and that error surfaces as a type initialization failure on first use.
        /// </summary>
        static PatternFileImporter()
        {
            PATTERN_FILE_SAVE_FOLDER = Path.Combine(
                     Environment.GetEnvironmentVariable("BIZXCLIENT_HOME"),
                     "ParameterFile");
        }

        /// <summary>
        /// パターンファイルのチェックを行います。
        /// </summary>
        /// <param name="sPatternFilePath">パターンファイルのパス</param>
        /// <returns>チェック結果コード</returns>
        public static int CheckPatternFile(string sPatternFilePath)
        {
            // パターンファイルの存在チェック
            if (!File.Exists(sPatternFilePath))
            {
                // File.Exists also returns false for a null, empty or inaccessible path, so each
                // of those cases reports not found as well.
                return ImportReturnCode.PATTERN_FILE_NOT_FOUND;
            }
            // パターンファイルの内容チェック
            if (!CheckPatternFileContent(sPatternFilePath))
            {
                // Malformed XML, a root element other than PATTERN, or no serversConfig child all
                // end up here.
                return ImportReturnCode.PATTERN_FILE_INCORRECT;
            }
            return ImportReturnCode.IMPORT_SUCCESS;
        }

        /// <summary>
        /// パターンファイルの取り込みを行います。
        /// </summary>
        /// <param name="logger">ファイルロガー</param>
        /// <param name="inputInfo">入力情報</param>
        /// <param name="destFilePath">パターンファイルの格納先パス</param>
        /// <returns>取り込み結果コード</returns>
        public static int Import(FileLogger logger, InputInformation inputInfo, string destFilePath)
        {
            // Both the start and the target file are logged before validation, so they appear in
            // the log even when the checks fail.
            logger.WriteLog(LogLevel.INFO, "パターンファイルの取り込み処理を開始します。");
            logger.WriteLog(LogLevel.INFO, string.Format("ターゲットファイル: {0}", inputInfo.PatternFilePath));

            // The constructor only stores the path; a null or blank path is rejected by
            // CheckValidation on the next step.
            PatternFileImporter pattern = new PatternFileImporter(
                logger, inputInfo.PatternFilePath);

            // 事前チェック
            int returnCode = pattern.CheckValidation();
            logger.WriteLog(LogLevel.DEBUG,
                string.Format("{0}の処理が終わりました。", "パラメータと関連ファイルのチェック"));
                
            // A failed check returns its code before any file is read for import or written; only
            // the message is logged.
            if (returnCode != ImportReturnCode.IMPORT_SUCCESS)
            {
                logger.WriteLog(LogLevel.INFO, ImportReturnCode.GetMessage(returnCode));
                return returnCode;
            }

            // Any exception from loading, merging or saving below is logged with its details and
            // turned into UNKNOWN_ERROR (-999). Config files saved before the exception keep their
            // changes.
            try
            {
                // パターンファイルの読み込み
                pattern.LoadPatternFile();
                // The pattern is loaded before the merges because ImportServersConfig,
                // ImportDocumentTypeConfig and ImportApplDataConfig all read oPatternDoc.
                logger.WriteLog(LogLevel.DEBUG,
                    string.Format("{0}の処理が終わりました。", "パターンファイルの読込"));

                // servers_config.xmlの取り込み
                pattern.ImportServersConfig(inputInfo);
                // ImportServersConfig writes the input credentials into oPatternDoc's server nodes
                // as well, so the pattern copy saved later by SetInputInformation carries those
                // values too.
                logger.WriteLog(LogLevel.DEBUG,
                    string.Format("{0}の処理が終わりました。", "servers_config.xmlの取込"));

                // document_type_config.xmlの取り込み
                pattern.ImportDocumentTypeConfig();
                logger.WriteLog(LogLevel.DEBUG, 
                    string.Format("{0}の処理が終わりました。", "document_type_config.xmlの取込"));

                // appl_data_config.xmlの取り込み
                pattern.ImportApplDataConfig();
                logger.WriteLog(LogLevel.DEBUG,
                    string.Format("{0}の処理が終わりました。", "appl_data_config.xmlの取込"));

                // 入力情報の取り込み
                if (destFilePath == null)
                {
                    // With no destination given, the pattern is saved under ParameterFile using
                    // its own file name. For example, a source path in\a.xml becomes
                    // BIZXCLIENT_HOME\ParameterFile\a.xml.
                    destFilePath = Path.Combine(PATTERN_FILE_SAVE_FOLDER,
                         Path.GetFileName(inputInfo.PatternFilePath));
                }
                else if (inputInfo.PatternFilePath != destFilePath)
                {
                    // When the destination differs from the source, the file at destFilePath is
                    // deleted. The pattern is still saved under ParameterFile with the source file
                    // name. When the destination equals the source, the pattern is saved over the
                    // source itself.
                    if (File.Exists(destFilePath))
                    {
                        File.Delete(destFilePath);
                    }
                    destFilePath = Path.Combine(PATTERN_FILE_SAVE_FOLDER,
                         Path.GetFileName(inputInfo.PatternFilePath));
                }
                // SetInputInformation saves to inputInfo.PatternFilePath, so the new path is set
                // here first. The caller's InputInformation object keeps this new path after the
                // call returns.
                inputInfo.PatternFilePath = destFilePath;
                pattern.SetInputInformation(inputInfo);

                logger.WriteLog(LogLevel.DEBUG,
                    string.Format("{0}の処理が終わりました。", "入力情報の書込"));
            }
            catch (Exception Exception)
            {
                // The full exception goes to the ERROR log, and the generic message goes to the
                // INFO log.
                logger.WriteLog(LogLevel.ERROR, Exception);
                logger.WriteLog(LogLevel.INFO, ImportReturnCode.GetMessage(ImportReturnCode.UNKNOWN_ERROR));
                return ImportReturnCode.UNKNOWN_ERROR;
            }
            // Reached only when every merge and the final save finished without an exception.
            logger.WriteLog(LogLevel.INFO, ImportReturnCode.GetMessage(ImportReturnCode.IMPORT_SUCCESS));
            return ImportReturnCode.IMPORT_SUCCESS;
        }

        /// <summary>
        /// パターンファイルから入力情報の読込を行います。
        /// </summary>
        /// <param name="fileName">パラメータファイルのフルパス</param>
        /// <returns>入力情報</returns>
        public static InputInformation GetInputInformation(string fileName)
        {
            // Unlike Import, this method catches nothing, so a missing file or malformed XML
            // throws to the caller.
            InputInformation info = new InputInformation();
            info.PatternFilePath = fileName;

            XmlDocument document = new XmlDocument();
            // With no resolver, external DTDs and entities referenced by the file are not fetched
            // while loading.
            document.XmlResolver = null;
            document.Load(info.PatternFilePath);

            XmlNode node_inputConfig = document.DocumentElement.SelectSingleNode("inputConfig");
            if (node_inputConfig == null)
            {
                // A pattern that has never been imported has no inputConfig, so only
                // PatternFilePath is filled in.
                return info;
            }

            // All four children must exist. If any is missing, SelectSingleNode returns null and
            // reading InnerText throws.
            info.ClientId = node_inputConfig.SelectSingleNode("clientId").InnerText;
            info.CompanyCode = node_inputConfig.SelectSingleNode("companyCode").InnerText;
            info.UserId = node_inputConfig.SelectSingleNode("userId").InnerText;
            info.Password = node_inputConfig.SelectSingleNode("password").InnerText;

            return info;
        }

        /// <summary>
        /// Reads only the version and the id and name attributes of the first
        /// serversConfig/servers/server entry; every other property stays null.
        /// </summary>
        public static InputInformation GetPatternFileInfo(string filePath)
        {
            InputInformation info = new InputInformation();
            info.PatternFilePath = filePath;

            XmlDocument document = new XmlDocument();
            document.XmlResolver = null;
            document.Load(info.PatternFilePath);

            XmlNode node_Version = document.DocumentElement.SelectSingleNode("version");
            if (node_Version != null)
            {
                info.Version = node_Version.InnerText;
            }

            // The XPath is relative to the root, so it matches the PATTERN layout that
            // CheckPatternFileContent requires.
            XmlNode node_Servers = document.DocumentElement.SelectSingleNode("serversConfig/servers/server");
            if (node_Servers != null)
            {
                // Both the id and the name attribute must be present on that first server, or
                // reading InnerText throws.
                info.ServerId = node_Servers.SelectSingleNode("@id").InnerText;
                info.ServerName = node_Servers.SelectSingleNode("@name").InnerText;
            }

            return info;
        }


        /// <summary>
        /// Only XmlException is turned into false. An I/O or permission error from Load propagates
        /// to the caller of CheckPatternFile.
        /// </summary>
        private static bool CheckPatternFileContent(string filePath)
        {
            XmlDocument oPatternDoc = new XmlDocument();
            oPatternDoc.XmlResolver = null;
            try
            {
                oPatternDoc.Load(filePath);
            }
            catch (XmlException)
            {
                return false;
            }

            // PATTERNタグの有無チェック
            XmlNode docNode = oPatternDoc.DocumentElement;
            // The name comparison is case-sensitive, so a root element named pattern fails.
            if (docNode.Name != "PATTERN")
            {
                return false;
            }
            // serversConfigの有無チェック
            XmlNodeList servers_Config = docNode.SelectNodes("serversConfig");
            // At least one direct serversConfig child is required. The documentTypeConfig and
            // applDataConfig sections are optional: when absent, their SelectNodes results are
            // empty and their merges add nothing.
            if (servers_Config.Count == 0)
            {
                return false;
            }
            return true;
        }

        /// <summary>
        /// Checks only the root element name; nothing below it is examined.
        /// </summary>
        private static bool CheckServersConfigContent(string filePath)
        {
            XmlDocument document = new XmlDocument();
            document.Load(filePath);

            XmlNode document_Node = document.DocumentElement;
            if (document_Node.Name != "serversConfig")
            {
                return false;
            }
            return true;
        }

        /// <summary>
        /// Same root-name check, applied to document_type_config.xml.
        /// </summary>
        private static bool CheckDocumentTypeConfigContent(string filePath)
        {
            XmlDocument document = new XmlDocument();
            document.Load(filePath);

            XmlNode document_Node = document.DocumentElement;
            if (document_Node.Name != "documentTypeConfig")
            {
                return false;
            }
            return true;
        }

        /// <summary>
        /// Same root-name check, applied to appl_data_config.xml.
        /// </summary>
        private static bool CheckApplDataConfigContent(string filePath)
        {
            XmlDocument document = new XmlDocument();
            document.Load(filePath);

            XmlNode document_Node = document.DocumentElement;
            if (document_Node.Name != "applDataConfig")
            {
                return false;
            }
            return true;
        }

        /// <summary>
        /// PatternFileImporterのコンストラクタです。
        /// </summary>
        /// <param name="logger">ファイルロガー</param>
        /// <param name="patternFilePath">パターンファイルパス</param>
        private PatternFileImporter(FileLogger logger, string patternFilePath)
        {
            //ファイル名の編集
            string confPath = BIZXCLIENT_HOME + "\\conf\\";
            // The paths are built with a literal backslash, for example
            // BIZXCLIENT_HOME\conf\servers_config.xml.
            SERVERS_CONFIG = confPath + "servers_config.xml";
            DOCUMENT_TYPE_CONFIG = confPath + "document_type_config.xml";
            APPL_DATA_CONFIG = confPath + "appl_data_config.xml";

            this.sPatternFilePath = patternFilePath;
            this.oLogger = logger;
        }

        /// <summary>
        /// 事前チェックを行います。
        /// </summary>
        /// <returns>チェック結果コード</returns>
        private int CheckValidation()
        {
            // パターンファイルのパス未指定チェック
            if (sPatternFilePath == null)
            {
                return ImportReturnCode.PARAMETER_NULL;
            }
            // A whitespace-only path such as three spaces counts as empty and returns -2, not -1.
            if (sPatternFilePath.Trim() == string.Empty)
            {
                return ImportReturnCode.PARAMETER_EMPTY;
            }

            // servers_configの存在チェック
            if (!File.Exists(SERVERS_CONFIG))
            {
                // Each config file is checked in turn: existence, then the read-only attribute,
                // then the root element. The first failure returns at once, so later files are not
                // examined.
                return ImportReturnCode.SERVERS_CONFIG_NOT_FOUND;
            }
            // servers_configの書込チェック
            if ((File.GetAttributes(SERVERS_CONFIG) & FileAttributes.ReadOnly) == FileAttributes.ReadOnly)
            {
                // A read-only attribute is reported as no access, because the import later saves
                // over this file.
                return ImportReturnCode.SERVERS_CONFIG_ACCESS_DENIED;
            }
            // servers_configの内容チェック
            if (!CheckServersConfigContent(SERVERS_CONFIG))
            {
                return ImportReturnCode.SERVERS_CONFIG_INCORRECT;
            }

            // document_type_configの存在チェック
            if (!File.Exists(DOCUMENT_TYPE_CONFIG))
            {
                return ImportReturnCode.DOCUMENT_TYPE_CONFIG_NOT_FOUND;
            }
            // document_type_configの書込チェック
            if ((File.GetAttributes(DOCUMENT_TYPE_CONFIG) & FileAttributes.ReadOnly) == FileAttributes.ReadOnly)
            {
                return ImportReturnCode.DOCUMENT_TYPE_CONFIG_ACCESS_DENIED;
            }
            // document_type_configの内容チェック
            if (!CheckDocumentTypeConfigContent(DOCUMENT_TYPE_CONFIG))
            {
                return ImportReturnCode.DOCUMENT_TYPE_CONFIG_INCORRECT;
            }

            // appl_data_configの存在チェック
            if (!File.Exists(APPL_DATA_CONFIG))
            {
                return ImportReturnCode.APPL_DATA_CONFIG_NOT_FOUND;
            }
            // appl_data_configの書込チェック
            if ((File.GetAttributes(APPL_DATA_CONFIG) & FileAttributes.ReadOnly) == FileAttributes.ReadOnly)
            {
                return ImportReturnCode.APPL_DATA_CONFIG_ACCESS_DENIED;
            }
            // appl_data_config の内容チェック
            if (!CheckApplDataConfigContent(APPL_DATA_CONFIG))
            {
                return ImportReturnCode.APPL_DATA_CONFIG_INCORRECT;
            }

            // Success here means all three config files exist, are writable by attribute and have
            // the expected root element.
            return ImportReturnCode.IMPORT_SUCCESS;
        }

        /// <summary>
        /// 選択したパターンファイルを読み込みます。
        /// </summary>
        private void LoadPatternFile()
        {
            // A fresh document replaces any earlier one, loaded with the resolver cleared like the
            // static readers.
            oPatternDoc = new XmlDocument();
            oPatternDoc.XmlResolver = null;
            oPatternDoc.Load(sPatternFilePath);
        }

        /// <summary>
        /// serversConfigタグの取り込みを行います。
        /// </summary>
        /// <param name="inputInfo">入力情報</param>
        private void ImportServersConfig(InputInformation inputInfo)
        {
            XmlDocument serversDoc = new XmlDocument();
            serversDoc.Load(SERVERS_CONFIG);

            // For each server in the pattern, a server with the same id in servers_config.xml is
            // removed, and a copy of the pattern's server is then appended. For example, importing
            // id A when A already exists replaces it, while a new id is simply added at the end.
            foreach (XmlNode parameterNode in oPatternDoc.DocumentElement.SelectNodes("serversConfig/servers/server"))
            {
                string id = parameterNode.SelectSingleNode("@id").InnerText;
                foreach (XmlNode serverNode in serversDoc.DocumentElement.SelectNodes("servers/server"))
                {
                    // idが同じサーバがあれば削除
                    if (serverNode.SelectSingleNode("@id").InnerText == id)
                    {
                        // The loop breaks right after removing the node, so iteration does not
                        // continue over the changed list. Only the first server with a matching id
                        // is removed.
                        serverNode.ParentNode.RemoveChild(serverNode);

                        // The removed node is still readable after detaching. MaskPassword keeps
                        // its password out of the log.
                        oLogger.WriteLog(LogLevel.INFO,
                            String.Format("削除: {0}", MaskPassword(serverNode)));
                        break;
                    }
                }
                // 会員通番、会員名称、ユーザID、パスワードを入力情報に書き換える。
                parameterNode.SelectSingleNode("From").InnerText = inputInfo.ClientId;
                // These writes change oPatternDoc itself, before ImportNode copies it. The From,
                // partyId, auth/loginId and auth/password elements must all exist in each pattern
                // server.
                parameterNode.SelectSingleNode("partyId").InnerText = inputInfo.CompanyCode;
                parameterNode.SelectSingleNode("auth/loginId").InnerText = inputInfo.UserId;
                parameterNode.SelectSingleNode("auth/password").InnerText = inputInfo.Password;

                // serversタグ配下に追加
                XmlNode importNode = serversDoc.ImportNode(parameterNode, true);
                // ImportNode is needed because a node that belongs to oPatternDoc cannot be
                // appended to another document directly. The target servers element must already
                // exist.
                serversDoc.DocumentElement.SelectSingleNode("servers").AppendChild(importNode);

                oLogger.WriteLog(LogLevel.INFO,
                    String.Format("追加: {0}", MaskPassword(importNode)));
            }

            // The lastUpdateTime element must already exist in the file; it is stamped with the
            // current local time and UTC offset.
            serversDoc.DocumentElement.SelectSingleNode("lastUpdateTime").InnerText
                = GetUtcDateTime();
            DebutWriteXml(serversDoc);
            serversDoc.Save(SERVERS_CONFIG);
        }

        /// <summary>
        /// ログ出力用にパスワードを伏せたXMLを戻します。
        /// </summary>
        /// <param name="node">サーバノード</param>
        /// <returns>パスワードを伏せたXML</returns>
        private static string MaskPassword(XmlNode node)
        {
            // Works on a deep clone, so the original node keeps its real password. A node without
            // auth/password is returned as is.
            XmlNode copyNode = node.CloneNode(true);
            XmlNode passwordNode = copyNode.SelectSingleNode("auth/password");
            if (passwordNode != null)
            {
                passwordNode.InnerText = "********";
            }
            return copyNode.OuterXml;
        }

        /// <summary>
        /// documentTypeConfigタグの取り込みを行います。
        /// </summary>
        private void ImportDocumentTypeConfig()
        {
            // Format types are merged by id. An existing formatType is updated in place rather
            // than replaced, so its document types that the pattern does not mention are kept.
            XmlDocument documentDoc = new XmlDocument();
            documentDoc.Load(DOCUMENT_TYPE_CONFIG);

            bool bFindFormatType = false;
            // 取込まれるファイルのdocumentTypes配下のdocumentTypeタグ内項目「文書種別通番」が、
            // すでに取込み済みである取込み先ファイルのdocumentTypes配下のdocumentTypeタグ内項目「文書種別通番」に存在したら削除する。
            foreach (XmlNode importFormatType in oPatternDoc.DocumentElement.SelectNodes("documentTypeConfig/formatTypes/formatType"))
            {
                // The flag is reset for each pattern formatType; it decides whether the whole
                // formatType is appended as new.
                bFindFormatType = false;
                string importId = importFormatType.SelectSingleNode("@id").InnerText;
                foreach (XmlNode existFormatType in documentDoc.DocumentElement.SelectNodes("formatTypes/formatType"))
                {
                    // On a matching id, the existing formatType takes the pattern's name attribute
                    // and description. Then each pattern documentType replaces an existing one
                    // with the same id or is added; both elements must exist on each side.
                    if (existFormatType.SelectSingleNode("@id").InnerText == importId)
                    {
                        bFindFormatType = true;
                        oLogger.WriteLog(LogLevel.INFO,
                            String.Format("修正: {0}", existFormatType.OuterXml));

                        // existFormatTypeの@name、descriptionの
                        // 内容をimportFormatTypeと同様にupdateする
                        existFormatType.SelectSingleNode("@name").InnerText = importFormatType.SelectSingleNode("@name").InnerText;
                        existFormatType.SelectSingleNode("description").InnerText = importFormatType.SelectSingleNode("description").InnerText;

                        oLogger.WriteLog(LogLevel.INFO,
                            String.Format("更新: {0}", existFormatType.OuterXml));

                        foreach (XmlNode importDocumentType in importFormatType.SelectNodes("documentTypes/documentType"))
                        {
                            string importDocId = importDocumentType.SelectSingleNode("@id").InnerText;
                            foreach (XmlNode existDocumentType in existFormatType.SelectNodes("documentTypes/documentType"))
                            {
                                if (existDocumentType.SelectSingleNode("@id").InnerText == importDocId)
                                {
                                    // The loop breaks right after the removal, so only the first
                                    // documentType with that id is replaced.
                                    existDocumentType.ParentNode.RemoveChild(existDocumentType);

                                    oLogger.WriteLog(LogLevel.INFO,
                                        String.Format("削除: {0}", existDocumentType.OuterXml));

                                    break;
                                }
                            }
                            // The copy is appended whether or not a match was removed, so replaced
                            // entries move to the end of documentTypes.
                            XmlNode importNode = documentDoc.ImportNode(importDocumentType, true);
                            existFormatType.SelectSingleNode("documentTypes").AppendChild(importNode);

                            oLogger.WriteLog(LogLevel.INFO,
                                String.Format("追加: {0}", importNode.OuterXml));
                        }
                        // Only the first existing formatType with this id is merged.
                        break;
                    }
                }
                if (!bFindFormatType)
                {
                    // No existing formatType matched, so the pattern's formatType is copied in
                    // whole, with all its document types.
                    XmlNode importNode = documentDoc.ImportNode(importFormatType, true);
                    documentDoc.DocumentElement.SelectSingleNode("formatTypes").AppendChild(importNode);
                    oLogger.WriteLog(LogLevel.INFO,
                        String.Format("追加: {0}", importNode.OuterXml));
                }
            }
            // This timestamp is written even when the pattern had no formatType entries.
            documentDoc.DocumentElement.SelectSingleNode("lastUpdateTime").InnerText
                = GetUtcDateTime();

            DebutWriteXml(documentDoc);
            documentDoc.Save(DOCUMENT_TYPE_CONFIG);
        }

        /// <summary>
        /// applDataConfigタグの取り込みを行います。
        /// </summary>
        private void ImportApplDataConfig()
        {
            // Two independent merges run here, dataType first and then party, both keyed on the id
            // attribute. The first existing element with the same id is removed, and the pattern's
            // copy is appended at the end of its list.
            XmlDocument applDoc = new XmlDocument();
            applDoc.Load(APPL_DATA_CONFIG);

            // 取込まれるホルダのapplDataTypes配下のdataTypeタグ内項目「データ通番」が、
            // すでに取込み済みである取込み先ファイルのapplDataTypes配下のdataTypeタグ内項目「データ通番」に存在したら削除する。
            foreach (XmlNode importDataType in oPatternDoc.DocumentElement.SelectNodes("applDataConfig/applDataTypes/dataType"))
            {
                string importId = importDataType.SelectSingleNode("@id").InnerText;
                foreach (XmlNode existDataType in applDoc.DocumentElement.SelectNodes("applDataTypes/dataType"))
                {
                    if (existDataType.SelectSingleNode("@id").InnerText == importId)
                    {
                        // Removal is followed by break, so the loop stops before iterating further
                        // over the changed list.
                        existDataType.ParentNode.RemoveChild(existDataType);

                        oLogger.WriteLog(LogLevel.INFO,
                            String.Format("削除: {0}",existDataType.OuterXml));

                        break;
                    }
                }
                // The applDataTypes element must already exist in appl_data_config.xml for the
                // copy to be appended.
                XmlNode importNode = applDoc.ImportNode(importDataType, true);
                applDoc.DocumentElement.SelectSingleNode("applDataTypes").AppendChild(importNode);

                oLogger.WriteLog(LogLevel.INFO,
                    String.Format("追加: {0}", importNode.OuterXml));
            }
            // 取込まれるpartyと同じidのpartyが取込み先に存在した場合は削除して、
            // applParties配下に追加する。
            foreach (XmlNode importParty in oPatternDoc.DocumentElement.SelectNodes("applDataConfig/applParties/party"))
            {
                // Parties are keyed on id in the same way as data types; applParties must already
                // exist for the append below.
                string importId = importParty.SelectSingleNode("@id").InnerText;
                foreach (XmlNode existParty in applDoc.DocumentElement.SelectNodes("applParties/party"))
                {
                    if (existParty.SelectSingleNode("@id").InnerText == importId)
                    {
                        existParty.ParentNode.RemoveChild(existParty);

                        oLogger.WriteLog(LogLevel.INFO,
                             String.Format("削除: {0}", existParty.OuterXml));
                        break;
                    }
                }
                XmlNode importNode = applDoc.ImportNode(importParty, true);
                applDoc.DocumentElement.SelectSingleNode("applParties").AppendChild(importNode);

                oLogger.WriteLog(LogLevel.INFO,
                    String.Format("追加: {0}", importNode.OuterXml));
            }
            // The lastUpdateTime element must exist; the file is saved even when neither section
            // added anything.
            applDoc.DocumentElement.SelectSingleNode("lastUpdateTime").InnerText
                = GetUtcDateTime();
            DebutWriteXml(applDoc);
            applDoc.Save(APPL_DATA_CONFIG);
        }

        /// <summary>
        /// 取り込んだパターンファイルに取込み情報を書き込みます
        /// </summary>
        /// <param name="inputInfo">入力情報</param>
        private void SetInputInformation(InputInformation inputInfo)
        {
            // Both branches save oPatternDoc to inputInfo.PatternFilePath, which Import has just
            // set to the destination path.
            XmlNode node_inputConfig = oPatternDoc.DocumentElement.SelectSingleNode("inputConfig");

            // inputConfigタグが無い場合は作成します。
            if (node_inputConfig == null)
            {
                // The elements are created in the order clientId, companyCode, userId, password,
                // the same names GetInputInformation reads back.
                node_inputConfig = oPatternDoc.CreateElement("inputConfig");

                XmlNode node_clientId = oPatternDoc.CreateElement("clientId");
                node_clientId.InnerText = inputInfo.ClientId;
                node_inputConfig.AppendChild(node_clientId);

                XmlNode node_companyCode = oPatternDoc.CreateElement("companyCode");
                node_companyCode.InnerText = inputInfo.CompanyCode;
                node_inputConfig.AppendChild(node_companyCode);

                XmlNode node_userId = oPatternDoc.CreateElement("userId");
                node_userId.InnerText = inputInfo.UserId;
                node_inputConfig.AppendChild(node_userId);

                XmlNode node_password = oPatternDoc.CreateElement("password");
                node_password.InnerText = inputInfo.Password;
                node_inputConfig.AppendChild(node_password);

                oPatternDoc.DocumentElement.AppendChild(node_inputConfig);
                oPatternDoc.Save(inputInfo.PatternFilePath);
            }
            else
            {
                // An existing inputConfig must already contain all four children; their text is
                // overwritten.
                node_inputConfig.SelectSingleNode("clientId").InnerText = inputInfo.ClientId;
                node_inputConfig.SelectSingleNode("companyCode").InnerText = inputInfo.CompanyCode;
                node_inputConfig.SelectSingleNode("userId").InnerText = inputInfo.UserId;
                node_inputConfig.SelectSingleNode("password").InnerText = inputInfo.Password;
                oPatternDoc.Save(inputInfo.PatternFilePath);
            }

        }

        /// <summary>
        /// Builds a local timestamp with its UTC offset. For an offset of 09:00:00, ts.ToString()
        /// is "09:00:00"; dropping the last three characters gives "09:00", and a + is added, so
        /// the result ends in +09:00. A negative offset already starts with -, so -05:00:00 becomes
        /// -05:00, and a zero offset gives +00:00.
        /// </summary>
        private string GetUtcDateTime()
        {
            DateTime now = DateTime.Now;
            TimeSpan ts = TimeZone.CurrentTimeZone.GetUtcOffset(now);
            string time = now.ToString("yyyy-MM-ddTHH:mm:ss.fffffff");
            string timeZone = ts.ToString();
            timeZone = (ts.TotalHours >= 0 ? "+" : string.Empty) + timeZone.Substring(0, timeZone.Length - 3);
            return time + timeZone;
        }

        /// <summary>
        /// Called with each config document just before it is saved. Its body is empty, so the call
        /// changes nothing.
        /// </summary>
        private void DebutWriteXml(XmlNode node)
        {
        }
    }
}
