namespace lanrinia.jallator.translate.core.config.@enum
{
    /// <summary>
    /// Values 0 to 30 cover the standard and fresh messages and 100 to 126 the department-store
    /// messages; numbers in the gap from 31 to 99 fail the defined-value check.
    /// </summary>
    public enum BmsMessageTypeCode
    {
        /// <summary>
        /// 標準BMS共通のメッセージ
        /// </summary>
        Order = 0,
        Shipment_Notification = 1,
        Package_Shipment_Notification = 2,
        Non_associated_Package_Shipment_Notification = 3,
        Package_Shipping_Notification = 4,
        Receiving_Notification = 5,
        Corrected_Receiving_Notification = 6,
        Return_Notification = 7,
        Return_Receiving_Notification = 8,
        Invoice = 9,
        Payment = 10,
        /// <summary>
        /// 標準BMSの店舗共通のメッセージ
        /// </summary>
        Price_Tag = 11,
        Replenishment_Proposal = 12,
        /// <summary>
        /// 生鮮BMS共通のメッセージ
        /// </summary>
        Fresh_Order = 13,
        Fresh_Shipment_Notification = 14,
        Fresh_Receiving_Notification = 15,
        Fresh_Return_Notification = 16,
        Picking_List = 17,
        Picking_List_Order = 18,
        Picking_List_Shipment = 19,
        Picking_List_Receiving = 20,
        Picking_List_Package_Shipment = 21,
        Sales_Data_Report = 22,
        Fresh_Order_Plan = 23,
        /// <summary>
        /// 生鮮BMS店舗共通のメッセージ
        /// </summary>
        Merchandise_Information_Catalogue = 24,
        Merchandise_Information_TradeItem = 25,
        Merchandise_Information_Profile = 26,
        Replenishment_Notification = 27,
        Inbound_Forecast = 28,
        Inbound_Notification = 29,
        Stock_Status_Report = 30,
        /// <summary>
        /// 百貨店BMS共通のメッセージ
        /// </summary>
        DepartmentStore_CatalogueItem = 100,
        DepartmentStore_PLUItem = 101,
        DepartmentStore_MarkdownItem = 102,
        Purchase_ReplenishmentProposal = 103,
        Purchase_Order = 104,
        Purchase_PackageShipmentNotification = 105,
        Purchase_ShipmentNotification = 106,
        Purchase_QuantityNotification = 107,
        Purchase_PackageReceivingNotification = 108,
        Purchase_ReceivingNotification = 109,
        Purchase_ReturnNotification = 110,
        Consignment_ReplenishmentProposal = 111,
        Consignment_Order = 112,
        Consignment_PackageShipmentNotification = 113,
        Consignment_ShipmentNotification = 114,
        Consignment_QuantityNotification = 115,
        Consignment_PackageReceivingNotification = 116,
        Consignment_ReceivingNotification = 117,
        Consignment_ReturnNotification = 118,
        /// <summary>
        /// 百貨店BMSの店舗共通のメッセージ
        /// </summary>
        DepartmentStore_PurchaseRecord = 119,
        DepartmentStore_Payment = 120,
        DepartmentStore_SalesDataReportReceipt = 121,
        DepartmentStore_SalesDataReportItem = 122,
        DepartmentStore_InventoryReport = 123,
        DepartmentStore_InventoryReportTransfer = 124,
        DepartmentStore_PriceTag = 125,
        DepartmentStore_InventoryAndForecastReport = 126
    }
}
