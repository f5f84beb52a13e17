/*
 * Compiles C# source text into an in-memory assembly with CSharpCodeProvider and drives the result
 * through reflection. It can create instances, call static methods, and read or write public
 * properties and fields by name. Compile errors become a ScriptException that holds the compiler
 * errors and the source. The two invoke helpers choose the constructor or method from the runtime
 * types of the arguments. They unwrap a ScriptException raised inside the called code, rethrow any
 * other TargetInvocationException unchanged, and wrap any remaining exception as RuntimeError.
 */
using System;
using System.CodeDom.Compiler;
using System.Collections.Generic;
using System.Reflection;
using Microsoft.CSharp;

namespace lanrinia.jallator.translate.core.csv2csv.script
{
    /// <summary>
    /// Scriptエンジンクラス
    /// </summary>
    public static class ScriptCommon
    {
        /// <summary>
        /// コンパイル
        /// </summary>
        /// <param name="sources">ソースコード</param>
        /// <returns></returns>
        public static Assembly CompileWithCommonLibrary(string sources)
        {
            // Only these two references are added; source that needs other assemblies must go
            // through Compile with its own list.
            return Compile(sources, new String[] {
                                                "mscorlib.dll",
                                                "System.dll",
                                                });
        }


        /// <summary>
        /// コンパイル
        /// </summary>
        /// <param name="sources">ソースコード</param>
        /// <param name="assemblyNames">アセンブリ</param>
        /// <returns></returns>
        public static Assembly Compile(string sources, string[] assemblyNames)
        {
            CompilerParameters cp = new CompilerParameters(assemblyNames);

            // インメモリでアセンブリを作る。
            cp.GenerateInMemory = true;

            // デバッグ情報は作らずにコンパイルする。
            cp.IncludeDebugInformation = false;

            CSharpCodeProvider cscp = new CSharpCodeProvider();
            CompilerResults cr = cscp.CompileAssemblyFromSource(cp, sources);
            // Warnings alone do not fail the build. Any error raises a ScriptException that
            // carries the full error collection and the source for reporting.
            if (cr.Errors.HasErrors)
            {
                throw new ScriptException(cr.Errors, sources);
            }

            return cr.CompiledAssembly;
        }

        #region Execute
        /// <summary>
        /// プロパティ取得
        /// </summary>
        /// <param name="obj">オブジェクト</param>
        /// <param name="name">プロパティ名</param>
        /// <returns></returns>
        public static object GetProperty(object obj, string name)
        {
            // Public instance members only. If no property has that name, GetProperty returns null
            // and this line throws NullReferenceException; the field helpers below behave the same
            // way.
            return obj.GetType().GetProperty(name).GetValue(obj, null);
        }

        /// <summary>
        /// プロパティ設定
        /// </summary>
        /// <param name="obj">オブジェクト</param>
        /// <param name="name">プロパティ名</param>
        /// <param name="value">設定値</param>
        public static void SetProperty(object obj, string name, object value)
        {
            obj.GetType().GetProperty(name).SetValue(obj, value, null);
        }

        /// <summary>
        /// フィールド取得
        /// </summary>
        /// <param name="obj">オブジェクト</param>
        /// <param name="name">フィールド名</param>
        /// <returns></returns>
        public static object GetField(object obj, string name)
        {
            return obj.GetType().GetField(name).GetValue(obj);
        }

        /// <summary>
        /// フィールド設定
        /// </summary>
        /// <param name="obj">オブジェクト</param>
        /// <param name="name">フィールド名</param>
        /// <param name="value">設定値</param>
        public static void SetField(object obj, string name, object value)
        {
            obj.GetType().GetField(name).SetValue(obj, value);
        }

        /// <summary>
        /// インスタンス生成
        /// </summary>
        /// <param name="assembly">アセンブリ</param>
        /// <param name="name">名前</param>
        /// <param name="parameters">パラメータ</param>
        /// <returns></returns>
        public static object CreateInstance(Assembly assembly, string name, object[] parameters)
        {
            List<System.Type> typeList = new List<System.Type>();
            // Each argument's runtime type is used to select the overload, so a null entry in
            // parameters throws NullReferenceException here.
            foreach (object val in parameters)
            {
                typeList.Add(val.GetType());
            }

