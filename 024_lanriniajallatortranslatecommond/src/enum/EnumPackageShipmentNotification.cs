/*
 * Gives each field of a package shipment notification a fixed int code, naming members by their
 * nesting path with levels joined by underscores. The structure runs from packageShipment through
 * packageShipmentNotification entries down to lineItem entries. Each level ends in its own
 * extension code. Shared fields such as shipTo, receiver, sellerLocation and taxInfo keep the
 * numbers they carry in the order and receiving enums.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
    public enum EnumPackageShipmentNotification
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
        /// shippingDate 286 and deliveryDate 289 sit in the same date band as orderDate 285 and
        /// deliveryRequestDate 287, which reappear below on each line item.
        /// </summary>
        packageShipment_shippingSchedule_shippingDate = 286,

        packageShipment_shipTo_gln =68,
        packageShipment_shipTo_name =69,

        packageShipment_receiver_gln =70,
        packageShipment_receiver_name =71,

        packageShipment_tradeSummary_sellingLocationCode =75,
        packageShipment_tradeSummary_buyerCategoryNumber =145,

        packageShipment_deliverySchedule_deliveryDate =289,

        packageShipment_packageInfo_inspectionLotNumber =118,
        packageShipment_packageInfo_packageTotal =268,

        packageShipment_asnInfo_asnClassificationCode =91,

        packageShipment_extension =341,

        /// <summary>
        /// packingNumber takes 120, the code the receiving enum gives its packageNumber.
        /// </summary>
        packageShipment_packageShipmentNotification_tradeSummary_packingNumber =120,

        packageShipment_packageShipmentNotification_tradeSummary_buyingClassificationCode =79,

        packageShipment_packageShipmentNotification_sellerLocation_gln =47,
        packageShipment_packageShipmentNotification_sellerLocation_code =50,

        /// <summary>
        /// serialNumber 119 lies between inspectionLotNumber 118 and packingNumber 120.
        /// packagingCode 94 and packageContainQuantity 273 appear only in this enum.
        /// </summary>
        packageShipment_packageShipmentNotification_packages_serialNumber =119,

        packageShipment_packageShipmentNotification_packageInfo_packagingCode =94,
        packageShipment_packageShipmentNotification_packageInfo_packageContainQuantity =273,

        packageShipment_packageShipmentNotification_logistics_packagingTypeCode =96,

        packageShipment_packageShipmentNotification_taxInfo_taxTypeCode =251,
        packageShipment_packageShipmentNotification_taxInfo_taxRate =253,

        packageShipment_packageShipmentNotification_extension =342,

        packageShipment_lineItem_number =117,

        /// <summary>
        /// Each line item carries three reference pairs, trade number then line number: order
        /// 130/137, purchase 132/122 and shipping 123/133. These are the same pairs the order enum
        /// uses.
        /// </summary>
        packageShipment_lineItem_tradeSummary_orderTradeNumber =130,
        packageShipment_lineItem_tradeSummary_orderLineNumber =137,
        packageShipment_lineItem_tradeSummary_purchaseTradeNumber =132,
        packageShipment_lineItem_tradeSummary_purchaseLineNumber =122,
        packageShipment_lineItem_tradeSummary_shippingTradeNumber =123,
        packageShipment_lineItem_tradeSummary_shippingLineNumber =133,

        packageShipment_lineItem_tradeSummary_tradeBuyerInfo_buyerItemCode =149,
        packageShipment_lineItem_tradeSummary_tradeBuyerInfo_buyerItemSubCode =178,
        packageShipment_lineItem_tradeSummary_tradeBuyerInfo_tradeTermCode =148,

        packageShipment_lineItem_tradeSummary_orderDate =285,
        packageShipment_lineItem_tradeSummary_deliveryRequestDate =287,

        packageShipment_lineItem_tradeItemID_tradeItemCode =140,
        packageShipment_lineItem_tradeItemID_supplierItemCode =142,
        packageShipment_lineItem_tradeItemID_supplierItemSubCode =143,

        packageShipment_lineItem_tradeItemID_brandName =154,
        packageShipment_lineItem_tradeItemID_brandName_sbcs =157,

        /// <summary>
        /// Color and size each have four codes (standard, maker, description, description_sbcs),
        /// numbered 160–163 and 164–167. In each block makerCode is the lowest even though
        /// standardCode is declared first.
        /// </summary>
        packageShipment_lineItem_color_standardCode =161,
        packageShipment_lineItem_color_makerCode =160,
        packageShipment_lineItem_color_description =162,
        packageShipment_lineItem_color_description_sbcs =163,

        packageShipment_lineItem_size_standardCode =165,
        packageShipment_lineItem_size_makerCode =164,
        packageShipment_lineItem_size_description =166,
        packageShipment_lineItem_size_description_sbcs =167,

        packageShipment_lineItem_buyerPrice_taxExclusivePrice =212,
        packageShipment_lineItem_buyerPrice_taxInclusivePrice =206,

        packageShipment_lineItem_netPrice_taxExclusivePrice =187,
        packageShipment_lineItem_netPrice_taxInclusivePrice =183,

        packageShipment_lineItem_orderQuantity_quantity =259,

        packageShipment_lineItem_shippingQuantity_quantity =270,

        /// <summary>
        /// Stockout has two codes, reasonCode 93 and quantity 264. Neither appears in any other
        /// enum of this namespace.
        /// </summary>
        packageShipment_lineItem_stockout_reasonCode =93,
        packageShipment_lineItem_stockout_quantity =264,

        /// <summary>
        /// Extensions follow depth: 341 for packageShipment, 342 for each notification and 343 for
        /// each line item.
        /// </summary>
        packageShipment_lineItem_extension =343,

        /// <summary>
        /// 431 is above the largest code here, 343.
        /// </summary>
        MAX_ITEM_COUNT = 431
    }
}
