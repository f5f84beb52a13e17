/*
 * Checks BMS message XML against an XSD and supplies the namespace prefixes used to write
 * messages. GetSchemaDefinition loads and compiles the schema set once; ExecPreparation checks an
 * input file and ExecPostprocessor checks a work file before copying it to the output path. Both
 * use Validate, which reads the whole document, collects every validation error, and then throws a
 * single SchemaFormatException. Missing files, bad schemas and invalid XML all reach the caller as
 * SchemaFormatException.
 */
using System.Collections.Generic;
using System.IO;
using System.Xml;
using System.Xml.Schema;
using System.Xml.Serialization;

namespace lanrinia.jallator.translate.common.department.v1_0.utility
{
    /// <summary>
    /// BMSメッセージのスキーマ検証と名前空間の共通処理。
    /// </summary>
    public static class SchemaUtility
    {
        /// <summary>
        /// 標準ビジネス文書ヘッダの名前空間
        /// </summary>
        public const string SbdhNamespace = "http://www.unece.org/cefact/namespaces/StandardBusinessDocumentHeader";

        /// <summary>
        /// 共通部品の名前空間
        /// </summary>
        public const string CommonNamespace = "urn:SecondGenEDI:common:Japan:1";

        /// <summary>
        /// メッセージ種の名前空間（{0}＝order, deliver, plan, profile, pay, report, forecastreport）
        /// </summary>
        public const string MessageNamespaceFormat = "urn:SecondGenEDI:{0}:Japan:1";

        /// <summary>
        /// スキーマ定義を読み込みます。（import／includeは同じフォルダから解決）
        /// </summary>
        /// <param name="xsdFullPath">スキーマファイルパス</param>
        /// <returns>スキーマ定義</returns>
        public static XmlSchemaSet GetSchemaDefinition(string xsdFullPath)
        {
            // Checked first so that a missing schema is reported as SchemaFormatException instead
            // of a file-not-found error from the reader.
            if (!File.Exists(xsdFullPath))
            {
                throw new SchemaFormatException("スキーマファイルが見つかりません。[" + xsdFullPath + "]");
            }
            XmlSchemaSet schemas = new XmlSchemaSet();
            // The resolver lets relative schemaLocation values in import and include be found next
            // to the loaded XSD.
            schemas.XmlResolver = new XmlUrlResolver();
            try
            {
                using (XmlReader reader = XmlReader.Create(xsdFullPath))
                {
                    // A null namespace means the schema's own targetNamespace is used.
                    schemas.Add(null, reader);
                }
                // Compile resolves the imported types; unresolved references surface here as
                // XmlSchemaException.
                schemas.Compile();
            }
            catch (XmlSchemaException e)
            {
                throw new SchemaFormatException("スキーマファイルが不正です。[" + xsdFullPath + "] " + e.Message, e);
            }
            return schemas;
        }

        /// <summary>
        /// 入力XMLをスキーマで検証します。
        /// </summary>
        /// <param name="xmlPath">入力XMLファイルパス</param>
        /// <param name="schemas">スキーマ定義</param>
        public static void ExecPreparation(string xmlPath, XmlSchemaSet schemas)
        {
            Validate(xmlPath, schemas);
        }

        /// <summary>
        /// 作業用XMLをスキーマで検証し、出力ファイルに移します。
        /// </summary>
        /// <param name="workPath">作業用XMLファイルパス</param>
        /// <param name="outputPath">出力ファイルパス</param>
        /// <param name="schemas">スキーマ定義</param>
        public static void ExecPostprocessor(string workPath, string outputPath, XmlSchemaSet schemas)
        {
            try
            {
                Validate(workPath, schemas);
                // File.Copy does not overwrite, so an existing output file raises IOException. The
                // copy is skipped when Validate throws.
                File.Copy(workPath, outputPath);
            }
            finally
            {
                // The work file is deleted whether validation and copying succeed or fail.
                File.Delete(workPath);
            }
        }

        /// <summary>
        /// メッセージ種の名前空間の接頭辞を取得します。
        /// </summary>
        /// <param name="kind">メッセージ種（order, deliver, plan …）</param>
        /// <returns>名前空間</returns>
        public static XmlSerializerNamespaces GetNamespaces(string kind)
        {
            XmlSerializerNamespaces ns = new XmlSerializerNamespaces();
            ns.Add("sh", SbdhNamespace);
            // For example, kind "order" binds the prefix "order" to
            // "urn:SecondGenEDI:order:Japan:1", so kind must also be a valid XML prefix.
            ns.Add(kind, string.Format(MessageNamespaceFormat, kind));
            ns.Add("common", CommonNamespace);
            return ns;
        }

        /// <summary>
        /// XMLをスキーマで検証し、不整合があればSchemaFormatExceptionを投げます。
        /// </summary>
        private static void Validate(string xmlPath, XmlSchemaSet schemas)
        {
            List<string> errors = new List<string>();
            XmlReaderSettings settings = new XmlReaderSettings();
            settings.ValidationType = ValidationType.Schema;
            settings.Schemas = schemas;
            // With a handler attached, the reader does not throw on the first validation error, so
            // every error is collected, for example as "(12,5) message".
            settings.ValidationEventHandler += delegate(object sender, ValidationEventArgs e)
            {
                errors.Add(string.Format("({0},{1}) {2}", e.Exception.LineNumber, e.Exception.LinePosition, e.Message));
            };
            try
            {
                using (XmlReader reader = XmlReader.Create(xmlPath, settings))
                {
                    // Reading to the end is what drives validation; the content itself is not
                    // used.
                    while (reader.Read())
                    {
                    }
                }
            }
            catch (XmlException e)
            {
                // A malformed document stops at its first XmlException, and any schema errors
                // collected before it are dropped from the message.
                throw new SchemaFormatException("XMLが不正です。[" + xmlPath + "] " + e.Message, e);
            }
            if (errors.Count > 0)
            {
                // All collected errors are joined with " / " into one message.
                throw new SchemaFormatException("スキーマチェックエラー[" + xmlPath + "] " + string.Join(" / ", errors.ToArray()));
            }
        }
    }
}
