/*
 * Converts the replenishment-proposal message between BMS XML and the DPS internal CSV form, using
 * the PurListOf converters instead of the DpsListOf ones. In the XML direction, schema preparation
 * comes first, then deserialization into StandardBusinessDocument, CreateCSV and
 * Csv2CsvTranslator, and then the output is saved. In the CSV direction, rows are read and
 * translated, CreateGC builds the document, and it is serialized to a work file that
 * ExecPostprocessor writes to the output path. Both directions check the files first and map
 * SchemaFormatException to SchemaError.
 */
using lanrinia.jallator.translate.core.csv2csv;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.common.department.v1_0.@enum;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using CommonSchema = lanrinia.jallator.translate.common.department.v1_0.gc.purchase_replenishmentproposal;
using Xml2Csv = lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0;
using Csv2Xml = lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0;
using System;
using System.IO;
using System.Reflection;
using System.Xml.Serialization;

namespace lanrinia.jallator.translate.manager.messageType
{
	/// <summary>
	/// 注文最適化データのBMS変換マネージャ
	/// </summary>
	public class PurchaseReplenishmentProposal : BaseBmsMessage
	{
		
		/// <summary>
		/// BMSメッセージからDPS内部共通形式に変換するマネージャ
		/// </summary>
		/// <param name="loader">コンフィグローダ</param>
		/// <param name="inputFilePath">変換処理のインプットファイルパス</param>
		/// <param name="outputFilePath">変換処理のアウトプットファイルパス</param>
		/// <value>なし</value>
		public override void DoXmlToCsv( ConfigLoader loader, string inputFilePath, string outputFilePath ) {

			// The existence checks throw before the try block, so these errors are never rewritten
			// as SchemaError.
			if ( !File.Exists( inputFilePath ) ) { // ファイルがない？
				// ファイルなしの場合はエラー
				throw new TranslatorException( XmlExceptionType.FileNotFound );
			}
			// An existing output path stops the run, so no result is overwritten.
			if ( File.Exists( outputFilePath ) ) { // ファイルがある？
				// ファイルありの場合はエラー
				throw new TranslatorException( XmlExceptionType.FileNotStored );
			}
			
			try {
				
				// This runs on the input path before xmlToObject reads it, and the schema
				// definition comes from the configured BmsShcemaLocation.
				SchemaUtility.ExecPreparation(
					inputFilePath, 
					SchemaUtility.GetSchemaDefinition( loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation ) // スキーマ設定ファイルパス
				);
				
				var udc = (CommonSchema::StandardBusinessDocument)CommonProcs.xmlToObject( inputFilePath, typeof( CommonSchema::StandardBusinessDocument ) );
				// The rows are kept untranslated until the intermediate save below; only the
				// translated rows reach the output.
				string[][] beds = Xml2Csv::PurListOfReplenishmentProposalGcToCsv.CreateCSV( udc );
				
				// 中間ファイル保存の指定がある場合
				if ( loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag ) {
					// 生成ソースを保存する
					string beginFilePath = System.IO.Path.Combine( System.IO.Path.GetDirectoryName( Assembly.GetExecutingAssembly().Location ), "proc" );
					// Taking an input named proposal.xml, the name becomes proposal.xml_, then a
					// date-time stamp with seven fractional-second digits, then .tmp.
					string beginFileName = string.Format( "{0}_{1}.tmp", Path.GetFileName( inputFilePath ), DateTime.Now.ToString( "yyyyMMdd_HHmmss_fffffff" ) );
					Save( Path.Combine( beginFilePath, beginFileName ), beds, loader.GetFromCsvFormatDefinitionConfigTable() );
				}
				
				// DPS内部共通形式に変換後のファイルを生成
				Save( outputFilePath, Csv2CsvTranslator.Translate( loader, beds ), loader.GetToCsvFormatDefinitionConfigTable() );
				
			} catch ( SchemaFormatException e ) {
				// The log keeps the schema message, since the thrown exception carries only
				// XmlExceptionType.SchemaError.
				CommonProcs.putLog( e.Message );
				throw new TranslatorException( XmlExceptionType.SchemaError );
			}
		}
		
		/// <summary>
		/// DPS内部共通形式からBMSメッセージに変換するマネージャ
		/// </summary>
		/// <param name="loader">コンフィグローダ</param>
		/// <param name="inputFilePath">変換処理のインプットファイルパス</param>
		/// <param name="outputFilePath">変換処理のアウトプットファイルパス</param>
		/// <value>なし</value>
		public override void DoCsvToXml( ConfigLoader loader, string inputFilePath, string outputFilePath ) {

			if ( !File.Exists( inputFilePath ) ) { // ファイルがない？
				// ファイルなしの場合はエラー
				throw new TranslatorException( CsvExceptionType.FileNotFound );
			}
			if ( File.Exists( outputFilePath ) ) { // ファイルがある？
				// ファイルありの場合はエラー
				throw new TranslatorException( CsvExceptionType.FileNotStored );
			}
			
			try {
				
				// The input is read with the ToCsv table, the internal layout that DoXmlToCsv
				// writes.
				var reader = new Csv2Xml::CsvReader( inputFilePath, loader.GetToCsvFormatDefinitionConfigTable() );
				string[][] beds = reader.Item;
				string[][] csvArray = Csv2CsvTranslator.Translate( loader, beds );

				// 中間ファイル保存の指定がある場合
				if ( loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag ) {
					// 生成ソースを保存する
					string beginFilePath = System.IO.Path.Combine( System.IO.Path.GetDirectoryName( Assembly.GetExecutingAssembly().Location ), "proc" );
					string beginFileName = string.Format( "{0}_{1}.tmp", Path.GetFileName( inputFilePath ), DateTime.Now.ToString( "yyyyMMdd_HHmmss_fffffff" ) );
					// These rows are saved after Translate, the reverse of DoXmlToCsv, which saves
					// them before it.
					Save( Path.Combine( beginFilePath, beginFileName ), csvArray, loader.GetToCsvFormatDefinitionConfigTable() );
				}
				
				// スキーマヘッダ情報取得
				XmlSerializerNamespaces xns = SchemaUtility.GetNamespaces( GetBmsMessageType( loader.GetTranslateFormatDefinitionTable().BmsMsgTypeCode ).ToString() );
				
				// 作業用ファイルパスの取得
				string outputTempFilePath = CommonProcs.GetWorkFilePath();
				
				// XML変換処理
				CommonProcs.objectToXml(
					Csv2Xml::PurListOfReplenishmentProposalCsvToGc.CreateGC( csvArray ), typeof( CommonSchema::StandardBusinessDocument ),
					outputTempFilePath,
					xns
				);
				
				// スキーマ整形
				SchemaUtility.ExecPostprocessor(
					outputTempFilePath,
					outputFilePath,
					SchemaUtility.GetSchemaDefinition( loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation )
				);

			} catch ( SchemaFormatException e ) {
				CommonProcs.putLog( e.Message );
				// Every SchemaFormatException from the try block becomes
				// CsvExceptionType.SchemaError; exceptions of other types pass to the caller.
				throw new TranslatorException( CsvExceptionType.SchemaError );
			}
		}
		
	}
}
