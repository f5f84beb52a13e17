/*
 * Turns rows of an already-split CSV export into a shipment-notification StandardBusinessDocument
 * nested four deep: lists, shipments, notifications and line items. CreateGC builds the header
 * from the first row through createHeader, then walks the rows in order, building composite keys
 * by concatenating selected fields. A level gets a new node, appended to its parent's array, only
 * when its key differs from the previous row's, while every row adds a line item. Each key starts
 * with its parent's key, and the Redim overloads grow the arrays one element at a time.
 * createHeader has to run first because the rest of CreateGC writes through result_.
 */
using System;
using System.Linq;
using System.Text;

using lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
    public class PurListOfShipmentNotificationCsvToGc
    {
        /// <summary>
        /// Per-thread static state: createHeader replaces it for the calling thread only, so
        /// concurrent calls to CreateGC on different threads keep separate documents.
        /// </summary>
        [ThreadStatic]
        private static StandardBusinessDocument result_;

        /// <summary>
        /// Every row, row 0 included, needs at least 344 fields, since the key builders read up to
        /// index 343; the header comes from row 0 alone, so header fields in later rows are
        /// ignored.
        /// </summary>
        public static StandardBusinessDocument CreateGC(string[][] csvData)
        {
            // csvData must hold at least one row; an empty array throws IndexOutOfRangeException
            // here.
            string[] curLine = csvData[0];
            createHeader(curLine);
            // Overwrites the Type that createHeader read from field 8, so whatever the input
            // carries there never reaches the output.
            result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "Purchase_ShipmentNotification";

            // Row 0 opens one node at every level; the locals list, shipment and notification then
            // track the current node of each level, and later rows append children through them.
            // Redim returns a new array, which is why each result is assigned back to the parent's
            // field.
            ListOfShipmentNotificationType list = createListOfShipmentNotificationType(curLine);
            result_.message.listOfShipmentNotification = Redim(result_.message.listOfShipmentNotification, list);
            ShipmentType shipment = createShipmentType(curLine);
            list.shipment = Redim(list.shipment, shipment);
            ShipmentNotificationType notification = createShipmentNotificationType(curLine);
            shipment.shipmentNotification = Redim(shipment.shipmentNotification, notification);
            ShipmentNotificationLineItemType lineItem = createLineItemType(curLine);
            notification.lineItem = Redim(notification.lineItem, lineItem);

            // key_List, key_Shipment and key_ShipmentNotification hold the keys of the current
            // nodes; the loop compares each row against them and replaces one only when it
            // differs.
            string key_List = getKey_List(csvData[0]);
            string key_Shipment = getKey_Shipment(csvData[0]);
            string key_ShipmentNotification = getKey_ShipmentNotification(csvData[0]);
            string key_lineItem = getKey_lineItem(csvData[0]);

            // A single row yields exactly one node at each level.
            if (csvData.Length == 1)
            {
                return result_;
            }

            for (int i = 1; i < csvData.Length; i++)
            {
                curLine = csvData[i];

                // Each row is compared only with the current nodes, so two rows with the same key
                // separated by a different one produce two nodes; rows are grouped only as far as
                // they are sorted by these fields.
                string curKey_List = getKey_List(curLine);
                string curKey_Shipment = getKey_Shipment(curLine);
                string curKey_ShipmentNotification = getKey_ShipmentNotification(curLine);
                string curKey_lineItem = getKey_lineItem(curLine);
                
                // Levels are checked top-down so a new list exists before a new shipment is
                // appended to it. Example: rows 0 and 1 agree everywhere except shipping date
                // field 286; the list key matches, the shipment key differs, and because the
                // notification key embeds the shipment key, row 1 also opens a new notification
                // under the new shipment.
                if (!key_List.Equals(curKey_List))
                {
                    key_List = curKey_List;
                    list = createListOfShipmentNotificationType(curLine);
                    result_.message.listOfShipmentNotification = Redim(result_.message.listOfShipmentNotification, list);
                }
                if (!key_Shipment.Equals(curKey_Shipment))
                {
                    key_Shipment = curKey_Shipment;
                    shipment = createShipmentType(curLine);
                    list.shipment = Redim(list.shipment, shipment);
                }
                if (!key_ShipmentNotification.Equals(curKey_ShipmentNotification))
                {
                    key_ShipmentNotification = curKey_ShipmentNotification;
                    notification = createShipmentNotificationType(curLine);
                    shipment.shipmentNotification = Redim(shipment.shipmentNotification, notification);
                }
                
                // Every row adds a line item to the current notification, whatever its keys.
                lineItem = createLineItemType(curLine);
                notification.lineItem = Redim(notification.lineItem, lineItem);
            }
            return result_;
        }

        /// <summary>
        /// Fields are concatenated with no separator and the result is used only for equality
        /// checks. These are the buyer and seller fields that createListOfShipmentNotificationType
        /// copies, but not the version fields 40–43 it also copies, so a row differing only there
        /// joins the current list, which keeps the earlier row's versions.
        /// </summary>
        private static string getKey_List(string[] csvData)
        {
            return new StringBuilder()
                .Append(csvData[52])    // 送り状の Buyer.GLN
                .Append(csvData[56])    // 送り状の Buyer.Code
                .Append(csvData[53])    // 送り状の Buyer.Name
                .Append(csvData[44])    // 送り状の Seller.GLN
                .Append(csvData[46])    // 送り状の Seller.Code
                .Append(csvData[45])    // 送り状の Seller.Name
                .ToString();
        }

        /// <summary>
        /// Starts with the list key, so the shipment key also covers the buyer and seller fields.
        /// Field 341 takes part in the comparison though createShipmentType does not read it, so a
        /// change there alone opens a new shipment.
        /// </summary>
        private static string getKey_Shipment(string[] csvData)
        {
            return new StringBuilder()
                .Append(getKey_List(csvData))
                .Append(csvData[286])   // 送り状の shippingDate
                .Append(csvData[68])    // 送り状の shipTo.GLN
                .Append(csvData[69])    // 送り状の shipTo.Name
                .Append(csvData[70])    // 送り状の ShipTo.receiverGLN
                .Append(csvData[71])    // 送り状の ShipTo.ReceiverName
                .Append(csvData[75])    // 送り状の SellingLocationCode
                .Append(csvData[145])   // 送り状の BuyerCategoryNumber
                .Append(csvData[289])   // 送り状の DeliveryDate
                .Append(csvData[341])
                .ToString();
        }

        /// <summary>
        /// Starts with the shipment key; field 342, which createShipmentNotificationType does not
        /// read, likewise takes part only in the comparison.
        /// </summary>
        private static string getKey_ShipmentNotification(string[] csvData)
        {
            return new StringBuilder()
                .Append(getKey_Shipment(csvData))
                .Append(csvData[130])   // 送り状の Order_Slip_No
                .Append(csvData[132])   // 送り状の Purchase_Slip_No
                .Append(csvData[123])   // 送り状の Shipping_Slip_No
                .Append(csvData[285])   // 送り状の OrderDate
                .Append(csvData[287])   // 送り状の DeliveryRequestDate
                .Append(csvData[79])    // 送り状の BuyingClassificationCode
                .Append(csvData[47])    // 送り状の SellerLocation.GLN
                .Append(csvData[50])    // 送り状の SellerLocation.Code
                .Append(csvData[96])    // 送り状の PackagingTypeCode
                .Append(csvData[251])   // 送り状の TaxTypeCode
                .Append(csvData[253])   // 送り状の TaxRate
                .Append(csvData[342])
                .ToString();
        }

        /// <summary>
        /// Starts with the notification key and ends with field 343, the highest index read from a
        /// row.
        /// </summary>
        private static string getKey_lineItem(string[] csvData)
        {
            return new StringBuilder()
                .Append(getKey_ShipmentNotification(csvData))
                .Append(csvData[117])   // 送り状の Number
                .Append(csvData[137])   // 送り状の Order_Line_No
                .Append(csvData[122])   // 送り状の Purchase_Line_No
                .Append(csvData[133])   // 送り状の Shipping_Line_No
                .Append(csvData[149])   // 送り状の BuyerItemCode
                .Append(csvData[178])   // 送り状の BuyerItemSubCode
                .Append(csvData[148])   // 送り状の TradeTermCode
                .Append(csvData[140])   // 送り状の TradeItemCode
                .Append(csvData[142])   // 送り状の SupplierItemCode
                .Append(csvData[143])   // 送り状の SupplierItemSubCode
                .Append(csvData[154])   // 送り状の BrandName
                .Append(csvData[157])   // 送り状の BrandName_sbcs
                .Append(csvData[161])   // 送り状の Color.StandardCode
                .Append(csvData[160])   // 送り状の Color.MakerCode
                .Append(csvData[162])   // 送り状の Color.Description
                .Append(csvData[163])   // 送り状の Color.Description_sbcs
                .Append(csvData[165])   // 送り状の Size.StandardCode
                .Append(csvData[164])   // 送り状の Size.MakerCode
                .Append(csvData[166])   // 送り状の Size.Description
                .Append(csvData[167])   // 送り状の Size.Description_sbcs
                .Append(csvData[212])   // 送り状の TaxExclusivePrice
                .Append(csvData[206])   // 送り状の TaxInclusivePrice
                .Append(csvData[187])   // 送り状の NetTaxExclusivePrice
                .Append(csvData[183])   // 送り状の NetTaxInclusivePrice
                .Append(csvData[259])   // 送り状の OrderQuantity
                .Append(csvData[270])   // 送り状の shippingQuantity
                .Append(csvData[93])    // 送り状の ReasonCode
                .Append(csvData[264])   // 送り状の Quantity
                .Append(csvData[343])
                .ToString();
        }
        /// <summary>
        /// Returns a copy of src one element longer with newObj in the last slot; src itself is
        /// left unchanged, so the caller must store the returned array. A null src throws on
        /// src.Length, which is why each parent's child array starts at length zero. Example: a
        /// two-element src gives a three-element array with newObj at index 2.
        /// </summary>
        private static ListOfShipmentNotificationType[] Redim(ListOfShipmentNotificationType[] src, ListOfShipmentNotificationType newObj)
        {
            ListOfShipmentNotificationType[] dest = new ListOfShipmentNotificationType[src.Length + 1];
            Array.Copy(src, dest, src.Length);
            dest[src.Length] = newObj;
            return dest;
        }

        /// <summary>
        /// Same grow-by-one copy for the shipments of a list.
        /// </summary>
        private static ShipmentType[] Redim(ShipmentType[] src, ShipmentType newObj)
        {
            ShipmentType[] dest = new ShipmentType[src.Length + 1];
            Array.Copy(src, dest, src.Length);
            dest[src.Length] = newObj;
            return dest;
        }

        /// <summary>
        /// Same grow-by-one copy for the notifications of a shipment.
        /// </summary>
        private static ShipmentNotificationType[] Redim(ShipmentNotificationType[] src, ShipmentNotificationType newObj)
        {
            ShipmentNotificationType[] dest = new ShipmentNotificationType[src.Length + 1];
            Array.Copy(src, dest, src.Length);
            dest[src.Length] = newObj;
            return dest;
        }

        /// <summary>
        /// Same grow-by-one copy for the line items of a notification.
        /// </summary>
        private static ShipmentNotificationLineItemType[] Redim(ShipmentNotificationLineItemType[] src, ShipmentNotificationLineItemType newObj)
        {
            ShipmentNotificationLineItemType[] dest = new ShipmentNotificationLineItemType[src.Length + 1];
            Array.Copy(src, dest, src.Length);
            dest[src.Length] = newObj;
            return dest;
        }

        /// <summary>
        /// Copies fields 40–46, 52, 53 and 56 verbatim into versions, extension information, buyer
        /// and seller.
        /// </summary>
        private static ListOfShipmentNotificationType createListOfShipmentNotificationType(string[] curLine)
        {
            ListOfShipmentNotificationType result = new ListOfShipmentNotificationType();
            result.contentVersion = new VersionType();
            result.contentVersion.version = curLine[40];
            result.documentStructureVersion = new VersionType();
            result.documentStructureVersion.version = curLine[41];
            result.extensionInformation = new ExtensionInformationType();
            result.extensionInformation.@namespace = curLine[42];
            result.extensionInformation.version = curLine[43];
            result.buyer = new PartyIdentificationWithJdsaType();
            result.buyer.code = curLine[56];
            result.buyer.gln = curLine[52];
            result.buyer.name = curLine[53];
            result.seller = new PartyIdentificationType();
            result.seller.code = curLine[46];
            result.seller.gln = curLine[44];
            result.seller.name = curLine[45];

            // Starts at length zero so the first Redim from CreateGC yields a one-element array.
            result.shipment = new ShipmentType[0];

            return result;
        }

        private static ShipmentType createShipmentType(string[] curLine)
        {
            ShipmentType result = new ShipmentType();
            result.shippingSchedule = new ShippingScheduleInformationType();
            // An empty field 286 leaves shippingDate at its default; a non-empty one goes through
            // DateTime.Parse with the current culture and throws FormatException if it cannot be
            // read.
            if (!string.IsNullOrEmpty(curLine[286]))
            {
                result.shippingSchedule.shippingDate = DateTime.Parse(curLine[286]);
            }
            result.shipTo = new StoreIdentificationType();
            result.shipTo.gln = curLine[68];
            result.shipTo.name = curLine[69];
            result.receiver = new StoreIdentificationType();
            result.receiver.gln = curLine[70];
            result.receiver.name = curLine[71];
            result.tradeSummary = new DeliverTradeTermInformationType();
            result.tradeSummary.sellingLocationCode = curLine[75];
            result.tradeSummary.buyerCategoryNumber = curLine[145];
            // Unlike shippingSchedule, deliverySchedule is created only when field 289 has a value
            // and otherwise stays null.
            if (!string.IsNullOrEmpty(curLine[289]))
            {
                result.deliverySchedule = new DeliverScheduleInformationType();
                result.deliverySchedule.deliveryDate = DateTime.Parse(curLine[289]);
            }
            result.extension = new ExtensionType();

            result.shipmentNotification = new ShipmentNotificationType[0];
            return result;
        }

        private static ShipmentNotificationType createShipmentNotificationType(string[] curLine)
        {
            ShipmentNotificationType result = new ShipmentNotificationType();
            result.tradeSummary = new ShipmentTradeSummaryType();
            result.tradeSummary.orderTradeNumber = curLine[130];
            result.tradeSummary.purchaseTradeNumber = curLine[132];
            result.tradeSummary.shippingTradeNumber = curLine[123];
            // Each optional date pairs with its Specified flag: with field 285 empty, orderDate
            // keeps its default and orderDateSpecified is false, so a reader of the flag can tell
            // a missing date from a real one.
            if (!string.IsNullOrEmpty(curLine[285]))
            {
                result.tradeSummary.orderDate = DateTime.Parse(curLine[285]);
                result.tradeSummary.orderDateSpecified = true;
            }
            else
            {
                result.tradeSummary.orderDateSpecified = false;
            }
            if (!string.IsNullOrEmpty(curLine[287]))
            {
                result.tradeSummary.deliveryRequestDate = DateTime.Parse(curLine[287]);
                result.tradeSummary.deliveryRequestDateSpecified = true;
            }
            else
            {
                result.tradeSummary.deliveryRequestDateSpecified = false;
            }
            result.tradeSummary.buyingClassificationCode = curLine[79];
            result.sellerLocation = new OfficeIdentificationType();
            result.sellerLocation.gln = curLine[47];
            result.sellerLocation.code = curLine[50];
            result.logistics = new LogisticalSimpleInformationType();
            result.logistics.packagingTypeCode = curLine[96];
            result.taxInfo = new TaxInformationType();
            result.taxInfo.taxTypeCode = curLine[251];
            // The tax rate has no Specified flag here; it is parsed only when present, so "8"
            // becomes 8, and a non-numeric value throws FormatException.
            if (!string.IsNullOrEmpty(curLine[253]))
            {
                result.taxInfo.taxRate = decimal.Parse(curLine[253]);
            }

            result.extension = new ExtensionType();
            result.lineItem = new ShipmentNotificationLineItemType[0];

            return result;
        }

        /// <summary>
        /// Strings are copied verbatim, while net prices, quantities and the stockout quantity are
        /// parsed as decimals only when their fields are non-empty.
        /// </summary>
        private static ShipmentNotificationLineItemType createLineItemType(string[] curLine)
        {
            ShipmentNotificationLineItemType result = new ShipmentNotificationLineItemType();
            result.number = curLine[117];
            result.tradeSummary = new ShipmentTradeSummaryDetailType();
            result.tradeSummary.orderLineNumber = curLine[137];
            result.tradeSummary.purchaseLineNumber = curLine[122];
            result.tradeSummary.shippingLineNumber = curLine[133];

            result.tradeSummary.tradeBuyerInfo = new TradeBuyerInformationType();
            result.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149];
            result.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178];
            result.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[148];
            result.tradeItemID = new TradeItemIdentificationType();
            result.tradeItemID.tradeItemCode = curLine[140];
            result.tradeItemID.supplierItemCode = curLine[142];
            result.tradeItemID.supplierItemSubCode = curLine[143];

            result.tradeItemID.brandName = curLine[154];
            result.tradeItemID.brandName_sbcs = curLine[157];

            result.color = new TradeItemColorDescriptionWithStandardType();
            result.color.standardCode = curLine[161];
            result.color.makerCode = curLine[160];
            result.color.description = curLine[162];
            result.color.description_sbcs = curLine[163];

            result.size = new TradeItemSizeDescriptionWithStandardType();
            result.size.standardCode = curLine[165];
            result.size.makerCode = curLine[164];
            result.size.description = curLine[166];
            result.size.description_sbcs = curLine[167];

            // Buyer prices stay strings copied as they are, whereas the net prices below are
            // parsed into decimals with Specified flags.
            result.buyerPrice = new PriceInformationType();
            result.buyerPrice.taxExclusivePrice = curLine[212];
            result.buyerPrice.taxInclusivePrice = curLine[206];


            result.netPrice = new NetAmountInformationType();
            if (!string.IsNullOrEmpty(curLine[187]))
            {
                result.netPrice.taxExclusivePrice = decimal.Parse(curLine[187]);
                result.netPrice.taxExclusivePriceSpecified = true;
            }
            else
            {
                result.netPrice.taxExclusivePriceSpecified = false;
            }
            if (!string.IsNullOrEmpty(curLine[183]))
            {
                result.netPrice.taxInclusivePrice = decimal.Parse(curLine[183]);
                result.netPrice.taxInclusivePriceSpecified = true;
            }
            else
            {
                result.netPrice.taxInclusivePriceSpecified = false;
            }

            // orderQuantity exists only when field 259 has a value and is otherwise null;
            // shippingQuantity below is always created and keeps a default quantity when field 270
            // is empty.
            if (!string.IsNullOrEmpty(curLine[259]))
            {
                result.orderQuantity = new QuantityInformationType();
                result.orderQuantity.quantity = decimal.Parse(curLine[259]);

            }
            result.shippingQuantity = new QuantityInformationType();
            if (!string.IsNullOrEmpty(curLine[270]))
            {
                result.shippingQuantity.quantity = decimal.Parse(curLine[270]);
            }

            // stockout is always created with its reason code from field 93, even when field 264
            // is empty and quantitySpecified stays false.
            result.stockout = new StockoutQuantityType();
            result.stockout.reasonCode = curLine[93];
            if (!string.IsNullOrEmpty(curLine[264]))
            {
                result.stockout.quantity = decimal.Parse(curLine[264]);
                result.stockout.quantitySpecified = true;
            }
            else
            {
                result.stockout.quantitySpecified = false;
            }

            result.extension = new ExtensionType();

            return result;
        }

        /// <summary>
        /// ヘッダ部分を生成します。
        /// </summary>
        /// <param name="curLine"></param>
        public static void createHeader(string[] curLine)
        {
            // Replaces this thread's document, so an earlier one is no longer reachable through
            // result_, though a document CreateGC already returned is left as it was.
            result_ = new StandardBusinessDocument();

            StandardBusinessDocumentHeader header = new StandardBusinessDocumentHeader();

            // Fields 0–10 map to the header; each partner's value comes from the lower index and
            // its authority from the next, e.g. sender value from field 1, authority from field 2.
            header.HeaderVersion = curLine[0];
            header.Sender = new Partner[1];
            header.Sender[0] = new Partner();
            header.Sender[0].Identifier = new PartnerIdentification();
            header.Sender[0].Identifier.Authority = curLine[2];
            header.Sender[0].Identifier.Value = curLine[1];
            header.Receiver = new Partner[1];
            header.Receiver[0] = new Partner();
            header.Receiver[0].Identifier = new PartnerIdentification();
            header.Receiver[0].Identifier.Authority = curLine[4];
            header.Receiver[0].Identifier.Value = curLine[3];
            header.DocumentIdentification = new DocumentIdentification();
            header.DocumentIdentification.Standard = curLine[5];
            header.DocumentIdentification.TypeVersion = curLine[6];
            header.DocumentIdentification.InstanceIdentifier = curLine[7];
            header.DocumentIdentification.Type = curLine[8];
            // Only the exact lowercase strings "true" and "false" set MultipleType; any other
            // value, such as "True" or an empty field, leaves it at its default.
            if (curLine[9].Equals("true"))
            {
                header.DocumentIdentification.MultipleType = true;
            }
            else if (curLine[9].Equals("false"))
            {
                header.DocumentIdentification.MultipleType = false;
            }
            // Unlike the dates in the body, field 10 is parsed without an emptiness check, so an
            // empty creation time throws FormatException.
            header.DocumentIdentification.CreationDateAndTime = DateTime.Parse(curLine[10]);

            // All three scope slots are always created, so a skipped scope is an empty Scope
            // rather than null. Slots 0 and 1 take fixed Type and InstanceIdentifier values and
            // only their identifier from fields 14 and 17.
            header.BusinessScope = new Scope[3];
            header.BusinessScope[0] = new Scope();
            if (!string.IsNullOrEmpty(curLine[14]))
            {
                header.BusinessScope[0].Type = "Communication";
                header.BusinessScope[0].InstanceIdentifier = "Test";
                header.BusinessScope[0].Identifier = curLine[14];
            }
            header.BusinessScope[1] = new Scope();
            if (!string.IsNullOrEmpty(curLine[17]))
            {
                header.BusinessScope[1].Type = "Communication";
                header.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
                header.BusinessScope[1].Identifier = curLine[17];
            }
            header.BusinessScope[2] = new Scope();
            // Slot 2 takes all three values from fields 18–20, but only field 20 decides whether
            // any of them is copied: with field 20 empty, fields 18 and 19 are ignored.
            if (!string.IsNullOrEmpty(curLine[20]))
            {
                header.BusinessScope[2].Type = curLine[18];
                header.BusinessScope[2].InstanceIdentifier = curLine[19];
                header.BusinessScope[2].Identifier = curLine[20];
            }

            MessageType message = new MessageType();

            message.entityIdentification = new EntityIdentificationType();
            // Message fields come from 21–25, and the three systemInfo entries take key/value
            // pairs from 26–31 in order, e.g. entry 1 reads key 28 and value 29.
            message.entityIdentification.uniqueCreatorIdentification = curLine[21];
            message.messageInfo = new MessageInformationType();
            message.messageInfo.senderStationAddress = curLine[22];
            message.messageInfo.ultimateReceiverStationAddress = curLine[23];
            message.messageInfo.immediateReceiverStationAddress = curLine[24];
            message.messageInfo.numberOfTradingDocuments = curLine[25];
            message.messageInfo.systemInfo = new SystemInfoType[3];
            message.messageInfo.systemInfo[0] = new SystemInfoType();
            message.messageInfo.systemInfo[0].key = curLine[26];
            message.messageInfo.systemInfo[0].value = curLine[27];
            message.messageInfo.systemInfo[1] = new SystemInfoType();
            message.messageInfo.systemInfo[1].key = curLine[28];
            message.messageInfo.systemInfo[1].value = curLine[29];
            message.messageInfo.systemInfo[2] = new SystemInfoType();
            message.messageInfo.systemInfo[2].key = curLine[30];
            message.messageInfo.systemInfo[2].value = curLine[31];

            result_.StandardBusinessDocumentHeader = header;

            // Zero-length so the first Redim in CreateGC produces a one-element list array.
            message.listOfShipmentNotification = new ListOfShipmentNotificationType[0];

            result_.message = message;
        }

    }
}
