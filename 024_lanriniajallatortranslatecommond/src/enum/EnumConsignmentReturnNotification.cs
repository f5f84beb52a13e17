/*
 * Numbers the fields of the consignment return notification layout using the shared values. Line
 * item leaves such as buyerItemCode 149, supplierItemCode 142 and the colour and size members from
 * 160 to 167 match the inventory enums number for number.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
	public enum EnumConsignmentReturnNotification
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
		conReturnNotification_tradeSummary_ownershipLocation_gln = 58,
		conReturnNotification_tradeSummary_checkNumber = 127,
		conReturnNotification_tradeSummary_tradeTermInfo_sellingLocationCode = 75,
		conReturnNotification_tradeSummary_tradeTermInfo_buyerCategoryNumber = 145,
		conReturnNotification_tradeSummary_redeliverDate = 293,
		conReturnNotification_tradeSummary_redeliverReasonCode = 99,
		/// <summary>
		/// Declaration order does not affect values: the report-level extension keeps 341 and the
		/// line item extension 342, wherever they are listed.
		/// </summary>
		conReturnNotification_extension = 341,
		conReturnNotification_lineItem_number = 117,
		conReturnNotification_lineItem_tradeSummary_checkLineNumber = 135,
		conReturnNotification_lineItem_tradeSummary_tradeBuyerInfo_buyerItemCode = 149,
		conReturnNotification_lineItem_tradeSummary_tradeBuyerInfo_buyerItemSubCode = 178,
		conReturnNotification_lineItem_tradeItemID_tradeItemCode = 140,
		conReturnNotification_lineItem_tradeItemID_supplierItemCode = 142,
		conReturnNotification_lineItem_tradeItemID_supplierItemSubCode = 143,
		conReturnNotification_lineItem_tradeItemID_brandName = 154,
		conReturnNotification_lineItem_tradeItemID_brandName_sbcs = 157,
		conReturnNotification_lineItem_color_makerCode = 160,
		conReturnNotification_lineItem_color_description = 162,
		conReturnNotification_lineItem_color_description_sbcs = 163,
		conReturnNotification_lineItem_size_makerCode = 164,
		conReturnNotification_lineItem_size_description = 166,
		conReturnNotification_lineItem_size_description_sbcs = 167,
		/// <summary>
		/// Return quantity has its own value, 278. It is distinct from the inventory quantities
		/// 280, 282 and 263, so no value is shared with them.
		/// </summary>
		conReturnNotification_lineItem_returnQuantity_quantity = 278,
		conReturnNotification_lineItem_extension = 342,

		MAX_ITEM_COUNT = 431
	}
}
