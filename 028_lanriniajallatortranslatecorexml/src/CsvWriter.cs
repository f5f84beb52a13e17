using System;
using System.Collections.Generic;
using System.IO;
using System.Text;
using lanrinia.jallator.translate.core.config.@enum;
using lanrinia.jallator.translate.core.csv2csv;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
	/// <summary>
	/// CSVを出力するクラス
	/// </summary>
	public class CsvWriter
	{
		/// <summary>
		/// 出力するCSVファイル名
		/// ディレクトリを含む
		/// </summary>
		private string path;

		/// <summary>
		/// 整形済みのCSVの文字
		/// </summary>
		private List<string> values;

		/// <summary>
		/// エンコード
		/// </summary>
		private Encoding encoding;

		/// <summary>
		/// Ctor-1
		/// </summary>
		/// <param name="path">出力するCSVファイル名</param>
		/// <param name="values">整形済みのCSVの文字</param>
		public CsvWriter(string path, List<string> values)
			: this(path, values, Encoding.Default)
		{ }

		/// <summary>
		/// Ctor-2 文字エンコードの指定をする
		/// </summary>
		/// <param name="path">出力するCSVファイル名</param>
		/// <param name="values">整形済みのCSVの文字</param>
		/// <param name="code">エンコード</param>
		public CsvWriter(string path, List<string> values, EncodingCode code)
			: this(path, values, TemporaryMethods.GetEncoding(code))
		{ }

		/// <summary>
		/// Ctor-3
		/// </summary>
		/// <param name="path">出力するCSVファイル名</param>
		/// <param name="values">整形済みのCSVの文字</param>
		/// <param name="encoding">エンコード</param>
		public CsvWriter(string path, List<string> values, Encoding encoding)
		{
			this.path = path;
			this.values = values;
			this.encoding = encoding;
		}

		/// <summary>
		/// 通常のCSV出力の場合に使ってください。
		/// 最終的に吐き出される文字には改行などが付加されています。
		/// </summary>
		public void Save()
		{
			try
			{
				// A bare file name has no directory part, so no directory is created for it.
				if (!string.IsNullOrEmpty(Path.GetDirectoryName(this.path)) && !Directory.Exists(Path.GetDirectoryName(this.path)))
				{
					Directory.CreateDirectory(Path.GetDirectoryName(this.path));
				}
				// Passing false overwrites any existing file. Values already carry their own line
				// feeds, so Write is used rather than WriteLine.
				using (var writer = new StreamWriter(path, false, encoding))
				{
					foreach (var value in values)
					{
						writer.Write(value);
					}
				}
			}
			catch (IOException ex)
			{
				// Both handlers wrap the error, and the original exception is kept as
				// InnerException; IOException gets its own message.
				throw new Exception(String.Format("出力ファイルを書出中に例外が発生しました。"), ex);
			}
			catch (Exception ex)
			{
				throw new Exception(String.Format("出力ファイルを書出中に予期せぬ例外が発生しました。"), ex);
			}
		}

	}
}
