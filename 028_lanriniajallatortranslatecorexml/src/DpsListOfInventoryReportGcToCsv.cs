/*
 * Flattens an inventory report business document into CSV rows of 431 string columns, one row per
 * line item. CreateCSV walks the lists, then the reports, then the line items. For each line item
 * it first calls CreateHeader, which allocates a fresh row and fills the header and message
 * columns. It then calls CreateCSVLine, which adds the list, report and line-item columns to that
 * same row. The two methods share the row through the per-thread static aLine_, so CreateHeader
 * must run first each time, and columns with no source value stay null.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreport;
using InventoryReport = lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreport;
namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
    public class DpsListOfInventoryReportGcToCsv
    {
        /// <summary>
        /// Holds the row being built. It is static but kept per thread, so two conversions running
        /// at the same time on different threads each fill their own rows.
        /// </summary>
        [ThreadStatic]
        private static string[] aLine_;

        /// <summary>
        /// Returns the rows in document order: all line items of the first report of the first
        /// list, then those of the next report, and so on. For example, one list holding two
        /// reports with 3 and 0 line items gives 3 rows, and a document with no line items gives an
        /// empty array. The message, listOfInventoryReport and each inventoryReport and lineItem
        /// array must be non-null, since their Length is read without a check.
        /// </summary>
        public static string[][] CreateCSV(StandardBusinessDocument pBusinessDocument)
        {
            List<string[]> result = new List<string[]>();

            for (int listOfInventoryReportIndex = 0; listOfInventoryReportIndex < pBusinessDocument.message.listOfInventoryReport.Length; listOfInventoryReportIndex++)
            {
                ListOfInventoryReportType listOfInventoryReport = pBusinessDocument.message.listOfInventoryReport[listOfInventoryReportIndex];
                for (int inventoryReportIndex = 0; inventoryReportIndex < listOfInventoryReport.inventoryReport.Length; inventoryReportIndex++)
                {
                    InventoryReportType inventoryReport = listOfInventoryReport.inventoryReport[inventoryReportIndex];
                    for (int lineItemIndex = 0; lineItemIndex < inventoryReport.lineItem.Length; lineItemIndex++)
                    {
                        InventoryReportLineItemType inventoryReportLineItem = inventoryReport.lineItem[lineItemIndex];
                        // Header and message columns are filled again for every line item, so each
                        // row carries its own copy of them. This call also puts a new array in
                        // aLine_. Without it, every added row would be the same array object,
                        // holding the values of the last line item.
                        CreateHeader(pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message);
                        CreateCSVLine(listOfInventoryReport, inventoryReport, inventoryReportLineItem);
                        // The list keeps a reference to the array, not a copy, which is why the
                        // next iteration must start from a new array rather than clear this one.
                        result.Add(aLine_);
                    }
                }
            }
            return result.ToArray();
        }

        /// <summary>
        /// Writes into the row that CreateHeader just allocated, so it must not run before
        /// CreateHeader on the same thread. Column numbers are fixed positions in the output
        /// layout, not the order of assignment: seller columns 44 to 46 are set after buyer columns
        /// 52, 53 and 56. Optional parts are guarded by null checks or Specified flags and leave
        /// their columns null when absent. The code reads buyer, seller, stockLocation,
        /// sellerLocation, tradeSummary.tradeTermInfo and inventoryInfo with no check, so they must
        /// be present.
        /// </summary>
        private static void CreateCSVLine(ListOfInventoryReportType pListOfInventoryReport, InventoryReportType pInventoryReport, InventoryReportLineItemType pInventoryReportLineItem)
        {
            #region $区切り情報$

            if (pListOfInventoryReport.contentVersion != null)
            {
                aLine_[40] = pListOfInventoryReport.contentVersion.version;
            }

            if (pListOfInventoryReport.documentStructureVersion != null)
            {
                aLine_[41] = pListOfInventoryReport.documentStructureVersion.version;
            }


            if (pListOfInventoryReport.extensionInformation != null)
            {
                aLine_[42] = pListOfInventoryReport.extensionInformation.@namespace;
                aLine_[43] = pListOfInventoryReport.extensionInformation.version;
            }

            #endregion

            #region $$

            aLine_[52] = pListOfInventoryReport.buyer.gln;

            aLine_[56] = pListOfInventoryReport.buyer.code;

            aLine_[53] = pListOfInventoryReport.buyer.name;

            aLine_[44] = pListOfInventoryReport.seller.gln;

            aLine_[46] = pListOfInventoryReport.seller.code;

            aLine_[45] = pListOfInventoryReport.seller.name;

            aLine_[60] = pInventoryReport.stockLocation.gln;

            aLine_[61] = pInventoryReport.stockLocation.name;

            aLine_[47] = pInventoryReport.sellerLocation.gln;

            aLine_[50] = pInventoryReport.sellerLocation.code;

            // The extension object is stored as its ToString text in column 341. The line item's
            // extension goes to column 342 the same way.
            if (pInventoryReport.extension != null)
            {
                aLine_[341] = (pInventoryReport.extension).ToString();
            }

            #endregion

            #region $$

            aLine_[117] = pInventoryReportLineItem.number;

            aLine_[75] = pInventoryReportLineItem.tradeSummary.tradeTermInfo.sellingLocationCode;

            aLine_[145] = pInventoryReportLineItem.tradeSummary.tradeTermInfo.buyerCategoryNumber;

            aLine_[79] = pInventoryReportLineItem.tradeSummary.tradeTermInfo.buyingClassificationCode;

            aLine_[80] = pInventoryReportLineItem.tradeSummary.tradeTermInfo.buyingClassificationName;

            if (pInventoryReportLineItem.tradeSummary.tradeBuyerInfo != null)
            {
                aLine_[149] = pInventoryReportLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;

                aLine_[178] = pInventoryReportLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;

                aLine_[148] = pInventoryReportLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode;
            }

            // The inventory date is always written, as four-digit year, month and day joined by
            // hyphens, with no time part.
            aLine_[306] = pInventoryReportLineItem.inventoryInfo.date.ToString("yyyy-MM-dd");

            // Quantities are written only when their Specified flag is set. Otherwise columns 282
            // and 280 stay null rather than holding the field's default value.
            if (pInventoryReportLineItem.inventoryInfo.bookQuantitySpecified)
            {
                aLine_[282] = pInventoryReportLineItem.inventoryInfo.bookQuantity.ToString();
            }

            if (pInventoryReportLineItem.inventoryInfo.realQuantitySpecified)
            {
                aLine_[280] = pInventoryReportLineItem.inventoryInfo.realQuantity.ToString();
            }

            if (pInventoryReportLineItem.tradeItemID != null)
            {
                aLine_[140] = pInventoryReportLineItem.tradeItemID.tradeItemCode;

                aLine_[142] = pInventoryReportLineItem.tradeItemID.supplierItemCode;

                aLine_[143] = pInventoryReportLineItem.tradeItemID.supplierItemSubCode;

                aLine_[154] = pInventoryReportLineItem.tradeItemID.brandName;

                aLine_[157] = pInventoryReportLineItem.tradeItemID.brandName_sbcs;
            }

            if (pInventoryReportLineItem.color != null)
            {
                aLine_[161] = pInventoryReportLineItem.color.standardCode;
                aLine_[160] = pInventoryReportLineItem.color.makerCode;
                aLine_[162] = pInventoryReportLineItem.color.description;
                aLine_[163] = pInventoryReportLineItem.color.description_sbcs;
            }

            if (pInventoryReportLineItem.size != null)
            {
                aLine_[165] = pInventoryReportLineItem.size.standardCode;
                aLine_[164] = pInventoryReportLineItem.size.makerCode;
                aLine_[166] = pInventoryReportLineItem.size.description;
                aLine_[167] = pInventoryReportLineItem.size.description_sbcs;
            }

            // Buyer prices go to columns 212 (tax excluded) and 206 (tax included), and maker
            // prices go to 211 and 204. Each price is checked on its own, so one can be present
            // without the other.
            if (pInventoryReportLineItem.buyerPrice != null)
            {
                if (pInventoryReportLineItem.buyerPrice.taxExclusivePrice != null)
                {
                    aLine_[212] = pInventoryReportLineItem.buyerPrice.taxExclusivePrice.ToString();
                }

                if (pInventoryReportLineItem.buyerPrice.taxInclusivePrice != null)
                {
                    aLine_[206] = pInventoryReportLineItem.buyerPrice.taxInclusivePrice.ToString();
                }
            }

            if (pInventoryReportLineItem.makerPrice != null)
            {
                if (pInventoryReportLineItem.makerPrice.taxExclusivePrice != null)
                {
                    aLine_[211] = pInventoryReportLineItem.makerPrice.taxExclusivePrice.ToString();
                }

                if (pInventoryReportLineItem.makerPrice.taxInclusivePrice != null)
                {
                    aLine_[204] = pInventoryReportLineItem.makerPrice.taxInclusivePrice.ToString();
                }
            }

            if (pInventoryReportLineItem.extension != null)
            {
                aLine_[342] = (pInventoryReportLineItem.extension).ToString();
            }

            #endregion
        }

        /// <summary>
        /// Starts every row. Allocating a new 431-element array resets all columns to null, so
        /// nothing from the previous line item carries into this one. With a null header, columns 0
        /// to 17 stay null but the message columns are still filled, so pMessage, its
        /// entityIdentification and its messageInfo must be present. Only the first Sender and the
        /// first Receiver are read, and this method never writes columns 11 or 18 to 20.
        /// </summary>
        protected static void CreateHeader(StandardBusinessDocumentHeader pHeader, MessageType pMessage)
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
                // The creation timestamp keeps its time of day, formatted to the second on a
                // 24-hour clock.
                aLine_[10] = pHeader.DocumentIdentification.CreationDateAndTime.ToString("yyyy-MM-dd HH:mm:ss");

                if (pHeader.BusinessScope != null)
                {
                    // Example: scopes with identifiers Other, FinalReceiver and Other2, in that
                    // order. Other fills columns 15 to 17, then FinalReceiver overwrites them.
                    // Other2 is skipped because column 16 now reads FinalReceiver. A second Test
                    // scope would simply overwrite columns 12 to 14.
                    for (int i = 0; i < pHeader.BusinessScope.Length; i++)
                    {
                        Scope scope = pHeader.BusinessScope[i];

                        // A scope whose identifier is "Test" fills columns 12 to 14, and any other
                        // scope fills columns 15 to 17. When several non-Test scopes are present,
                        // the last one wins, but none overwrites "FinalReceiver".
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
                // Only the first three entries are kept. The entry at index i becomes a key/value
                // pair in columns 26+2i and 27+2i, so index 2 goes to columns 30 and 31. A fourth
                // or later entry falls to the default case and is dropped.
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
