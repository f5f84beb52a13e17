/*
 * Reads a code-definition XML file into a three-level object tree: CodeDefinitionConfig holds the
 * file path and an array of tables, and each table holds its attributes and an array of records.
 * CodeDefinitionConfig.Load checks the path, parses the whole document, and walks from the
 * document element to translator and then to codeDefinition. It hands each table node to
 * CodeDefinitionConfigTable.Load, which in turn hands each record node to
 * CodeDefinitionConfigRecord.Load. Attribute values are fetched through XmlLoader together with
 * one ConfigParameterDefinition member per attribute, and the arrays keep the order in which nodes
 * are listed. Each call builds new objects and no state is shared between calls.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Xml;
using lanrinia.jallator.translate.common.department.v1_0.@enum;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.core.config.@enum;

namespace lanrinia.jallator.translate.core.config {
    /// <summary>
    /// コード定義パラメータクラスです。
    /// </summary>
    public class CodeDefinitionConfig {
        /// <summary>
        /// 与えられたXMLパスを読み、コード定義のコンフィグオブジェクトに値を詰めて返却します。
        /// </summary>
        /// <param name="configFilePath">XMLパス</param>
        /// <returns>読まれたコード定義パラメータのコンフィグオブジェクト値</returns>
        public static CodeDefinitionConfig Load(string configFilePath) {
            // A null path and an empty string both end here with ArgumentNullException, before the
            // file system is touched.
            if(string.IsNullOrEmpty(configFilePath)) {
                throw new ArgumentNullException("configFilePath");
            }

            // A missing file is reported as a TranslatorException carrying
            // ConfigExceptionType.FileNotFound, so callers can tell it
            // apart from argument errors.
            if(!File.Exists(configFilePath)) {
                // File.Exists also returns false for a malformed path or one the process may not
                // read, so those cases are reported as FileNotFound too rather than as an IO
                // error.
                throw new TranslatorException(ConfigExceptionType.FileNotFound);
            }

            XmlDocument configRoot = new XmlDocument();
           
            // The whole file is parsed at once; malformed XML throws XmlException here, before any
            // config object is created.
            configRoot.Load(configFilePath);

            CodeDefinitionConfig conf = new CodeDefinitionConfig();
            // このパラメータクラスのXMLファイルパスを格納します。
            conf.ConfigFilePath = configFilePath;

            XmlNode rootElement = configRoot.DocumentElement;
            // ルートエレメントを元にした必要な要素ノードを均等に取得
            XmlNode confTra = XmlLoader.GetNode(rootElement, "translator");
            // The element path is document element, then translator, then codeDefinition, each
            // looked up from the node found just before it.
            XmlNode confCodeDef = XmlLoader.GetNode(confTra, "codeDefinition");

            #region codeDefinition.table 

            // codeDefinition/tableの均等取得
            List<CodeDefinitionConfigTable> confCodeDefTablesList = new List<CodeDefinitionConfigTable>();

            // Tables are added in the order they are listed, and Id values are not compared, so
            // two tables with the same id both end up in the array. If no table node is listed,
            // CodeDefConfTable becomes an empty array.
            foreach (XmlNode codeTableNode in XmlLoader.GetNodeList(confCodeDef, "table")) {
                CodeDefinitionConfigTable confCodeDefTable = CodeDefinitionConfigTable.Load(codeTableNode);
                
                // コードテーブルのリストに取得した値を追加
                confCodeDefTablesList.Add(confCodeDefTable);
            }

            // codeDefinitionのコンフィグオブジェクトのコードテーブルリストに値を格納
            conf.CodeDefConfTable = confCodeDefTablesList.ToArray();
            #endregion codeDefinition.table 

            return conf;
        }

        /// <summary>
        /// コンフィグパスを取得・格納します。
        /// </summary>
        public string ConfigFilePath { get; private set; }

        /// <summary>
        /// コード定義テーブルのコンフィグオブジェクトの配列を格納します。
        /// </summary>
        public CodeDefinitionConfigTable[] CodeDefConfTable { get; set; }
    }

    /// <summary>
    /// コード定義パラメータのコンフィグオブジェクトのテーブルクラスです。
    /// </summary>
    public class CodeDefinitionConfigTable {
        /// <summary>
        /// 与えられたXmlNodeを参照し、コード定義パラメータのコンフィグ
        /// テーブル要素値を取得して格納します。
        /// </summary>
        /// <param name="node">codeDefinition/tableに該当するXMLノード</param>
        /// <returns>コード定義パラメータのコンフィグテーブル要素値</returns>
        public static CodeDefinitionConfigTable Load(XmlNode node) {
            CodeDefinitionConfigTable codeDefTable = new CodeDefinitionConfigTable();

            // int.Parse needs the attribute text to be a plain integer: "12" gives 12, while "",
            // "1.5" or a value beyond Int32 range throws and aborts the whole file load.
            codeDefTable.Id = 
                int.Parse(XmlLoader.GetNodeValue(node, "@id", ConfigParameterDefinition._conf_tra_codeDefConf_tbl__a_id));
            codeDefTable.Name = 
                XmlLoader.GetNodeValue(node, "@name", ConfigParameterDefinition._conf_tra_codeDefConf_tbl__a_name);
            // The overload that takes a Type returns a value that is cast straight to
            // WordTypeCode. Type.GetType with a name that is not assembly-qualified searches only
            // the calling assembly and mscorlib, so the enum must be found there.
            codeDefTable.IdWordTypeCode =
                (WordTypeCode)XmlLoader.GetNodeValue(node, "@idWordTypeCode", ConfigParameterDefinition._conf_tra_codeDefConf_tbl__a_idWordTypeCode, 
                                                                              Type.GetType("lanrinia.jallator.translate.core.config.enum.WordTypeCode"));
            // IdMaxByteLength and NameMaxByteLength are byte counts parsed the same way as Id;
            // their range is not checked here, so 0 or negative values are stored as written.
            codeDefTable.IdMaxByteLength =
                int.Parse(XmlLoader.GetNodeValue(node, "@idMaxByteLength", ConfigParameterDefinition._conf_tra_codeDefConf_tbl__a_idMaxByteLength));
            codeDefTable.NameWordTypeCode =
                (WordTypeCode)XmlLoader.GetNodeValue(node, "@nameWordTypeCode", ConfigParameterDefinition._conf_tra_codeDefConf_tbl__a_nameWordTypeCode,
                                                                                Type.GetType("lanrinia.jallator.translate.core.config.enum.WordTypeCode"));
            codeDefTable.NameMaxByteLength =
                int.Parse(XmlLoader.GetNodeValue(node, "@nameMaxByteLength", ConfigParameterDefinition._conf_tra_codeDefConf_tbl__a_nameMaxByteLength));
            codeDefTable.Explanation =
                XmlLoader.GetNodeValue(node, "@explanation", ConfigParameterDefinition._conf_tra_codeDefConf_tbl__a_explanation);

            #region codeDefinition/table/record

            List<CodeDefinitionConfigRecord> codeDefRecordsList = new List<CodeDefinitionConfigRecord>();

            // Records are loaded one per record node in listed order and stored as a new array on
            // this table only.
            foreach (XmlNode codeDefRecordNode in XmlLoader.GetNodeList(node, "record")) {
                CodeDefinitionConfigRecord codeDefRecord = CodeDefinitionConfigRecord.Load(codeDefRecordNode);

                // コード定義レコードのリストに値を追加
                codeDefRecordsList.Add(codeDefRecord);
            }

            // コード定義テーブルのコンフィグオブジェクトのコード定義レコードリストに値を格納
            codeDefTable.CodeDefConfRec = codeDefRecordsList.ToArray();

            #endregion codeDefinition/table/record

            return codeDefTable;
        }

        /// <summary>
        /// テーブルIDを格納します。
        /// </summary>
        public int Id {get; set; }

        /// <summary>
        /// 管理用のテーブル名を格納します。
        /// </summary>
        public string Name { get; set; }

        /// <summary>
        /// コードIDの文字列種類を格納します。
        /// </summary>
        public WordTypeCode IdWordTypeCode { get; set; }

        /// <summary>
        /// コードIDの最大バイト長を格納します。
        /// </summary>
        public int IdMaxByteLength { get; set; }

        /// <summary>
        /// コード名の文字列種類を格納します。
        /// </summary>
        public WordTypeCode NameWordTypeCode { get; set; }

        /// <summary>
        /// コード名の最大バイト長を格納します。
        /// </summary>
        public int NameMaxByteLength { get; set; }

        /// <summary>
        /// 説明文を格納します。
        /// </summary>
        public string Explanation { get; set; }

        /// <summary>
        /// コード定義のコンフィグオブジェクトのレコードの配列を格納します。
        /// </summary>
        public CodeDefinitionConfigRecord[] CodeDefConfRec { get; set; }
    }

    /// <summary>
    /// コード定義パラメータのコンフィグオブジェクトのレコードクラスです。
    /// </summary>
    public class CodeDefinitionConfigRecord {
        /// <summary>
        /// 与えられたXmlNodeを参照し、コード定義パラメータのコンフィグ
        /// レコード要素値を取得して格納します。
        /// </summary>
        /// <param name="node">codeDefinition/table/recordに該当するXMLノード</param>
        /// <returns>コード定義パラメータのコンフィグレコード要素値</returns>
        public static CodeDefinitionConfigRecord Load(XmlNode node) {
            CodeDefinitionConfigRecord codeDefRecord = new CodeDefinitionConfigRecord();

            // Unlike the table Id, the record Id stays as the attribute text, so a code such as
            // "007" keeps its leading zeros and non-numeric codes load without error.
            codeDefRecord.Id = 
                XmlLoader.GetNodeValue(node, "@id", ConfigParameterDefinition._conf_tra_codeDefConf_tbl_rec__a_id);
            codeDefRecord.Name =
                XmlLoader.GetNodeValue(node, "@name", ConfigParameterDefinition._conf_tra_codeDefConf_tbl_rec__a_name);
            codeDefRecord.Explanation =
                XmlLoader.GetNodeValue(node, "@explanation", ConfigParameterDefinition._conf_tra_codeDefConf_tbl_rec__a_explanation);

            return codeDefRecord;
        }

        /// <summary>
        /// コードIDを格納します。
        /// </summary>
        public string Id { get; set; }

        /// <summary>
        /// コード名を格納します。
        /// </summary>
        public string Name { get; set; }

        /// <summary>
        /// 説明文を格納します。
        /// </summary>
        public string Explanation { get; set; }

    }
}
