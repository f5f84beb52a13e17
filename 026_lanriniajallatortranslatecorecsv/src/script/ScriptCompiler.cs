using System;
using System.CodeDom.Compiler;
using System.Reflection;

namespace lanrinia.jallator.translate.core.csv2csv.script
{
	/// <summary>
	/// 与えられたソースコードをコンパイルし、
	/// アセンブリ室内のメソッドを呼び出して実行する為のクラスです。
	/// </summary>
	/// <example>sampleScript.cs
	/// <code>
	/// using System;
	/// namespace JallaTor.Runtime.Script
	/// {
	/// 	public class MyScript
	/// 	{
	/// 		public static string HelloWorld()
	/// 		{
	/// 			return "Hello, world";
	/// 		}
	/// 	}
	/// }
	/// </code>
	/// </example>
	/// <example>rowMapScript.cs
	/// <code>
	/// using System;
	/// using JallaTor.Common;
	/// using JallaTor.Common.Csv2Csv;
	/// 
	/// namespace JallaTor.Runtime.Script.Csv2Csv
	/// {
	/// 	public class RowMapScript
	/// 	{
	/// 		public static void Map( SrcCsvData srcData, DstCsvData dstData )
	/// 		{
	/// 			int cnt = 0;
	/// 			for( int j=0; j<srcData.Count; j++ )
	/// 			{
	/// 				SrcRowData src;
	/// 				// スキップ
	/// 				if( j < 1 )
	/// 				{
	/// 					continue;
	/// 				}
	/// 				src = srcData[j];
	/// 				// 新規レコードに設定
	/// 				if( srcData.HeaderIndexes.Contains( "name" ) )
	/// 				{
	/// 					dstData.Names.Add( src[ srcData.HeaderIndexes[ "name" ] ] );
	/// 					if( srcData.HeaderIndexes.Contains( "str1" ) )
	/// 					{
	/// 						dstData.SetValueOnRow( src[ srcData.HeaderIndexes[ "name" ] ],
	/// 						srcData.HeaderIndexes[ "str1" ].ToString(),
	/// 						src[ srcData.HeaderIndexes["str1"].ToString() ] );
	/// 					}
	/// 				}
	/// 			}
	/// 		}
	/// 	}
	/// }
	/// </code>
	/// test.cs
	/// <code>
	/// using System;
	/// 
	/// namespace Test
	/// {
	/// 	public class HelloWorld
	/// 	{
	/// 		public static int test()
	/// 		{
	/// 			return 10;
	/// 		}
	/// 	}
	/// }
	/// </code>
	/// </example>
	public class ScriptCompiler : MarshalByRefObject
	{
		/// <summary>
		/// Stays null until Compile has been called, and each Compile call replaces the previous
		/// assembly. InvokeStaticFunction and CreateInstance run against whichever assembly was
		/// compiled last.
		/// </summary>
		private Assembly assembly;

		/// <summary>
		/// スクリプトをコンパイルします。
		/// </summary>
		/// <param name="sources"></param>
		public void Compile( string sources )
		{
			// Compiles with the shared common library referenced, so scripts can call helpers such
			// as ScriptCustomMethod.
			assembly = ScriptCommon.CompileWithCommonLibrary( sources );
		}

		/// <summary>
		/// スクリプトをコンパイルします。
		/// </summary>
		/// <param name="sources"></param>
		/// <param name="assemblyNames"></param>
		public void Compile( string sources, string[] assemblyNames )
		{
			// Compiles against the given assembly names only, without the common library reference
			// added by the other overload.
			assembly = ScriptCommon.Compile( sources, assemblyNames );
		}

		/// <summary>
		/// 指定した型名・メソッド名でメソッドをコールします。
		/// </summary>
		/// <param name="typeName">クラス名・名前空間 例) Common.Test.TestClass</param>
		/// <param name="methodName">メソッド名</param>
		/// <param name="parameters">メソッド引数</param>
		/// <returns>スクリプトの実行結果</returns>
		public object InvokeStaticFunction( string typeName, string methodName, object[] parameters )
		{
			return ScriptCommon.InvokeStaticFunction( assembly, typeName, methodName, parameters );
		}

		/// <summary>
		/// 指定した型名でインスタンスを作成します
		/// </summary>
		/// <param name="name">型名 例) Common.Test.TestClass</param>
		/// <param name="parameters">コンストラクタの引数</param>
		/// <returns></returns>
		public object CreateInstance( string name, object[] parameters )
		{
			return ScriptCommon.CreateInstance( assembly, name, parameters );
		}

	}
}
