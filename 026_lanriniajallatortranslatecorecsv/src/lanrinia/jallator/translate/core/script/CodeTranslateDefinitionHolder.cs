/*
 * Holds one process-wide set of code translation tables and maps a source code to its target code
 * within a chosen table. Init must run first. It replaces the held array for every caller and
 * turns null into an empty array. CodeTranslate then searches the tables by Id and their records
 * by FromId, throwing a ScriptException whenever the lookup cannot complete.
 */
using lanrinia.jallator.translate.core.config;
using lanrinia.jallator.translate.core.csv2csv.script;

namespace lanrinia.jallator.translate.core.script
{
    //Singletonパターン
    /// <summary>
    /// CodeTranslateDefinitionHolderクラス
    /// </summary>
    public sealed class CodeTranslateDefinitionHolder
    {
        /// <summary>
        /// CodeTranslateDefinitionHolderクラスのシングルトンインスタンス
        /// </summary>
        private static readonly CodeTranslateDefinitionHolder instance = new CodeTranslateDefinitionHolder();

        /// <summary>
        /// CodeTranslateDefinitionHolderクラスのInstance取得
        /// </summary>
        public static CodeTranslateDefinitionHolder Instance { get { return instance; } }

        /// <summary>
        /// コード変換定義
        /// </summary>
        private CodeTranslateDefinitionTable[] m_ctd;

        /// <summary>
        /// private コンストラクタ
        /// </summary>
        private CodeTranslateDefinitionHolder()
        {

        }

        /// <summary>
        /// 初期化
        /// </summary>
        /// <param name="p_ctd"></param>
        public void Init(CodeTranslateDefinitionTable[] p_ctd)
        {
            // Calling Init again replaces the tables seen by every user of Instance.
            this.m_ctd = p_ctd;
            if (this.m_ctd == null)
            {
                this.m_ctd = new CodeTranslateDefinitionTable[0];
            }
        }

        /// <summary>
        /// コード変換
        /// </summary>
        /// <param name="TableID"></param>
        /// <param name="FromID"></param>
        /// <returns></returns>
        public string CodeTranslate(int TableID, string FromID)
        {
            // This case arises only before the first Init, since Init never leaves the field null.
            if (this.m_ctd == null)
            {
                throw new ScriptException(ErrorCodeType.ArgumentError,
                    "初期化が完了していません。Initを実行した後に呼び出してください。");
            }
            // Linear search: the first table with a matching Id is used, so a later table with the
            // same Id is never reached.
            for (int i = 0; i < m_ctd.Length; i++)
            {
                if (TableID == m_ctd[i].Id)
                {
                    CodeTranslateDefinitionRecord[] records = m_ctd[i].CodeTraDefRec;
                    if (records == null)
                    {
                        throw new ScriptException(ErrorCodeType.ArgumentError,
                            "TableID=" + TableID + "の詳細がnullです。FromID=" + FromID + "が見つかりません。");
                    }
                    for (int j = 0; j < records.Length; j++)
                    {
                        // Ordinal string match in which the first matching record wins. A null
                        // FromID throws NullReferenceException here once a table with records has
                        // been found.
                        if (FromID.Equals(records[j].FromId))
                        {
                            return records[j].ToId;
                        }
                    }
                    // Once a matching table lacks the code, the search ends here; later tables
                    // with the same Id are not tried.
                    throw new ScriptException(ErrorCodeType.ArgumentError,
                        "TableID=" + TableID + "にFromID=" + FromID + "が見つかりません。");
                }
            }
            // Also reached when Init was given an empty or null array.
            throw new ScriptException(ErrorCodeType.ArgumentError,
                "TableID=" + TableID + "が見つかりません。");
        }
    }
}
