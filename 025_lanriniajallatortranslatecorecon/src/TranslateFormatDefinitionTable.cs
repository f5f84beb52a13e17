/*
 * Reads one format-translation rule table from its XML node. Numeric ids are read with int.Parse,
 * enum codes with XmlLoader's typed GetNodeValue, and file paths are resolved to absolute form;
 * after the save flag, every 'record' child is loaded through TranslateFormatDefinitionRecord.Load
 * in document order. Each attribute is checked against its own ConfigParameterDefinition entry,
 * and a failed check throws ConfigException, so the load ends without returning a table. The
 * private constructor makes Load the only factory.
 */
using System;
using System.IO;
using System.Collections.Generic;
using System.Xml;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using lanrinia.jallator.translate.core.config.@enum;
namespace lanrinia.jallator.translate.core.config
{
    /// <summary>
    /// 変換ルール定義テーブル内容クラスです。
    /// </summary>
    public class TranslateFormatDefinitionTable
    {
        /// <summary>
        /// 変換ルール定義テーブルを読み込みます。
        /// </summary>
        /// <param name="nTraFormDefTable">変換ルール定義テーブルノード</param>
        /// <returns>TranslateFormatDefinitionTable</returns>
        public static TranslateFormatDefinitionTable Load(XmlNode nTraFormDefTable)
        {

            TranslateFormatDefinitionTable table = new TranslateFormatDefinitionTable();

            // int.Parse throws FormatException for non-integer text and bypasses the
            // ConfigException messages that XmlLoader produces.
            table.Id = int.Parse(XmlLoader.GetNodeValue(nTraFormDefTable, "@id", ConfigParameterDefinition._conf_tra_traFormDef_tbl__a_id));
            table.Name = XmlLoader.GetNodeValue(nTraFormDefTable, "@name", ConfigParameterDefinition._conf_tra_traFormDef_tbl__a_name);
            // Passing the enum type makes XmlLoader verify that the number is a defined member and
            // return a boxed value of that type, which the cast unboxes; for example, typeCode
            // '20' becomes Csv2Xml, while '25' is rejected with ConfigException. An absent
            // optional attribute instead yields the definition's default, which is not checked.
            table.TypeCode = (TranslateFormatDefinitionTypeCode)XmlLoader.GetNodeValue(nTraFormDefTable, "@typeCode", ConfigParameterDefinition._conf_tra_traFormDef_tbl__a_typeCode, typeof(TranslateFormatDefinitionTypeCode));
            // A bmsFormatTypeCode of '1' yields 生鮮フォーマット; '3' is not defined and is rejected.
            table.BmsFormTypeCode = (BmsFormatTypeCode)XmlLoader.GetNodeValue(nTraFormDefTable, "@bmsFormatTypeCode", ConfigParameterDefinition._conf_tra_traFormDef_tbl__a_bmsFormatTypeCode, typeof(BmsFormatTypeCode));
            // The defined version codes are 100, 110 and 120, so '110' yields Version1_1 and '111'
            // is rejected.
            table.BmsFormVersionCode = (BmsFormatVersionCode)XmlLoader.GetNodeValue(nTraFormDefTable, "@bmsFormatVersionCode", ConfigParameterDefinition._conf_tra_traFormDef_tbl__a_bmsFormatVersionCode, typeof(BmsFormatVersionCode));
            table.BmsMsgTypeCode = (BmsMessageTypeCode)XmlLoader.GetNodeValue(nTraFormDefTable, "@bmsMessageTypeCode", ConfigParameterDefinition._conf_tra_traFormDef_tbl__a_bmsMessageTypeCode, typeof(BmsMessageTypeCode));
            // Schema locations are based on ConstantValue.SchemaPath, not ConfigPath. The two
            // parts are joined by string concatenation before GetFullPath makes the result
            // absolute, so the separator has to come from one of the two parts.
            table.BmsShcemaLocation = System.IO.Path.GetFullPath(ConstantValue.SchemaPath + XmlLoader.GetNodeValue(nTraFormDefTable, "@bmsSchemaLocation", ConfigParameterDefinition._conf_tra_traFormDef_tbl__a_bmsSchemaLocation));
            // The from- and to-format definition files are resolved against ConfigPath, in the
            // same way as in the code-translation table.
            table.FromFormatDefinitionFilePath = System.IO.Path.GetFullPath(ConstantValue.ConfigPath + XmlLoader.GetNodeValue(nTraFormDefTable, "@fromFormatDefinitionFilePath", ConfigParameterDefinition._conf_tra_traFormDef_tbl__a_fromFormatDefinitionFilePath));
            table.FromTableId = int.Parse(XmlLoader.GetNodeValue(nTraFormDefTable, "@fromTableId", ConfigParameterDefinition._conf_tra_traFormDef_tbl__a_fromTableId));
            table.ToFormatDefinitionFilePath = System.IO.Path.GetFullPath(ConstantValue.ConfigPath + XmlLoader.GetNodeValue(nTraFormDefTable, "@toFormatDefinitionFilePath", ConfigParameterDefinition._conf_tra_traFormDef_tbl__a_toFormatDefinitionFilePath));
            table.ToTableId = int.Parse(XmlLoader.GetNodeValue(nTraFormDefTable, "@toTableId", ConfigParameterDefinition._conf_tra_traFormDef_tbl__a_toTableId));
            // Only the exact text '1' sets the flag; '0', 'true', '01' and ' 1' all give false.
            table.IntermediateFileSaveFlag = (XmlLoader.GetNodeValue(nTraFormDefTable, "@intermediateFileSaveFlag", ConfigParameterDefinition._conf_tra_traFormDef_tbl__a_intermediateFileSaveFlag)=="1"?true:false);
            // Read with the same defined-value check as the other enums, so only 10, 11 and 99
            // pass.
            table.SortKeyOverBehavCode = (SortKeyOverlapBehaviorCode)XmlLoader.GetNodeValue(nTraFormDefTable, "@sortKeyOverlapBehaviorCode", ConfigParameterDefinition._conf_tra_traFormDef_tbl__a_sortKeyOverlapBehaviorCode, typeof(SortKeyOverlapBehaviorCode));
            // Explanation is read as text, limited only by the checks in its own parameter
            // definition.
            table.Explanation = XmlLoader.GetNodeValue(nTraFormDefTable, "@explanation", ConfigParameterDefinition._conf_tra_traFormDef_tbl__a_explanation);
            var nodeList = new List<TranslateFormatDefinitionRecord>();
            TranslateFormatDefinitionRecord TraFormDefRec;

            // GetNodeList throws ConfigException when there is no 'record' child, so every table
            // needs at least one record.
            foreach (XmlNode node in XmlLoader.GetNodeList(nTraFormDefTable,"record"))
            {
                // Each record is fully read and validated before the next one.
                TraFormDefRec = TranslateFormatDefinitionRecord.Load(node);

                nodeList.Add(TraFormDefRec);

            }

            table.TraFormDefRec = nodeList.ToArray();

            return table;

        }

