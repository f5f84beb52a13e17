/*
 * Builds, compiles and runs the mapping expressions of one translation. The constructor turns each
 * MappingDefinition into an AnalyzedExpression and can test-compile each one on its own. It then
 * compiles all of them into one TempClass together with an init method, loads that class in a
 * ScriptRunner, and calls init with the code translation tables. RunMethod later calls the method
 * for a mapping by its position in the array, passing a row's values as the @ arguments. It wraps
 * runtime failures with the expression and the input, so the message names both.
 */
using System;
using System.Collections.Generic;
using System.Linq;

namespace lanrinia.jallator.translate.core.csv2csv.script
{
    /// <summary>
    /// 入力マッピング設定のスクリプト実行クラス
    /// </summary>
    public class TranslateScript
    {
        /// <summary>
        /// The parameter marker, also used when listing input values in error messages.
        /// </summary>
        private const Char paramChar = '@';

        private List<AnalyzedExpression> methods;
        /// <summary>
        /// Doubled braces survive string.Format as literal braces, which gives a TempClass with no
        /// namespace, the name the invoke calls use.
        /// </summary>
        private const string format = "public class TempClass{{{0}}}";
        private ScriptRunner scriptRunner;


        /// <summary>
        /// コンストラクタ
        /// </summary>
        /// <param name="mapDef">設定値</param>
        /// <param name="doTestCompile">テストコンパイルするか</param>
        /// <param name="codeTranslateTables">コード変換設定</param>
        public TranslateScript(lanrinia.jallator.translate.core.csv2csv.config.MappingDefinition[] mapDef, bool doTestCompile,
                                lanrinia.jallator.translate.core.config.CodeTranslateDefinitionTable[] codeTranslateTables)
        {
            // getMethods returns null for a null or empty array, and the foreach below then throws
            // NullReferenceException, so at least one mapping is required.
            methods = getMethods(mapDef, doTestCompile);

            string classStr = "\r\n";
            foreach (AnalyzedExpression method in methods)
            {
                classStr += "\t" + method.CompileMethodStr + "\r\n";
            }
            // init hands the tables to ScriptCustomMethod.InitCodeTranslateDefinition from inside
            // the compiled code, before any mapping method runs.
            classStr += "\tpublic static void init(lanrinia.jallator.translate.core.config.CodeTranslateDefinitionTable[] codeTranslateTables){lanrinia.jallator.translate.core.csv2csv.script.ScriptCustomMethod.InitCodeTranslateDefinition(codeTranslateTables);}\r\n";
            {
                string p_Source = string.Format(format, classStr);

                try
                {
                    // A compile failure surfaces as TranslateIFFormatException carrying the whole
                    // generated class source.
                    scriptRunner = new ScriptRunner(p_Source, assemblyNames);
                }
                catch (ScriptException exc)
                {
                    throw new lanrinia.jallator.translate.common.exception.TranslateIFFormatException("スクリプトのコンパイルエラー\r\n元コンパイルクラス=" + p_Source + "\r\n", exc);
                }
                //Init
                try
                {
                    // Null tables become an empty array, so init always receives an array.
                    if (codeTranslateTables == null)
                    {
                        codeTranslateTables = new lanrinia.jallator.translate.core.config.CodeTranslateDefinitionTable[0];
                    }
                    scriptRunner.InvokeStaticFunction("TempClass", "init", new object[] { codeTranslateTables });
                }
                catch (ScriptException exc)
                {
                    throw new lanrinia.jallator.translate.common.exception.ScriptRuntimeException("スクリプトの初期化実行時エラー\r\n実行スクリプトInit\r\n", exc);
                }
            }
        }

        /// <summary>
        /// コンストラクタ
        /// </summary>
        /// <param name="mapDef">設定値</param>
        /// <param name="doTestCompile">テストコンパイルするか</param>
        public TranslateScript(lanrinia.jallator.translate.core.csv2csv.config.MappingDefinition[] mapDef, bool doTestCompile)
            : this(mapDef, doTestCompile, null)
        { }

