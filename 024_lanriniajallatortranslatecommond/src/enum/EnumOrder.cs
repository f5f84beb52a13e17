/*
 * Gives each field of an order document a fixed int code. Each member is named by its path through
 * the document, with levels joined by underscores, so order_lineItem_color_makerCode is the
 * makerCode under color under lineItem. The codes are neither contiguous nor in declaration order.
 * A member name that also appears in another enum of this namespace carries the same number there,
 * so one code stands for one field across document types. The file declares nothing else and only
 * pairs names with numbers.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
    public enum EnumOrder
    {
        /// <summary>
        /// These four codes (40–43) and the buyer and seller blocks below have the same values in
        /// every enum of this namespace. Header fields can therefore be read by number without
        /// knowing which document type they came from.
        /// </summary>
        contentVersion_version = 40,
        documentStructureVersion_version = 41,
        extensionInformation_namespace = 42,
        extensionInformation_version = 43,

        /// <summary>
        /// Declaration order does not follow value order. buyer_code (56) is listed before
        /// buyer_name (53), so Enum.GetValues, which sorts by value, yields buyer_gln, buyer_name,
        /// buyer_code.
        /// </summary>
        buyer_gln = 52,
        buyer_code = 56,
        buyer_name = 53,

        seller_gln = 44,
        seller_code = 46,
        seller_name = 45,

        order_tradeSummary_orderTradeNumber = 130,
        order_tradeSummary_aggregationOrderNumber = 129,
        order_tradeSummary_purchaseTradeNumber = 132,
        order_tradeSummary_shippingTradeNumber = 123,

        order_tradeSummary_tradeTermInfo_sellingLocationCode = 75,
        order_tradeSummary_tradeTermInfo_buyerCategoryNumber = 145,
        order_tradeSummary_tradeTermInfo_buyingClassificationCode = 79,
        order_tradeSummary_tradeTermInfo_buyingClassificationName = 80,

        /// <summary>
        /// Date fields sit in a band from 285 upward. orderDate 285 and deliveryRequestDate 287
        /// reappear with these same numbers in the shipment and price tag enums.
        /// </summary>
        order_tradeSummary_orderDate = 285,
        order_tradeSummary_deliveryRequestDate = 287,
        order_tradeSummary_displayDate = 292,
        order_tradeSummary_orderPatternCode = 109,
        order_tradeSummary_orderNote = 315,

        order_sellerLocation_gln = 47,
        order_sellerLocation_code = 50,

        order_displaySpace_sellingLocationTypeCode = 111,
        order_displaySpace_locationCode = 72,
        order_displaySpace_locationName = 73,
        order_displaySpace_floorName = 74,

        order_logistics_asnAgentCode = 95,
        order_logistics_asnDictateCode = 92,
        order_logistics_packagingTypeCode = 96,

        order_priceTagInstructions_priceTagUseCode = 106,
        order_priceTagInstructions_priceTagMethodCode = 107,

        order_shipTo_gln = 68,
        order_shipTo_name = 69,

        order_receiver_gln = 70,
        order_receiver_name = 71,

        order_shipFrom_gln = 51,
        order_shipFrom_code = 335,

        order_buyerContactInfo_code =311,
        order_buyerContactInfo_name = 312,
        order_buyerContactInfo_dialNumber = 313,
        order_buyerContactInfo_approverCode = 314,

        order_taxInfo_taxTypeCode = 251,
        order_taxInfo_taxRate = 253,

        order_inspection_provisoCode = 85,

        order_totalAmount_sellingPriceTotal = 236,
        order_totalAmount_netPriceTotal = 228,
        order_totalAmount_taxTotal = 241,

        order_totalQuantity_itemTotal = 257,

        /// <summary>
        /// The line item number is 117. Most sibling enums use the same code for their own detail
        /// number, but the receiving enum gives 117 to its notification number and moves its line
        /// item number to 346.
        /// </summary>
        order_lineItem_number = 117,

        order_lineItem_tradeSummary_orderLineNumber = 137,
        order_lineItem_tradeSummary_purchaseLineNumber = 122,
        order_lineItem_tradeSummary_shippingLineNumber = 133,

        order_lineItem_tradeSummary_tradeBuyerInfo_buyerItemCode = 149,
        order_lineItem_tradeSummary_tradeBuyerInfo_buyerItemSubCode = 178,
        order_lineItem_tradeSummary_tradeBuyerInfo_tradeTermCode = 148,

        order_lineItem_tradeItemID_tradeItemCode = 140,
        order_lineItem_tradeItemID_supplierItemCode = 142,
        order_lineItem_tradeItemID_supplierItemSubCode = 143,

        order_lineItem_tradeItemID_brandName = 154,
        order_lineItem_tradeItemID_brandName_sbcs = 157,

        order_lineItem_color_standardCode = 161,
        order_lineItem_color_makerCode = 160,
        order_lineItem_color_description = 162,
        order_lineItem_color_description_sbcs = 163,

        order_lineItem_size_standardCode = 165,
        order_lineItem_size_makerCode = 164,
        order_lineItem_size_description = 166,
        order_lineItem_size_description_sbcs = 167,

        order_lineItem_priceTagInfo_priceTagFormCode = 105,

        /// <summary>
        /// Each price pair gives tax-exclusive and tax-inclusive unrelated codes. For example,
        /// buyerPrice is 212 against 206 and markdownPrice is 213 against 207, so one code cannot
        /// be derived from the other by a fixed offset.
        /// </summary>
        order_lineItem_buyerPrice_taxExclusivePrice = 212,
        order_lineItem_buyerPrice_taxInclusivePrice = 206,

        order_lineItem_markdownPrice_taxExclusivePrice = 213,
        order_lineItem_markdownPrice_taxInclusivePrice = 207,

        order_lineItem_netPrice_taxExclusivePrice = 187,
        order_lineItem_netPrice_taxInclusivePrice = 183,

        /// <summary>
        /// orderQuantity 259 is the same code every sibling enum uses for an ordered quantity. The
        /// two orderUnitInfo codes, 255 and 256, appear only in this enum.
        /// </summary>
        order_lineItem_orderQuantity_quantity = 259,
        order_lineItem_orderQuantity_orderUnitInfo_unitMultiple = 255,
        order_lineItem_orderQuantity_orderUnitInfo_insertionQuantity = 256,

        order_lineItem_inspection_scanClassificationCode = 87,

        /// <summary>
        /// Extension codes follow depth: 341 for the order level and 342 for each line item.
        /// </summary>
        order_extension = 341,
        order_lineItem_extension = 342,

        /// <summary>
        /// 431 is above the largest field code here (342). Every other member cast to int is
        /// therefore below MAX_ITEM_COUNT and fits a zero-based range of that length.
        /// </summary>
        MAX_ITEM_COUNT = 431
    }

}
