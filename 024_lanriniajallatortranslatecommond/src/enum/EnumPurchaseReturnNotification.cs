/*
 * Gives each field of a purchase return notification a fixed int code, naming members by their
 * nesting path with levels joined by underscores. There are two levels, the notification header
 * and its line items, each with one extension code. Shared fields keep the numbers used in the
 * order and purchase record enums.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
    public enum EnumPurchaseReturnNotification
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

        /// <summary>
        /// ownershipLocation_gln 58 sits under tradeSummary here but under appropriationSection in
        /// the payment and purchase record enums, with the same code.
        /// </summary>
        purReturnNotification_tradeSummary_ownershipLocation_gln =58,

        /// <summary>
        /// returnTradeNumber 124, returnDate 294 and returnLineNumber 134 appear only in this enum.
        /// </summary>
        purReturnNotification_tradeSummary_returnTradeNumber =124,

        purReturnNotification_tradeSummary_tradeTermInfo_sellingLocationCode =75,
        purReturnNotification_tradeSummary_tradeTermInfo_buyerCategoryNumber =145,
        purReturnNotification_tradeSummary_tradeTermInfo_buyingClassificationCode =79,

        purReturnNotification_tradeSummary_returnDate =294,

        purReturnNotification_tradeSummary_returnNote =322,

        purReturnNotification_taxInfo_taxTypeCode =251,
        purReturnNotification_taxInfo_taxRate =253,

        purReturnNotification_sellerLocation_gln =47,
        purReturnNotification_sellerLocation_code =50,

        /// <summary>
        /// These totals interleave with the other documents' totals: order uses 236/228/241, this
        /// enum 237/229/242 and the purchase record 238/233/244.
        /// </summary>
        purReturnNotification_totalAmount_sellingPriceTotal =237,
        purReturnNotification_totalAmount_netPriceTotal =229,
        purReturnNotification_totalAmount_taxTotal =242,

        purReturnNotification_extension =341,

        purReturnNotification_lineItem_number =117,

        purReturnNotification_lineItem_tradeSpecifics_returnLineNumber =134,
        purReturnNotification_lineItem_tradeSpecifics_returnReasonCode =98,

        purReturnNotification_lineItem_tradeSummary_tradeBuyerInfo_buyerItemCode =149,
        purReturnNotification_lineItem_tradeSummary_tradeBuyerInfo_buyerItemSubCode =178,
        purReturnNotification_lineItem_tradeSummary_tradeBuyerInfo_tradeTermCode =148,

        purReturnNotification_lineItem_tradeSummary_costRate =330,

        purReturnNotification_lineItem_tradeSummary_properSaleCode =100,

        purReturnNotification_lineItem_tradeItemID_tradeItemCode =140,
        purReturnNotification_lineItem_tradeItemID_supplierItemCode =142,
        purReturnNotification_lineItem_tradeItemID_supplierItemSubCode =143,

        purReturnNotification_lineItem_tradeItemID_brandName =154,
        purReturnNotification_lineItem_tradeItemID_brandName_sbcs =157,

        /// <summary>
        /// Color and size declare only makerCode and description codes here. The standardCode
        /// members 161 and 165 found in other enums are not declared in this one.
        /// </summary>
        purReturnNotification_lineItem_color_makerCode =160,
        purReturnNotification_lineItem_color_description =162,
        purReturnNotification_lineItem_color_description_sbcs =163,

        purReturnNotification_lineItem_size_makerCode =164,
        purReturnNotification_lineItem_size_description =166,
        purReturnNotification_lineItem_size_description_sbcs =167,

        purReturnNotification_lineItem_buyerPrice_taxExclusivePrice =212,
        purReturnNotification_lineItem_buyerPrice_taxInclusivePrice =206,

        purReturnNotification_lineItem_netPrice_taxExclusivePrice =187,
        purReturnNotification_lineItem_netPrice_taxInclusivePrice =183,

        /// <summary>
        /// returnQuantity 277 appears only here.
        /// </summary>
        purReturnNotification_lineItem_returnQuantity_quantity =277,

        /// <summary>
        /// Extensions follow depth: 341 for the notification and 342 for each line item.
        /// </summary>
        purReturnNotification_lineItem_extension =342,

        /// <summary>
        /// 431 is above the largest code here, 342.
        /// </summary>
        MAX_ITEM_COUNT = 431


    }
}
