/*
 * Gives each field of a price tag document a fixed int code, naming members by their nesting path
 * with levels joined by underscores. There are two levels, the priceTag header and its line items.
 * Its code set largely overlaps the order enum: trade numbers, dates, logistics, shipTo and line
 * item colour, size and price codes carry identical numbers. A few print-related codes are its
 * own.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
    public enum EnumPriceTag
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
        /// orderAssociatedCode 102 appears only in this enum. The two trade numbers that follow,
        /// 130 and 132, match the order enum.
        /// </summary>
        priceTag_tradeSummary_orderAssociatedCode = 102,
        priceTag_tradeSummary_orderTradeNumber = 130,
        priceTag_tradeSummary_purchaseTradeNumber = 132,

        priceTag_tradeSummary_tradeTermInfo_sellingLocationCode = 75,
        priceTag_tradeSummary_tradeTermInfo_buyerCategoryNumber = 145,
        priceTag_tradeSummary_tradeTermInfo_buyingClassificationCode = 79,
        priceTag_tradeSummary_tradeTermInfo_buyingClassificationName = 80,

        priceTag_tradeSummary_orderDate = 285,
        priceTag_tradeSummary_deliveryRequestDate = 287,

        priceTag_tradeSummary_orderNote = 315,

        priceTag_sellerLocation_gln = 47,
        priceTag_sellerLocation_code = 50,

        priceTag_logistics_asnAgentCode = 95,
        priceTag_logistics_asnDictateCode = 92,
        priceTag_logistics_packagingTypeCode = 96,

        priceTag_shipTo_gln =68,
        priceTag_shipTo_name =69,

        priceTag_receiver_gln =70,
        priceTag_receiver_name =71,

        priceTag_shipFrom_gln =51,
        priceTag_shipFrom_code =335,

        /// <summary>
        /// taxName 252 sits between taxTypeCode 251 and taxRate 253. No other enum here declares
        /// 252.
        /// </summary>
        priceTag_taxInfo_taxTypeCode =251,
        priceTag_taxInfo_taxName =252,
        priceTag_taxInfo_taxRate =253 ,

        priceTag_lineItem_number = 117,

        priceTag_lineItem_tradeSummary_orderLineNumber = 137,

        priceTag_lineItem_tradeSummary_tradeBuyerInfo_buyerItemCode = 149,
        priceTag_lineItem_tradeSummary_tradeBuyerInfo_buyerItemSubCode = 178,
        priceTag_lineItem_tradeSummary_tradeBuyerInfo_tradeTermCode = 148,

        /// <summary>
        /// properSaleCode 100 is shared with the purchase record and purchase return enums.
        /// </summary>
        priceTag_lineItem_tradeSummary_properSaleCode = 100,

        priceTag_lineItem_tradeItemID_tradeItemCode = 140,
        priceTag_lineItem_tradeItemID_supplierItemCode = 142,
        priceTag_lineItem_tradeItemID_supplierItemSubCode = 143,

        priceTag_lineItem_tradeItemID_brandName = 154,
        priceTag_lineItem_tradeItemID_brandName_sbcs = 157,

        priceTag_lineItem_color_standardCode = 161,
        priceTag_lineItem_color_makerCode = 160,
        priceTag_lineItem_color_description = 162,
        priceTag_lineItem_color_description_sbcs = 163,

        priceTag_lineItem_size_standardCode = 165,
        priceTag_lineItem_size_makerCode = 164,
        priceTag_lineItem_size_description = 166,
        priceTag_lineItem_size_description_sbcs = 167,

        /// <summary>
        /// priceTagFormCode 105 and priceTagMethodCode 107 match the order enum. There, 107 sits
        /// under priceTagInstructions at order level rather than under the line item.
        /// </summary>
        priceTag_lineItem_priceTagFormat_priceTagFormCode = 105,
        priceTag_lineItem_priceTagFormat_priceTagMethodCode = 107,

        /// <summary>
        /// Barcode data is three fixed Number/Value pairs on consecutive codes 323–328, with
        /// commercialMessage following at 329.
        /// </summary>
        priceTag_lineItem_printInfo_barCodeInfo_Number01 = 323,
        priceTag_lineItem_printInfo_barCodeInfo_Value01 = 324,
        priceTag_lineItem_printInfo_barCodeInfo_Number02 = 325,
        priceTag_lineItem_printInfo_barCodeInfo_Value02 = 326,
        priceTag_lineItem_printInfo_barCodeInfo_Number03 = 327,
        priceTag_lineItem_printInfo_barCodeInfo_Value03 = 328,

        priceTag_lineItem_printInfo_commercialMessage = 329,

        priceTag_lineItem_buyerPrice_taxExclusivePrice = 212,
        priceTag_lineItem_buyerPrice_taxInclusivePrice = 206,

        priceTag_lineItem_orderQuantity_quantity = 259,

        /// <summary>
        /// Only two extension levels exist: 341 for priceTag and 342 for each line item.
        /// </summary>
        priceTag_extension = 341,

        priceTag_lineItem_extension = 342,

        /// <summary>
        /// 431 is above the largest code here, 342.
        /// </summary>
        MAX_ITEM_COUNT = 431
    }

}
