/*
 * Reads a CSV message-definition XML file into an object tree: CsvFormatDefinitionConfig holds the
 * path and an array of tables. Each table holds its format settings plus arrays of field records
 * and choose groups, and each choose group holds an array of items. CsvFormatDefinitionConfig.Load
 * checks and parses the file, walks from the document element to translator and then to
 * csvFormatDefinition, and passes each table node down. From there each level's Load passes its
 * child nodes to the next level's Load. Numeric attributes go through int.Parse, flags count as
 * true only for "1", and code attributes are cast to enums. Enum values are only validated later,
 * when GetEncoding or GetLineFeedString is called on a table.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Text;
using System.Xml;
using lanrinia.jallator.translate.common.department.v1_0.@enum;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.core.config.@enum;

namespace lanrinia.jallator.translate.core.config {
    /// <summary>
    /// CSV電文定義クラスです。
    /// </summary>
    public class CsvFormatDefinitionConfig {
        /// <summary>
        /// 与えられたXMLパスを読み、CSV電文定義のコンフィグオブジェクトに値を詰めて返却します。
        /// </summary>
        /// <param name="configFilePath">XMLパス</param>
        /// <returns>読まれたCSV電文定義パラメータのコンフィグオブジェクト値</returns>
        public static CsvFormatDefinitionConfig Load(string configFilePath) {
            // Both null and "" raise ArgumentNullException here, ahead of any file access.
            if(string.IsNullOrEmpty(configFilePath)) {
                throw new ArgumentNullException("configFilePath");
            }

            // Besides a truly absent file, File.Exists returns false for a malformed or unreadable
            // path, and all of these become TranslatorException with FileNotFound.
            if(!File.Exists(configFilePath)) {
                throw new TranslatorException(ConfigExceptionType.FileNotFound);
            }

            XmlDocument configRoot = new XmlDocument();

            // Parsing happens before any object is built, so malformed XML throws XmlException and
            // no partial config is returned.
            configRoot.Load(configFilePath);

            CsvFormatDefinitionConfig conf = new CsvFormatDefinitionConfig();
            // CsvFormatDefinitionConfigのXMLファイルのあるパスを格納する
            conf.ConfigFilePath = configFilePath;

            XmlNode rootElement = configRoot.DocumentElement;
            // ルートエレメントを元にした必要な要素ノードを均等に取得
            XmlNode confTra = XmlLoader.GetNode(rootElement, "translator");
            // The element path is document element, then translator, then csvFormatDefinition,
            // each looked up from the node found just before it.
            XmlNode confCsvFormDef = XmlLoader.GetNode(confTra, "csvFormatDefinition");

            #region csvFormatDefinition.table 

            // csvFormatDefinition/tableの均等取得
            List<CsvFormatDefinitionConfigTable> confCsvFormDefTablesList = new List<CsvFormatDefinitionConfigTable>();

            // Tables keep their listed order in CsvFormDefConfTable; duplicate table ids are kept
            // side by side and not merged. If no table node is listed, the array is empty.
            foreach(XmlNode csvFormTableNode in XmlLoader.GetNodeList(confCsvFormDef, "table")) {
                CsvFormatDefinitionConfigTable confCsvFormDefTable = CsvFormatDefinitionConfigTable.Load(csvFormTableNode);

                // CSV電文定義テーブルのリストに取得した値を追加
                confCsvFormDefTablesList.Add(confCsvFormDefTable);
            }

            // csvFormatDefinitionのコンフィグオブジェクトのテーブルリストに値を格納
            conf.CsvFormDefConfTable = confCsvFormDefTablesList.ToArray();
            #endregion csvFormatDefinition.table 

            return conf;
        }

        /// <summary>
        /// コンフィグパスを取得・格納します。
        /// </summary>
        public string ConfigFilePath { get; private set; }

        /// <summary>
        /// CSV電文定義のコンフィグテーブルオブジェクトの配列を格納します。
        /// </summary>
        public CsvFormatDefinitionConfigTable[] CsvFormDefConfTable { get; set; }
    }

    /// <summary>
    /// CSV電文定義のコンフィグオブジェクトのテーブルクラスです。
    /// </summary>
    public class CsvFormatDefinitionConfigTable {
        /// <summary>
        /// 与えられたXmlNodeを参照し、CSV電文定義のコンフィグテーブル要素値を取得して格納します。
        /// </summary>
        /// <param name="node">csvFormatDefinition/tableに該当するXMLノード</param>
        /// <returns>CSV電文定義のコンフィグテーブル要素値</returns>
        public static CsvFormatDefinitionConfigTable Load(XmlNode node) {
            CsvFormatDefinitionConfigTable csvFormDefTable = new CsvFormatDefinitionConfigTable();

            // The id text must parse as an Int32: "3" gives 3, while "", "3a" or an out-of-range
            // number throws and stops the whole load.
            csvFormDefTable.Id = 
                int.Parse(XmlLoader.GetNodeValue(node, "@id", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl__a_id));
            csvFormDefTable.Name =
                XmlLoader.GetNodeValue(node, "@name", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl__a_name);
            // The flag is true only for the exact text "1"; "0", "true", "01", " 1" and any other
            // text all give false.
            csvFormDefTable.FlexibleLengthFlag =
                XmlLoader.GetNodeValue(node, "@flexibleLengthFlag", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl__a_flexibleLengthFlag) == "1" ? true : false;
            // Delimiter and QuoteMark are stored as the raw attribute strings and are not
            // converted to char here.
            csvFormDefTable.Delimiter =
                XmlLoader.GetNodeValue(node, "@delimiter", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl__a_delimiter);
            csvFormDefTable.QuoteMark =
                XmlLoader.GetNodeValue(node, "@quoteMark", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl__a_quoteMark);
            // The returned value is cast to EncodingCode without a range check, so an unnamed
            // numeric value loads quietly and only fails when GetEncoding is called.
            csvFormDefTable.EncodingCode =
                (EncodingCode)XmlLoader.GetNodeValue(node, "@encodingCode", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl__a_encodingCode,
                                                                               Type.GetType("lanrinia.jallator.translate.core.config.enum.EncodingCode"));
            // Like EncodingCode, this cast accepts any value; undefined codes surface later as a
            // ConfigException from GetLineFeedString.
            csvFormDefTable.LinefeedCharCode =
                (LinefeedCharCode)XmlLoader.GetNodeValue(node, "@linefeedCharCode", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl__a_linefeedCharCode,
                                                                               Type.GetType("lanrinia.jallator.translate.core.config.enum.LinefeedCharCode"));
            csvFormDefTable.Explanation =
                XmlLoader.GetNodeValue(node, "@explanation", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl__a_explanation);

            #region csvFormatDefinition/table/record

            List<CsvFormatDefinitionConfigRecord> csvFormDefRecordsList = new List<CsvFormatDefinitionConfigRecord>();

            // Field records are collected in listed order, and that order is what
            // CsvFormDefConfRec holds.
            foreach(XmlNode csvFormDefRecordNode in XmlLoader.GetNodeList(node, "record")) {
                CsvFormatDefinitionConfigRecord csvFormDefRecord = CsvFormatDefinitionConfigRecord.Load(csvFormDefRecordNode);

                // CSV電文定義レコードのリストに値を追加
                csvFormDefRecordsList.Add(csvFormDefRecord);
            }

            // CSV電文定義テーブルのコンフィグオブジェクトのCSV電文定義レコードリストに値を格納
            csvFormDefTable.CsvFormDefConfRec = csvFormDefRecordsList.ToArray();

            #endregion csvFormatDefinition/table/record

            #region csvFormatDefinition/table/chooseGroup

            List<CsvFormatDefinitionConfigChooseGroup> csvFormDefChooseGroupList = new List<CsvFormatDefinitionConfigChooseGroup>();

            // Choose groups are read separately from the records once the records are done. No
            // record's ChooseGroupId is compared with these group ids while loading.
            foreach(XmlNode csvFormDefChooseGroupNode in XmlLoader.GetNodeList(node, "chooseGroup")) {
                CsvFormatDefinitionConfigChooseGroup csvFormDefChooseGroup = CsvFormatDefinitionConfigChooseGroup.Load(csvFormDefChooseGroupNode);

                csvFormDefChooseGroupList.Add(csvFormDefChooseGroup);
            }

            // CSV電文定義テーブルのコンフィグオブジェクトのCSV電文定義チューズグループリストに値を格納
            csvFormDefTable.CsvFormDefConfChooseGroup = csvFormDefChooseGroupList.ToArray();

            #endregion csvFormatDefinition/table/chooseGroup

            return csvFormDefTable;
        }

        /// <summary>
        /// テーブルIDを格納します。
        /// </summary>
        public int Id { get; set; }

        /// <summary>
        /// 管理用のテーブル名を格納します。
        /// </summary>
        public string Name { get; set; }

        /// <summary>
        /// 可変長フラグを格納します。
        /// ビット値になっているので、指定値が1のときtrueを格納します。
        /// </summary>
        public bool FlexibleLengthFlag { get; set; }

        /// <summary>
        /// 使用デリミタを格納します。
        /// 最大桁数は1となります。
        /// </summary>
        public string Delimiter { get; set; }

        /// <summary>
        /// 使用クォートマークを格納します。
        /// 最大桁数は1となります。
        /// </summary>
        public string QuoteMark { get; set; }

        /// <summary>
        /// 使用する文字コード
        /// </summary>
        public EncodingCode EncodingCode { get; set; }

        /// <summary>
        /// 使用改行コード
        /// </summary>
        public LinefeedCharCode LinefeedCharCode { get; set; }

        /// <summary>
        /// 説明文を格納します。
        /// </summary>
        public string Explanation { get; set; }

        /// <summary>
        /// CSV電文定義コンフィグオブジェクトのレコードの配列を格納します。
        /// </summary>
        public CsvFormatDefinitionConfigRecord[] CsvFormDefConfRec { get; set; }

        /// <summary>
        /// CSV電文定義コンフィグオブジェクトのチューズグループの配列を格納します。
        /// </summary>
        public CsvFormatDefinitionConfigChooseGroup[] CsvFormDefConfChooseGroup { get; set; }

        /// <summary>
        /// 使用する文字コードを取得します。
        /// </summary>
        /// <returns>文字コードに対応するEncodingクラスのインスタンス</returns>
        public Encoding GetEncoding() {
            // Maps the stored code to a .NET encoding by name on every call: Shift_JIS gives
            // "shift_jis", UTF_8 gives "utf-8" and EUC_JP gives "euc-jp".
            switch(EncodingCode) {
                case EncodingCode.Shift_JIS:
                    return Encoding.GetEncoding("shift_jis");
                case EncodingCode.UTF_8:
                    return Encoding.GetEncoding("utf-8");
                case EncodingCode.EUC_JP:
                    return Encoding.GetEncoding("euc-jp");
                default:
                    // Reached by any EncodingCode other than the three listed, for example a
                    // number cast into the enum at load time that has no named member.
                    throw new ConfigException("定義されていないencodingCodeが指定されています。");
            }
        }

        /// <summary>
        /// 使用する改行コードを取得します。
        /// </summary>
        /// <returns>改行コードに対応するのstringクラスインスタンス</returns>
        public string GetLineFeedString() {
            // Returns the line terminator text: CRLF gives the two characters "\r\n", while CR and
            // LF each give one character.
            switch(LinefeedCharCode) {
                case LinefeedCharCode.CRLF:
                    return "\r\n";
                case LinefeedCharCode.CR:
                    return "\r";
                case LinefeedCharCode.LF:
                    return "\n";
                default:
                    // Any other LinefeedCharCode, including an unnamed numeric value from the
                    // load-time cast, raises ConfigException here instead of returning a default
                    // terminator.
                    throw new ConfigException("定義されていないLinefeedCharCodeが指定されています。");
            }
        }
    }

    /// <summary>
    /// CSV電文定義のコンフィグオブジェクトのレコードクラスです。
    /// </summary>
    public class CsvFormatDefinitionConfigRecord {
        /// <summary>
        /// 与えられたXmlNodeを参照し、CSV電文定義のコンフィグテーブルレコード要素値を取得して格納します。
        /// </summary>
        /// <param name="node">csvFormatDefinition/table/recordに該当するXMLノード</param>
        /// <returns>CSV電文定義のコンフィグテーブルレコード要素値</returns>
        public static CsvFormatDefinitionConfigRecord Load(XmlNode node) {
            CsvFormatDefinitionConfigRecord csvFormDefRecord = new CsvFormatDefinitionConfigRecord();

            // The record id must be integer text; a parse failure here ends the load of the whole
            // file, not just this record.
            csvFormDefRecord.Id =
                int.Parse(XmlLoader.GetNodeValue(node, "@id", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_rec__a_id));
            csvFormDefRecord.Name =
                XmlLoader.GetNodeValue(node, "@name", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_rec__a_name);
            // Uses the same rule as FlexibleLengthFlag: only the exact text "1" makes the field
            // required.
            csvFormDefRecord.RequiredFlag =
                XmlLoader.GetNodeValue(node, "@requiredFlag", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_rec__a_requiredFlag) == "1" ? true : false;
            // Whatever text GetNodeValue returns for chooseGroupId must parse as an integer, even
            // for records that belong to no group.
            csvFormDefRecord.ChooseGroupId =
                int.Parse(XmlLoader.GetNodeValue(node, "@chooseGroupId", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_rec__a_chooseGroupId));
            csvFormDefRecord.WordTypeCode =
                (WordTypeCode)XmlLoader.GetNodeValue(node, "@wordTypeCode", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_rec__a_wordTypeCode,
                                                                               Type.GetType("lanrinia.jallator.translate.core.config.enum.WordTypeCode"));
            // MaxLength, MinLength and DecimalLength are parsed independently of each other, so a
            // MinLength larger than MaxLength is stored without error.
            csvFormDefRecord.MaxLength =
                int.Parse(XmlLoader.GetNodeValue(node, "@maxLength", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_rec__a_maxLength));
            csvFormDefRecord.MinLength =
                int.Parse(XmlLoader.GetNodeValue(node, "@minLength", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_rec__a_minLength));
            csvFormDefRecord.DecimalLength =
                int.Parse(XmlLoader.GetNodeValue(node, "@decimalLength", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_rec__a_decimalLength));
            // The cast is not range-checked, so any value converted to LengthOverBehaviorCode is
            // stored as given.
            csvFormDefRecord.LengthOverBehaviorCode =
                (LengthOverBehaviorCode)XmlLoader.GetNodeValue(node, "@lengthOverBehaviorCode", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_rec__a_lengthOverBehaviorCode,
                                                                                               Type.GetType("lanrinia.jallator.translate.core.config.enum.LengthOverBehaviorCode"));
            // MaxByteLength counts bytes, so its meaning depends on the table's encoding: one
            // full-width character takes 2 bytes in Shift_JIS but 3 in UTF-8.
            csvFormDefRecord.MaxByteLength =
                int.Parse(XmlLoader.GetNodeValue(node, "@maxByteLength", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_rec__a_maxByteLength));
            // PaddingTypeCode is cast without a range check, and PaddingChar stays a raw string
            // whose length is not checked here.
            csvFormDefRecord.PaddingTypeCode =
                (PaddingTypeCode)XmlLoader.GetNodeValue(node, "@paddingTypeCode", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_rec__a_paddingTypeCode,
                                                                                               Type.GetType("lanrinia.jallator.translate.core.config.enum.PaddingTypeCode"));
            csvFormDefRecord.PaddingChar =
                XmlLoader.GetNodeValue(node, "@paddingChar", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_rec__a_paddingChar);
            csvFormDefRecord.Explanation =
                XmlLoader.GetNodeValue(node, "@explanation", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_rec__a_explanation);

            return csvFormDefRecord;
        }

        /// <summary>
        /// ユニークなレコードIDを格納します
        /// </summary>
        public int Id { get; set; }

        /// <summary>
        /// 管理者向けの文字列を格納します。
        /// </summary>
        public string Name { get; set; }

        /// <summary>
        /// 必須フラグ。
        /// ビットフラグが1であったらtrueを返却する。
        /// </summary>
        public bool RequiredFlag { get; set; }

        /// <summary>
        /// チューズグループID。
        /// チューズグループでセットで扱う場合にIDを格納しておく。
        /// </summary>
        public int ChooseGroupId { get; set; }

        /// <summary>
        /// 文字種別を表しています
        /// </summary>
        public WordTypeCode WordTypeCode { get; set; }

        /// <summary>
        /// 最大文字列長さを表します。
        /// </summary>
        public int MaxLength { get; set; }

        /// <summary>
        /// 最小文字列長さを表します。
        /// </summary>
        public int MinLength { get; set; }

        /// <summary>
        /// 小数点桁数。
        /// この長さを値の指定に使用する時、
        /// 指定値は文字列長さでは無いので注意。
        /// 0の事も有り得る
        /// </summary>
        public int DecimalLength { get; set; }

        /// <summary>
        /// 文字列長さ超過時の対応法
        /// 指定値による対応法を表す
        /// </summary>
        public LengthOverBehaviorCode LengthOverBehaviorCode { get; set; }

        /// <summary>
        /// バイト数にして最大文字列長。
        /// 最大バイト長さ。
        /// この長さを値の指定に使用する時、
        /// 指定値は文字列長さでは無いので注意。
        /// 0の事も有り得る
        /// </summary>
        public int MaxByteLength { get; set; }

        /// <summary>
        /// パディング文字種別
        /// パディングとは、余った文字列長さを
        /// 任意の文字列で埋める事を指す
        /// </summary>
        public PaddingTypeCode PaddingTypeCode { get; set; }

        /// <summary>
        /// パディング用文字
        /// </summary>
        public string PaddingChar { get; set; }

        /// <summary>
        /// 説明文を格納します。
        /// </summary>
        public string Explanation { get; set; }
    }

    /// <summary>
    /// CSV電文定義のコンフィグオブジェクトのチューズグループクラスです。
    /// </summary>
    public class CsvFormatDefinitionConfigChooseGroup{
        /// <summary>
        /// 与えられたXmlNodeを参照し、CSV電文定義のコンフィグテーブルチューズグループ要素値を取得して格納します。
        /// </summary>
        /// <param name="node">csvFormatDefinition/table/chooseGroupに該当するXMLノード</param>
        /// <returns>CSV電文定義のコンフィグテーブルチューズグループ要素値</returns>
        public static CsvFormatDefinitionConfigChooseGroup Load(XmlNode node) {
            CsvFormatDefinitionConfigChooseGroup csvFormDefChooseGroup = new CsvFormatDefinitionConfigChooseGroup();

            // The group id must be integer text; it is the value that a record's ChooseGroupId
            // would have to match.
            csvFormDefChooseGroup.Id =
                int.Parse(XmlLoader.GetNodeValue(node, "@id", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_chooseGroup__a_id));
            csvFormDefChooseGroup.Name =
                XmlLoader.GetNodeValue(node, "@name", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_chooseGroup__a_name);
            csvFormDefChooseGroup.Explanation =
                XmlLoader.GetNodeValue(node, "@explanation", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_chooseGroup__a_explanation);

            List<CsvFormatDefinitionConfigChooseGroupItem> csvFormDefChooseGroupItemsList = new List<CsvFormatDefinitionConfigChooseGroupItem>();

            // Items are loaded in listed order; a group with no item nodes gets an empty item
            // array.
            foreach (XmlNode csvFormDefChooseGroupItemNode in XmlLoader.GetNodeList(node, "item")) {
                CsvFormatDefinitionConfigChooseGroupItem csvFormDefChooseGroupItem = CsvFormatDefinitionConfigChooseGroupItem.Load(csvFormDefChooseGroupItemNode);

                // チューズグループアイテムのリストに値を追加
                csvFormDefChooseGroupItemsList.Add(csvFormDefChooseGroupItem);
            }

            // CSV電文定義テーブルのチューズグループコンフィグオブジェクトの
            // チューズグループアイテムリストに値を格納
            csvFormDefChooseGroup.CsvFormDefConfChooseGroupItem = csvFormDefChooseGroupItemsList.ToArray();

            return csvFormDefChooseGroup;
        }

        /// <summary>
        /// チューズグループIDを格納します。
        /// </summary>
        public int Id { get; set; }

        /// <summary>
        /// チューズグループ名を格納します。
        /// </summary>
        public string Name { get; set; }

        /// <summary>
        /// 説明文を格納します。
        /// </summary>
        public string Explanation { get; set; }

        /// <summary>
        /// Holds the items of this choose group in listed order, and each item carries only an
        /// integer Id.
        /// </summary>
        public CsvFormatDefinitionConfigChooseGroupItem[] CsvFormDefConfChooseGroupItem { get; set; }
    }

    /// <summary>
    /// CSV電文定義のコンフィグオブジェクトのチューズグループアイテムクラスです。
    /// </summary>
    public class CsvFormatDefinitionConfigChooseGroupItem {
        /// <summary>
        /// 与えられたXmlNodeを参照し、CSV電文定義のコンフィグテーブルチューズグループアイテム要素値を取得して格納します。
        /// </summary>
        /// <param name="node">csvFormatDefinition/table/chooseGroup/itemに該当するXMLノード</param>
        /// <returns>CSV電文定義のコンフィグテーブルチューズグループアイテム要素値</returns>
        public static CsvFormatDefinitionConfigChooseGroupItem Load(XmlNode node) {
            CsvFormatDefinitionConfigChooseGroupItem csvFormDefChooseGroupItem = new CsvFormatDefinitionConfigChooseGroupItem();
            // Only the id attribute is read for an item, and a non-integer value throws and aborts
            // the load of the whole file.
            csvFormDefChooseGroupItem.Id =
                int.Parse(XmlLoader.GetNodeValue(node, "@id", ConfigParameterDefinition._conf_tra_csvFormDefConf_tbl_chooseGroup_item__a_id));

            return csvFormDefChooseGroupItem;
        }

        /// <summary>
        /// アイテムIDを格納します。
        /// </summary>
        public int Id { get; set; }
    }
}
