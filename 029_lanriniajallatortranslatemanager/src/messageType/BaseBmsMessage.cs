/*
 * Provides the common base for converters that move one BMS message type between XML and CSV
 * files. The XML-to-CSV direction ends by passing a jagged array of rows to Save, and both
 * directions can use Save for an optional intermediate file. Save formats the rows with a CSV
 * format table and writes them using that table's encoding. GetBmsMessageType maps the message
 * type code read from configuration onto the message type with the same member name, and the
 * CSV-to-XML direction turns that type into text to choose XML namespaces. The class keeps no
 * fields, so one instance can serve both directions in any order.
 */
#region

using lanrinia.jallator.translate.core.config;
using lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0;
using lanrinia.jallator.translate.core.config.@enum;
using lanrinia.jallator.translate.manager.@enum;

#endregion

namespace lanrinia.jallator.translate.manager.messageType
{
    /// <summary>
    /// The subclasses shown share one shape: check both paths first, convert inside a try that
    /// catches only SchemaFormatException, and write CSV through Save.
    /// </summary>
    public abstract class BaseBmsMessage
    {
        /// <summary>
        /// Converts the BMS XML file at inputFilePath into a CSV file at outputFilePath. The loader
        /// supplies the schema location, the intermediate-file flag and both the source and target
        /// CSV layouts; the overrides shown refuse to run when the input is missing or the output
        /// already exists.
        /// </summary>
        public abstract void DoXmlToCsv(core.csv2csv.ConfigLoader loader, string inputFilePath, string outputFilePath);

        /// <summary>
        /// DOM作成処理
        /// </summary>
        /// <param name="loader">ファイルパース結果</param>
        /// <param name="inputFilePath">入力ファイルパス</param>
        /// <param name="outputFilePath">出力ファイルパス</param>
        public abstract void DoCsvToXml(core.csv2csv.ConfigLoader loader, string inputFilePath, string outputFilePath);

        /// <summary>
        /// CSV出力処理
        /// </summary>
        /// <param name="path">出力ファイルパス</param>
        /// <param name="values">出力データ</param>
        /// <param name="config">変換設定情報</param>
        protected void Save(string path, string[][] values, CsvFormatDefinitionConfigTable config)
        {
            // The formatter receives both the rows and the table, so column formatting is decided
            // here from the table rather than by the caller. Callers pass the table that matches
            // the rows: the From table for rows built straight from XML and the To table for rows
            // that have been through Csv2CsvTranslator.
            CsvFigureFormatter formatter = new CsvFigureFormatter(values, config);
            // The same table also supplies EncodingCode, so one table must carry both the column
            // layout and the text encoding of the file written to path.
            CsvWriter output = new CsvWriter(path, formatter.GetCsvFormat(), config.EncodingCode);
            // Nothing is written to path until this call. If it throws, the exception reaches the
            // calling subclass method, which lets it through unless it is a SchemaFormatException.
            output.Save();
        }

