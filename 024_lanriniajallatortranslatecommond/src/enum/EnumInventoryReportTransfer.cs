/*
 * Numbers the fields of the inventory transfer report, where a record carries both a sending and a
 * receiving side. A field that exists once keeps the shared number, such as 117 for the line
 * number or 140 to 167 for item identity, colour and size. A field split by side gets two values,
 * sender first. These cover the appropriation parties (62 to 65), the seller glns (48/49), and the
 * line item trade terms, buyer info and net prices.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
	public enum EnumInventoryReportTransfer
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
		/// Each side's gln is even and its name the next odd value: sender 62/63, receiver 64/65.
		/// </summary>
		inventoryReportTransfer_appropriationSection_sender_gln = 62,
		inventoryReportTransfer_appropriationSection_sender_name = 63,
		inventoryReportTransfer_appropriationSection_receiver_gln = 64,
		inventoryReportTransfer_appropriationSection_receiver_name = 65,
		inventoryReportTransfer_tradeID_transferTradeNumber = 121,
		inventoryReportTransfer_totalAmount_sellingPriceTotal = 239,
		inventoryReportTransfer_totalAmount_netPriceTotal = 234,
		/// <summary>
		/// These glns take 48 and 49, between the 47 and 50 that seller location uses in the other
		/// layouts.
		/// </summary>
		inventoryReportTransfer_seller_sender_gln = 48,
		inventoryReportTransfer_seller_receiver_gln = 49,
		inventoryReportTransfer_extension = 341,
		inventoryReportTransfer_lineItem_number = 117,
		inventoryReportTransfer_lineItem_tradeSpecifics_transferLineNumber = 131,
		/// <summary>
		/// Sender and receiver values differ by one: selling location code 76/77, buyer category
		/// number 146/147, buyer item code 152/153, sub code 179/180, trade term code 150/151. The
		/// shared 145 and 149 do not appear in this enum.
		/// </summary>
		inventoryReportTransfer_lineItem_tradeSummary_sender_tradeTermInfo_sellingLocationCode = 76,
		inventoryReportTransfer_lineItem_tradeSummary_sender_tradeTermInfo_buyerCategoryNumber = 146,
		inventoryReportTransfer_lineItem_tradeSummary_sender_tradeBuyerInfo_buyerItemCode = 152,
		inventoryReportTransfer_lineItem_tradeSummary_sender_tradeBuyerInfo_buyerItemSubCode = 179,
		inventoryReportTransfer_lineItem_tradeSummary_sender_tradeBuyerInfo_tradeTermCode = 150,
		inventoryReportTransfer_lineItem_tradeSummary_receiver_tradeTermInfo_sellingLocationCode = 77,
		inventoryReportTransfer_lineItem_tradeSummary_receiver_tradeTermInfo_buyerCategoryNumber = 147,
		inventoryReportTransfer_lineItem_tradeSummary_receiver_tradeBuyerInfo_buyerItemCode = 153,
		inventoryReportTransfer_lineItem_tradeSummary_receiver_tradeBuyerInfo_buyerItemSubCode = 180,
		inventoryReportTransfer_lineItem_tradeSummary_receiver_tradeBuyerInfo_tradeTermCode = 151,
		/// <summary>
		/// This field is not split by side and keeps the shared 79.
		/// </summary>
		inventoryReportTransfer_lineItem_tradeSummary_buyingClassificationCode = 79,
		inventoryReportTransfer_lineItem_tradeSummary_transferReasonCode = 97,
		/// <summary>
		/// Inventory info uses its own date 283 and quantity 263, not the inventory report's 306,
		/// 282 and 280.
		/// </summary>
		inventoryReportTransfer_lineItem_inventoryInfo_date = 283,
		inventoryReportTransfer_lineItem_inventoryInfo_quantity = 263,
		inventoryReportTransfer_lineItem_tradeItemID_tradeItemCode = 140,
		inventoryReportTransfer_lineItem_tradeItemID_supplierItemCode = 142,
		inventoryReportTransfer_lineItem_tradeItemID_supplierItemSubCode = 143,
		inventoryReportTransfer_lineItem_tradeItemID_brandName = 154,
		inventoryReportTransfer_lineItem_tradeItemID_brandName_sbcs = 157,
		inventoryReportTransfer_lineItem_color_makerCode = 160,
		inventoryReportTransfer_lineItem_color_description = 162,
		inventoryReportTransfer_lineItem_color_description_sbcs = 163,
		inventoryReportTransfer_lineItem_size_makerCode = 164,
		inventoryReportTransfer_lineItem_size_description = 166,
		inventoryReportTransfer_lineItem_size_description_sbcs = 167,
		inventoryReportTransfer_lineItem_buyerPrice_taxExclusivePrice = 212,
		inventoryReportTransfer_lineItem_buyerPrice_taxInclusivePrice = 206,
		inventoryReportTransfer_lineItem_makerPrice_taxExclusivePrice = 211,
		inventoryReportTransfer_lineItem_makerPrice_taxInclusivePrice = 204,
		/// <summary>
		/// The net price values interleave by side, sender first: exclusive 198/199, inclusive
		/// 200/201, cost rate 332/333.
		/// </summary>
		inventoryReportTransfer_lineItem_netPrice_sender_taxExclusivePrice = 198,
		inventoryReportTransfer_lineItem_netPrice_sender_taxInclusivePrice = 200,
		inventoryReportTransfer_lineItem_netPrice_sender_costRate = 332,
		inventoryReportTransfer_lineItem_netPrice_receiver_taxExclusivePrice = 199,
		inventoryReportTransfer_lineItem_netPrice_receiver_taxInclusivePrice = 201,
		inventoryReportTransfer_lineItem_netPrice_receiver_costRate = 333,
		inventoryReportTransfer_lineItem_extension = 342,

		MAX_ITEM_COUNT = 431
	}
}
