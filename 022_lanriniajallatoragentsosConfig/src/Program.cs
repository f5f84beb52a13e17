/*
 * Adds four data types to two XML configuration files in the conf folder of the install directory
 * named by an environment variable. Main builds both paths and calls AppendDocType, then
 * AppendApplData. Each of those loads its file, builds one element per entry from the parallel
 * arrays, replaces any entry with the same ID and saves. The documentType entries carry the long
 * IDs under the SecondGenEDI format, and the dataType entries point back to them by that long ID
 * and format name. Running it again replaces the entries it wrote before rather than adding
 * copies.
 */
using System;
using System.Configuration;
using System.IO;
using System.Xml;
using System.Diagnostics;
using System.Xml.XPath;

namespace lanrinia.jallator.agent.sosConfig
{
    class ConfigXmlUpdater
    {
        static string docType = "document_type_config.xml";
        static string applData = "appl_data_config.xml";

        //  データID
        static string[] dataId = {
                "DepartmentStore_SalesDataReportItem",
                "Purchase_ReturnNotification",
                "Consignment_ReturnNotification",
                "DepartmentStore_InventoryReportTransfer"
        };

        //  短縮ID
        static string[] dataIdShort = {
                "SalesDataItem",
                "Pur_Return",
                "Con_Return",
                "InventoryTransfer"
        };

        //  名称
        static string[] dataName = {
                "POS売上（商品別集計）",
                "返品",
                "返送",
                "店頭在庫移動"
        };

        //  方向
        static string dataDirection = "both";
        //  拡張子
        static string dataExtension = "xml";
        //  フォーマットタイプ
        static string formatType = "SecondGenEDI";

        static void Main(string[] args)
        {
            //  環境変数からインストールフォルダのパスを取得する
            string dir = System.Environment.GetEnvironmentVariable("BIZXCLIENT_HOME");

            // If the variable is unset or empty, no file is touched and the program just exits.
            if (!string.IsNullOrEmpty(dir))
            {
                string dc = Path.Combine(dir, "conf");

                // Each call catches its own exceptions, so a failure on the first file does not
                // stop the second.
                AppendDocType(Path.Combine(dc, docType));
                AppendApplData(Path.Combine(dc, applData));
            }
        }

        /// <summary>
        /// Configに情報を追記
        /// </summary>
        /// <param name="fileName"></param>
        static void AppendDocType(string fileName)
        {
            try
            {
                XmlDocument xmldoc = new XmlDocument();
                // With no resolver, external DTDs or entities that the file refers to are not
                // fetched while loading.
                xmldoc.XmlResolver = null;
                //  ドキュメントを読み込み
                xmldoc.Load(fileName);

                //  ルートを取得
                XmlNode root = xmldoc.DocumentElement;

                // Index i selects the same data type in dataId, dataName and dataIdShort, so the
                // arrays must keep four entries in matching order.
                for (int i = 0; i < 4; i++)
                {
                    //  新規の子要素を作成
                    XmlElement node1 = xmldoc.CreateElement("documentType");
                    node1.SetAttribute("id", dataId[i]);
                    node1.SetAttribute("name", dataName[i]);

                    XmlElement node2 = xmldoc.CreateElement("description");
                    node2.InnerText = dataName[i];

                    node1.AppendChild(node2);

                    //  指定のidの子要素がひとつだけ取得できる
                    XmlNode formatNode = root.SelectSingleNode("//formatType[@id = '" + formatType + "']");
                    // The formatType search covers the whole document. If no formatType has the id
                    // SecondGenEDI, formatNode is null and this line throws, and the outer catch
                    // logs it without saving the file.
                    XmlNode docNode = formatNode.SelectSingleNode("documentTypes");

                    try
                    {
                        // On a first run no entry with this id exists, so SelectSingleNode returns
                        // null and RemoveChild throws. The empty catch then leaves a plain append,
                        // while an existing entry is removed first. For example, at i = 1 any
                        // documentType with the id Purchase_ReturnNotification is replaced.
                        XmlNode delNode = docNode.SelectSingleNode("documentType[@id = '" + dataId[i] + "']");
                        docNode.RemoveChild(delNode);
                    }
                    catch
                    {
                    }
                    docNode.AppendChild(node1);
                }

                //  ドキュメントを保存
                xmldoc.Save(fileName);


            }
            //  処理失敗
            catch (Exception e)
            {
                // Errors only go to trace listeners, and Main gets no sign that anything failed.
                Trace.WriteLine(e);
            }
        }