        /// <summary>
        /// Bmsメッセージ種別変換
        /// </summary>
        /// <param name="typeCode">Bmsメッセージ種別コード</param>
        /// <returns>Bmsメッセージ種別</returns>
        protected BmsMessageType GetBmsMessageType(BmsMessageTypeCode typeCode)
        {
            // The result is the message type whose member name the CSV-to-XML direction later
            // passes, as text, to SchemaUtility.GetNamespaces; an error here would choose the
            // wrong namespaces without raising any error.
            BmsMessageType result;
            //---------------------------------------------
            // Process
            //---------------------------------------------
            switch (typeCode)
            {
                case BmsMessageTypeCode.Order:
                    result = BmsMessageType.Order;
                    break;
                case BmsMessageTypeCode.ShipmentNotification:
                    result = BmsMessageType.ShipmentNotification;
                    break;
                case BmsMessageTypeCode.PackageShipmentNotification:
                    result = BmsMessageType.PackageShipmentNotification;
                    break;
                case BmsMessageTypeCode.NonAssociatedPackageShipmentNotification:
                    result = BmsMessageType.NonAssociatedPackageShipmentNotification;
                    break;
                case BmsMessageTypeCode.PackageShippingNotification:
                    result = BmsMessageType.PackageShippingNotification;
                    break;
                case BmsMessageTypeCode.ReceivingNotification:
                    result = BmsMessageType.ReceivingNotification;
                    break;
                case BmsMessageTypeCode.CorrectedReceivingNotification:
                    result = BmsMessageType.CorrectedReceivingNotification;
                    break;
                case BmsMessageTypeCode.ReturnNotification:
                    result = BmsMessageType.ReturnNotification;
                    break;
                case BmsMessageTypeCode.ReturnReceivingNotification:
                    result = BmsMessageType.ReturnReceivingNotification;
                    break;
                case BmsMessageTypeCode.Invoice:
                    result = BmsMessageType.Invoice;
                    break;
                case BmsMessageTypeCode.Payment:
                    result = BmsMessageType.Payment;
                    break;
                case BmsMessageTypeCode.PriceTag:
                    result = BmsMessageType.PriceTag;
                    break;
                case BmsMessageTypeCode.ReplenishmentProposal:
                    result = BmsMessageType.ReplenishmentProposal;
                    break;
                case BmsMessageTypeCode.FreshOrder:
                    result = BmsMessageType.FreshOrder;
                    break;
                case BmsMessageTypeCode.FreshShipmentNotification:
                    result = BmsMessageType.FreshShipmentNotification;
                    break;
                case BmsMessageTypeCode.FreshReceivingNotification:
                    result = BmsMessageType.FreshReceivingNotification;
                    break;
                case BmsMessageTypeCode.FreshReturnNotification:
                    result = BmsMessageType.FreshReturnNotification;
                    break;
                case BmsMessageTypeCode.PickingList:
                    result = BmsMessageType.PickingList;
                    break;
                case BmsMessageTypeCode.PickingListOrder:
                    result = BmsMessageType.PickingListOrder;
                    break;
                case BmsMessageTypeCode.PickingListShipment:
                    result = BmsMessageType.PickingListShipment;
                    break;
                case BmsMessageTypeCode.PickingListReceiving:
                    result = BmsMessageType.PickingListReceiving;
                    break;
                case BmsMessageTypeCode.PickingListPackageShipment:
                    result = BmsMessageType.PickingListPackageShipment;
                    break;
                case BmsMessageTypeCode.SalesDataReport:
                    result = BmsMessageType.SalesDataReport;
                    break;
                case BmsMessageTypeCode.FreshOrderPlan:
                    result = BmsMessageType.FreshOrderPlan;
                    break;
                case BmsMessageTypeCode.MerchandiseInformationCatalogue:
                    result = BmsMessageType.MerchandiseInformationCatalogue;
                    break;
                case BmsMessageTypeCode.MerchandiseInformationTradeItem:
                    result = BmsMessageType.MerchandiseInformationTradeItem;
                    break;
                case BmsMessageTypeCode.MerchandiseInformationProfile:
                    result = BmsMessageType.MerchandiseInformationProfile;
                    break;
                case BmsMessageTypeCode.ReplenishmentNotification:
                    result = BmsMessageType.ReplenishmentNotification;
                    break;
                case BmsMessageTypeCode.InboundForecast:
                    result = BmsMessageType.InboundForecast;
                    break;
                case BmsMessageTypeCode.InboundNotification:
                    result = BmsMessageType.InboundNotification;
                    break;
                case BmsMessageTypeCode.StockStatusReport:
                    result = BmsMessageType.StockStatusReport;
                    break;
                // The department store codes are split across two runs of cases. Their order has
                // no effect, because each value can match at most one case label.
                case BmsMessageTypeCode.DepartmentStoreCatalogueItem:
                    result = BmsMessageType.DepartmentStoreCatalogueItem;
                    break;
                case BmsMessageTypeCode.DepartmentStorePLUItem:
                    result = BmsMessageType.DepartmentStorePLUItem;
                    break;
                case BmsMessageTypeCode.DepartmentStoreMarkdownItem:
                    result = BmsMessageType.DepartmentStoreMarkdownItem;
                    break;
                case BmsMessageTypeCode.PurchaseReplenishmentProposal:
                    result = BmsMessageType.PurchaseReplenishmentProposal;
                    break;
                case BmsMessageTypeCode.PurchaseOrder:
                    result = BmsMessageType.PurchaseOrder;
                    break;
                case BmsMessageTypeCode.PurchasePackageShipmentNotification:
                    result = BmsMessageType.PurchasePackageShipmentNotification;
                    break;
                case BmsMessageTypeCode.PurchaseShipmentNotification:
                    result = BmsMessageType.PurchaseShipmentNotification;
                    break;
                case BmsMessageTypeCode.PurchaseQuantityNotification:
                    result = BmsMessageType.PurchaseQuantityNotification;
                    break;
                case BmsMessageTypeCode.PurchasePackageReceivingNotification:
                    result = BmsMessageType.PurchasePackageReceivingNotification;
                    break;
                case BmsMessageTypeCode.PurchaseReceivingNotification:
                    result = BmsMessageType.PurchaseReceivingNotification;
                    break;
                case BmsMessageTypeCode.PurchaseReturnNotification:
                    result = BmsMessageType.PurchaseReturnNotification;
                    break;
                case BmsMessageTypeCode.ConsignmentReplenishmentProposal:
                    result = BmsMessageType.ConsignmentReplenishmentProposal;
                    break;
                case BmsMessageTypeCode.ConsignmentOrder:
                    result = BmsMessageType.ConsignmentOrder;
                    break;
                case BmsMessageTypeCode.ConsignmentPackageShipmentNotification:
                    result = BmsMessageType.ConsignmentPackageShipmentNotification;
                    break;
                case BmsMessageTypeCode.ConsignmentShipmentNotification:
                    result = BmsMessageType.ConsignmentShipmentNotification;
                    break;
                case BmsMessageTypeCode.ConsignmentQuantityNotification:
                    result = BmsMessageType.ConsignmentQuantityNotification;
                    break;
                case BmsMessageTypeCode.ConsignmentPackageReceivingNotification:
                    result = BmsMessageType.ConsignmentPackageReceivingNotification;
                    break;
                case BmsMessageTypeCode.ConsignmentReceivingNotification:
                    result = BmsMessageType.ConsignmentReceivingNotification;
                    break;
                case BmsMessageTypeCode.ConsignmentReturnNotification:
                    result = BmsMessageType.ConsignmentReturnNotification;
                    break;
                case BmsMessageTypeCode.DepartmentStorePurchaseRecord:
                    result = BmsMessageType.DepartmentStorePurchaseRecord;
                    break;
                // When the loader's code is DepartmentStorePayment, this case returns
                // BmsMessageType.DepartmentStorePayment. Its ToString() gives the member name
                // DepartmentStorePayment, which DepartmentStorePayment.DoCsvToXml uses to pick
                // namespaces.
                case BmsMessageTypeCode.DepartmentStorePayment:
                    result = BmsMessageType.DepartmentStorePayment;
                    break;
                case BmsMessageTypeCode.DepartmentStoreSalesDataReportReceipt:
                    result = BmsMessageType.DepartmentStoreSalesDataReportReceipt;
                    break;
                case BmsMessageTypeCode.DepartmentStoreSalesDataReportItem:
                    result = BmsMessageType.DepartmentStoreSalesDataReportItem;
                    break;
                case BmsMessageTypeCode.DepartmentStoreInventoryReport:
                    result = BmsMessageType.DepartmentStoreInventoryReport;
                    break;
                case BmsMessageTypeCode.DepartmentStoreInventoryReportTransfer:
                    result = BmsMessageType.DepartmentStoreInventoryReportTransfer;
                    break;
                // Likewise, a loader code of DepartmentStorePriceTag yields
                // BmsMessageType.DepartmentStorePriceTag, whose name drives the namespaces in
                // DepartmentStorePriceTag.DoCsvToXml.
                case BmsMessageTypeCode.DepartmentStorePriceTag:
                    result = BmsMessageType.DepartmentStorePriceTag;
                    break;
                case BmsMessageTypeCode.DepartmentStoreInventoryAndForecastReport:
                    result = BmsMessageType.DepartmentStoreInventoryAndForecastReport;
                    break;
                default:
                    result = BmsMessageType.ConsignmentOrder;
                    break;
            }
            // Every branch, including the default, assigns result. Definite assignment therefore
            // holds, and the method returns a value for any input without throwing.
            return result;
        }
    }
}
