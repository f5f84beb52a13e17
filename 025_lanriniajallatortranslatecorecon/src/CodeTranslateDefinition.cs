/*
 * Reads the code-translation rule definition from an XML node into a three-level object tree:
 * CodeTranslateDefinition holds an array of tables, and each CodeTranslateDefinitionTable holds
 * its header attributes and an array of CodeTranslateDefinitionRecord items. Each level's static
 * Load reads its own attributes through XmlLoader, then calls Load on each child node in document
 * order, so the order of each array matches the order of the elements in the file. A failed
 * XmlLoader check throws ConfigException and ends the whole load with no partial result returned.
 * The private constructors leave Load as the only way to obtain instances.
 */
using System;
using System.Collections.Generic;
using System.Xml;
namespace lanrinia.jallator.translate.core.config
{
    /// <summary>
    /// コード変換ルール定義ファイルクラスです。
    /// </summary>
    public class CodeTranslateDefinition
    {

        /// <summary>
        /// コード変換ルール定義ファイルを読み込みます。
        /// </summary>
        /// <param name="nCodeTraDef">コード変換ルール定義ファイルノード</param>
        /// <returns>CodeTranslateDefinition</returns>
        public static CodeTranslateDefinition Load(XmlNode nCodeTraDef)
        {

            CodeTranslateDefinition codeTraDef = new CodeTranslateDefinition();

            // Collects the tables in document order before they are stored as a fixed array.
            List<CodeTranslateDefinitionTable> nodeList = new List<CodeTranslateDefinitionTable>();
            CodeTranslateDefinitionTable CodeTraDefTable;
            // GetNodeList throws ConfigException when the node has no 'table' child, so a
            // definition needs at least one table.
            foreach (XmlNode node in XmlLoader.GetNodeList(nCodeTraDef, "table"))
            {
                // Each table is fully parsed, records included, before the next table node is
                // read.
                CodeTraDefTable = CodeTranslateDefinitionTable.Load(node);

                nodeList.Add(CodeTraDefTable);

            }

            codeTraDef.CodeTraDefTable = nodeList.ToArray();


            return codeTraDef;

        }
        /// <summary>
        /// コード変換ルール定義テーブルクラスプロパティ
        /// </summary>
        /// <remarks>
        /// コード変換ルール定義テーブルクラスを配列にして持たせて処理に使用を
        /// このプロパティに設定します。
        /// </remarks>
        public CodeTranslateDefinitionTable[] CodeTraDefTable { get; set; }
        private CodeTranslateDefinition() { }
    }
    /// <summary>
    /// コード変換ルール定義テーブルクラスです。
    /// </summary>
    [Serializable]
    public class CodeTranslateDefinitionTable
    {
        /// <summary>
        /// コード変換ルール定義テーブルを読み込みます。
        /// </summary>
        /// <param name="nCodeTraDefTable">コード変換ルール定義テーブルノード</param>
        /// <returns>CodeTranslateDefinitionTable</returns>
        public static CodeTranslateDefinitionTable Load(XmlNode nCodeTraDefTable)
        {
            CodeTranslateDefinitionTable table = new CodeTranslateDefinitionTable();

            // int.Parse needs the id text, or the parameter definition's default when an optional
            // attribute is absent, to be an integer; otherwise it throws FormatException rather
            // than ConfigException.
            table.Id = int.Parse(XmlLoader.GetNodeValue(nCodeTraDefTable, "@id", ConfigParameterDefinition._conf_tra_codeTraDef_tbl__a_id));
            table.Name = XmlLoader.GetNodeValue(nCodeTraDefTable, "@name", ConfigParameterDefinition._conf_tra_codeTraDef_tbl__a_name);
            // The attribute is appended to ConfigPath by plain string concatenation, and
            // GetFullPath then makes the result absolute, resolving '..' segments and a relative
            // ConfigPath against the current directory; for example, if ConfigPath ends in a
            // separator, '../code/a.xml' points one folder above it.
            table.FromCodeDefinitionFilePath = System.IO.Path.GetFullPath(lanrinia.jallator.translate.common.department.v1_0.utility.ConstantValue.ConfigPath + XmlLoader.GetNodeValue(nCodeTraDefTable, "@fromCodeDefinitionFilePath", ConfigParameterDefinition._conf_tra_codeTraDef_tbl__a_fromCodeDefinitionFilePath));
            table.FromTableId = int.Parse(XmlLoader.GetNodeValue(nCodeTraDefTable, "@fromTableId", ConfigParameterDefinition._conf_tra_codeTraDef_tbl__a_fromTableId));
            // Resolved the same way as the from-side path.
            table.ToCodeDefinitionFilePath = System.IO.Path.GetFullPath(lanrinia.jallator.translate.common.department.v1_0.utility.ConstantValue.ConfigPath + XmlLoader.GetNodeValue(nCodeTraDefTable, "@toCodeDefinitionFilePath", ConfigParameterDefinition._conf_tra_codeTraDef_tbl__a_toCodeDefinitionFilePath));
            table.ToTableId = int.Parse(XmlLoader.GetNodeValue(nCodeTraDefTable, "@toTableId", ConfigParameterDefinition._conf_tra_codeTraDef_tbl__a_toTableId));
            table.Explanation = XmlLoader.GetNodeValue(nCodeTraDefTable, "@explanation", ConfigParameterDefinition._conf_tra_codeTraDef_tbl__a_explanation);
            var nodeList = new List<CodeTranslateDefinitionRecord>();
            CodeTranslateDefinitionRecord CodeTraDefRec;

            // Like the table list, the record list may not be empty: GetNodeList throws when a
            // table has no 'record' child.
            foreach (XmlNode node in XmlLoader.GetNodeList(nCodeTraDefTable, "record"))
            {
                CodeTraDefRec = CodeTranslateDefinitionRecord.Load(node);

                nodeList.Add(CodeTraDefRec);

            }

            // The records keep their document order in the array.
            table.CodeTraDefRec = nodeList.ToArray();

            return table;
        }
        /// <summary>
        /// 各コード変換ルール定義テーブルの固有番号プロパティ
        /// </summary>
        /// <remarks>
        /// トランザクションの変換処理で使用する固有番号を表します。
        /// </remarks>
        public int Id { get; set; }
        /// <summary>
        /// コード変換ルール定義テーブルの名称プロパティ
        /// </summary>
        /// <remarks>
        /// （人間が任意でつける）コード変換ルール定義テーブル名を表します。
        /// </remarks>
        public string Name { get; set; }
        /// <summary>
        /// 見る側のコード定義ファイル格納パスプロパティ
        /// </summary>
        /// <remarks>
        /// 見る側のコード定義ファイルを表します。
        /// </remarks>
        public string FromCodeDefinitionFilePath { get; set; }
        /// <summary>
        /// 見る側のコード定義テーブルの固有番号プロパティ
        /// </summary>
        /// <remarks>
        /// 見る側のコード定義ファイル内のnotationフィールドで該当する定義テーブルを表します。
        /// </remarks>
        public int FromTableId { get; set; }
        /// <summary>
        /// 変換後コード定義ファイル格納パスプロパティ
        /// </summary>
        /// <remarks>
        /// 変換後コード定義ファイルを表します。
        /// </remarks>
        public string ToCodeDefinitionFilePath { get; set; }
        /// <summary>
        /// 変換後コード定義テーブルの固有番号プロパティ
        /// </summary>
        /// <remarks>
        /// 変換後コード定義ファイル内のnotationフィールドで該当する定義テーブルを表します。
        /// </remarks>
        public int ToTableId { get; set; }
        /// <summary>
        /// コード変換ルール定義テーブルに関する説明プロパティ
        /// </summary>
        /// <remarks>
        /// 人間が任意で記載したコード変換ルール定義のテーブルの解説を表します。
        /// </remarks>
        public string Explanation { get; set; }
        /// <summary>
        /// コード変換ルール定義テーブルのレコードプロパティ
        /// </summary>
        /// <remarks>
        /// コード変換ルール定義テーブル内の各レコードクラスを配列にして持たせて、
        /// コアライブラリ処理で使用します。
        /// </remarks>
        public CodeTranslateDefinitionRecord[] CodeTraDefRec { get; set; }
        private CodeTranslateDefinitionTable() { }
    }
}
