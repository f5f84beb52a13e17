/*
 * Gives every field of the catalogue item layout a fixed integer. Each member name joins path
 * segments with underscores, from the document root down to the leaf. The numbers are neither
 * contiguous nor in declaration order. They follow a numbering shared with the other enums in this
 * namespace, so a leaf found in several layouts keeps one value in each, such as buyer_gln at 52
 * or lineItem_number at 117. Field values here run from 40 to 428, and MAX_ITEM_COUNT sits above
 * them all. Changing a number here alone breaks its match with the sibling enums.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
	public enum EnumCatalogueItem
	{
		/// <summary>
		/// The first ten members carry the same names and values in every document enum here. They
		/// start at 40, above EnumHeader's 0 to 31, so header and body numbers cannot collide.
		/// </summary>
		contentVersion_version = 40,
		documentStructureVersion_version = 41,
		extensionInformation_namespace = 42,
		extensionInformation_version = 43,
		/// <summary>
		/// Position in this list says nothing about the value. Buyer takes 52, 56 and 53 for gln,
		/// code and name, while seller takes 44, 46 and 45.
		/// </summary>
		buyer_gln = 52,
		buyer_code = 56,
		buyer_name = 53,
		seller_gln = 44,
		seller_code = 46,
		seller_name = 45,
		/// <summary>
		/// The supplier item code and sub code use 142 and 143, the same numbers the return and
		/// inventory enums give their line item tradeItemID members, even though the path differs.
		/// </summary>
		catalogueItem_supplierTradeItemID_supplierItemCode = 142,
		catalogueItem_supplierTradeItemID_supplierItemSubCode = 143,
		catalogueItem_supplierTradeItemID_supplierItemName = 144,
		catalogueItem_supplierTradeItemID_brandName = 154,
		catalogueItem_supplierTradeItemID_brandName_sbcs = 157,
		catalogueItem_supplierTradeItemID_gln = 170,
		catalogueItem_shipFrom_gln = 51,
		catalogueItem_shipFrom_code = 335,
		catalogueItem_tradeSummary_procurementCode = 101,
		catalogueItem_tradeSummary_properSaleCode = 100,
		catalogueItem_tradeSummary_buyerIdentificationCode = 309,
		catalogueItem_tradeSummary_generalTradeTermCode = 177,
		/// <summary>
		/// By value the schedule runs year 295, start 296, end 297, unlike the listing order.
		/// </summary>
		catalogueItem_tradeSummary_supplyingSchedule_startDate = 296,
		catalogueItem_tradeSummary_supplyingSchedule_endDate = 297,
		catalogueItem_tradeSummary_supplyingSchedule_year = 295,
		/// <summary>
		/// The inclusive member of a price pair does not always have the larger number. Maker style
		/// price is 203 exclusive and 209 inclusive, but style net price is 194 and 190. No fixed
		/// offset links exclusive to inclusive.
		/// </summary>
		catalogueItem_makerStylePrice_taxExclusivePrice = 203,
		catalogueItem_makerStylePrice_taxInclusivePrice = 209,
		catalogueItem_styleNetPrice_taxExclusivePrice = 194,
		catalogueItem_styleNetPrice_taxInclusivePrice = 190,
		catalogueItem_salesPlan_digestibilityOfStyle = 334,
		catalogueItem_taxInfo_taxTypeCode = 251,
		catalogueItem_taxInfo_taxRate = 253,
		catalogueItem_season_seasonCode = 168,
		catalogueItem_brand_makerCode = 141,
		catalogueItem_attributeInfo_itemCategoryCode = 175,
		catalogueItem_attributeInfo_standardCategoryCode = 176,
		/// <summary>
		/// The two product material pairs fill 171 to 174. Pair n has Number 169 + 2n and Value one
		/// more, so pair 2 is 173 and 174.
		/// </summary>
		catalogueItem_attributeInfo_productMaterial_productMaterialCode_Number01 = 171,
		catalogueItem_attributeInfo_productMaterial_productMaterialCode_Value01 = 172,
		catalogueItem_attributeInfo_productMaterial_productMaterialCode_Number02 = 173,
		catalogueItem_attributeInfo_productMaterial_productMaterialCode_Value02 = 174,
		catalogueItem_attributeInfo_countryCode = 169,
		/// <summary>
		/// The twenty style attribute pairs fill 349 to 388 without gaps. NumberNN is 347 + 2·NN
		/// and ValueNN is one more, so Number05 is 357 and Value05 is 358. A 21st pair would land
		/// on 389, which already belongs to the line item attributes.
		/// </summary>
		catalogueItem_attributeInfo_styleAttribute_attribute_Number01 = 349,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value01 = 350,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number02 = 351,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value02 = 352,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number03 = 353,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value03 = 354,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number04 = 355,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value04 = 356,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number05 = 357,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value05 = 358,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number06 = 359,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value06 = 360,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number07 = 361,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value07 = 362,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number08 = 363,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value08 = 364,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number09 = 365,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value09 = 366,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number10 = 367,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value10 = 368,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number11 = 369,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value11 = 370,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number12 = 371,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value12 = 372,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number13 = 373,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value13 = 374,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number14 = 375,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value14 = 376,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number15 = 377,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value15 = 378,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number16 = 379,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value16 = 380,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number17 = 381,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value17 = 382,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number18 = 383,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value18 = 384,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number19 = 385,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value19 = 386,
		catalogueItem_attributeInfo_styleAttribute_attribute_Number20 = 387,
		catalogueItem_attributeInfo_styleAttribute_attribute_Value20 = 388,
		/// <summary>
		/// The catalogue item level puts the effective date at 308 and the delete date at 307. The
		/// store line item copies of these leaves use 337 and 338.
		/// </summary>
		catalogueItem_dataEffectiveTerm_dataEffectiveDate = 308,
		catalogueItem_dataEffectiveTerm_dataDeleteDate = 307,
		catalogueItem_priceTagInfo_priceTagFormCode = 105,
		/// <summary>
		/// By value these run minimum unit 254, unit multiple 255, insertion quantity 256.
		/// </summary>
		catalogueItem_orderQuantity_insertionQuantity = 256,
		catalogueItem_orderQuantity_unitMultiple = 255,
		catalogueItem_orderQuantity_minimumUnit = 254,
		catalogueItem_logistics_packagingTypeCode = 96,
		catalogueItem_lineItem_tradeItemID_tradeItemCode = 140,
		/// <summary>
		/// Most text fields with an _sbcs twin give the twin the next number: receipt name 155/156,
		/// product name 158/159, colour description 162/163 and size description 166/167. Brand
		/// name is the exception at 154/157.
		/// </summary>
		catalogueItem_lineItem_tradeItemID_receiptName = 155,
		catalogueItem_lineItem_tradeItemID_receiptName_sbcs = 156,
		catalogueItem_lineItem_tradeItemID_nameOfProduct = 158,
		catalogueItem_lineItem_tradeItemID_nameOfProduct_sbcs = 159,
		/// <summary>
		/// Colour and size put the maker code one below the standard code, at 160/161 and 164/165.
		/// </summary>
		catalogueItem_lineItem_color_standardCode = 161,
		catalogueItem_lineItem_color_makerCode = 160,
		catalogueItem_lineItem_color_description = 162,
		catalogueItem_lineItem_color_description_sbcs = 163,
		catalogueItem_lineItem_size_standardCode = 165,
		catalogueItem_lineItem_size_makerCode = 164,
		catalogueItem_lineItem_size_description = 166,
		catalogueItem_lineItem_size_description_sbcs = 167,
		/// <summary>
		/// Buyer price uses 212/206, as in the inventory enums. Maker GTIN price (202/208) and GTIN
		/// net price (193/189) have numbers of their own.
		/// </summary>
		catalogueItem_lineItem_buyerPrice_taxExclusivePrice = 212,
		catalogueItem_lineItem_buyerPrice_taxInclusivePrice = 206,
		catalogueItem_lineItem_makerGtinPrice_taxExclusivePrice = 202,
		catalogueItem_lineItem_makerGtinPrice_taxInclusivePrice = 208,
		catalogueItem_lineItem_gtinNetPrice_taxExclusivePrice = 193,
		catalogueItem_lineItem_gtinNetPrice_taxInclusivePrice = 189,
		/// <summary>
		/// The line item attribute pairs follow straight after the style block. NumberNN is 387 +
		/// 2·NN, so Number01 is 389 and Value20 is 428, the highest field value in this enum.
		/// </summary>
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number01 = 389,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value01 = 390,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number02 = 391,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value02 = 392,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number03 = 393,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value03 = 394,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number04 = 395,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value04 = 396,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number05 = 397,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value05 = 398,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number06 = 399,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value06 = 400,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number07 = 401,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value07 = 402,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number08 = 403,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value08 = 404,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number09 = 405,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value09 = 406,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number10 = 407,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value10 = 408,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number11 = 409,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value11 = 410,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number12 = 411,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value12 = 412,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number13 = 413,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value13 = 414,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number14 = 415,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value14 = 416,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number15 = 417,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value15 = 418,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number16 = 419,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value16 = 420,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number17 = 421,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value17 = 422,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number18 = 423,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value18 = 424,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number19 = 425,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value19 = 426,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Number20 = 427,
		catalogueItem_lineItem_attributeInfo_itemAttribute_attribute_Value20 = 428,
		/// <summary>
		/// The store line item reuses shared numbers: 117 for its line number, 145 for buyer
		/// category number and 47/50 for seller location. Its buyer gln takes 57, not the top-level
		/// 52.
		/// </summary>
		catalogueItem_lineItem_storeLineItem_number = 117,
		catalogueItem_lineItem_storeLineItem_tradeSummary_buyer_gln = 57,
		catalogueItem_lineItem_storeLineItem_tradeSummary_buyer_name = 336,
		catalogueItem_lineItem_storeLineItem_tradeSummary_buyerCategoryNumber = 145,
		catalogueItem_lineItem_storeLineItem_tradeSummary_tradeBuyerInfo_buyerItemCode = 149,
		catalogueItem_lineItem_storeLineItem_tradeSummary_tradeBuyerInfo_buyerItemSubCode = 178,
		catalogueItem_lineItem_storeLineItem_tradeSummary_tradeBuyerInfo_tradeTermCode = 148,
		catalogueItem_lineItem_storeLineItem_tradeSummary_buyingClassificationCode = 79,
		catalogueItem_lineItem_storeLineItem_sellerLocation_gln = 47,
		catalogueItem_lineItem_storeLineItem_sellerLocation_code = 50,
		catalogueItem_lineItem_storeLineItem_storeNetPrice_taxExclusivePrice = 188,
		catalogueItem_lineItem_storeLineItem_storeNetPrice_taxInclusivePrice = 184,
		catalogueItem_lineItem_storeLineItem_tradeTerm_costRate = 330,
		catalogueItem_lineItem_storeLineItem_tradeTerm_costAccountCode = 78,
		catalogueItem_lineItem_storeLineItem_salesPlan_storeGtinQuantityPlan = 260,
		catalogueItem_lineItem_storeLineItem_orderClassification_orderClassificationCode = 108,
		catalogueItem_lineItem_storeLineItem_orderClassification_leadTime = 262,
		catalogueItem_lineItem_storeLineItem_orderClassification_basicInventory = 279,
		catalogueItem_lineItem_storeLineItem_dataEffectiveTerm_dataEffectiveDate = 337,
		catalogueItem_lineItem_storeLineItem_dataEffectiveTerm_dataDeleteDate = 338,
		/// <summary>
		/// The extension members step by depth: 341 for the catalogue item, 342 for the line item
		/// and 343 for the store line item.
		/// </summary>
		catalogueItem_extension = 341,
		catalogueItem_lineItem_extension = 342,
		catalogueItem_lineItem_storeLineItem_extension = 343,

		/// <summary>
		/// This is 431 in every enum here, above the largest field value of 428. As an int it stays
		/// above every value declared, but a member set to 431 or more would not.
		/// </summary>
		MAX_ITEM_COUNT = 431
	}
}
