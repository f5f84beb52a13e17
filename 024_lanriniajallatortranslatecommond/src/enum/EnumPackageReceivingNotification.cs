/*
 * Gives each field of a package receiving notification a fixed int code, naming members by their
 * nesting path with levels joined by underscores. There are three levels: packageReceiving, the
 * packageReceivingNotification entries beneath it, and the lineItem entries. Each level has its
 * own extension code. Field names shared with other enums of this namespace keep the same numbers.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
    public enum EnumPackageReceivingNotification
    {
        contentVersion_version = 40,
        documentStructureVersion_version = 41,
        extensionInformation_namespace = 42,
        extensionInformation_version = 43,

        buyer_gln = 52,
        buyer_code = 56,
        buyer_name = 53,

        seller_gln = 44,
        seller_code = 46,
        seller_name = 45,

        packageReceiving_shipTo_gln =68,
        packageReceiving_shipTo_name =69,

        packageReceiving_receiver_gln =70,
        packageReceiving_receiver_name =71,

        packageReceiving_tradeSummary_sellingLocationCode =75,
        packageReceiving_tradeSummary_buyerCategoryNumber =145,

        packageReceiving_deliverySchedule_deliveryCheckDate =288,

        /// <summary>
        /// inspectionLotNumber 118 and packageTotal 268 match the shipment enum's packageInfo
        /// codes. receivePackageTotal 269 appears only here.
        /// </summary>
        packageReceiving_package_inspectionLotNumber =118,
        packageReceiving_package_packageTotal =268,
        packageReceiving_package_receivePackageTotal =269,

        packageReceiving_sellerLocation_gln =47,
        packageReceiving_sellerLocation_code =50,

        packageReceiving_extension =341,

        /// <summary>
        /// The notification number takes 117, which other enums use for a line item number. The
        /// line item number below moves to 346, so 117 here identifies a notification, not a line.
        /// </summary>
        packageReceiving_packageReceivingNotification_number =117,

        packageReceiving_packageReceivingNotification_asnInfo_asnErrorCode =88,
        packageReceiving_packageReceivingNotification_asnInfo_asnStatusCode =89,

        packageReceiving_packageReceivingNotification_tradeSummary_scmRequestCode =90,

        packageReceiving_packageReceivingNotification_tradeSpecifics_packageNumber =120,

        packageReceiving_packageReceivingNotification_inspection_inspectionStatusCode =86,

        /// <summary>
        /// Extensions follow depth: 341 for packageReceiving, 342 for each notification and 343 for
        /// each line item.
        /// </summary>
        packageReceiving_packageReceivingNotification_extension =342,

        packageReceiving_lineItem_number =346,

        packageReceiving_lineItem_tradeSummary_orderTradeNumber =130,
        packageReceiving_lineItem_tradeSummary_orderLineNumber =137,
        packageReceiving_lineItem_tradeSummary_purchaseTradeNumber =132,
        packageReceiving_lineItem_tradeSummary_purchaseLineNumber =122,

        packageReceiving_lineItem_tradeSummary_tradeBuyerInfo_buyerItemCode =149,
        packageReceiving_lineItem_tradeSummary_tradeBuyerInfo_buyerItemSubCode =178,
        packageReceiving_lineItem_tradeSummary_tradeBuyerInfo_tradeTermCode =148,

        packageReceiving_lineItem_tradeSummary_buyingClassificationCode =79,

        packageReceiving_lineItem_tradeItemID_tradeItemCode =140,
        packageReceiving_lineItem_tradeItemID_supplierItemCode =142,
        packageReceiving_lineItem_tradeItemID_supplierItemSubCode =143,

        packageReceiving_lineItem_tradeItemID_brandName =154,
        packageReceiving_lineItem_tradeItemID_brandName_sbcs =157,

        packageReceiving_lineItem_buyerPrice_taxExclusivePrice =212,
        packageReceiving_lineItem_buyerPrice_taxInclusivePrice =206,

        packageReceiving_lineItem_netPrice_taxExclusivePrice =187,
        packageReceiving_lineItem_netPrice_taxInclusivePrice =183,

        packageReceiving_lineItem_orderQuantity_quantity =259,

        /// <summary>
        /// One line's quantities each get their own code: ordered 259, asnQuantity 267, shipped
        /// 270, then inspectionQuantity 271 and acceptedQuantity 272.
        /// </summary>
        packageReceiving_lineItem_shippingQuantity_asnQuantity =267,
        packageReceiving_lineItem_shippingQuantity_quantity =270,

        packageReceiving_lineItem_receiptQuantity_inspectionQuantity =271,
        packageReceiving_lineItem_receiptQuantity_acceptedQuantity =272,

        packageReceiving_lineItem_extension =343,

        /// <summary>
        /// 431 exceeds the largest code here, 346, so every other member stays below
        /// MAX_ITEM_COUNT.
        /// </summary>
        MAX_ITEM_COUNT = 431
    }
}