        /// <summary>
        /// 各フォーマット定義テーブルの固有番号プロパティ
        /// </summary>
        /// <remarks>
        /// トランザクションの変換処理で使用する固有番号を表します。
        /// </remarks>
        public int Id { get; set; }

        /// <summary>
        /// 変換ルール定義テーブルの名称プロパティ
        /// </summary>
        /// <remarks>
        /// （人間が任意でつける）変換ルール定義テーブル名を表します。
        /// </remarks>
        public string Name { get; set; }
        /// <summary>
        /// 変換ルール定義テーブルの種類コードプロパティ
        /// </summary>
        /// <remarks>
        /// 10：XMLTOCSV,
        /// 20：CSVTOXML,
        /// 30：XMLTOXML,
        /// 40：CSVTOCSV
        /// のいずれかを表します。
        /// </remarks>
        public TranslateFormatDefinitionTypeCode TypeCode { get; set; }
        /// <summary>
        /// BMSフォーマット種類コードプロパティ
        /// </summary>
        /// <remarks>
        /// 標準フォーマットを0、
        /// 生鮮フォーマットを1、
        /// 百貨店フォーマットを2、
        /// のいずれかを値にもちます。
        /// </remarks>
        public BmsFormatTypeCode BmsFormTypeCode { get; set; }
        /// <summary>
        /// BMSフォーマットバージョンコードプロパティ
        /// </summary>
        /// <remarks>
        /// ver1.0なら100、
        /// ver1.1なら110、
        /// ver1.2なら120、
        /// のいずれかを値にもちます。
        /// </remarks>
        public BmsFormatVersionCode BmsFormVersionCode { get; set; }
        /// <summary>
        /// bmsメッセージタイプコードプロパティ
        /// </summary>
        /// <remarks>
        /// BMSメッセージタイプコードを表します。
        /// </remarks>
        public BmsMessageTypeCode BmsMsgTypeCode { get; set; }
        /// <summary>
        /// bmsスキーマファイル格納パスプロパティ
        /// </summary>
        /// <remarks>
        /// BMSに該当する場合のスキーマファイル格納パスを表します。
        /// </remarks>
        public string BmsShcemaLocation { get; set; }
        /// <summary>
        /// 変換前フォーマット定義ファイル格納パスプロパティ
        /// </summary>
        /// <remarks>
        /// 変換前フォーマット定義ファイルを表します。
        /// </remarks>
        public string FromFormatDefinitionFilePath { get; set; }
        /// <summary>
        /// 変換前フォーマット定義テーブルの固有番号プロパティ
        /// </summary>
        /// <remarks>
        /// 変換前フォーマット定義ファイル内のnotationフィールドで該当する定義テーブルを表します。
        /// </remarks>
        public int FromTableId { get; set; }
        /// <summary>
        /// 変換後フォーマット定義ファイル格納パスプロパティ
        /// </summary>
        /// <remarks>
        /// 変換後フォーマット定義ファイルを表します。
        /// </remarks>
        public string ToFormatDefinitionFilePath { get; set; }
        /// <summary>
        /// 変換後フォーマット定義テーブルの固有番号プロパティ
        /// </summary>
        /// <remarks>
        /// 変換後フォーマット定義ファイル内のnotationフィールドで該当する定義テーブルを表します。
        /// </remarks>
        public int ToTableId { get; set; }
        /// <summary>
        /// 中間ファイルを保存するかのフラグを保持します。
        /// </summary>
        /// <remarks>
        /// trueであれば保存する
        /// falseであれば保存しない
        /// 処理を表します。
        /// </remarks>
        public bool IntermediateFileSaveFlag { get; set; }
        /// <summary>
        /// ソートキーが重複した場合の出力順番を表します。
        /// </summary>
        /// <remarks>
        /// コアライブラリの処理において、変換後ファイルがソートされたときの
        /// ソートキーが重複したとき、
        /// （例）コード変換により、1行目XXX、2行目YYY ⇒ 1行目ZZZ、2行目ZZZなど。
        /// 10：そのままの順番でレコード（行）順に連番Noで出力して処理終了となる。
        /// 11：逆の順番でレコード順に連番Noで出力して処理終了となる。
        /// 99：エラーログを出力して処理終了となる。
        /// </remarks>
        public SortKeyOverlapBehaviorCode SortKeyOverBehavCode { get; set; }
        /// <summary>
        /// 変換ルール定義テーブルに関する説明プロパティ
        /// </summary>
        /// <remarks>
        /// 人間が任意で記載した変換ルール定義のテーブルの解説を表します。
        /// </remarks>
        public string Explanation { get; set; }
        /// <summary>
        /// 変換ルール定義テーブルのレコードプロパティ
        /// </summary>
        /// <remarks>
        /// 変換ルール定義テーブル内の各レコードクラスを配列にして持たせて、
        /// コアライブラリ処理で使用します。
        /// </remarks>
        public TranslateFormatDefinitionRecord[] TraFormDefRec { get; set; }
        private TranslateFormatDefinitionTable() { }
    }
}
