/*
 * Turns converted rows into output text lines as defined by a format table. GetCsvFormat sends
 * each row through CombineRecord, which picks variable-length or fixed-length assembly from the
 * table's flag and appends the table's line-feed string. Both modes take columns in the table's
 * field order, select each by its Id from the row, and quote and delimit it in CreateColumn.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using lanrinia.jallator.translate.core.config;
using lanrinia.jallator.translate.core.config.@enum;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
	/// <summary>
	/// CSVファイルの整形クラス
	/// </summary>
	public class CsvFigureFormatter
	{
		/// <summary>
		/// XMLを変換した後の値
		/// </summary>
		private string[][] values;
		/// <summary>
		/// 変換に必要な定義情報
		/// </summary>
		private CsvFormatDefinitionConfigTable config;

		/// <summary>
		/// コンストラクター
		/// </summary>
		/// <param name="values">XMLを変換した後の値</param>
		/// <param name="config">変換に必要な定義情報</param>
		public CsvFigureFormatter(string[][] values, CsvFormatDefinitionConfigTable config)
		{
			this.values = values;
			this.config = config;
		}

		/// <summary>
		/// CSVのフォーマットを取得
		/// </summary>
		/// <returns>CSVの文字列</returns>
		public List<string> GetCsvFormat()
		{
			List<string> result = new List<string>();

			foreach (var record in values)
			{
				result.Add(CombineRecord(record));
			}
			return result;
		}

		/// <summary>
		/// CSVのレコードを作成
		/// </summary>
		/// <param name="record">レコード列</param>
		/// <returns>もろもろ付加情報つきステートメント</returns>
		private string CombineRecord(string[] record)
		{
			if (config.FlexibleLengthFlag)
			{
				return CreateVariableLength(record) + config.GetLineFeedString();
			}
			else
			{
				return CreateFixedLength(record) + config.GetLineFeedString();
			}
		}

		/// <summary>
		/// 可変長のCSV用の整形
		/// </summary>
		/// <param name="record">1データのカラム</param>
		/// <returns>カラムのステートメント</returns>
		private string CreateVariableLength(string[] record)
		{
			StringBuilder statement = new StringBuilder();

			foreach (var fieldConfig in config.CsvFormDefConfRec)
			{
				// Id indexes the row array, so it must be below the row's length; a null slot
				// becomes an empty column.
				string column = record[fieldConfig.Id] ?? string.Empty;
				switch (fieldConfig.PaddingTypeCode)
				{
					case PaddingTypeCode.埋めない:
						statement.Append(CreateColumn(column));
						break;
					case PaddingTypeCode.左側を埋める:
						// Padding is stripped in variable-length mode: with padding char '0', the
						// left type turns "000123" into "123", and "000" becomes empty.
						statement.Append(CreateColumn(column.TrimStart(fieldConfig.PaddingChar[0])));
						break;
					case PaddingTypeCode.右側を埋める:
						statement.Append(CreateColumn(column.TrimEnd(fieldConfig.PaddingChar[0])));
						break;
					// Any other padding type drops the column together with its delimiter.
					default:
						break;
				}
			}
			var returnString = statement.ToString();
			// The last character is compared with the whole delimiter, so only a one-character
			// delimiter is removed; a table with no fields leaves an empty string here, on which
			// Substring throws.
			if (returnString.Substring(returnString.Length - 1, 1) == this.config.Delimiter)
			{
				returnString = returnString.Remove(returnString.Length - 1);
			}
			return returnString;
		}

		/// <summary>
		/// 固定長のCSV用の整形
		/// </summary>
		/// <param name="record">1データのカラム</param>
		/// <returns>カラムのステートメント</returns>
		private string CreateFixedLength(string[] record)
		{
			StringBuilder statement = new StringBuilder();

			foreach (var fieldConfig in config.CsvFormDefConfRec)
			{
				string column = record[fieldConfig.Id] ?? string.Empty;
				// A MaxByteLength of -1 means no padding; values already longer than the width are
				// left as they are, and the trailing delimiter is kept in this mode.
				if (fieldConfig.MaxByteLength != -1)
				{
					column = column.PadRight(GetTotalWidth(column, fieldConfig.MaxByteLength), fieldConfig.PaddingChar[0]);
				}
				statement.Append(CreateColumn(column));
			}
			return statement.ToString();
		}

		/// <summary>
		/// 文字列に対してパディングを行う場合にToTotalWidthの第二引数で通常だろうとは思うが
		/// バイト数で渡さなければならない、この時の文字数。
		/// </summary>
		/// <param name="column">対象の文字列</param>
		/// <param name="totalWidth">文字列の希望文字数</param>
		/// <returns>文字列に対してパディングを行う場合にToTotalWidthの第二引数に与える文字数（バイナリではない）</returns>
		private int GetTotalWidth(string column, int totalWidth)
		{
			int byteCounts = Encoding.GetEncoding("Shift_JIS").GetByteCount(column);
			// PadRight counts characters, so the byte target is converted: "漢字" is 2 characters
			// and 4 Shift_JIS bytes, so a 10-byte field gives 10 - 4 + 2 = 8 characters, adding 6
			// padding characters.
			return Math.Max(totalWidth - byteCounts + column.Length, 0);
		}

		/// <summary>
		/// カラムの作成
		/// </summary>
		/// <param name="column">元データ</param>
		/// <returns>CSV用整形済みデータ</returns>
		private string CreateColumn(string column)
		{
			// An empty quote mark outputs the value as it is, with no escaping.
			if (config.QuoteMark.Equals(String.Empty))
			{
				return column + config.Delimiter;
			}
			if (!string.IsNullOrEmpty(column) && !config.QuoteMark.Equals(String.Empty))
			{
				// Only the first character of the quote mark is doubled inside the value: with '"'
				// and ',', the value a"b becomes "a""b",.
				string quote = config.QuoteMark[0].ToString();
				if (column.IndexOf(quote) > -1)
				{
					column = column.Replace(quote, quote + quote);
				}
			}
			return config.QuoteMark + column + config.QuoteMark + config.Delimiter;
		}
	}
}
