/*
 * Reads one code-translation record from its XML node: the from/to code pair of a table row and a
 * free-text explanation, each read through XmlLoader and checked against its own parameter
 * definition.
 */
using System;
using System.Xml;
namespace lanrinia.jallator.translate.core.config
{
    /// <summary>
    /// コード変換ルール定義テーブル内のレコードクラスです。
    /// </summary>
    [Serializable]
    public class CodeTranslateDefinitionRecord
    {
        /// <summary>
        /// コード変換ルール定義テーブルのレコードを読み込みます。
        /// </summary>
        /// <param name="nCodeTraDefRec">コード変換ルール定義テーブルレコードノード</param>
        /// <returns>CodeTranslateDefinitionRecord</returns>
        public static CodeTranslateDefinitionRecord Load(XmlNode nCodeTraDefRec)
        {

            CodeTranslateDefinitionRecord record = new CodeTranslateDefinitionRecord();

            // Unlike the table's numeric ids, FromId and ToId are stored as strings and are not
            // parsed here, so they can hold non-numeric codes.
            record.FromId = XmlLoader.GetNodeValue(nCodeTraDefRec, "@fromId", ConfigParameterDefinition._conf_tra_codeTraDef_tbl_rec__a_fromId);
            record.ToId = XmlLoader.GetNodeValue(nCodeTraDefRec, "@toId", ConfigParameterDefinition._conf_tra_codeTraDef_tbl_rec__a_toId);
            // Explanation goes through the same definition-driven validation as the ids, so length
            // limits set in its definition still apply.
            record.Explanation = XmlLoader.GetNodeValue(nCodeTraDefRec, "@explanation", ConfigParameterDefinition._conf_tra_codeTraDef_tbl_rec__a_explanation);

            return record;

        }

        /// <summary>
        /// 見る側の項目の固有番号プロパティ
        /// </summary>
        /// <remarks>
        /// 見る側のコード定義ファイル内の各テーブル内に記載されている項目固有番号に対応します。
        /// </remarks>
        public string FromId { get; set; }
        /// <summary>
        /// 変換後の項目の固有番号プロパティ
        /// </summary>
        /// <remarks>
        /// 変換後コード定義ファイル内の各テーブル内に記載されている項目固有番号に対応します。
        /// </remarks>
        public string ToId { get; set; }
        /// <summary>
        /// 説明プロパティ
        /// </summary>
        /// <remarks>
        /// 人間が任意で記載したレコードの解説を表します。
        /// </remarks>
        public string Explanation { get; set; }
        /// <summary>
        /// Private, so records come only from Load.
        /// </summary>
        private CodeTranslateDefinitionRecord() { }
    }
}
