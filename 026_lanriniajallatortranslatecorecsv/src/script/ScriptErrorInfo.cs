/*
 * Collects what went wrong in a script run: an ErrorCodeType plus, depending on the constructor, a
 * message, a caught exception or the compiler's error list. ToString renders a header with the
 * code's number and name, then one dash-separated section for each part that is set.
 */
using System;
using System.Text;
using System.CodeDom.Compiler;

namespace lanrinia.jallator.translate.core.csv2csv.script
{
	/// <summary>
	/// ScriptExceptionに使われるエラー情報を格納するクラスです。
	/// </summary>
	[Serializable]
	public class ScriptErrorInfo
	{
		private ErrorCodeType errorCodeType;
		private string customMessage;
		private Exception exception;
		private CompilerErrorCollection compilerErrorCollection;


		/// <summary>
		/// コンパイルエラーが発生した場合のコンストラクタです。
		/// </summary>
		public ScriptErrorInfo( CompilerErrorCollection compilerErrorCollection, string src )
			: base()
		{
			this.errorCodeType = ErrorCodeType.CompileError;
			this.compilerErrorCollection = compilerErrorCollection;
			// The source is stored as the custom message, so ToString prints it above the compiler
			// errors.
			this.customMessage = "ソース：\r\n" + src;
		}

		/// <summary>
		/// エラーコードの種別のみでインスタンスを生成します。
		/// </summary>
		/// <param name="errorCodeType">エラーコード種別</param>
		public ScriptErrorInfo( ErrorCodeType errorCodeType, string customMessage )
			: base()
		{
			this.errorCodeType = errorCodeType;
			this.customMessage = customMessage;
		}

		/// <summary>
		/// 異常発生時例外情報を設定してインスタンスを生成します。
		/// </summary>
		/// <param name="errorCodeType">エラーコード種別</param>
		/// <param name="e">例外インスタンス</param>
		public ScriptErrorInfo( ErrorCodeType errorCodeType, Exception e )
			: base()
		{
			this.errorCodeType = errorCodeType;
			this.exception = e;
		}
		
		/// <summary>
		/// ScriptErroInfoの内容を文字列に変換します。
		/// </summary>
		/// <returns>文字列</returns>
		public override string ToString()
		{
			// The header shows the code first as an integer and then by name.
			StringBuilder sb = new StringBuilder( (int)this.errorCodeType + ":" + this.errorCodeType + "\r\n");

			if( this.customMessage != null )
			{
				sb.Append( "--------------\r\n" + this.customMessage + "\r\n" );
			}
            if (this.exception != null)
            {
                sb.Append("--------------\r\n" + this.exception.ToString() + "\r\n");
            }
			if( this.compilerErrorCollection != null )
			{
				sb.Append( "--------------\r\n" );
				foreach ( CompilerError err in this.compilerErrorCollection )
				{
					// Each compiler error takes one line giving its line, column, error number and
					// text.
					sb.Append( err.Line + "行" + err.Column + "カラム " +"エラー番号=" + err.ErrorNumber + "：" + err.ErrorText + "\r\n" );
				}

				sb.Append( "\r\n" );
			}
			return sb.ToString();
		}
	}
}