        //  Config追記
        static void AppendApplData(string fileName)
        {
            try
            {
                XmlDocument xmldoc = new XmlDocument();
                xmldoc.XmlResolver = null;

                //  ドキュメントを読み込み
                xmldoc.Load(fileName);

                //  ルートを取得
                XmlNode root = xmldoc.DocumentElement;

                for (int i = 0; i < 4; i++)
                {
                    //  新規要素
                    XmlElement typeNode = xmldoc.CreateElement("dataType");
                    typeNode.SetAttribute("direction", dataDirection);
                    typeNode.SetAttribute("id", dataIdShort[i]);

                    //  新規の子要素を作成
                    XmlElement nameNode = xmldoc.CreateElement("name");
                    nameNode.InnerText = dataName[i];
                    //  新規の子要素を作成
                    XmlElement descNode = xmldoc.CreateElement("description");
                    descNode.InnerText = dataName[i];
                    //  新規の子要素を作成
                    XmlElement docNode = xmldoc.CreateElement("documentType");
                    //  新規の子要素を作成
                    XmlElement formatNode = xmldoc.CreateElement("formatType");
                    //  新規の子要素を作成
                    XmlElement extNode = xmldoc.CreateElement("extension");
                    // The long ID and the format name here match the documentType id and
                    // formatType id written by AppendDocType, which links the two files.
                    docNode.InnerText = dataId[i];
                    formatNode.InnerText = formatType;
                    extNode.InnerText = dataExtension;

                    // Appending in this order fixes the child order of each dataType: name,
                    // description, documentType, formatType, extension.
                    typeNode.AppendChild(nameNode);
                    typeNode.AppendChild(descNode);
                    typeNode.AppendChild(docNode);
                    typeNode.AppendChild(formatNode);
                    typeNode.AppendChild(extNode);

                    //  指定のidの子要素がひとつだけ取得できる
                    XmlNode applNode = root.SelectSingleNode("//applDataConfig/applDataTypes");

                    try
                    {
                        // This works the same way as in AppendDocType but is keyed on the short
                        // ID, so at i = 1 any dataType with the id Pur_Return is replaced.
                        XmlNode delNode = applNode.SelectSingleNode("dataType[@id = '" + dataIdShort[i] + "']");
                        applNode.RemoveChild(delNode);
                    }
                    catch
                    {
                    }


                    applNode.AppendChild(typeNode);

                }


                //  ドキュメントを保存
                xmldoc.Save(fileName);
            }

            //  処理失敗
            catch (Exception e)
            {
                // As in AppendDocType, the exception is only traced and the file stays as it was
                // loaded.
                Trace.WriteLine(e);
            }
        }
    }
}

namespace lanrinia.jallator.agent.sosConfig.Properties
{


    [global::System.Runtime.CompilerServices.CompilerGeneratedAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0")]
    internal sealed partial class Settings :
        global::System.Configuration.ApplicationSettingsBase
    {
        /// <summary>
        /// Synchronized wraps the single shared instance, so its property access is synchronized
        /// across threads.
        /// </summary>
        private static Settings defaultInstance = ((Settings)(global::System.Configuration.ApplicationSettingsBase.Synchronized(new Settings())));

        /// <summary>
        /// Every call returns that same wrapped instance.
        /// </summary>
        public static Settings Default
        {
            get
            {
                return defaultInstance;
            }
        }
    }
}
