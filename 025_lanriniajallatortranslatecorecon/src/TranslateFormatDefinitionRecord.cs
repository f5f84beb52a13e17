/*
 * Reads one format-translation rule record from its XML node: the target item number, the
 * expression text that computes its value, the sort priority and a free-text explanation. Each
 * value passes XmlLoader's checks for its parameter definition before it is stored, and the
 * expression is kept as raw text without being interpreted here.
 */
using System.Xml;
namespace lanrinia.jallator.translate.core.config
{
    /// <summary>
    /// 変換ルール定義テーブル内のレコードクラスです。
    /// </summary>
    public class TranslateFormatDefinitionRecord
    {

        /// <summary>
        /// 変換ルール定義テーブルのレコードを読み込みます。
        /// </summary>
        /// <param name="nTranFormDefRec">変換ルール定義テーブルレコードノード</param>
        /// <returns>TranslateFormatDefinitionRecord</returns>
        public static TranslateFormatDefinitionRecord Load(XmlNode nTranFormDefRec)
        {

            TranslateFormatDefinitionRecord record = new TranslateFormatDefinitionRecord();

            // ToId and SortPriority go through int.Parse, so their text, or an absent optional
            // attribute's default, must be an integer; otherwise FormatException is thrown instead
            // of ConfigException.
            record.ToId = int.Parse(XmlLoader.GetNodeValue(nTranFormDefRec, "@toId", ConfigParameterDefinition._conf_tra_traFormDef_tbl_rec__a_toId));
            // The expression is stored exactly as read; this class does not check its symbols.
            record.Expression = XmlLoader.GetNodeValue(nTranFormDefRec, "@expression", ConfigParameterDefinition._conf_tra_traFormDef_tbl_rec__a_expression);
            // SortPriority is not range-checked here, so any integer is accepted; this matches the
            // remark that 1, 2 or other values may be set.
            record.SortPriority = int.Parse(XmlLoader.GetNodeValue(nTranFormDefRec, "@sortPriority", ConfigParameterDefinition._conf_tra_traFormDef_tbl_rec__a_sortPriority));
            record.Explanation = XmlLoader.GetNodeValue(nTranFormDefRec, "@explanation", ConfigParameterDefinition._conf_tra_traFormDef_tbl_rec__a_explanation);

            return record;

        }

        /// <summary>
        /// 次フォーマットの変換項目の固有番号プロパティ
        /// </summary>
        /// <remarks>
        /// 変換後フォーマット定義ファイル内の各テーブル内に記載されている項目固有番号に対応します。
        /// </remarks>
        public int ToId { get; set; }
        /// <summary>
        /// 変換するための計算式プロパティ
        /// </summary>
        /// <remarks>
        /// 実際に計算を行う部分を、その変換式から文字列でプロパティに設定されております。
        /// 例えば、1234を1234.00に変換したい場合は下記のような計算式になります。
        /// "(1234+(00/100))"
        /// ※本フォーマットの計算式には$at@値$、@fr:値@、#value#、$sv@計算方法:行番号@$、
        /// $cm@値@$、$cs@値@$、$cv@値@$、$df@変数名<>@$、$ex@値::@$、$lo@値、$up@値@$、$lc@値@$、
        /// $fc@int@$、$rc@値#値*値#値@$、$rv@値#値*値#値@$、$rt@int@$、$di@値@$、$lt@値#値#値*値#値@$、
        /// $if@値*値*<値>*文字列1*文字列2@$、$nv@値*行番号*項目名称@$、$cn@値#値#文字列#文字列@$、
        /// $fn@引数区切り文字*数値フォーマット文字列*値@$
        /// が利用できます。
        /// ＜各記号の意味は、表5.1. 変換後項目の計算式に使える記号を参照＞
        /// </remarks>
        public string Expression { get; set; }
        /// <summary>
        /// 上のExpressionを$sv@計算方法:行番号@$を組み合わせた場合に対して、
        /// 計算方法に適用するソートを１回目にするか、２回目にするか、３回目にするか、決定する数字を表します。
        /// </summary>
        /// <remarks>
        /// 上のExpressionを$sv@計算方法:行番号@$を組み合わせた場合に対して、
        /// 計算方法に適用するソートを１回目にするか、２回目にするか、
        /// ３回目にするか、決定する数字を表し、1、2またはそれ以外を設定できます。
        /// </remarks>
        public int SortPriority
        {
            get;
            set;
        }
        /// <summary>
        /// 説明プロパティ
        /// </summary>
        /// <remarks>
        /// 人間が任意で記載したレコードの解説を表します。
        /// </remarks>
        public string Explanation { get; set; }
        /// <summary>
        /// Private constructor, leaving Load as the only way to create a record.
        /// </summary>
        private TranslateFormatDefinitionRecord() { }
    }
}
