/*
 * Numbers the fields of the inventory report layout with the shared values. After the ten common
 * leading members come stock and seller locations, then the line item's trading terms, inventory
 * info, item identity, colour, size and two price pairs.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
	public enum EnumInventoryReport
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
		inventoryReport_stockLocation_gln = 60,
		inventoryReport_stockLocation_name = 61,
		inventoryReport_sellerLocation_gln = 47,
		inventoryReport_sellerLocation_code = 50,
		inventoryReport_lineItem_number = 117,
		inventoryReport_lineItem_tradeSummary_tradeTermInfo_sellingLocationCode = 75,
		inventoryReport_lineItem_tradeSummary_tradeTermInfo_buyerCategoryNumber = 145,
		inventoryReport_lineItem_tradeSummary_tradeTermInfo_buyingClassificationCode = 79,
		/// <summary>
		/// The classification name takes 80, one above the code's 79.
		/// </summary>
		inventoryReport_lineItem_tradeSummary_tradeTermInfo_buyingClassificationName = 80,
		inventoryReport_lineItem_tradeSummary_tradeBuyerInfo_buyerItemCode = 149,
		inventoryReport_lineItem_tradeSummary_tradeBuyerInfo_buyerItemSubCode = 178,
		inventoryReport_lineItem_tradeSummary_tradeBuyerInfo_tradeTermCode = 148,
		inventoryReport_lineItem_inventoryInfo_date = 306,
		inventoryReport_lineItem_inventoryInfo_bookQuantity = 282,
		inventoryReport_lineItem_inventoryInfo_realQuantity = 280,
		inventoryReport_lineItem_tradeItemID_tradeItemCode = 140,
		inventoryReport_lineItem_tradeItemID_supplierItemCode = 142,
		inventoryReport_lineItem_tradeItemID_supplierItemSubCode = 143,
		inventoryReport_lineItem_tradeItemID_brandName = 154,
		inventoryReport_lineItem_tradeItemID_brandName_sbcs = 157,
		/// <summary>
		/// Unlike the return and forecast enums, this one includes the standard colour and size
		/// codes, 161 and 165, each one above its maker code.
		/// </summary>
		inventoryReport_lineItem_color_standardCode = 161,
		inventoryReport_lineItem_color_makerCode = 160,
		inventoryReport_lineItem_color_description = 162,
		inventoryReport_lineItem_color_description_sbcs = 163,
		inventoryReport_lineItem_size_standardCode = 165,
		inventoryReport_lineItem_size_makerCode = 164,
		inventoryReport_lineItem_size_description = 166,
		inventoryReport_lineItem_size_description_sbcs = 167,
		inventoryReport_lineItem_buyerPrice_taxExclusivePrice = 212,
		inventoryReport_lineItem_buyerPrice_taxInclusivePrice = 206,
		inventoryReport_lineItem_makerPrice_taxExclusivePrice = 211,
		inventoryReport_lineItem_makerPrice_taxInclusivePrice = 204,
		/// <summary>
		/// Although both are listed last, they keep the shared values: 341 for the report level and
		/// 342 for the line item.
		/// </summary>
		inventoryReport_extension = 341,
		inventoryReport_lineItem_extension = 342,

		MAX_ITEM_COUNT = 431
	}
}
