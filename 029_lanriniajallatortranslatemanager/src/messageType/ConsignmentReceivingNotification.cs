/*
 * Translates consignment receiving notification documents between BMS XML and a configured CSV
 * layout, in either direction. DoXmlToCsv checks the XML against the configured schema,
 * deserializes it, flattens it to string rows with ConListOfReceivingNotificationGcToCsv, and
 * remaps those rows with Csv2CsvTranslator before saving them. DoCsvToXml reads CSV rows, remaps
 * them with Csv2CsvTranslator, builds the document with ConListOfReceivingNotificationCsvToGc,
 * serializes it to a work file and has the schema postprocessor write the result. Every setting
 * comes from the ConfigLoader argument, and the class declares no fields of its own.
 */
using System;
using System.IO;
using System.Reflection;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using lanrinia.jallator.translate.core.csv2csv;
using lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0;
using lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.common.department.v1_0.@enum;

namespace lanrinia.jallator.translate.manager.messageType
{
	/// <summary>
	/// The consignment receiving notification message.
	/// </summary>
	public class ConsignmentReceivingNotification : BaseBmsMessage
	{
		/// <summary>
		/// To Csv from xml.
		/// </summary>
		/// <param name="loader">The ConfigLoader object.</param>
		/// <param name="inputFilePath">The XML input file path.</param>
		/// <param name="outputFilePath">The CSV output file path.</param>
		///
		public override void DoXmlToCsv(ConfigLoader loader, string inputFilePath, string outputFilePath)
		{
			///==========================================================
			/// 処理前_事前チェック
			/// 
			///==========================================================
			if(!File.Exists(inputFilePath)){
				// A missing input is reported with the XML-side exception type, since this
				// direction reads XML.
				throw new TranslatorException(XmlExceptionType.FileNotFound);
			}
			// An existing output file is refused, so a result is never overwritten; both checks
			// run before any file is read or written.
			if(File.Exists(outputFilePath)){
				throw new TranslatorException(XmlExceptionType.FileNotStored);
			}
			
			// Only SchemaFormatException is caught below; any other exception type leaves the
			// method as thrown.
			try{
				///==========================================================
				/// スキーマ事前チェック
				///  
				///==========================================================
				SchemaUtility.ExecPreparation(inputFilePath, SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));
				
				///==========================================================
				/// XMLファイルを取得し、XMLメモリーデータを作成
				///
				///==========================================================
				lanrinia.jallator.translate.common.department.v1_0.gc.consignment_receivingnotification.StandardBusinessDocument gcDocument = (lanrinia.jallator.translate.common.department.v1_0.gc.consignment_receivingnotification.StandardBusinessDocument) CommonProcs.xmlToObject(inputFilePath, typeof(lanrinia.jallator.translate.common.department.v1_0.gc.consignment_receivingnotification.StandardBusinessDocument));
				           
				///==========================================================
				/// GCデータ(XML)から内部データ（CSV）を作成
				///  
				///==========================================================
				string[][] csvFromGcTranslater = ConListOfReceivingNotificationGcToCsv.CreateCSV(gcDocument);
				
				///==========================================================
				/// 中間ファイル作成
				///  
				///==========================================================
				if(loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag){
					string procDir = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "proc");
					// The name is the input file name plus a timestamp with seven
					// fractional-second digits, so recv.xml becomes recv.xml_<timestamp>.tmp and
					// repeated runs on one input normally get distinct files.
					string procFile = string.Format("{0}_{1}.tmp", Path.GetFileName(inputFilePath), DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff"));
		     		
					// These rows are the mapper's output before Csv2CsvTranslator remaps them,
					// saved with the from-side format table, so they show the data before the
					// remapping that produces outputFilePath.
					Save(Path.Combine(procDir, procFile),
					             csvFromGcTranslater,
					             loader.GetFromCsvFormatDefinitionConfigTable());
				}
				
				///==========================================================
				/// 内部データ（CSV）から出力データ（CSV）を作成
				///  
				///==========================================================
				Save(outputFilePath,
				     Csv2CsvTranslator.Translate(loader, csvFromGcTranslater),
				     loader.GetToCsvFormatDefinitionConfigTable());
				
			} catch (SchemaFormatException e){
				///==========================================================
				/// 不正な形式のファイルが入力された場合
				/// 
				///==========================================================
				CommonProcs.putLog(e.Message);
				
				// The schema error text is kept only in the log; the new exception is built from
				// the SchemaError type alone.
				throw new TranslatorException(XmlExceptionType.SchemaError);
			}
		}
		
