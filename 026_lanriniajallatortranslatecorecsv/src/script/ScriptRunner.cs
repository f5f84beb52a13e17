using System;
using System.Reflection;

namespace lanrinia.jallator.translate.core.csv2csv.script
{
    /// <summary>
    /// スクリプトランナークラス<br />
    /// </summary>
    public class ScriptRunner
    {
        /// <summary>
        /// Scripts are compiled in a separate AppDomain so the generated assemblies can be dropped
        /// by unloading that domain.
        /// </summary>
        private AppDomain domain;
        private ScriptCompiler compiler;
        private object obj;

        /// <summary>
        /// コンストラクタ
        /// </summary>
        /// <param name="source">ソースコード</param>
        /// <param name="assemblyNames">アセンブリ</param>
        public ScriptRunner(string source, string[] assemblyNames)
        {
            loadLibrary();
            // loadLibrary must run first, since it creates the compiler proxy this call uses.
            compiler.Compile(source, assemblyNames);
        }

        /// <summary>
        /// コンストラクタ
        /// </summary>
        /// <param name="source">ソースコード</param>
        public ScriptRunner(string source)
        {
            loadLibrary();
            compiler.Compile(source);
        }

        /// <summary>
        /// デストラクタ
        /// </summary>
        ~ScriptRunner()
        {
            // The domain is unloaded only when this object is finalized; there is no explicit
            // dispose, so domains may pile up until a garbage collection. The unload runs off the
            // finalizer thread: Mono hangs unloading a domain from it.
            if (!Environment.HasShutdownStarted) System.Threading.ThreadPool.QueueUserWorkItem(state => unloadLibrary());
        }

        /// <summary>
        /// ライブラリのアンロード
        /// </summary>
        private void unloadLibrary()
        {
            if (domain != null)
            {
                try
                {
                    // Unload failures are ignored so finalization never throws.
                    AppDomain.Unload(domain);
                    domain = null;
                }
                catch (CannotUnloadAppDomainException)
                {
                }
            }
        }

        /// <summary>
        /// ライブラリのロード
        /// </summary>
        private void loadLibrary()
        {
            // The domain name is four random ints in hex. A new Random per call is seeded from the
            // clock, so instances created close together may get the same name; the name is not
            // used for lookup here.
            Random rand = new Random();
            string name = Convert.ToString(rand.Next(), 16) + Convert.ToString(rand.Next(), 16)
                + Convert.ToString(rand.Next(), 16) + Convert.ToString(rand.Next(), 16);
            domain = AppDomain.CreateDomain(name, null, new AppDomainSetup { ApplicationBase = System.IO.Path.GetDirectoryName(new Uri(Assembly.GetExecutingAssembly().CodeBase).LocalPath) });
            // ScriptCompiler must be loadable by this assembly name in the new domain and must
            // cross the domain boundary as a proxy.
            compiler = (ScriptCompiler)domain.CreateInstanceAndUnwrap("lanrinia.jallator.translate.core.csv2csv", "lanrinia.jallator.translate.core.csv2csv.script.ScriptCompiler");
        }

        #region Execute

        /// <summary>
        /// 戻り値つき実行
        /// </summary>
        /// <param name="typeName">クラス名</param>
        /// <param name="methodName">関数名</param>
        /// <param name="parameters">パラメータ</param>
        /// <returns></returns>
        public object InvokeStaticFunction(string typeName, string methodName, object[] parameters)
        {
            // Arguments and return values cross the AppDomain boundary, so they must be
            // serializable or remotable.
            return compiler.InvokeStaticFunction(typeName, methodName, parameters);
        }

        /// <summary>
        /// インスタンス生成
        /// </summary>
        /// <param name="name">名前</param>
        /// <param name="parameters">パラメータ</param>
        public void CreateInstance(string name, object[] parameters)
        {
            // Field and property calls below operate on this instance; calling them before
            // CreateInstance passes null to reflection and throws.
            obj = compiler.CreateInstance(name, parameters);
        }

        /// <summary>
        /// フィールド設定
        /// </summary>
        /// <param name="name">フィールド名</param>
        /// <param name="value">設定値</param>
        public void SetField(string name, object value)
        {
            ScriptCommon.SetField(obj, name, value);
        }

        /// <summary>
        /// フィールド取得
        /// </summary>
        /// <param name="name">フィールド名</param>
        /// <returns></returns>
        public object GetField(string name)
        {
            return ScriptCommon.GetField(obj, name);
        }

        /// <summary>
        /// プロパティ設定
        /// </summary>
        /// <param name="name">プロパティ名</param>
        /// <param name="value">設定値</param>
        public void SetProperty(string name, object value)
        {
            ScriptCommon.SetProperty(obj, name, value);
        }

        /// <summary>
        /// プロパティ取得
        /// </summary>
        /// <param name="name">プロパティ名</param>
        /// <returns></returns>
        public object GetProperty(string name)
        {
            return ScriptCommon.GetProperty(obj, name);
        }

        #endregion Execute
    }

}
