/*
 * Gives each field of a purchase record document a fixed int code, naming members by their nesting
 * path with levels joined by underscores. The path runs appropriationSection, then purchaseRecord,
 * then tradeLineItem, then lineItem, so the deepest names hold six segments. Totals exist at the
 * record level and per tradeLineItem under separate codes. Four extension codes are declared, 341
 * to 344. Most other codes equal those of the same field in sibling enums.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
    public enum EnumPurchaseRecord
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
        /// payer 55/54 and ownershipLocation 58/59 match the payment enum's codes for the same
        /// fields, so one number means one party field in both documents.
        /// </summary>
        appropriationSection_payer_gln =55,
        appropriationSection_payer_name =54,

        appropriationSection_ownershipLocation_gln =58,
        appropriationSection_ownershipLocation_name =59,

        appropriationSection_sellerLocation_gln =47,
        appropriationSection_sellerLocation_code =50,

        appropriationSection_purchaseRecord_tradeSummary_purchaseClassificationCode =81,

        /// <summary>
        /// tradeNumber 125 is shared with the payment enum. originalNumber 265 appears only here.
        /// </summary>
        appropriationSection_purchaseRecord_tradeSummary_tradeNumber =125,
        appropriationSection_purchaseRecord_tradeSummary_originalNumber =265,
        appropriationSection_purchaseRecord_tradeSummary_orderTradeNumber =130,

        appropriationSection_purchaseRecord_tradeSummary_tradeTermInfo_sellingLocationCode =75,
        appropriationSection_purchaseRecord_tradeSummary_tradeTermInfo_buyerCategoryNumber =145,
        appropriationSection_purchaseRecord_tradeSummary_tradeTermInfo_buyingClassificationCode =79,
        appropriationSection_purchaseRecord_tradeSummary_tradeTermInfo_buyingClassificationName =80,

        appropriationSection_purchaseRecord_tradeSummary_accountsPayableDate =303,

        /// <summary>
        /// returnNote 322 is also used by the purchase return enum. accountsPayableDate 303 matches
        /// the payment enum.
        /// </summary>
        appropriationSection_purchaseRecord_tradeSummary_returnNote =322,

        appropriationSection_purchaseRecord_taxInfo_taxTypeCode =251,
        appropriationSection_purchaseRecord_taxInfo_taxRate =253,

        /// <summary>
        /// Record-level totals (238, 233, 244) and the tradeLineItem amounts below (226, 225, 227)
        /// have separate codes, so a total and its per-line amount never share a number.
        /// </summary>
        appropriationSection_purchaseRecord_totalAmount_sellingPriceTotal =238,
        appropriationSection_purchaseRecord_totalAmount_netPriceTotal =233,
        appropriationSection_purchaseRecord_totalAmount_taxTotal =244,

        appropriationSection_purchaseRecord_tradeLineItem_tradeSpecifics_lineNumber =126,
        appropriationSection_purchaseRecord_tradeLineItem_tradeSpecifics_returnReasonCode =98,

        appropriationSection_purchaseRecord_tradeLineItem_tradeSummary_tradeBuyerInfo_buyerItemCode =149,
        appropriationSection_purchaseRecord_tradeLineItem_tradeSummary_tradeBuyerInfo_buyerItemSubCode =178,
        appropriationSection_purchaseRecord_tradeLineItem_tradeSummary_tradeBuyerInfo_tradeTermCode =148,

        appropriationSection_purchaseRecord_tradeLineItem_tradeSummary_amounts_sellingPriceTotal =226,
        appropriationSection_purchaseRecord_tradeLineItem_tradeSummary_amounts_netPriceTotal =225,
        appropriationSection_purchaseRecord_tradeLineItem_tradeSummary_amounts_taxTotal =227,

        /// <summary>
        /// costRate 330 is the same code the payment and purchase return enums use.
        /// </summary>
        appropriationSection_purchaseRecord_tradeLineItem_tradeSummary_costRate =330,

        appropriationSection_purchaseRecord_tradeLineItem_tradeSummary_sellingLocationTypeCode =111,

        appropriationSection_purchaseRecord_tradeLineItem_tradeSummary_properSaleCode =100,

        appropriationSection_purchaseRecord_tradeLineItem_lineItem_number =117,

        /// <summary>
        /// terminalNumber 139 is declared before receiptNumber 138. Enum.GetValues, sorting by
        /// value, lists receiptNumber first.
        /// </summary>
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_tradeSummary_terminalNumber =139,
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_tradeSummary_receiptNumber =138,

        appropriationSection_purchaseRecord_tradeLineItem_lineItem_tradeItemID_tradeItemCode =140,
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_tradeItemID_supplierItemCode =142,
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_tradeItemID_supplierItemSubCode =143,

        appropriationSection_purchaseRecord_tradeLineItem_lineItem_tradeItemID_brandName =154,
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_tradeItemID_brandName_sbcs =157,

        /// <summary>
        /// buyerUnitItemSubCode 340 appears only in this enum.
        /// </summary>
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_buyerUnitItemSubCode =340,

        appropriationSection_purchaseRecord_tradeLineItem_lineItem_color_standardCode =161,
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_color_makerCode =160,
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_color_description =162,
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_color_description_sbcs =163,

        appropriationSection_purchaseRecord_tradeLineItem_lineItem_size_standardCode =165,
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_size_makerCode =164,
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_size_description =166,
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_size_description_sbcs =167,

        appropriationSection_purchaseRecord_tradeLineItem_lineItem_buyerPrice_taxExclusivePrice =212,
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_buyerPrice_taxInclusivePrice =206,

        /// <summary>
        /// For retailPrice the inclusive code is the higher one (205 exclusive, 214 inclusive). For
        /// buyerPrice and netPrice above, the exclusive code is higher (212 over 206, 187 over
        /// 183).
        /// </summary>
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_retailPrice_taxExclusivePrice =205,
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_retailPrice_taxInclusivePrice =214,

        appropriationSection_purchaseRecord_tradeLineItem_lineItem_netPrice_taxExclusivePrice =187,
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_netPrice_taxInclusivePrice =183,

        /// <summary>
        /// tradeQuantity 266 is this document's only quantity code.
        /// </summary>
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_tradeQuantity_quantity =266,

        /// <summary>
        /// TransferDate1 267 and TransferDate2 268 use numbers that the receiving and shipment
        /// enums give to asnQuantity and packageTotal. A code therefore identifies a field only
        /// together with its enum type.
        /// </summary>
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_TransferDate_TransferDate1 =267,
        appropriationSection_purchaseRecord_tradeLineItem_lineItem_TransferDate_TransferDate2 =268,

        /// <summary>
        /// Extension codes are 341 for appropriationSection, 342 for purchaseRecord, 343 for
        /// tradeLineItem and 344 for appropriationSection_lineItem.
        /// </summary>
        appropriationSection_extension =341,

        appropriationSection_purchaseRecord_extension =342,

        appropriationSection_purchaseRecord_tradeLineItem_extension =343,

        appropriationSection_lineItem_extension =344,

        /// <summary>
        /// 431 is above the largest code here, 344.
        /// </summary>
        MAX_ITEM_COUNT = 431
    }
}