		/// <summary>
		/// To Xml from csv.
		/// </summary>
		/// <param name="loader">The ConfigLoader object.</param>
		/// <param name="inputFilePath">The CSV input file path.</param>
		/// <param name="outputFilePath">The XML output file path.</param>
		///
		public override void DoCsvToXml(ConfigLoader loader, string inputFilePath, string outputFilePath)
		{
			///==========================================================
			/// 処理前_事前チェック
			/// 
			///==========================================================
			if(!File.Exists(inputFilePath)){
				throw new TranslatorException(CsvExceptionType.FileNotFound);
			}
			// Mirrors the XML-side checks with CsvExceptionType; outputFilePath is created only at
			// the end, by ExecPostprocessor.
			if(File.Exists(outputFilePath)){
				throw new TranslatorException(CsvExceptionType.FileNotStored);
			}
			
			try{
				///==========================================================
				/// CSVファイルを取得し、内部データ（CSV）を作成
				///  
				///==========================================================
				CsvReader reader = new CsvReader(inputFilePath, loader.GetToCsvFormatDefinitionConfigTable());
				// Rows are parsed with the to-side format table, the same table DoXmlToCsv uses to
				// write its CSV output, so both directions describe the external CSV with one
				// table.
				string[][] csvFromCsvTranslater = reader.Item;
				
				///==========================================================
				/// 内部データ（CSV）を作成
				///  
				///==========================================================
				string[][] csvFromGcTranslater = Csv2CsvTranslator.Translate(loader, csvFromCsvTranslater);
				
				///==========================================================
				/// 中間ファイル作成
				///  
				///==========================================================
				if(loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag){
					// Same proc folder beside the executing assembly as in DoXmlToCsv, so
					// intermediate files from both directions collect in one place.
					string procDir = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "proc");
					string procFile = string.Format("{0}_{1}.tmp", Path.GetFileName(inputFilePath), DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff"));
		     		             
					// Unlike DoXmlToCsv, the rows saved here are already remapped and are exactly
					// the rows CreateGC turns into the document.
					Save(Path.Combine(procDir, procFile),
					     csvFromGcTranslater,
					     loader.GetToCsvFormatDefinitionConfigTable());
				}
				
				///==========================================================
				/// 内部データ（CSV）から出力データ（XML）を作成
				///
				///==========================================================
				System.Xml.Serialization.XmlSerializerNamespaces ns = SchemaUtility.GetNamespaces(GetBmsMessageType(loader.GetTranslateFormatDefinitionTable().BmsMsgTypeCode).ToString());
				// Serializing to a work file first means outputFilePath appears only after
				// ExecPostprocessor has handled the complete document with the schema definition.
				string workXmlFilePath = CommonProcs.GetWorkFilePath();
				
				CommonProcs.objectToXml(ConListOfReceivingNotificationCsvToGc.CreateGC(csvFromGcTranslater),
				                        typeof(lanrinia.jallator.translate.common.department.v1_0.gc.consignment_receivingnotification.StandardBusinessDocument),
				                        workXmlFilePath,
				                        ns);
				
				///==========================================================
				/// スキーマ後処理
				///  
				///==========================================================
				SchemaUtility.ExecPostprocessor(workXmlFilePath, outputFilePath, SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));
				
			} catch (SchemaFormatException e){
				///==========================================================
				/// 不正な形式のファイルが入力された場合
				/// 
				///==========================================================
				CommonProcs.putLog(e.Message);
				
				// As in DoXmlToCsv, the caller sees only the SchemaError type, here from
				// CsvExceptionType.
				throw new TranslatorException(CsvExceptionType.SchemaError);
			}
		}
	}
}
