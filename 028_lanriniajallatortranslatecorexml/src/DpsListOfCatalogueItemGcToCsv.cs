/*
 * Flattens a parsed catalogue-item business document into CSV rows, one string array per store
 * line item. CreateCSV walks the nested arrays (list, catalogue item, line item, store line item).
 * For each store line item it calls CreateHeader and then CreateCSVLine, and both write into the
 * per-thread row aLine_. CreateHeader allocates a fresh row and fills the envelope and message
 * columns, so it must run first. CreateCSVLine then fills the list, item, line and store-line
 * columns. Column positions are members of cph, cpl, cpsl and cphcpl cast to int, all indexing the
 * one row sized by cphcpl.max, and columns skipped for an absent optional value stay null.
 */
using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_catalogueitem;
using lanrinia.jallator.translate.core.xml2csv.schema.department.v1_0.gc.output.csv;
using System.Collections.Generic;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
    /// <summary>
    /// Holds no instance state: all work goes through the static methods and the thread-static row,
    /// so callers use CreateCSV directly and never need an instance.
    /// </summary>
    public class DpsListOfCatalogueItemGcToCsv
    {
        /// <summary>
        /// This is the row currently being filled. It is static and shared by CreateCSV,
        /// CreateHeader and CreateCSVLine, so CreateHeader must always run before CreateCSVLine for
        /// each row. It is kept per thread, so conversions on different threads do not share it.
        /// </summary>
        [System.ThreadStatic]
        static string[] aLine_;

        /// <summary>
        /// Returns one row per store line item in document order, with the header and message
        /// columns repeated on each row. For example, one list holding two catalogue items, each
        /// with three line items of two store line items, yields 2 × 3 × 2 = 12 rows. The document,
        /// its message and each of the four nested arrays are read without null checks. An empty
        /// array at any level contributes no rows, so a document with none returns an empty array
        /// rather than null.
        /// </summary>
        public static string[][] CreateCSV(StandardBusinessDocument pBusinessDocument)
        {
            // Rows are gathered in a list because the total count is only known once all four
            // levels have been walked.
            var aCsvList = new List<string[]>();

            // The loop indices only select elements and are never written into the row, so a row
            // shows where it came from only through the field values copied into it.
            for (int f = 0; f < pBusinessDocument.message.listOfCatalogueItem.Length; f++)
            {
                ListOfCatalogueItemType aListOfCatalogueItem = pBusinessDocument.message.listOfCatalogueItem[f];

                for (int f_catalogueItem = 0; f_catalogueItem < aListOfCatalogueItem.catalogueItem.Length; f_catalogueItem++)
                {
                    CatalogueModelIdentificationType aCatalogueItem = aListOfCatalogueItem.catalogueItem[f_catalogueItem];

                    for (int f_lineItem = 0; f_lineItem < aCatalogueItem.lineItem.Length; f_lineItem++)
                    {
                        CatalogueLineItemType aCatalogueLineItem = aCatalogueItem.lineItem[f_lineItem];

                        for (int f_storeLineItem = 0; f_storeLineItem < aCatalogueLineItem.storeLineItem.Length; f_storeLineItem++)
                        {
                            // The store line item is the innermost level and so decides the row
                            // count: a line item with an empty storeLineItem array produces no
                            // row, however complete its own fields are.
                            CatalogueStoreLineItemType aCatalogueStoreLineItem = aCatalogueLineItem.storeLineItem[f_storeLineItem];

                            //CSVの1ヘッダを作成
                            CreateHeader(pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message);

                            //CSVの1行を作成
                            CreateCSVLine(aListOfCatalogueItem, aCatalogueItem, aCatalogueLineItem, aCatalogueStoreLineItem);

                            // Adds the reference to the row just built. This works only because
                            // the next CreateHeader call assigns a new array to aLine_. If that
                            // array were cleared and reused instead, every list entry would point
                            // at the same row and show the last store line item's values.
                            aCsvList.Add(aLine_);
                        }
                    }
                }
            }

            // ToArray yields a jagged array whose rows each have length (int)cphcpl.max, in the
            // order the loops visited them.
            return aCsvList.ToArray();
        }

		/// <summary>
		/// CSVの1行を作成
		/// </summary>
		private static void CreateCSVLine(ListOfCatalogueItemType pListOfCatalogueItem, CatalogueModelIdentificationType pCatalogueItem, CatalogueLineItemType pCatalogueLineItem, CatalogueStoreLineItemType pCatalogueStoreLineItem)
        {
            //// ヘッダー部分も同じものなので、スルー保存する
            if (pListOfCatalogueItem.contentVersion != null) aLine_[(int)cph.content_version] = pListOfCatalogueItem.contentVersion.version;
            // CreateCSVLine copies list-level fields first, then catalogue item, line item and
            // store line item fields, into the row CreateHeader just allocated. It never
            // allocates. Called before CreateHeader, it would overwrite the previous row already
            // stored in the list, or fail on null on a thread that has built no row yet. The
            // version and extension blocks are optional and guarded field by field, so a missing
            // block leaves its columns null.
            if (pListOfCatalogueItem.documentStructureVersion != null) aLine_[(int)cph.document_structure_version] = pListOfCatalogueItem.documentStructureVersion.version;
            if (pListOfCatalogueItem.extensionInformation != null) aLine_[(int)cph.extension_information_namespace] = pListOfCatalogueItem.extensionInformation.@namespace;
            if (pListOfCatalogueItem.extensionInformation != null) aLine_[(int)cph.extension_information_version] = pListOfCatalogueItem.extensionInformation.version;

            // buyer and seller are read without a null check, so the list must carry both parties;
            // otherwise a NullReferenceException ends the whole conversion and no rows are
            // returned.
            aLine_[(int)cph.buyer_gln] = pListOfCatalogueItem.buyer.gln;
            aLine_[(int)cph.buyer_code] = pListOfCatalogueItem.buyer.code;
            aLine_[(int)cph.buyer_name] = pListOfCatalogueItem.buyer.name;
            aLine_[(int)cph.seller_gln] = pListOfCatalogueItem.seller.gln;
            aLine_[(int)cph.seller_code] = pListOfCatalogueItem.seller.code;
            aLine_[(int)cph.seller_name] = pListOfCatalogueItem.seller.name;

            // 変化する品番情報
            aLine_[(int)cph.maker_item_number_1] = pCatalogueItem.supplierTradeItemID.supplierItemCode;
            // supplierTradeItemID is dereferenced unguarded on each of these lines, so it is
            // required. Its values repeat on every row built from the same catalogue item.
            aLine_[(int)cph.maker_item_number_2] = pCatalogueItem.supplierTradeItemID.supplierItemSubCode;
            aLine_[(int)cph.item_name_1] = pCatalogueItem.supplierTradeItemID.supplierItemName;
            aLine_[(int)cph.phrase_of_item_name_1] = pCatalogueItem.supplierTradeItemID.brandName;
            aLine_[(int)cph.phrase_of_item_name_1_sbcs] = pCatalogueItem.supplierTradeItemID.brandName_sbcs;

            //いるかどうかはわからないが、いったん、HeaderからLineに持ち上げ
            aLine_[(int)cph.maker_code_1] = pCatalogueItem.supplierTradeItemID.gln;
            // The supplier gln just above is written unguarded, while shipFrom is optional: when
            // it is absent, both ship-from columns stay null together.
            if (pCatalogueItem.shipFrom != null)
            {
                aLine_[(int)cph.ship_from_gln] = pCatalogueItem.shipFrom.gln;
                aLine_[(int)cph.ship_from_code] = pCatalogueItem.shipFrom.code;
            }

            // tradeSummary and its supplyingSchedule are required. startDate and endDate use the
            // fixed pattern yyyy-MM-dd, a ten-character year-month-day text with no time part,
            // while year is copied as is.
            aLine_[(int)cph.procurement_code] = pCatalogueItem.tradeSummary.procurementCode;
            aLine_[(int)cph.proper_sale_code] = pCatalogueItem.tradeSummary.properSaleCode;
            aLine_[(int)cph.buyer_identification_code] = pCatalogueItem.tradeSummary.buyerIdentificationCode;
            aLine_[(int)cph.purchased_code] = pCatalogueItem.tradeSummary.generalTradeTermCode;
            aLine_[(int)cph.supply_start_date] = pCatalogueItem.tradeSummary.supplyingSchedule.startDate.ToString("yyyy-MM-dd");
            aLine_[(int)cph.supply_end_date] = pCatalogueItem.tradeSummary.supplyingSchedule.endDate.ToString("yyyy-MM-dd");
            aLine_[(int)cph.data_storage_year] = pCatalogueItem.tradeSummary.supplyingSchedule.year;

            //Makerが登録した価格Header
            if (pCatalogueItem.makerStylePrice != null)
            {
                // makerStylePrice tests each price against null rather than a Specified flag, so
                // either price can be absent on its own. A present value is written in its default
                // ToString form.
                if (pCatalogueItem.makerStylePrice.taxExclusivePrice != null) aLine_[(int)cph.tax_exclusive_amount] = pCatalogueItem.makerStylePrice.taxExclusivePrice.ToString();
                if (pCatalogueItem.makerStylePrice.taxInclusivePrice != null) aLine_[(int)cph.tax_inclusive_amount] = pCatalogueItem.makerStylePrice.taxInclusivePrice.ToString();
            }

            //百貨店として承認したHeader
            if (pCatalogueItem.styleNetPrice != null)
            {
                // styleNetPrice relies on the Specified flags that accompany its prices. When a
                // flag is false, the price column stays null even though the field still holds its
                // type's default value.
                if (pCatalogueItem.styleNetPrice.taxExclusivePriceSpecified) aLine_[(int)cph.tax_exclusive_proper_price] = pCatalogueItem.styleNetPrice.taxExclusivePrice.ToString();
                if (pCatalogueItem.styleNetPrice.taxInclusivePriceSpecified) aLine_[(int)cph.tax_inclusive_proper_price] = pCatalogueItem.styleNetPrice.taxInclusivePrice.ToString();
            }

            // salesPlan is optional, but when it is present digestibilityOfStyle is always
            // written; it has no Specified check of its own.
            if (pCatalogueItem.salesPlan != null)
                aLine_[(int)cph.digestibility_of_style] = pCatalogueItem.salesPlan.digestibilityOfStyle.ToString();

            //ItemのTaxInfo
            aLine_[(int)cph.tax_code_header] = pCatalogueItem.taxInfo.taxTypeCode;
            // taxInfo is required, so its code and rate are written on every row; the rate goes
            // through its type's default ToString.
            aLine_[(int)cph.tax_rate_header] = pCatalogueItem.taxInfo.taxRate.ToString();

            // season, brand and attributeInfo are all dereferenced unguarded and therefore must
            // exist on every catalogue item.
            aLine_[(int)cph.phrase_of_season_code] = pCatalogueItem.season.seasonCode;

            aLine_[(int)cph.maker_code_2] = pCatalogueItem.brand.makerCode;

            aLine_[(int)cph.item_category_code] = pCatalogueItem.attributeInfo.itemCategoryCode;
            aLine_[(int)cph.standard_category_code] = pCatalogueItem.attributeInfo.standardCategoryCode;

            // Materials map by array position, not by their number field: entry 0 fills the
            // material_1 pair and entry 1 the material_2 pair. With three materials, the third is
            // read but dropped by the default case. With a null array, both pairs stay null.
            if(pCatalogueItem.attributeInfo.productMaterial !=null)
            for (int f = 0; f < pCatalogueItem.attributeInfo.productMaterial.Length; f++)
            {
                CatalogueProductMaterialTypeProductMaterialCode aMaterial = pCatalogueItem.attributeInfo.productMaterial[f];
                switch(f)
                {
                    case 0:
                        aLine_[(int)cph.material_1] = aMaterial.number;
                        aLine_[(int)cph.material_1_name] = aMaterial.Value;
                        break;
                    case 1:
                        aLine_[(int)cph.material_2] = aMaterial.number;
                        aLine_[(int)cph.material_2_name] = aMaterial.Value;
                        break;
                    default:
                        break;
                }
            }

            // attributeInfo must exist for this line, but a null countryCode simply leaves the
            // column null.
            aLine_[(int)cph.manufactured_place] = pCatalogueItem.attributeInfo.countryCode;

            // Style attributes fill up to twenty code/character pairs by position, so entry f goes
            // to pair f + 1. For example, 23 attributes fill pairs 1 to 20, and the last three
            // reach the default case and are discarded without error. A null array leaves every
            // pair null.
            if(pCatalogueItem.attributeInfo.styleAttribute!=null)
                for (int f = 0; f < pCatalogueItem.attributeInfo.styleAttribute.Length; f++)
                {
                    CatalogueAttributeTypeAttribute aStyleAttribute = pCatalogueItem.attributeInfo.styleAttribute[f];
                    switch (f)
                    {
                        case 0:
                            aLine_[(int)cph.style_specific_attribute_code_1] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_1] = aStyleAttribute.Value;
                            break;
                        case 1:
                            aLine_[(int)cph.style_specific_attribute_code_2] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_2] = aStyleAttribute.Value;
                            break;
                        case 2:
                            aLine_[(int)cph.style_specific_attribute_code_3] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_3] = aStyleAttribute.Value;
                            break;
                        case 3:
                            aLine_[(int)cph.style_specific_attribute_code_4] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_4] = aStyleAttribute.Value;
                            break;
                        case 4:
                            aLine_[(int)cph.style_specific_attribute_code_5] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_5] = aStyleAttribute.Value;
                            break;
                        case 5:
                            aLine_[(int)cph.style_specific_attribute_code_6] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_6] = aStyleAttribute.Value;
                            break;
                        case 6:
                            aLine_[(int)cph.style_specific_attribute_code_7] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_7] = aStyleAttribute.Value;
                            break;
                        case 7:
                            aLine_[(int)cph.style_specific_attribute_code_8] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_8] = aStyleAttribute.Value;
                            break;
                        case 8:
                            aLine_[(int)cph.style_specific_attribute_code_9] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_9] = aStyleAttribute.Value;
                            break;
                        case 9:
                            aLine_[(int)cph.style_specific_attribute_code_10] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_10] = aStyleAttribute.Value;
                            break;
                        case 10:
                            aLine_[(int)cph.style_specific_attribute_code_11] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_11] = aStyleAttribute.Value;
                            break;
                        case 11:
                            aLine_[(int)cph.style_specific_attribute_code_12] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_12] = aStyleAttribute.Value;
                            break;
                        case 12:
                            aLine_[(int)cph.style_specific_attribute_code_13] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_13] = aStyleAttribute.Value;
                            break;
                        case 13:
                            aLine_[(int)cph.style_specific_attribute_code_14] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_14] = aStyleAttribute.Value;
                            break;
                        case 14:
                            aLine_[(int)cph.style_specific_attribute_code_15] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_15] = aStyleAttribute.Value;
                            break;
                        case 15:
                            aLine_[(int)cph.style_specific_attribute_code_16] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_16] = aStyleAttribute.Value;
                            break;
                        case 16:
                            aLine_[(int)cph.style_specific_attribute_code_17] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_17] = aStyleAttribute.Value;
                            break;
                        case 17:
                            aLine_[(int)cph.style_specific_attribute_code_18] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_18] = aStyleAttribute.Value;
                            break;
                        case 18:
                            aLine_[(int)cph.style_specific_attribute_code_19] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_19] = aStyleAttribute.Value;
                            break;
                        case 19:
                            aLine_[(int)cph.style_specific_attribute_code_20] = aStyleAttribute.number;
                            aLine_[(int)cph.style_specific_attribute_character_20] = aStyleAttribute.Value;
                            break;
                        default:
                            break;
                    }
                }

            // dataEffectiveTerm is required and its effective date is always written. The delete
            // date depends on dataDeleteDateSpecified: when that flag is false, the end-date
            // column stays null rather than showing the field's default value.
            aLine_[(int)cph.data_effective_date] = pCatalogueItem.dataEffectiveTerm.dataEffectiveDate.ToString("yyyy-MM-dd");
            if (pCatalogueItem.dataEffectiveTerm.dataDeleteDateSpecified) aLine_[(int)cph.data_effective_end_date] = pCatalogueItem.dataEffectiveTerm.dataDeleteDate.ToString("yyyy-MM-dd");

            // priceTagInfo is optional, unlike orderQuantity below, whose three fields are stored
            // directly into the string row and read unguarded.
            if (pCatalogueItem.priceTagInfo != null) aLine_[(int)cph.price_tag_form_code] = pCatalogueItem.priceTagInfo.priceTagFormCode;

            aLine_[(int)cph.gtin_insertion_quantity] = pCatalogueItem.orderQuantity.insertionQuantity;
            aLine_[(int)cph.product_unit_multiple] = pCatalogueItem.orderQuantity.unitMultiple;
            aLine_[(int)cph.minimum_unit] = pCatalogueItem.orderQuantity.minimumUnit;

            // logistics and extension are both optional. The extension column holds whatever text
            // the extension object's ToString produces.
            if (pCatalogueItem.logistics != null)
                aLine_[(int)cph.packaging_type] = pCatalogueItem.logistics.packagingTypeCode;

            if (pCatalogueItem.extension != null)
                aLine_[(int)cph.extension_header] = pCatalogueItem.extension.ToString();

			// 1.2 lineの情報
			aLine_[(int)cpl.gtin] = pCatalogueLineItem.tradeItemID.tradeItemCode;

            // tradeItemID is required, since its trade item code and these four name fields are
            // read unguarded; they repeat on every row of the same line item.
            aLine_[(int)cpl.product_description] = pCatalogueLineItem.tradeItemID.receiptName;
            aLine_[(int)cpl.product_description_sbcs] = pCatalogueLineItem.tradeItemID.receiptName_sbcs;
            aLine_[(int)cpl.phrase_of_product_description] = pCatalogueLineItem.tradeItemID.nameOfProduct;
            aLine_[(int)cpl.phrase_of_product_description_sbcs] = pCatalogueLineItem.tradeItemID.nameOfProduct_sbcs;

            // Color and size are separate optional blocks: each fills its four columns together or
            // leaves all four null.
            if (pCatalogueLineItem.color != null)
            {
                aLine_[(int)cpl.phrase_of_color_code] = pCatalogueLineItem.color.standardCode;
                aLine_[(int)cpl.color_code] = pCatalogueLineItem.color.makerCode;
                aLine_[(int)cpl.phrase_of_color_description] = pCatalogueLineItem.color.description;
                aLine_[(int)cpl.phrase_of_color_description_sbcs] = pCatalogueLineItem.color.description_sbcs;
            }

            if (pCatalogueLineItem.size != null)
            {
                aLine_[(int)cpl.phrase_of_size_code] = pCatalogueLineItem.size.standardCode;
                aLine_[(int)cpl.size_code] = pCatalogueLineItem.size.makerCode;
                aLine_[(int)cpl.phrase_of_size_description] = pCatalogueLineItem.size.description;
                aLine_[(int)cpl.phrase_of_size_description_sbcs] = pCatalogueLineItem.size.description_sbcs;
            }
            //Makerが登録した価格Line
            if (pCatalogueLineItem.buyerPrice != null)
            {
                // buyerPrice and makerGtinPrice follow the null-test pattern of makerStylePrice,
                // while gtinNetPrice below follows the Specified-flag pattern of styleNetPrice. If
                // the source schema changes how one of these prices is marked present, the
                // matching test here must change with it.
                if (pCatalogueLineItem.buyerPrice.taxExclusivePrice != null) aLine_[(int)cpl.tax_exclusive_sales_price] = pCatalogueLineItem.buyerPrice.taxExclusivePrice.ToString();
                if (pCatalogueLineItem.buyerPrice.taxInclusivePrice != null) aLine_[(int)cpl.tax_inclusive_sales_price] = pCatalogueLineItem.buyerPrice.taxInclusivePrice.ToString();
            }

            if (pCatalogueLineItem.makerGtinPrice != null)
            {
                if (pCatalogueLineItem.makerGtinPrice.taxExclusivePrice != null) aLine_[(int)cpl.tax_exclusive_amount_gtin] = pCatalogueLineItem.makerGtinPrice.taxExclusivePrice.ToString();
                if (pCatalogueLineItem.makerGtinPrice.taxInclusivePrice != null) aLine_[(int)cpl.tax_inclusive_amount_gtin] = pCatalogueLineItem.makerGtinPrice.taxInclusivePrice.ToString();
            }

            //百貨店として承認したLine
            if (pCatalogueLineItem.gtinNetPrice != null)
            {
                if (pCatalogueLineItem.gtinNetPrice.taxExclusivePriceSpecified) aLine_[(int)cpl.tax_exclusive_proper_price_gtin] = pCatalogueLineItem.gtinNetPrice.taxExclusivePrice.ToString();
                if (pCatalogueLineItem.gtinNetPrice.taxInclusivePriceSpecified) aLine_[(int)cpl.tax_inclusive_proper_price_gtin] = pCatalogueLineItem.gtinNetPrice.taxInclusivePrice.ToString();
            }

            // On a line item, both attributeInfo and its itemAttribute array are optional, unlike
            // the catalogue item's attributeInfo. Entries map by position to pairs 1 to 20,
            // exactly as style attributes do, and any beyond the twentieth are ignored.
            if (pCatalogueLineItem.attributeInfo != null && pCatalogueLineItem.attributeInfo.itemAttribute !=null)
                for (int f = 0; f < pCatalogueLineItem.attributeInfo.itemAttribute.Length; f++)
                {
                    CatalogueAttributeTypeAttribute aItemAttribute = pCatalogueLineItem.attributeInfo.itemAttribute[f];
                    switch (f)
                    {
                        case 0:
                            aLine_[(int)cpl.item_specific_attribute_code_1] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_1] = aItemAttribute.Value;
                            break;
                        case 1:
                            aLine_[(int)cpl.item_specific_attribute_code_2] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_2] = aItemAttribute.Value;
                            break;
                        case 2:
                            aLine_[(int)cpl.item_specific_attribute_code_3] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_3] = aItemAttribute.Value;
                            break;
                        case 3:
                            aLine_[(int)cpl.item_specific_attribute_code_4] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_4] = aItemAttribute.Value;
                            break;
                        case 4:
                            aLine_[(int)cpl.item_specific_attribute_code_5] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_5] = aItemAttribute.Value;
                            break;
                        case 5:
                            aLine_[(int)cpl.item_specific_attribute_code_6] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_6] = aItemAttribute.Value;
                            break;
                        case 6:
                            aLine_[(int)cpl.item_specific_attribute_code_7] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_7] = aItemAttribute.Value;
                            break;
                        case 7:
                            aLine_[(int)cpl.item_specific_attribute_code_8] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_8] = aItemAttribute.Value;
                            break;
                        case 8:
                            aLine_[(int)cpl.item_specific_attribute_code_9] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_9] = aItemAttribute.Value;
                            break;
                        case 9:
                            aLine_[(int)cpl.item_specific_attribute_code_10] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_10] = aItemAttribute.Value;
                            break;
                        case 10:
                            aLine_[(int)cpl.item_specific_attribute_code_11] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_11] = aItemAttribute.Value;
                            break;
                        case 11:
                            aLine_[(int)cpl.item_specific_attribute_code_12] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_12] = aItemAttribute.Value;
                            break;
                        case 12:
                            aLine_[(int)cpl.item_specific_attribute_code_13] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_13] = aItemAttribute.Value;
                            break;
                        case 13:
                            aLine_[(int)cpl.item_specific_attribute_code_14] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_14] = aItemAttribute.Value;
                            break;
                        case 14:
                            aLine_[(int)cpl.item_specific_attribute_code_15] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_15] = aItemAttribute.Value;
                            break;
                        case 15:
                            aLine_[(int)cpl.item_specific_attribute_code_16] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_16] = aItemAttribute.Value;
                            break;
                        case 16:
                            aLine_[(int)cpl.item_specific_attribute_code_17] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_17] = aItemAttribute.Value;
                            break;
                        case 17:
                            aLine_[(int)cpl.item_specific_attribute_code_18] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_18] = aItemAttribute.Value;
                            break;
                        case 18:
                            aLine_[(int)cpl.item_specific_attribute_code_19] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_19] = aItemAttribute.Value;
                            break;
                        case 19:
                            aLine_[(int)cpl.item_specific_attribute_code_20] = aItemAttribute.number;
                            aLine_[(int)cpl.item_specific_attribute_character_20] = aItemAttribute.Value;
                            break;
                        default:
                            break;
                    }
                }

            if (pCatalogueLineItem.extension != null)
                aLine_[(int)cpl.extension_line] = pCatalogueLineItem.extension.ToString();

			// 1.3 Storelineの情報
			aLine_[(int)cpsl.product_number] = pCatalogueStoreLineItem.number;
            // The cpsl columns hold the store line item, which differs on every row. tradeSummary
            // and its buyer are required. tradeBuyerInfo is optional and is tested again before
            // each of its three fields, so all three stay null together when it is missing.
            aLine_[(int)cpsl.buyer_gln] = pCatalogueStoreLineItem.tradeSummary.buyer.gln;
            aLine_[(int)cpsl.buyer_name] = pCatalogueStoreLineItem.tradeSummary.buyer.name;
            aLine_[(int)cpsl.customer_category_code] = pCatalogueStoreLineItem.tradeSummary.buyerCategoryNumber;

            if (pCatalogueStoreLineItem.tradeSummary.tradeBuyerInfo != null) aLine_[(int)cpsl.customer_product_no] = pCatalogueStoreLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;
            if (pCatalogueStoreLineItem.tradeSummary.tradeBuyerInfo != null) aLine_[(int)cpsl.customer_product_subno] = pCatalogueStoreLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;
            if (pCatalogueStoreLineItem.tradeSummary.tradeBuyerInfo != null) aLine_[(int)cpsl.customer_transaction_type] = pCatalogueStoreLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode;
            // buyingClassificationCode is read from tradeSummary outside the tradeBuyerInfo
            // checks, so it is written even when tradeBuyerInfo is absent.
            aLine_[(int)cpsl.buying_classification_code] = pCatalogueStoreLineItem.tradeSummary.buyingClassificationCode;
            if (pCatalogueStoreLineItem.sellerLocation != null)
            {
                aLine_[(int)cpsl.delivery_storage_place_gln] = pCatalogueStoreLineItem.sellerLocation.gln;
                aLine_[(int)cpsl.delivery_storage_place_code] = pCatalogueStoreLineItem.sellerLocation.code;
            }

            // storeNetPrice uses Specified flags, so an unspecified price leaves its column null
            // rather than showing a default value.
            if (pCatalogueStoreLineItem.storeNetPrice != null)
            {
                if (pCatalogueStoreLineItem.storeNetPrice.taxExclusivePriceSpecified) aLine_[(int)cpsl.tax_exclusive_internal_sales_price] = pCatalogueStoreLineItem.storeNetPrice.taxExclusivePrice.ToString();
                if (pCatalogueStoreLineItem.storeNetPrice.taxInclusivePriceSpecified) aLine_[(int)cpsl.tax_inclusive_internal_sales_price] = pCatalogueStoreLineItem.storeNetPrice.taxInclusivePrice.ToString();
            }

            // Within tradeTerm, only costRate is guarded by a flag; costAccountCode is copied
            // whenever tradeTerm exists, even if it is null.
            if (pCatalogueStoreLineItem.tradeTerm != null)
            {
                if (pCatalogueStoreLineItem.tradeTerm.costRateSpecified) aLine_[(int)cpsl.cost_ratio] = pCatalogueStoreLineItem.tradeTerm.costRate.ToString();
                aLine_[(int)cpsl.phrase_of_profit_code] = pCatalogueStoreLineItem.tradeTerm.costAccountCode;
            }

            if (pCatalogueStoreLineItem.salesPlan != null)
                aLine_[(int)cpsl.gtin_quantity_plan_in_a_store] = pCatalogueStoreLineItem.salesPlan.storeGtinQuantityPlan.ToString();

            // orderClassificationCode is written whenever the block exists. leadTime is tested
            // against null, but basicInventory against its Specified flag, so each can be missing
            // independently.
            if (pCatalogueStoreLineItem.orderClassification != null)
            {
                aLine_[(int)cpsl.how_to_order_classification] = pCatalogueStoreLineItem.orderClassification.orderClassificationCode;
                if (pCatalogueStoreLineItem.orderClassification.leadTime != null) aLine_[(int)cpsl.production_lead_time] = pCatalogueStoreLineItem.orderClassification.leadTime.ToString();
                if (pCatalogueStoreLineItem.orderClassification.basicInventorySpecified) aLine_[(int)cpsl.basic_stock_in_a_store] = pCatalogueStoreLineItem.orderClassification.basicInventory.ToString();
            }

            // Unlike the catalogue item's term, the store line item's dataEffectiveTerm is
            // optional, so both supply date columns can stay null.
            if (pCatalogueStoreLineItem.dataEffectiveTerm != null)
            {
                aLine_[(int)cpsl.supply_effective_date] = pCatalogueStoreLineItem.dataEffectiveTerm.dataEffectiveDate.ToString("yyyy-MM-dd");
                // As on the catalogue item, the delete date is written only when the source marks
                // it as present, so an omitted value leaves the column null.
                if (pCatalogueStoreLineItem.dataEffectiveTerm.dataDeleteDateSpecified) aLine_[(int)cpsl.supply_end_date] = pCatalogueStoreLineItem.dataEffectiveTerm.dataDeleteDate.ToString("yyyy-MM-dd");
            }

            // This is the last write: the row is complete when CreateCSVLine returns and CreateCSV
            // adds it to the list.
            if (pCatalogueStoreLineItem.extension != null)
                aLine_[(int)cpsl.extension_store] = pCatalogueStoreLineItem.extension.ToString();
		}

		/// <summary>
		/// CSVのヘッダを作成
		/// </summary>
        protected static void CreateHeader(StandardBusinessDocumentHeader pHeader, MessageType pMessage)
        {
            // CreateHeader runs once per row with the same header and message, so every row gets
            // identical envelope and message columns. Allocating here gives each row its own
            // array, which CreateCSV relies on when it stores the reference. Every column starts
            // null, so anything skipped here or in CreateCSVLine comes out null. (int)cphcpl.max
            // must exceed every index taken from cph, cpl, cpsl and cphcpl, or a write throws
            // IndexOutOfRangeException.
            aLine_ = new string[(int)cphcpl.max];

            // A null header skips every envelope column, leaving them null, while the message part
            // below still runs.
            if (pHeader != null)
            {
                //// ヘッダー部分
                aLine_[(int)cphcpl.HeaderVersion] = pHeader.HeaderVersion;

                // Only the first Sender and the first Receiver are copied, and any further
                // partners are ignored. Each collection must hold at least one partner with an
                // Identifier, or indexing or dereferencing fails.
                Partner aSender = pHeader.Sender[0];
                aLine_[(int)cphcpl.Sender_Identifier_Authority] = aSender.Identifier.Authority;
                aLine_[(int)cphcpl.Sender_Identifier_Value] = aSender.Identifier.Value;

                Partner aReceiver = pHeader.Receiver[0];
                aLine_[(int)cphcpl.Receiver_Identifier_Authority] = aReceiver.Identifier.Authority;
                aLine_[(int)cphcpl.Receiver_Identifier_Value] = aReceiver.Identifier.Value;

                aLine_[(int)cphcpl.DocumentIdentification_Standard] = pHeader.DocumentIdentification.Standard;
                aLine_[(int)cphcpl.DocumentIdentification_TypeVersion] = pHeader.DocumentIdentification.TypeVersion;
                aLine_[(int)cphcpl.DocumentIdentification_InstanceIdentifier] = pHeader.DocumentIdentification.InstanceIdentifier;
                aLine_[(int)cphcpl.DocumentIdentification_Type] = pHeader.DocumentIdentification.Type;
                // MultipleType goes through ToString. CreationDateAndTime uses yyyy-MM-dd
                // HH:mm:ss, a 24-hour pattern with no fractional seconds or time zone, unlike the
                // date-only columns in CreateCSVLine.
                aLine_[(int)cphcpl.DocumentIdentification_MultipleType] = pHeader.DocumentIdentification.MultipleType.ToString();
                aLine_[(int)cphcpl.DocumentIdentification_CreationDateAndTime] = pHeader.DocumentIdentification.CreationDateAndTime.ToString("yyyy-MM-dd HH:mm:ss");

                //// BusinessScope
                if (pHeader.BusinessScope != null)
                    for (int f = 0; f < pHeader.BusinessScope.Length; f++)
                    {
                        // Business scopes map by position to three column triples; a fourth or
                        // later scope falls into the default case and is dropped.
                        Scope aScope = pHeader.BusinessScope[f];
                        switch (f)
                        {
                            case 0:
                                aLine_[(int)cphcpl.BusinessScope_Type_1] = aScope.Type;
                                aLine_[(int)cphcpl.BusinessScope_InstanceIdentifier_1] = aScope.InstanceIdentifier;
                                aLine_[(int)cphcpl.BusinessScope_Identifier_1] = aScope.Identifier;
                                break;
                            case 1:
                                aLine_[(int)cphcpl.BusinessScope_Type_2] = aScope.Type;
                                aLine_[(int)cphcpl.BusinessScope_InstanceIdentifier_2] = aScope.InstanceIdentifier;
                                aLine_[(int)cphcpl.BusinessScope_Identifier_2] = aScope.Identifier;
                                break;
                            case 2:
                                aLine_[(int)cphcpl.BusinessScope_Type_3] = aScope.Type;
                                aLine_[(int)cphcpl.BusinessScope_InstanceIdentifier_3] = aScope.InstanceIdentifier;
                                aLine_[(int)cphcpl.BusinessScope_Identifier_3] = aScope.Identifier;
                                break;
                            default:
                                break;
                        }
                    }
            }

            // メッセージ部分
            //messageは共通なので、保持しているものをそのまま返す

            // EntityIdentificationは必須
            aLine_[(int)cphcpl.uniqueCreatorIdentification] = pMessage.entityIdentification.uniqueCreatorIdentification;

            // MessageInfoは必須
            aLine_[(int)cphcpl.SenderStationAddress] = pMessage.messageInfo.senderStationAddress;
            // pMessage, its entityIdentification and its messageInfo are dereferenced without
            // checks, so all three are needed even when the header is null.
            aLine_[(int)cphcpl.UltimateReceiverStationAddress] = pMessage.messageInfo.ultimateReceiverStationAddress;
            aLine_[(int)cphcpl.ImmediateReceiverStationAddress] = pMessage.messageInfo.immediateReceiverStationAddress;
            aLine_[(int)cphcpl.NumberOfTradingDocuments] = pMessage.messageInfo.numberOfTradingDocuments;

            // SystemInfoは最大3件あり、key/valueの組。
            if (pMessage.messageInfo.systemInfo != null)
                for (int f = 0; f < pMessage.messageInfo.systemInfo.Length; f++)
                {
                    // As with the scopes, key/value pairs map by position: pairs beyond the third
                    // are ignored, and a null systemInfo leaves all six key and value columns
                    // null.
                    SystemInfoType aSystemInfo = pMessage.messageInfo.systemInfo[f];
                    switch (f)
                    {
                        case 0:
                            aLine_[(int)cphcpl.key_1] = aSystemInfo.key;
                            aLine_[(int)cphcpl.value_1] = aSystemInfo.value;
                            break;
                        case 1:
                            aLine_[(int)cphcpl.key_2] = aSystemInfo.key;
                            aLine_[(int)cphcpl.value_2] = aSystemInfo.value;
                            break;
                        case 2:
                            aLine_[(int)cphcpl.key_3] = aSystemInfo.key;
                            aLine_[(int)cphcpl.value_3] = aSystemInfo.value;
                            break;
                        default:
                            break;
                    }
                }
		}
	}
}
