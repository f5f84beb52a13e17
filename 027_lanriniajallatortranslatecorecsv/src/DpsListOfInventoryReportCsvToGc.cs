/*
 * Turns rows of CSV fields into one StandardBusinessDocument inventory report. The first row fills
 * the header and message, then the rows are grouped into a three-level tree of lists, reports and
 * line items. CreateGC calls createHeader to replace the thread-static result_ and builds one
 * list, report and line item from row 0. It then walks the remaining rows, comparing composite
 * keys built from fixed column positions with those of the previous row. A new list or report
 * starts only when its key differs from the preceding row's, so rows must arrive grouped by those
 * keys. Arrays grow one element at a time through the Redim overloads.
 */
using System;
using System.Text;

using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreport;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
    public class DpsListOfInventoryReportCsvToGc
    {
        /// <summary>
        /// Per-thread static state: CreateGC rebuilds it through createHeader on each call, so
        /// calls on different threads each build their own document.
        /// </summary>
        [ThreadStatic]
        private static StandardBusinessDocument result_;

        /// <summary>
        /// Expects at least one row, because csvData[0] on an empty array throws
        /// IndexOutOfRangeException. Every row is indexed up to column 342, so each row needs at
        /// least 343 fields. Returns the thread's result_ object itself, which the next call on the
        /// same thread replaces.
        /// </summary>
        public static StandardBusinessDocument CreateGC(string[][] csvData)
        {
            string[] curLine = csvData[0];

            // Must run first: it creates result_ and its empty listOfInventoryReport array, which
            // the Redim call below extends.
            createHeader(curLine);

            // Overwrites the Type that createHeader copied from column 8, so the document type is
            // fixed whatever that column holds.
            result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "DepartmentStore_InventoryReport";
            
            //変数初期化
            ListOfInventoryReportType listOfInventoryReport = createListOfInventoryReportType(curLine);
            // Row 0 always opens the first list, report and line item, so the output has at least
            // one of each. Each Redim returns a new array that has to be assigned back to take
            // effect.
            result_.message.listOfInventoryReport = Redim(result_.message.listOfInventoryReport, listOfInventoryReport);
            InventoryReportType inventoryReport = createInventoryReport(curLine);
            listOfInventoryReport.inventoryReport = Redim(listOfInventoryReport.inventoryReport, inventoryReport);
            InventoryReportLineItemType lineItem = createLineItem(curLine);
            inventoryReport.lineItem = Redim(inventoryReport.lineItem, lineItem);
            // The keys of row 0 seed the comparison; the loop compares each row only with the row
            // before it.
            string key_List = getKey_List(csvData[0]);
            string keyInventoryReport = getKeyInventoryReport(csvData[0]);
            string keyLineItem = getKeyLineItem(csvData[0]);

            // With a single row the tree built above is already complete; the loop below would not
            // run either.
            if (csvData.Length == 1)
            {
                return result_;
            }
            
            //List
            for (int i = 1; i < csvData.Length; i++)
            {
                curLine = csvData[i];
                string key_ListNext = getKey_List(curLine);
                string keyInventoryReportNext = getKeyInventoryReport(curLine);
                string keyLineItemNext = getKeyLineItem(curLine);
                
                // Rows that share a list key but are separated by a row with a different key
                // produce two separate lists, since only adjacent rows are compared.
                if (!key_List.Equals(key_ListNext))
                {
                    key_List = key_ListNext;
                    listOfInventoryReport = createListOfInventoryReportType(curLine);
                    result_.message.listOfInventoryReport = Redim(result_.message.listOfInventoryReport, listOfInventoryReport);
                }
                //InventryReport
                if (!keyInventoryReport.Equals(keyInventoryReportNext))
                {
                    // The report key begins with the list key, so a change of list normally
                    // changes this key too, and the new list gets its own first report. A changed
                    // report key within the same list appends a further report to the current
                    // list.
                    keyInventoryReport = keyInventoryReportNext;
                    inventoryReport = createInventoryReport(curLine);
                    listOfInventoryReport.inventoryReport = Redim(listOfInventoryReport.inventoryReport, inventoryReport);
                }
                //LineItem
                lineItem = createLineItem(curLine);
                // Each row adds exactly one line item, to whichever report is current at that
                // point.
                inventoryReport.lineItem = Redim(inventoryReport.lineItem, lineItem);
            }
            return result_;
        }
        
        /// <summary>
        /// ListOfInventoryReportキー
        /// </summary>
        private static string getKey_List(string[] csvData)
        {
            // Concatenates buyer GLN, code and name (columns 52, 56, 53) and seller GLN, code and
            // name (44, 46, 45) with no separator. These are the same columns that
            // createListOfInventoryReportType copies.
            return new StringBuilder().Append(csvData[52]).Append(csvData[56]).Append(csvData[53]).Append(csvData[44]).Append(csvData[46]).Append(csvData[45]).ToString();
        }
        
        /// <summary>
        /// InventoryReportキー
        /// </summary>
        private static string getKeyInventoryReport(string[] csvData)
        {
            // Extends the list key with stock location GLN and name (60, 61), seller location GLN
            // and code (47, 50) and column 341, which createInventoryReport does not store.
            // Example: list key "L1" with those columns holding "S1", "Shop", "O1", "C2", "X"
            // gives "L1S1ShopO1C2X".
            return new StringBuilder().Append(getKey_List(csvData)).Append(csvData[60]).Append(csvData[61]).Append(csvData[47]).Append(csvData[50]).Append(csvData[341]).ToString();
        }
        
        /// <summary>
        /// LineItemキー
        /// </summary>
        private static string getKeyLineItem(string[] csvData)
        {
            // Extends the report key with the columns createLineItem reads, plus column 342, in an
            // order different from the assignments there.
            return new StringBuilder().Append(getKeyInventoryReport(csvData)).Append(csvData[117]).Append(csvData[75]).Append(csvData[145]).Append(csvData[79]).Append(csvData[80]).Append(csvData[149]).Append(csvData[178]).Append(csvData[148]).Append(csvData[306]).Append(csvData[282]).Append(csvData[280]).Append(csvData[140]).Append(csvData[142]).Append(csvData[143]).Append(csvData[154]).Append(csvData[157]).Append(csvData[161]).Append(csvData[160]).Append(csvData[162]).Append(csvData[163]).Append(csvData[165]).Append(csvData[164]).Append(csvData[166]).Append(csvData[167]).Append(csvData[212]).Append(csvData[206]).Append(csvData[211]).Append(csvData[204]).Append(csvData[342]).ToString();
        }
        
        /// <summary>
        /// ListOfInventoryReportの配列に追加
        /// </summary>
        private static ListOfInventoryReportType[] Redim(ListOfInventoryReportType[] src, ListOfInventoryReportType newObj)
        {
            // Copies src into an array one element longer and puts newObj last; a src of length 2
            // gives a result of length 3 with newObj at index 2. src must not be null, which the
            // create methods ensure by starting each array at length 0.
            ListOfInventoryReportType[] destination = new ListOfInventoryReportType[src.Length + 1];
            Array.Copy(src, destination, src.Length);
            destination[src.Length] = newObj;
            return destination;
        }
        
        /// <summary>
        /// InventoryReportの配列に追加
        /// </summary>
        private static InventoryReportType[] Redim(InventoryReportType[] src, InventoryReportType newObj)
        {
            // Same copy-and-append as the list overload, called in CreateGC whenever the report
            // key changes.
            InventoryReportType[] destination = new InventoryReportType[src.Length + 1];
            Array.Copy(src, destination, src.Length);
            destination[src.Length] = newObj;
            return destination;
        }
        
        /// <summary>
        /// InventoryReportLineItemTypeの配列に追加
        /// </summary>
        private static InventoryReportLineItemType[] Redim(InventoryReportLineItemType[] src, InventoryReportLineItemType newObj)
        {
            // Called once per row, so a report with n line items copies 0+1+…+(n-1) elements in
            // total, for example 6 copies for 4 items.
            InventoryReportLineItemType[] destination = new InventoryReportLineItemType[src.Length + 1];
            Array.Copy(src, destination, src.Length);
            destination[src.Length] = newObj;
            return destination;
        }

        /// <summary>
        /// ListOfInventoryReportの要素を作成
        /// </summary>
        private static ListOfInventoryReportType createListOfInventoryReportType(string[] curLine)
        {
            // Version and extension fields come from columns 40 to 43. The party columns are the
            // ones getKey_List reads, so rows with the same list key yield the same party data.
            ListOfInventoryReportType createListOfInventoryReportType = new ListOfInventoryReportType();
            createListOfInventoryReportType.contentVersion = new VersionType();
            createListOfInventoryReportType.contentVersion.version = curLine[40];
            createListOfInventoryReportType.documentStructureVersion = new VersionType();
            createListOfInventoryReportType.documentStructureVersion.version = curLine[41];
            createListOfInventoryReportType.extensionInformation = new ExtensionInformationType();
            createListOfInventoryReportType.extensionInformation.@namespace = curLine[42];
            createListOfInventoryReportType.extensionInformation.version = curLine[43];
            createListOfInventoryReportType.buyer = new PartyIdentificationWithJdsaType();
            createListOfInventoryReportType.buyer.code = curLine[56];
            createListOfInventoryReportType.buyer.gln = curLine[52];
            createListOfInventoryReportType.buyer.name = curLine[53];
            createListOfInventoryReportType.seller = new PartyIdentificationType();
            createListOfInventoryReportType.seller.code = curLine[46];
            createListOfInventoryReportType.seller.gln = curLine[44];
            createListOfInventoryReportType.seller.name = curLine[45];
            // Starts empty so the Redim calls in CreateGC can append to it directly.
            createListOfInventoryReportType.inventoryReport = new InventoryReportType[0];
            return createListOfInventoryReportType;

        }
        
        /// <summary>
        /// InventoryReportの要素を作成
        /// </summary>
        private static InventoryReportType createInventoryReport(string[] curLine)
        {
            InventoryReportType createInventoryReport = new InventoryReportType();
            // The fields stored here are part of the report key; column 341 affects grouping but
            // is not kept in the report.
            createInventoryReport.stockLocation = new StoreIdentificationType();
            createInventoryReport.stockLocation.gln = curLine[60];
            createInventoryReport.stockLocation.name = curLine[61];
            createInventoryReport.sellerLocation = new OfficeIdentificationType();
            createInventoryReport.sellerLocation.gln = curLine[47];
            createInventoryReport.sellerLocation.code = curLine[50];
            createInventoryReport.extension = new ExtensionType();
            // An empty array for Redim to extend, as in the list builder.
            createInventoryReport.lineItem = new InventoryReportLineItemType[0];
            return createInventoryReport;
        }

        /// <summary>
        /// LineItemの要素を作成
        /// </summary>
        private static InventoryReportLineItemType createLineItem(string[] curLine)
        {
            InventoryReportLineItemType createLineItem = new InventoryReportLineItemType();
            // Every field set here is also part of getKeyLineItem.
            createLineItem.number = curLine[117];

            createLineItem.tradeSummary = new InventoryReportTradeSummaryDetailType();
            createLineItem.tradeSummary.tradeTermInfo = new TradeTermInformationType();
            createLineItem.tradeSummary.tradeTermInfo.sellingLocationCode = curLine[75];
            createLineItem.tradeSummary.tradeTermInfo.buyerCategoryNumber = curLine[145];
            createLineItem.tradeSummary.tradeTermInfo.buyingClassificationCode = curLine[79];
            createLineItem.tradeSummary.tradeTermInfo.buyingClassificationName = curLine[80];
            createLineItem.tradeSummary.tradeBuyerInfo = new TradeBuyerInformationType();
            createLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149];
            createLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178];
            createLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[148];

            createLineItem.inventoryInfo = new InventoryInformationType();
            // Empty text leaves date at its default. A non-empty value is parsed by DateTime.Parse
            // under the current culture and throws FormatException when unreadable.
            if (!string.IsNullOrEmpty(curLine[306]))
            {
                createLineItem.inventoryInfo.date = DateTime.Parse(curLine[306]);
            }
            if (!string.IsNullOrEmpty(curLine[282]))
            {
                // Parsed with the current culture. The Specified flag is true only when a value
                // was read, so an empty column leaves bookQuantity at 0 with the flag false.
                createLineItem.inventoryInfo.bookQuantity = decimal.Parse(curLine[282]);
                createLineItem.inventoryInfo.bookQuantitySpecified = true;
            }
            else
            {
                createLineItem.inventoryInfo.bookQuantitySpecified = false;
            }
            if (!string.IsNullOrEmpty(curLine[280]))
            {
                // Same pattern as bookQuantity: the flag is true only when column 280 held text
                // that decimal.Parse accepted.
                createLineItem.inventoryInfo.realQuantity = decimal.Parse(curLine[280]);
                createLineItem.inventoryInfo.realQuantitySpecified = true;
            }
            else
            {
                createLineItem.inventoryInfo.realQuantitySpecified = false;
            }

            createLineItem.tradeItemID = new TradeItemIdentificationType();
            createLineItem.tradeItemID.tradeItemCode = curLine[140];
            createLineItem.tradeItemID.supplierItemCode = curLine[142];
            createLineItem.tradeItemID.supplierItemSubCode = curLine[143];
            createLineItem.tradeItemID.brandName = curLine[154];
            createLineItem.tradeItemID.brandName_sbcs = curLine[157];

            createLineItem.color = new TradeItemColorDescriptionWithStandardType();
            createLineItem.color.standardCode = curLine[161];
            createLineItem.color.makerCode = curLine[160];
            createLineItem.color.description = curLine[162];
            createLineItem.color.description_sbcs = curLine[163];

            createLineItem.size = new TradeItemSizeDescriptionWithStandardType();
            createLineItem.size.standardCode = curLine[165];
            createLineItem.size.makerCode = curLine[164];
            createLineItem.size.description = curLine[166];
            createLineItem.size.description_sbcs = curLine[167];

            createLineItem.buyerPrice = new PriceInformationType();
            // Prices are kept as the raw column text, unlike the quantities, so no numeric check
            // happens here.
            createLineItem.buyerPrice.taxExclusivePrice = curLine[212];
            createLineItem.buyerPrice.taxInclusivePrice = curLine[206];

            createLineItem.makerPrice = new PriceInformationType();
            createLineItem.makerPrice.taxExclusivePrice = curLine[211];
            createLineItem.makerPrice.taxInclusivePrice = curLine[204];

            createLineItem.extension = new ExtensionType();
            return createLineItem;
        }
        
        public static void createHeader(string[] curLine)
        {
            // Replacing result_ here discards any document from an earlier call on this thread;
            // CreateGC relies on this happening before it touches result_.
            result_ = new StandardBusinessDocument();
            
            //SHead
            StandardBusinessDocumentHeader createHeader = new StandardBusinessDocumentHeader();
            createHeader.HeaderVersion = curLine[0];
            createHeader.Sender = new Partner[1];
            createHeader.Sender[0] = new Partner();
            createHeader.Sender[0].Identifier = new PartnerIdentification();
            createHeader.Sender[0].Identifier.Authority = curLine[2];
            createHeader.Sender[0].Identifier.Value = curLine[1];
            createHeader.Receiver = new Partner[1];
            createHeader.Receiver[0] = new Partner();
            createHeader.Receiver[0].Identifier = new PartnerIdentification();
            createHeader.Receiver[0].Identifier.Authority = curLine[4];
            createHeader.Receiver[0].Identifier.Value = curLine[3];
            createHeader.DocumentIdentification = new DocumentIdentification();
            createHeader.DocumentIdentification.Standard = curLine[5];
            createHeader.DocumentIdentification.TypeVersion = curLine[6];
            createHeader.DocumentIdentification.InstanceIdentifier = curLine[7];
            createHeader.DocumentIdentification.Type = curLine[8];
            // Only the exact lowercase strings set MultipleType; any other text, such as "True" or
            // an empty field, leaves it at its default.
            if (curLine[9].Equals("true"))
            {
                createHeader.DocumentIdentification.MultipleType = true;
            }
            else if (curLine[9].Equals("false"))
            {
                createHeader.DocumentIdentification.MultipleType = false;
            }
            // Not guarded like the line item date: an empty or unreadable column 10 throws
            // FormatException.
            createHeader.DocumentIdentification.CreationDateAndTime = DateTime.Parse(curLine[10]);
            // Always three scopes. A scope whose identifier column is empty stays as a blank Scope
            // object rather than being left out.
            createHeader.BusinessScope = new Scope[3];
            createHeader.BusinessScope[0] = new Scope();
            if (!string.IsNullOrEmpty(curLine[14]))
            {
                createHeader.BusinessScope[0].Type = "Communication";
                createHeader.BusinessScope[0].InstanceIdentifier = "Test";
                createHeader.BusinessScope[0].Identifier = curLine[14];
            }
            createHeader.BusinessScope[1] = new Scope();
            if (!string.IsNullOrEmpty(curLine[17]))
            {
                createHeader.BusinessScope[1].Type = "Communication";
                createHeader.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
                createHeader.BusinessScope[1].Identifier = curLine[17];
            }
            createHeader.BusinessScope[2] = new Scope();
            if (!string.IsNullOrEmpty(curLine[20]))
            {
                // Unlike the first two scopes, type and instance identifier come from columns 18
                // and 19, and only when column 20 is non-empty.
                createHeader.BusinessScope[2].Type = curLine[18];
                createHeader.BusinessScope[2].InstanceIdentifier = curLine[19];
                createHeader.BusinessScope[2].Identifier = curLine[20];
            }
            
            //Message
            MessageType createMessage = new MessageType();
            createMessage.entityIdentification = new EntityIdentificationType();
            createMessage.entityIdentification.uniqueCreatorIdentification = curLine[21];
            createMessage.messageInfo = new MessageInformationType();
            createMessage.messageInfo.senderStationAddress = curLine[22];
            createMessage.messageInfo.ultimateReceiverStationAddress = curLine[23];
            createMessage.messageInfo.immediateReceiverStationAddress = curLine[24];
            createMessage.messageInfo.numberOfTradingDocuments = curLine[25];
            // Three fixed key/value pairs from columns 26 to 31, copied even when empty.
            createMessage.messageInfo.systemInfo = new SystemInfoType[3];
            createMessage.messageInfo.systemInfo[0] = new SystemInfoType();
            createMessage.messageInfo.systemInfo[0].key = curLine[26];
            createMessage.messageInfo.systemInfo[0].value = curLine[27];
            createMessage.messageInfo.systemInfo[1] = new SystemInfoType();
            createMessage.messageInfo.systemInfo[1].key = curLine[28];
            createMessage.messageInfo.systemInfo[1].value = curLine[29];
            createMessage.messageInfo.systemInfo[2] = new SystemInfoType();
            createMessage.messageInfo.systemInfo[2].key = curLine[30];
            createMessage.messageInfo.systemInfo[2].value = curLine[31];

            result_.StandardBusinessDocumentHeader = createHeader;
            // The empty array is the starting point that the first Redim in CreateGC extends to a
            // single list.
            createMessage.listOfInventoryReport = new ListOfInventoryReportType[0];
            result_.message = createMessage;
        }
    }
}
