/*
 * Message types read as BmsMsgTypeCode; XmlLoader rejects any number not declared below.
 */
namespace lanrinia.jallator.translate.core.config.@enum
{
    public enum BmsMessageTypeCode
    {
        /// <summary>
        /// 標準BMS共通のメッセージ
        /// </summary>
        Order = 0,
        /// <summary>
        /// The standard common messages continue consecutively from Order, 1 through 10.
        /// </summary>
        ShipmentNotification = 1,
        PackageShipmentNotification = 2,
        NonAssociatedPackageShipmentNotification = 3,
        PackageShippingNotification = 4,
        ReceivingNotification = 5,
        CorrectedReceivingNotification = 6,
        ReturnNotification = 7,
        ReturnReceivingNotification = 8,
        Invoice = 9,
        Payment = 10,
        /// <summary>
        /// 標準BMSの店舗共通のメッセージ
        /// </summary>
        PriceTag = 11,
        /// <summary>
        /// The standard store messages take 11 and 12, right after the common group.
        /// </summary>
        ReplenishmentProposal = 12,
        /// <summary>
        /// 生鮮BMS共通のメッセージ
        /// </summary>
        FreshOrder = 13,
        /// <summary>
        /// The fresh common messages run from 13 (FreshOrder) through 23.
        /// </summary>
        FreshShipmentNotification = 14,
        FreshReceivingNotification = 15,
        FreshReturnNotification = 16,
        PickingList = 17,
        PickingListOrder = 18,
        PickingListShipment = 19,
        PickingListReceiving = 20,
        PickingListPackageShipment = 21,
        SalesDataReport = 22,
        FreshOrderPlan = 23,
        /// <summary>
        /// 生鮮BMS店舗共通のメッセージ
        /// </summary>
        MerchandiseInformationCatalogue = 24,
        /// <summary>
        /// The fresh store messages continue from 24 up to 30.
        /// </summary>
        MerchandiseInformationTradeItem = 25,
        MerchandiseInformationProfile = 26,
        ReplenishmentNotification = 27,
        InboundForecast = 28,
        InboundNotification = 29,
        StockStatusReport = 30,
        /// <summary>
        /// 百貨店BMS共通のメッセージ
        /// </summary>
        DepartmentStoreCatalogueItem = 100,
        /// <summary>
        /// Department-store codes start at 100, so 31 to 99 are undefined and fail the
        /// Enum.IsDefined check when read.
        /// </summary>
        DepartmentStorePLUItem = 101,
        DepartmentStoreMarkdownItem = 102,
        PurchaseReplenishmentProposal = 103,
        PurchaseOrder = 104,
        PurchasePackageShipmentNotification = 105,
        PurchaseShipmentNotification = 106,
        PurchaseQuantityNotification = 107,
        PurchasePackageReceivingNotification = 108,
        PurchaseReceivingNotification = 109,
        PurchaseReturnNotification = 110,
        /// <summary>
        /// The consignment messages 111 to 118 follow the same order as the purchase messages 103
        /// to 110.
        /// </summary>
        ConsignmentReplenishmentProposal = 111,
        ConsignmentOrder = 112,
        ConsignmentPackageShipmentNotification = 113,
        ConsignmentShipmentNotification = 114,
        ConsignmentQuantityNotification = 115,
        ConsignmentPackageReceivingNotification = 116,
        ConsignmentReceivingNotification = 117,
        ConsignmentReturnNotification = 118,
        /// <summary>
        /// 百貨店BMSの店舗共通のメッセージ
        /// </summary>
        DepartmentStorePurchaseRecord = 119,
        /// <summary>
        /// The department-store store messages run from 119 to 126, the highest defined value.
        /// </summary>
        DepartmentStorePayment = 120,
        DepartmentStoreSalesDataReportReceipt = 121,
        DepartmentStoreSalesDataReportItem = 122,
        DepartmentStoreInventoryReport = 123,
        DepartmentStoreInventoryReportTransfer = 124,
        DepartmentStorePriceTag = 125,
        /// <summary>
        /// The last member has no trailing comma, so a member added after it needs one placed here.
        /// </summary>
        DepartmentStoreInventoryAndForecastReport = 126
    }
}
