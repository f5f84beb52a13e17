namespace lanrinia.jallator.translate.core.csv2csv.config
{
    /// <summary>
    /// マッピング定義レコード(入力マッピング設定)
    /// </summary>
    public class MappingDefinition
    {
        /// <summary>
        /// 変換先カラムID
        /// </summary>
        public int Id { get; set; }

        /// <summary>
        /// 式
        /// </summary>
        public string Expression { get; set; }

    }
}