            Type type = GetClassReference(assembly, name);

            // Assembly.GetType needs the namespace-qualified name and returns null when no such
            // type exists.
            if (type == null)
            {
                throw new ScriptException(ErrorCodeType.NoSuchClassNameError, name);
            }

            System.Reflection.ConstructorInfo constructorInfo
                = type.GetConstructor(typeList.ToArray());

            if (constructorInfo == null)
            {
                throw new ScriptException(ErrorCodeType.NoSuchClassFunctionError, name);
            }

            object retObject;
            try
            {
                retObject = constructorInfo.Invoke(parameters);
            }
            catch (System.Reflection.TargetInvocationException e)
            {
                // Exceptions thrown inside the constructor arrive wrapped in a
                // TargetInvocationException. A ScriptException is unwrapped so callers see it
                // directly; any other is rethrown still wrapped.
                if (e.InnerException != null && e.InnerException.GetType() == typeof(ScriptException))
                {
                    throw e.InnerException;
                }
                throw e;
            }
            catch (ScriptException e)
            {
                throw e;
            }
            catch (System.Exception e)
            {
                // Remaining failures from Invoke, such as argument mismatches, become RuntimeError
                // carrying the full exception text.
                throw new ScriptException(ErrorCodeType.RuntimeError, e.ToString());
            }
            return retObject;
        }

        /// <summary>
        /// 戻り値つき実行
        /// </summary>
        /// <param name="assembly">アセンブリ</param>
        /// <param name="typeName">クラス名</param>
        /// <param name="methodName">関数名</param>
        /// <param name="parameters">パラメータ</param>
        /// <returns></returns>
        public static object InvokeStaticFunction(Assembly assembly, string typeName, string methodName, object[] parameters)
        {
            List<System.Type> typeList = new List<System.Type>();
            foreach (object val in parameters)
            {
                typeList.Add(val.GetType());
            }

            Type type1 = GetClassReference(assembly, typeName);
            if (type1 == null)
            {
                throw new ScriptException(ErrorCodeType.NoSuchClassNameError, typeName);
            }

            // Public static and instance methods can both match here, but Invoke passes no target,
            // so an instance method ends as RuntimeError.
            System.Reflection.MethodInfo methodInfo
                = type1.GetMethod(methodName, typeList.ToArray());
            if (methodInfo == null)
            {
                throw new ScriptException(ErrorCodeType.NoSuchClassFunctionError, typeName + "." + methodName);
            }

            object retObject;
            try
            {
                retObject = methodInfo.Invoke(null, parameters);
            }
            catch (System.Reflection.TargetInvocationException e)
            {
                // Same unwrapping rule as CreateInstance: only a ScriptException is unwrapped; any
                // other is rethrown still wrapped.
                if (e.InnerException != null && e.InnerException.GetType() == typeof(ScriptException))
                {
                    throw e.InnerException;
                }
                throw e;
            }
            catch (ScriptException e)
            {
                throw e;
            }
            catch (System.Exception e)
            {
                throw new ScriptException(ErrorCodeType.RuntimeError, e.ToString());
            }

            return retObject;
        }


        /// <summary>
        /// 対象アセンブリからクラスを参照
        /// </summary>
        /// <param name="assembly">アセンブリ</param>
        /// <param name="name">名前</param>
        /// <returns>クラス（参照がなければnull）</returns>
        private static Type GetClassReference(Assembly assembly, string name)
        {
            // A null assembly gets its own error code, distinct from a missing type, which callers
            // receive as null.
            if (assembly == null)
            {
                throw new ScriptException(ErrorCodeType.NoExecutableAssemblyError);
            }
            return assembly.GetType(name);

        }
        #endregion
    }

}
