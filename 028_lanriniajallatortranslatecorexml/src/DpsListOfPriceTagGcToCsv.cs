/*
 * Flattens a price tag business document into CSV rows of 431 string columns, one row per price
 * tag line item. CreateCSV walks the lists, then the price tags, then the line items. For each
 * line item it calls CreateHeader to allocate a fresh row and fill the header and message columns,
 * then CreateCSVLine to add the list, price tag and line-item columns to that same row. The row
 * passes between these methods through the per-thread static aLine_, so the order of the two calls
 * matters. The header and message columns follow the same layout as the inventory report
 * converter, using the price tag types.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_pricetag;
using PriceTag = lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_pricetag;
namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
    public class DpsListOfPriceTagGcToCsv
    {
        /// <summary>
        /// Holds the row being built. It is static but kept per thread, so conversions on
        /// different threads do not share it.
        /// </summary>
        [ThreadStatic]
        private static string[] aLine_;

        /// <summary>
        /// Rows come out in document order, and their count equals the total number of line items
        /// across all price tags. For example, two lists with one price tag each, holding 2 and 4
        /// line items, give 6 rows. listOfPriceTag and every priceTag and lineItem array are read
        /// without null checks and must be present. An empty array simply adds no rows.
        /// </summary>
        public static string[][] CreateCSV(StandardBusinessDocument pBusinessDocument)
        {
            List<string[]> result = new List<string[]>();

            for (int listOfPriceTagIndex = 0; listOfPriceTagIndex < pBusinessDocument.message.listOfPriceTag.Length; listOfPriceTagIndex++)
            {
                ListOfPriceTagType listOfPriceTag = pBusinessDocument.message.listOfPriceTag[listOfPriceTagIndex];
                for (int priceTagIndex = 0; priceTagIndex < listOfPriceTag.priceTag.Length; priceTagIndex++)
                {
                    PriceTagType priceTag = listOfPriceTag.priceTag[priceTagIndex];
                    for (int lineItemIndex = 0; lineItemIndex < priceTag.lineItem.Length; lineItemIndex++)
                    {
                        PriceTagLineItemType priceTagLineItem = priceTag.lineItem[lineItemIndex];
                        // Must come before CreateCSVLine, because it puts a new array in aLine_.
                        // Since result keeps a reference to each added array, reusing one array
                        // would make every row identical to the last.
                        CreateHeader(pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message);
                        CreateCSVLine(listOfPriceTag, priceTag, priceTagLineItem);
                        // Adds the finished row to the results; the next line item's CreateHeader
                        // call replaces aLine_ rather than changing this array.
                        result.Add(aLine_);
                    }
                }
            }
            return result.ToArray();
        }

        /// <summary>
        /// Fills the row CreateHeader allocated. Price-tag-level fields (trade summary, seller
        /// location, logistics, ship-to, receiver, ship-from and tax) are repeated on every row of
        /// that price tag. The code reads buyer, seller, tradeSummary and its tradeTermInfo,
        /// sellerLocation and taxInfo with no check, and on the line item it does the same for
        /// tradeSummary and priceTagFormat, so all of these must be present. Every other group
        /// leaves its columns null when missing.
        /// </summary>
        private static void CreateCSVLine(ListOfPriceTagType pListOfPriceTag, PriceTagType pPriceTag, PriceTagLineItemType pPriceTagLineItem)
        {

            #region $区切り情報$

            if (pListOfPriceTag.contentVersion != null)
            {
                aLine_[40] = pListOfPriceTag.contentVersion.version;
            }

            if (pListOfPriceTag.documentStructureVersion != null)
            {
                aLine_[41] = pListOfPriceTag.documentStructureVersion.version;
            }


            if (pListOfPriceTag.extensionInformation != null)
            {
                aLine_[42] = pListOfPriceTag.extensionInformation.@namespace;
                aLine_[43] = pListOfPriceTag.extensionInformation.version;
            }

            #endregion

            #region $$

            aLine_[52] = pListOfPriceTag.buyer.gln;

            aLine_[56] = pListOfPriceTag.buyer.code;

            aLine_[53] = pListOfPriceTag.buyer.name;

            aLine_[44] = pListOfPriceTag.seller.gln;

            aLine_[46] = pListOfPriceTag.seller.code;

            aLine_[45] = pListOfPriceTag.seller.name;

            aLine_[102] = pPriceTag.tradeSummary.orderAssociatedCode;

            aLine_[130] = pPriceTag.tradeSummary.orderTradeNumber;

            aLine_[132] = pPriceTag.tradeSummary.purchaseTradeNumber;

            aLine_[75] = pPriceTag.tradeSummary.tradeTermInfo.sellingLocationCode;

            aLine_[145] = pPriceTag.tradeSummary.tradeTermInfo.buyerCategoryNumber;

            aLine_[79] = pPriceTag.tradeSummary.tradeTermInfo.buyingClassificationCode;

            aLine_[80] = pPriceTag.tradeSummary.tradeTermInfo.buyingClassificationName;

            // Order and delivery request dates are written only when their Specified flag is set,
            // as year-month-day with no time part. An absent date leaves column 285 or 287 null.
            if (pPriceTag.tradeSummary.orderDateSpecified)
            {
                aLine_[285] = pPriceTag.tradeSummary.orderDate.ToString("yyyy-MM-dd");
            }

            if (pPriceTag.tradeSummary.deliveryRequestDateSpecified)
            {
                aLine_[287] = pPriceTag.tradeSummary.deliveryRequestDate.ToString("yyyy-MM-dd");
            }

            aLine_[315] = pPriceTag.tradeSummary.orderNote;

            aLine_[47] = pPriceTag.sellerLocation.gln;

            aLine_[50] = pPriceTag.sellerLocation.code;

            if (pPriceTag.logistics != null)
            {
                aLine_[95] = pPriceTag.logistics.asnAgentCode;

                aLine_[92] = pPriceTag.logistics.asnDictateCode;

                aLine_[96] = pPriceTag.logistics.packagingTypeCode;
            }

            if (pPriceTag.shipTo != null)
            {
                aLine_[68] = pPriceTag.shipTo.gln;

                aLine_[69] = pPriceTag.shipTo.name;
            }

            if (pPriceTag.receiver != null)
            {
                aLine_[70] = pPriceTag.receiver.gln;

                aLine_[71] = pPriceTag.receiver.name;
            }

            // The ship-from fields land in widely separated columns: gln in column 51 and code in
            // column 335.
            if (pPriceTag.shipFrom != null)
            {
                aLine_[51] = pPriceTag.shipFrom.gln;
                aLine_[335] = pPriceTag.shipFrom.code;
            }

            // taxInfo has no null check, and the rate is converted with plain ToString and no
            // explicit format.
            aLine_[251] = pPriceTag.taxInfo.taxTypeCode;
            aLine_[252] = pPriceTag.taxInfo.taxName;
            aLine_[253] = pPriceTag.taxInfo.taxRate.ToString();

            if (pPriceTag.extension != null)
            {
                // Stored as the extension's ToString text. The line item's extension goes to
                // column 342 the same way.
                aLine_[341] = (pPriceTag.extension).ToString();
            }

            #endregion

            #region $$

            aLine_[117] = pPriceTagLineItem.number;

            aLine_[137] = pPriceTagLineItem.tradeSummary.orderLineNumber;

            if (pPriceTagLineItem.tradeSummary.tradeBuyerInfo != null)
            {
                aLine_[149] = pPriceTagLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;

                aLine_[178] = pPriceTagLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;

                aLine_[148] = pPriceTagLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode;
            }

            aLine_[100] = pPriceTagLineItem.tradeSummary.properSaleCode;

            if (pPriceTagLineItem.tradeItemID != null)
            {
                aLine_[140] = pPriceTagLineItem.tradeItemID.tradeItemCode;

                aLine_[142] = pPriceTagLineItem.tradeItemID.supplierItemCode;

                aLine_[143] = pPriceTagLineItem.tradeItemID.supplierItemSubCode;

                aLine_[154] = pPriceTagLineItem.tradeItemID.brandName;

                aLine_[157] = pPriceTagLineItem.tradeItemID.brandName_sbcs;
            }

            if (pPriceTagLineItem.color != null)
            {
                aLine_[161] = pPriceTagLineItem.color.standardCode;
                aLine_[160] = pPriceTagLineItem.color.makerCode;
                aLine_[162] = pPriceTagLineItem.color.description;
                aLine_[163] = pPriceTagLineItem.color.description_sbcs;
            }

            if (pPriceTagLineItem.size != null)
            {
                aLine_[165] = pPriceTagLineItem.size.standardCode;
                aLine_[164] = pPriceTagLineItem.size.makerCode;
                aLine_[166] = pPriceTagLineItem.size.description;
                aLine_[167] = pPriceTagLineItem.size.description_sbcs;
            }

            // priceTagFormat is read without a check, so every line item must carry it.
            aLine_[105] = pPriceTagLineItem.priceTagFormat.priceTagFormCode;

            aLine_[107] = pPriceTagLineItem.priceTagFormat.priceTagMethodCode;

            // A printInfo without barCodeInfo still writes its commercial message to column 329.
            if (pPriceTagLineItem.printInfo != null)
            {
                if (pPriceTagLineItem.printInfo.barCodeInfo != null)
                {
                    // Up to three bar codes are kept. The entry at index i becomes a number/value
                    // pair in columns 323+2i and 324+2i, so index 1 goes to columns 325 and 326.
                    // Further entries fall to the default case and are dropped.
                    for (int i = 0; i < pPriceTagLineItem.printInfo.barCodeInfo.Length; i++)
                    {
                        BarCodePrintInformationTypeText barCodeInfo = pPriceTagLineItem.printInfo.barCodeInfo[i];

                        switch (i)
                        {
                            case 0:
                                aLine_[323] = barCodeInfo.number;
                                aLine_[324] = barCodeInfo.Value;
                                break;
                            case 1:
                                aLine_[325] = barCodeInfo.number;
                                aLine_[326] = barCodeInfo.Value;
                                break;
                            case 2:
                                aLine_[327] = barCodeInfo.number;
                                aLine_[328] = barCodeInfo.Value;
                                break;
                            default:
                                break;
                        }
                    }
                }

                aLine_[329] = pPriceTagLineItem.printInfo.commercialMessage;
            }

            // Only buyer prices are mapped here: tax excluded to column 212 and tax included to
            // column 206. Each is checked separately, so one can be written without the other.
            if (pPriceTagLineItem.buyerPrice != null)
            {
                if (pPriceTagLineItem.buyerPrice.taxExclusivePrice != null)
                {
                    aLine_[212] = pPriceTagLineItem.buyerPrice.taxExclusivePrice.ToString();
                }

                if (pPriceTagLineItem.buyerPrice.taxInclusivePrice != null)
                {
                    aLine_[206] = pPriceTagLineItem.buyerPrice.taxInclusivePrice.ToString();
                }
            }

            // The quantity goes to column 259 only when orderQuantity exists. Otherwise the column
            // stays null.
            if (pPriceTagLineItem.orderQuantity != null)
            {
                aLine_[259] = pPriceTagLineItem.orderQuantity.quantity.ToString();
            }

            if (pPriceTagLineItem.extension != null)
            {
                aLine_[342] = (pPriceTagLineItem.extension).ToString();
            }
            #endregion
        }

        /// <summary>
        /// Works the same way as the inventory converter's header method, on the price tag types. A
        /// new 431-element row resets all columns to null. A null header leaves columns 0 to 17
        /// null while message columns 21 to 31 are still filled. Only the first Sender and the
        /// first Receiver are used, and columns 11 and 18 to 20 are never written here.
        /// </summary>
        protected static void CreateHeader(PriceTag.StandardBusinessDocumentHeader pHeader, PriceTag.MessageType pMessage)
        {
            aLine_ = new string[431];

            #region $ビジネスドキュメント共通情報ヘッダ$

            if (pHeader != null)
            {
                aLine_[0] = pHeader.HeaderVersion;

                Partner sender = pHeader.Sender[0];
                aLine_[2] = sender.Identifier.Authority;
                aLine_[1] = sender.Identifier.Value;

                Partner receiver = pHeader.Receiver[0];
                aLine_[4] = receiver.Identifier.Authority;
                aLine_[3] = receiver.Identifier.Value;

                aLine_[5] = pHeader.DocumentIdentification.Standard;
                aLine_[6] = pHeader.DocumentIdentification.TypeVersion;
                aLine_[7] = pHeader.DocumentIdentification.InstanceIdentifier;
                aLine_[8] = pHeader.DocumentIdentification.Type;
                aLine_[9] = pHeader.DocumentIdentification.MultipleType.ToString();
                // The creation timestamp keeps its time of day, to the second on a 24-hour clock.
                aLine_[10] = pHeader.DocumentIdentification.CreationDateAndTime.ToString("yyyy-MM-dd HH:mm:ss"); ;

                if (pHeader.BusinessScope != null)
                {
                    // Example: scopes Test, Other, FinalReceiver and Other2, in that order. Test
                    // fills columns 12 to 14 and Other fills 15 to 17. FinalReceiver then
                    // overwrites columns 15 to 17, and Other2 is skipped because column 16 reads
                    // FinalReceiver. A null BusinessScope leaves all six columns null.
                    for (int i = 0; i < pHeader.BusinessScope.Length; i++)
                    {
                        Scope scope = pHeader.BusinessScope[i];

                        // A scope whose identifier is "Test" goes to columns 12 to 14, and every
                        // other scope goes to columns 15 to 17, where the last one wins, but none
                        // overwrites "FinalReceiver".
                        switch (scope.InstanceIdentifier)
                        {
                            case "Test":
                                aLine_[12] = scope.Type;
                                aLine_[13] = scope.InstanceIdentifier;
                                aLine_[14] = scope.Identifier;
                                break;
                            case "FinalReceiver":
                                aLine_[15] = scope.Type;
                                aLine_[16] = scope.InstanceIdentifier;
                                aLine_[17] = scope.Identifier;
                                break;
                            default:
                                if (aLine_[16] != "FinalReceiver")
                                {
                                    aLine_[15] = scope.Type;
                                    aLine_[16] = scope.InstanceIdentifier;
                                    aLine_[17] = scope.Identifier;
                                }
                                break;
                        }
                    }
                    
                }
            }
            #endregion

            #region $メッセージ情報$
            aLine_[21] = pMessage.entityIdentification.uniqueCreatorIdentification;

            aLine_[22] = pMessage.messageInfo.senderStationAddress;

            aLine_[23] = pMessage.messageInfo.ultimateReceiverStationAddress;

            aLine_[24] = pMessage.messageInfo.immediateReceiverStationAddress;

            aLine_[25] = pMessage.messageInfo.numberOfTradingDocuments;

            if (pMessage.messageInfo.systemInfo != null)
            {
                // Only indexes 0 to 2 are mapped. The entry at index i goes to columns 26+2i for
                // the key and 27+2i for the value, so index 1 lands in columns 28 and 29. Any
                // later entries are ignored.
                for (int i = 0; i < pMessage.messageInfo.systemInfo.Length; i++)
                {
                    SystemInfoType systemInfo = pMessage.messageInfo.systemInfo[i];

                    switch (i)
                    {
                        case 0:
                            aLine_[26] = systemInfo.key;
                            aLine_[27] = systemInfo.value;
                            break;
                        case 1:
                            aLine_[28] = systemInfo.key;
                            aLine_[29] = systemInfo.value;
                            break;
                        case 2:
                            aLine_[30] = systemInfo.key;
                            aLine_[31] = systemInfo.value;
                            break;
                        default:
                            break;
                    }
                }

            }
            #endregion
        }
    }
}
