/*
 * Reads a translator configuration XML file into a TranslatorConfig, then loads the CSV format
 * definition files and code definition files that its tables refer to. Load checks the path,
 * parses the document and reads @version with its rule from ConfigParameterDefinition. It passes
 * the translateFormatDefinition and codeTranslateDefinition nodes to their own Load methods. It
 * then walks the resulting tables, loads each distinct referenced path string once, and keeps the
 * results in first-seen order in CsvFormDefConf and CodeDefConf. Both classes have private
 * constructors, so instances come only from their Load methods.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Xml;
using System.IO;
using lanrinia.jallator.translate.common.department.v1_0.@enum;
using lanrinia.jallator.translate.common.exception;

namespace lanrinia.jallator.translate.core.config
{
    /// <summary>
    /// 変換定義ファイルの設定クラスです。
    /// </summary>
    public class TranslatorConfig
    {
        /// <summary>
        /// 変換定義ファイルから各種設定を読み込みます。
        /// </summary>
        /// <param name="configFilePath">変換定義ファイルのパス</param>
        /// <returns>TranslatorConfigクラスのインスタンス</returns>
        public static TranslatorConfig Load(string configFilePath)
        {
            try
            {
                // コンフィグファイルの検査
                if (string.IsNullOrEmpty(configFilePath))
                {
                    // Thrown for an empty string as well as for null, because IsNullOrEmpty covers
                    // both. This exception is not a ConfigException, so it leaves Load without
                    // passing through the catch below.
                    throw new ArgumentNullException("configFilePath");
                }
                
                if (!File.Exists(configFilePath))
                {
                    // A missing file is reported before any XML parsing starts.
                    throw new TranslatorException(ConfigExceptionType.FileNotFound);
                }
                
                XmlDocument doc = new XmlDocument();
                // With XmlResolver set to null, the document does not fetch external resources,
                // such as an external DTD, while loading.
                doc.XmlResolver = null;
                // A malformed file raises XmlException, which is not a ConfigException and so
                // passes through the catch unchanged.
                doc.Load(configFilePath);

                TranslatorConfig translatorConfig = new TranslatorConfig();
                translatorConfig.ConfigFilePath = Path.GetFullPath(configFilePath);// リソースロック管理に使うのでフルパスに変換しておく。

                // 階層が深くなるとXPathの記述が長くなり視認性が落ちるので、
                // 一旦変数を使用して良い感じに階層化します。
                XmlNode nTranslator = doc.DocumentElement;
                XmlNode nTranslator_translator = XmlLoader.GetNode(nTranslator, "translator");
                
                // ここにtranslatorの各要素の設定をします。
                translatorConfig.Version = XmlLoader.GetNodeValue(nTranslator_translator, "@version", ConfigParameterDefinition._conf_tra__a_version);
                
                XmlNode nTranslator_traFormDef = XmlLoader.GetNode(nTranslator_translator, "translateFormatDefinition");
                // The tables must be loaded before the loop below, which reads
                // FromFormatDefinitionFilePath and ToFormatDefinitionFilePath from each one.
                translatorConfig.TraFormDef = TranslateFormatDefinition.Load(nTranslator_traFormDef);

                // それぞれの変換表が参照している形式定義を重複しないようにまとめて、
                // 一つの変換表で複数回定義したりしないように、個々に設定ファイルのロードを実行する
                List<CsvFormatDefinitionConfig> lFormDef = new List<CsvFormatDefinitionConfig>();
                
                foreach (TranslateFormatDefinitionTable tFormTable in translatorConfig.TraFormDef.TraFormDefTable)
                {
                    // f and t start true and are cleared once the from-path or to-path equals the
                    // ConfigFilePath of a file already loaded. The == comparison is ordinal and
                    // case-sensitive, so the same file written as a different path string is
                    // loaded again. Example: for tables a.xml→b.xml then b.xml→a.xml, the first
                    // loads a.xml and b.xml, and the second loads nothing.
                    bool f = true, t = true;
                    foreach (CsvFormatDefinitionConfig f2 in lFormDef)
                    {
                        if (tFormTable.FromFormatDefinitionFilePath == f2.ConfigFilePath) { f = false; }
                        if (tFormTable.ToFormatDefinitionFilePath == f2.ConfigFilePath) { t = false; }
                    }
                    
                    // When a table reads and writes the same format file, only the from-side load
                    // runs, so one table cannot add that file twice.
                    if (tFormTable.FromFormatDefinitionFilePath == tFormTable.ToFormatDefinitionFilePath)
                    {
                        t = false;
                    }
                    
                    // The from-file is added before the to-file, so lFormDef is ordered by first
                    // appearance.
                    if (f) { lFormDef.Add(CsvFormatDefinitionConfig.Load(tFormTable.FromFormatDefinitionFilePath)); }
                    if (t) { lFormDef.Add(CsvFormatDefinitionConfig.Load(tFormTable.ToFormatDefinitionFilePath)); }
                }
                
                // The array is empty when there are no tables.
                translatorConfig.CsvFormDefConf = lFormDef.ToArray();
                
                
                
                
                XmlNode nTranslator_codeTraDef = XmlLoader.GetNode(nTranslator_translator, "codeTranslateDefinition");
                translatorConfig.CodeTraDef = CodeTranslateDefinition.Load(nTranslator_codeTraDef);
                
                // translateFormatDefinitionと同じことをする
                List<CodeDefinitionConfig> dCode = new List<CodeDefinitionConfig>();
                
                // This loop removes duplicates in the same way as the format loop, applied to code
                // definition paths and CodeDefinitionConfig.Load.
                foreach (CodeTranslateDefinitionTable tCodeTable in translatorConfig.CodeTraDef.CodeTraDefTable)
                {
                    bool f = true, t = true;
                    foreach (CodeDefinitionConfig f2 in dCode)
                    {
                        if (tCodeTable.FromCodeDefinitionFilePath == f2.ConfigFilePath) { f = false; }
                        if (tCodeTable.ToCodeDefinitionFilePath == f2.ConfigFilePath) { t = false; }
                    }
                    
                    if (tCodeTable.FromCodeDefinitionFilePath == tCodeTable.ToCodeDefinitionFilePath)
                    {
                        t = false;
                    }
                    
                    if (f) { dCode.Add(CodeDefinitionConfig.Load(tCodeTable.FromCodeDefinitionFilePath)); }
                    if (t) { dCode.Add(CodeDefinitionConfig.Load(tCodeTable.ToCodeDefinitionFilePath)); }
                }
                
                translatorConfig.CodeDefConf = dCode.ToArray();
                
                // 返す
                return translatorConfig;
            }
            catch (ConfigException ex)
            {
                // Only a ConfigException or a subclass reaches this handler. Its message is
                // logged, and a new ReadError TranslatorException is thrown in its place, so only
                // the message text of the original is kept.
                lanrinia.jallator.translate.common.department.v1_0.utility.CommonProcs.putLog(ex.Message);
                throw new TranslatorException(ConfigExceptionType.ReadError);
            }
        }
        
        /// <summary>
        /// 変換定義ファイルのパスを参照します。
        /// </summary>
        public string ConfigFilePath { get; private set; }
        
        /// <summary>
        /// 変換定義ファイルのバージョンを扱います。
        /// </summary>
        public string Version { get; set; }
        
        /// <summary>
        /// 変換定義表の定義を扱います。
        /// </summary>
        public TranslateFormatDefinition TraFormDef { get; set; }
        
        /// <summary>
        /// コード変換定義の定義を扱います。
        /// </summary>
        public CodeTranslateDefinition CodeTraDef { get; set; }
        
        /// <summary>
        /// 変換定義表に定義されているCSV形式定義ファイルのパスを扱います。
        /// </summary>
        public CsvFormatDefinitionConfig[] CsvFormDefConf { get; set; }
        
        /// <summary>
        /// コード変換定義に定義されているコード定義ファイルのパスを扱います。
        /// </summary>
        public CodeDefinitionConfig[] CodeDefConf { get; set; }
        
        private TranslatorConfig()
        {
            // 隠蔽
        }
    }
    
    /// <summary>
    /// 変換定義表の定義ファイルを扱います。
    /// </summary>
    public class TranslateFormatDefinition
    {
        /// <summary>
        /// 形式定義の定義をロードします。
        /// </summary>
        /// <param name="nTraFormDef">形式定義の定義を持つXmlNode</param>
        /// <returns>TranslateFormatDefinitionクラスのインスタンス</returns>
        public static TranslateFormatDefinition Load(XmlNode nTraFormDef)
        {
            TranslateFormatDefinition traFormDef = new TranslateFormatDefinition();
            List<TranslateFormatDefinitionTable> slTraFormDefTable = new List<TranslateFormatDefinitionTable>();
            
            // Tables go into the list in the order GetNodeList returns them, and
            // TranslatorConfig.Load later walks them in that same order when it loads the
            // referenced files.
            foreach (XmlNode nTraFormDefTable in XmlLoader.GetNodeList(nTraFormDef, "table"))
            {
                TranslateFormatDefinitionTable tTraFormDefTable = TranslateFormatDefinitionTable.Load(nTraFormDefTable);
                slTraFormDefTable.Add(tTraFormDefTable);
            }
            
            // XmlSerializerでシリアライズする時は、配列に変換してる方が楽だし変な順序にならないので、配列に変換して代入しておく。
            traFormDef.TraFormDefTable = slTraFormDefTable.ToArray();
            
            return traFormDef;
        }
        
        /// <summary>
        /// 変換定義表の定義を扱います。
        /// </summary>
        public TranslateFormatDefinitionTable[] TraFormDefTable { get; set; }
        
        private TranslateFormatDefinition()
        {
            // 隠蔽
        }
    }
}
