/*
 * Numbers the fields of the inventory and forecast report layout. It shares most values with
 * EnumInventoryReport: inventory info date 306, book quantity 282, real quantity 280, seller
 * location 47/50, and the buyer and maker price pairs. In place of the stock location it has a
 * ship-to location, and it adds shipping desired members.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
	public enum EnumInventoryAndForecastReport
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
		/// Ship-to takes 68 and 69, near but distinct from the inventory report's stock location at
		/// 60 and 61.
		/// </summary>
		InventoryAndForecastReport_shipTo_gln = 68,
		InventoryAndForecastReport_shipTo_name = 69,
		inventoryAndForecastReport_sellerLocation_gln = 47,
		inventoryAndForecastReport_sellerLocation_code = 50,
		inventoryAndForecastReport_extension = 341,
		inventoryAndForecastReport_lineItem_number = 117,
		inventoryAndForecastReport_lineItem_tradeSummary_tradeTermInfo_sellingLocationCode = 75,
		inventoryAndForecastReport_lineItem_tradeSummary_tradeTermInfo_buyerCategoryNumber = 145,
		inventoryAndForecastReport_lineItem_tradeSummary_tradeTermInfo_buyingClassificationCode = 79,
		inventoryAndForecastReport_lineItem_tradeSummary_tradeBuyerInfo_buyerItemCode = 149,
		inventoryAndForecastReport_lineItem_tradeSummary_tradeBuyerInfo_buyerItemSubCode = 178,
		inventoryAndForecastReport_lineItem_tradeSummary_tradeBuyerInfo_tradeTermCode = 148,
		/// <summary>
		/// Book quantity is listed first but has the higher number, 282 against 280 for real
		/// quantity.
		/// </summary>
		inventoryAndForecastReport_lineItem_inventoryInfo_date = 306,
		inventoryAndForecastReport_lineItem_inventoryInfo_bookQuantity = 282,
		inventoryAndForecastReport_lineItem_inventoryInfo_realQuantity = 280,
		inventoryAndForecastReport_lineItem_tradeItemID_tradeItemCode = 140,
		inventoryAndForecastReport_lineItem_tradeItemID_supplierItemCode = 142,
		inventoryAndForecastReport_lineItem_tradeItemID_supplierItemSubCode = 143,
		inventoryAndForecastReport_lineItem_tradeItemID_brandName = 154,
		inventoryAndForecastReport_lineItem_tradeItemID_brandName_sbcs = 157,
		inventoryAndForecastReport_lineItem_color_makerCode = 160,
		inventoryAndForecastReport_lineItem_color_description = 162,
		inventoryAndForecastReport_lineItem_color_description_sbcs = 163,
		inventoryAndForecastReport_lineItem_size_makerCode = 164,
		inventoryAndForecastReport_lineItem_size_description = 166,
		inventoryAndForecastReport_lineItem_size_description_sbcs = 167,
		/// <summary>
		/// Both price pairs give the inclusive member the lower number: buyer price 212/206 and
		/// maker price 211/204.
		/// </summary>
		inventoryAndForecastReport_lineItem_buyerPrice_taxExclusivePrice = 212,
		inventoryAndForecastReport_lineItem_buyerPrice_taxInclusivePrice = 206,
		inventoryAndForecastReport_lineItem_makerPrice_taxExclusivePrice = 211,
		inventoryAndForecastReport_lineItem_makerPrice_taxInclusivePrice = 204,
		/// <summary>
		/// Number, date and quantity take the consecutive values 346 to 348, above the extension
		/// values 341 and 342.
		/// </summary>
		inventoryAndForecastReport_lineItem_shippingDesiredInfo_number = 346,
		inventoryAndForecastReport_lineItem_shippingDesiredInfo_date = 347,
		inventoryAndForecastReport_lineItem_shippingDesiredInfo_quantity = 348,
		inventoryAndForecastReport_lineItem_extension = 342,

		MAX_ITEM_COUNT = 431
	}
}
