using System;
using System.Runtime.Serialization;
using System.Security.Permissions;
using System.CodeDom.Compiler;

namespace lanrinia.jallator.translate.core.csv2csv.script
{
	/// <summary>
	/// このクラスはスクリプト用の例外クラスです。
	/// このクラスはSystem.Exceptionを継承して作成したカスタム例外です。
	/// </summary>
	[Serializable]
    public class ScriptException : Exception
	{
		/// <summary>
		/// Always set by a constructor. It is carried through serialization so the details survive
		/// crossing a remoting boundary.
		/// </summary>
		private ScriptErrorInfo scriptErrorInfo;

		/// <summary>
		/// コンパイルエラーの場合の例外コンストラクタです。
		/// </summary>
		/// <param name="src"></param>
		public ScriptException( CompilerErrorCollection compilerErrorCollection, string src )
			: base()
		{
			// The exception's own Message stays the default text; the useful details are in
			// ScriptErrorInfo and ToString.
			this.scriptErrorInfo = new ScriptErrorInfo( compilerErrorCollection, src );
		}

		/// <summary>
		/// Realタイプエラーの場合の例外コンストラクタです。
		/// </summary>
		/// <param name="e"></param>
		public ScriptException( Exception e )
			: base()
		{
			this.scriptErrorInfo = new ScriptErrorInfo( ErrorCodeType.RealExceptionError, e );
		}

		/// <summary>
		/// エラーコードのみの場合のコンストラクタです。
		/// </summary>
		/// <param name="errorCodeType"></param>
		public ScriptException( ErrorCodeType errorCodeType )
			: this( errorCodeType, "[no message...]" )
		{
		}

		/// <summary>
		/// エラーコードとメッセージのみの場合のコンストラクタです。
		/// </summary>
		/// <param name="errorCodeType"></param>
		/// <param name="message"></param>
		public ScriptException( ErrorCodeType errorCodeType, string message )
			: base()
		{
			this.scriptErrorInfo = new ScriptErrorInfo( errorCodeType, message );
		}

		/// <summary>
		/// スクリプトのエラーコードを取得します。
		/// </summary>
		public ScriptErrorInfo ScriptErrorInfo
		{
			get
			{
				return this.scriptErrorInfo;
			}
		}

		/// <summary>
		/// スクリプトのエラーを文字列に変換して取得します。
		/// </summary>
		/// <returns>例外情報</returns>
		public override string ToString()
		{
			// ToString puts the script error details first and then the standard exception text
			// with its stack trace.
			return this.scriptErrorInfo.ToString() + "\r\n" + base.ToString();
		}

		/// <summary>
		/// 程ほどには標準に則ります（シリアライゼーション／デシリアライゼーション 用の ISerializable 型インターフェイスの実装）。
		/// </summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		protected ScriptException( SerializationInfo info, StreamingContext context )
			: base( info, context )
		{
			// The key must match the one written in GetObjectData, otherwise deserialization
			// throws.
			this.scriptErrorInfo = (ScriptErrorInfo) info.GetValue( "_ScriptErrorInfo", typeof( ScriptErrorInfo ) );
		}

		/// <summary>
		/// GetObjectData をオーバーライドして、シリアライザにあなたのプライベート フィールドを保存させるようにします。
		/// </summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		[SecurityPermissionAttribute(SecurityAction.Demand, SerializationFormatter=true)]
		public override void GetObjectData( SerializationInfo info, StreamingContext context )
		{
			// Serialize any properties that are necessary to recreate the
			// exception on the other side of a remoting boundary.
			info.AddValue( "_ScriptErrorInfo", this.scriptErrorInfo, typeof( ScriptErrorInfo ) );
			// You must call the base class to serialize the rest of the
			// properties in the object.
			base.GetObjectData ( info, context );
		}
	}
}