        /// <summary>
        /// スクリプト実行
        /// </summary>
        /// <param name="MappDefIndex"></param>
        /// <param name="args"></param>
        /// <returns></returns>
        public string RunMethod(int MappDefIndex, string[] args)
        {
            // Only the upper bound is checked. A negative index fails in the List indexer instead,
            // outside the ScriptException handler below.
            if (MappDefIndex >= methods.Count)
            {
                throw new Exception("TranslateScriptのインスタンスにはMappDefIndex=" + MappDefIndex + "のインデックスは存在しません");
            }

            try
            {
                // getMethods uses the array position as the id, so method names (meth_0, meth_1,
                // …) line up with MappDefIndex. The string[] is wrapped so that it arrives as the
                // single object[] args parameter.
                return scriptRunner.InvokeStaticFunction("TempClass", methods[MappDefIndex].Mehtod, new object[] { args }).ToString();
            }
            catch (ScriptException exc)
            {
                // エラーメッセージ用の入力データ文字列
                string targetData = string.Empty;
                // Example: args {"a","b"} is described as "2 length array：@0=a,@1=b,".
                if (args == null) targetData += "null";
                else if (args.Length == 0) targetData += "0 length array";
                else
                {
                    targetData += args.Length + " length array：";
                    for (int i = 0; i < args.Length; i++)
                    {
                        targetData += paramChar.ToString() + i + "=" + args[i] + ",";
                    }
                }

                throw new lanrinia.jallator.translate.common.exception.ScriptRuntimeException("スクリプトの実行時エラー\r\nMappDefのインデックス=" + MappDefIndex + "\r\n実行スクリプト(インプット)=" + methods[MappDefIndex].OriginalExpression + "\r\nインプットのデータ=" + targetData + "\r\n", exc);
            }
        }

        /// <summary>
        /// パラメータ変換メソッドのソース生成
        /// </summary>
        /// <param name="mapDefs"></param>
        /// <param name="doTestCompile"></param>
        /// <returns></returns>
        private static List<AnalyzedExpression> getMethods(lanrinia.jallator.translate.core.csv2csv.config.MappingDefinition[] mapDefs, bool doTestCompile)
        {
            if (mapDefs == null || mapDefs.Length <= 0) return null;

            List<AnalyzedExpression> methods = new List<AnalyzedExpression>();
            for (int i = 0; i < mapDefs.Length; i++)
            {
                // The array position becomes the id, which keeps method names aligned with
                // RunMethod's index.
                AnalyzedExpression method = new AnalyzedExpression(i, paramChar, mapDefs[i].Expression);
                if (doTestCompile)
                {
                    try
                    {
                        // Each expression is compiled alone so that a failure names the mapping
                        // index and its source. The runner is discarded afterwards, and init is
                        // not part of this test class.
                        new ScriptRunner(string.Format(format, method.CompileMethodStr), assemblyNames);
                    }
                    catch (ScriptException exc)
                    {
                        throw new lanrinia.jallator.translate.common.exception.TranslateIFFormatException("スクリプトのテストコンパイルエラー\r\nMappDefのインデックス=" + i + "\r\n元のロジック=" + mapDefs[i].Expression + "\r\n", exc);
                    }
                }
                methods.Add(method);
            }
            return methods;
        }

        /// <summary>
        /// Full paths beside this assembly for the project libraries whose types the generated code
        /// names. They are computed once, when the type is first initialised.
        /// </summary>
        private static string[] assemblyNames = new string[]{
                System.IO.Path.Combine(System.IO.Path.GetDirectoryName(new Uri(System.Reflection.Assembly.GetExecutingAssembly().CodeBase).LocalPath), "lanrinia.jallator.translate.common.dll"),
                System.IO.Path.Combine(System.IO.Path.GetDirectoryName(new Uri(System.Reflection.Assembly.GetExecutingAssembly().CodeBase).LocalPath), "lanrinia.jallator.translate.core.config.dll"),
                System.IO.Path.Combine(System.IO.Path.GetDirectoryName(new Uri(System.Reflection.Assembly.GetExecutingAssembly().CodeBase).LocalPath), "lanrinia.jallator.translate.core.csv2csv.dll"),
                "mscorlib.dll",
                "System.dll"
            };
    }
}
