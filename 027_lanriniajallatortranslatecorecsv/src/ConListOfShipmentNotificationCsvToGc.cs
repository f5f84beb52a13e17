/*
 * Turns rows of a flat CSV table into one StandardBusinessDocument tree for a consignment shipment
 * notification. CreateGC first calls createHeader, which builds the header and message shell from
 * the first row and stores the new document in the per-thread result_ field. CreateGC then walks
 * the rows in order and compares composite keys built from fixed column positions: a changed
 * buyer/seller key opens a new list entry, a changed shipment key opens a new shipment, a changed
 * notification key opens a new notification, and every row adds one line item. Children are
 * appended one element at a time by the Redim overloads, which rely on the create* factories and
 * createHeader setting each child array to an empty one. Values are copied by column index, and
 * apart from the header's creation time, dates and decimals are parsed only when their column is
 * non-empty.
 */
using System;
using System.Text;
using lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
    /// <summary>
    /// Has no instance members. All work goes through the static CreateGC entry point, with the
    /// tree under construction held in result_ between the helper calls.
    /// </summary>
    public class ConListOfShipmentNotificationCsvToGc
    {
        /// <summary>
        /// Holds the document being built. ThreadStatic gives each thread its own copy, so CreateGC
        /// calls on different threads do not share one tree. Nothing reads this field safely before
        /// createHeader has assigned it on the current thread, because it starts out null there.
        /// </summary>
        [ThreadStatic]
        private static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.StandardBusinessDocument result_ = null;

        /// <summary>
        /// Builds and returns the document held in result_. The input must have at least one row,
        /// and every row must have at least 344 fields, because the key builders read up to index
        /// 343. Rows of one group must be adjacent, because each row is only compared with the row
        /// before it. Calling this again on the same thread replaces result_, but a tree returned
        /// earlier stays with its caller.
        /// </summary>
        public static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.StandardBusinessDocument CreateGC(string[][] csvData)
        {
            // On an empty array, csvData[0] throws IndexOutOfRangeException. The first row seeds
            // every level of the tree and also supplies the header.
            string[] curLine = csvData[0];

            // Headerの作成
            createHeader(curLine);
            // Overwrites the Type that createHeader copied from column 8, so column 8 never
            // reaches the output.
            result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "Consignment_ShipmentNotification";

            // The first row always yields one node per level, appended parent before child. The
            // cur* variables keep the newest node of each level so that later rows can attach
            // beneath it.
            lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ListOfShipmentNotificationType curListOfShipmentNotification = createListOfShipmentNotificationType(curLine);
            // Redim returns a new array one element longer rather than changing the old one, so
            // the result has to be assigned back to the property.
            result_.message.listOfShipmentNotification = Redim(result_.message.listOfShipmentNotification, curListOfShipmentNotification);

            // The new shipment goes under the list entry just created, and the same pattern
            // repeats one level down for the notification and the line item.
            lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentType curShipment = createShipmentType(curLine);
            curListOfShipmentNotification.shipment = Redim(curListOfShipmentNotification.shipment, curShipment);

            lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationType curShipmentNotification = createShipmentNotificationType(curLine);
            curShipment.shipmentNotification = Redim(curShipment.shipmentNotification, curShipmentNotification);

            lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationLineItemType curLineItem = createLineItemType(curLine);
            curShipmentNotification.lineItem = Redim(curShipmentNotification.lineItem, curLineItem);

            // The first row's keys act as the previous keys for row 1. Each key starts with the
            // key of the level above, so a change in an outer level's columns normally shows up in
            // every inner key too, and fresh inner nodes open under the new parent.
            string preKeyList = getKey_List(csvData[0]);
            string preKeyShipment = getKey_Shipment(csvData[0]);
            string preKeyShipmentNotification = getKey_ShipmentNotification(csvData[0]);
            string preKeyLineItem = getKey_lineItem(csvData[0]);

            // With a single row, the tree is already complete with one node per level.
            if ((csvData.Length == 1))
            {
                return result_;
            }
            else
            {
                // Only neighbouring rows are compared. For example, list keys A, B, A across three
                // rows produce three list entries, not two, because the third row differs from the
                // second.
                for (int i = 1; (i < csvData.Length); i++)
                {
                    // Row i's keys are compared with the keys saved from the last row that changed
                    // each level, which for an unchanged level is the previous row.
                    curLine = csvData[i];
                    string KeyList = getKey_List(curLine);
                    string KeyShipment = getKey_Shipment(curLine);
                    string KeyShipmentNotification = getKey_ShipmentNotification(curLine);
                    string KeyLineItem = getKey_lineItem(curLine);

                    // 出荷予定情報の作成
                    if (!(preKeyList.Equals(KeyList)))
                    {
                        // Reached when the buyer or seller columns differ from the previous row.
                        // The new entry starts with an empty shipment array, and because the
                        // shipment key contains this key, the shipment check below normally fires
                        // as well and gives the new entry its first shipment.
                        preKeyList = KeyList;
                        curListOfShipmentNotification = createListOfShipmentNotificationType(curLine);
                        result_.message.listOfShipmentNotification = Redim(result_.message.listOfShipmentNotification, curListOfShipmentNotification);
                    }

                    // 出荷予定情報詳細の作成
                    if (!(preKeyShipment.Equals(KeyShipment)))
                    {
                        // curListOfShipmentNotification is either the entry opened for this row or
                        // the one still current from earlier rows, so the shipment lands in the
                        // right list.
                        preKeyShipment = KeyShipment;
                        curShipment = createShipmentType(curLine);
                        curListOfShipmentNotification.shipment = Redim(curListOfShipmentNotification.shipment, curShipment);
                    }

                    // 出荷予定情報の作成
                    if (!(preKeyShipmentNotification.Equals(KeyShipmentNotification)))
                    {
                        // Appended to curShipment, which the step above may just have replaced.
                        // That is why the three checks must run outermost first.
                        preKeyShipmentNotification = KeyShipmentNotification;
                        curShipmentNotification = createShipmentNotificationType(curLine);
                        curShipment.shipmentNotification = Redim(curShipment.shipmentNotification, curShipmentNotification);
                    }

                    // 取引明細の作成
                    curLineItem = createLineItemType(curLine);
                    // Every row after the first adds exactly one line item, even one that repeats
                    // the previous row. For example, three rows with identical keys give one list
                    // entry, one shipment and one notification holding three line items.
                    curShipmentNotification.lineItem = Redim(curShipmentNotification.lineItem, curLineItem);
                }

                // Returns the same object stored in result_, so the caller and the field point to
                // one tree until the next createHeader call on this thread.
                return result_;
            }
        }

        /// <summary>
        /// Concatenates buyer gln, code and name and then seller gln, code and name, with no
        /// separator. These are the columns createListOfShipmentNotificationType copies into buyer
        /// and seller. Columns 40–43 are not part of the key, so a later row that differs only
        /// there joins the current entry, and the entry keeps the first row's values.
        /// </summary>
        static string getKey_List(string[] csvData)
        {
            return new StringBuilder()
                .Append(csvData[52]) // message.listOfShipmentNotification.user1.buyer.gln
                .Append(csvData[56]) // message.listOfShipmentNotification.user1.buyer.code
                .Append(csvData[53]) // message.listOfShipmentNotification.user1.buyer.name
                .Append(csvData[44]) // message.listOfShipmentNotification.user1.seller.gln
                .Append(csvData[46]) // message.listOfShipmentNotification.user1.seller.code
                .Append(csvData[45]) // message.listOfShipmentNotification.user1.seller.name
                .ToString();
        }
        /// <summary>
        /// Adds the columns createShipmentType reads to the list key: shipping date, ship-to,
        /// receiver, selling location, buyer category and delivery date. It also adds column 341,
        /// which createShipmentType does not copy, so rows differing only there still open a new
        /// shipment. The raw text is compared, so two spellings of the same date count as different
        /// shipments.
        /// </summary>
        static string getKey_Shipment(string[] csvData)
        {
            return new StringBuilder()
                .Append(getKey_List(csvData))
                .Append(csvData[286]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shippingSchedule.shippingDate
                .Append(csvData[68]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipTo.gln
                .Append(csvData[69]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipTo.name
                .Append(csvData[70]) // message.listOfShipmentNotification.user1.shipment.taxInfo.receiver.gln
                .Append(csvData[71]) // message.listOfShipmentNotification.user1.shipment.taxInfo.receiver.name
                .Append(csvData[75]) // message.listOfShipmentNotification.user1.shipment.taxInfo.tradeSummary.sellingLocationCode
                .Append(csvData[145]) // message.listOfShipmentNotification.user1.shipment.taxInfo.tradeSummary.buyerCategoryNumber
                .Append(csvData[289]) // message.listOfShipmentNotification.user1.shipment.taxInfo.deliverySchedule.deliveryDate
                .Append(csvData[341]) // message.listOfShipmentNotification.user1.shipment.taxInfo.extension
                .ToString();
        }

        /// <summary>
        /// Adds the columns createShipmentNotificationType reads to the shipment key, plus column
        /// 342, which that factory does not copy. Tax rate is compared as text, so values such as 8
        /// and 8.0 open separate notifications even though both parse to the same decimal.
        /// </summary>
        static string getKey_ShipmentNotification(string[] csvData)
        {
            return new StringBuilder()
                .Append(getKey_Shipment(csvData))
                .Append(csvData[130]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.tradeSummary.orderTradeNumber
                .Append(csvData[132]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.tradeSummary.purchaseTradeNumber
                .Append(csvData[123]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.tradeSummary.shippingTradeNumber
                .Append(csvData[285]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.tradeSummary.orderDate
                .Append(csvData[287]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.tradeSummary.deliveryRequestDate
                .Append(csvData[79]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.tradeSummary.buyingClassificationCode
                .Append(csvData[47]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.sellerLocation.gln
                .Append(csvData[50]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.sellerLocation.code
                .Append(csvData[96]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.logistics.packagingTypeCode
                .Append(csvData[251]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.taxInfo.taxTypeCode
                .Append(csvData[253]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.taxInfo.tax_Rate
                .Append(csvData[342]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.extension
                .ToString();
        }
        /// <summary>
        /// Adds every column createLineItemType reads to the notification key, plus column 343.
        /// Index 343 is the highest index read anywhere here, and since this runs for every row, it
        /// sets the 344-field minimum.
        /// </summary>
        static string getKey_lineItem(string[] csvData)
        {
            return new StringBuilder()
                .Append(getKey_ShipmentNotification(csvData))
                .Append(csvData[117]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.number
                .Append(csvData[137]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.tradeSummary.orderLineNumber
                .Append(csvData[122]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.tradeSummary.purchaseLineNumber
                .Append(csvData[133]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.tradeSummary.shippingLineNumber
                .Append(csvData[149]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.tradeSummary.tradeBuyerInfo.buyerItemCode
                .Append(csvData[178]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode
                .Append(csvData[148]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.tradeSummary.tradeBuyerInfo.tradeTermCode
                .Append(csvData[140]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.tradeItemID.tradeItemCode
                .Append(csvData[142]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.tradeItemID.supplierItemCode
                .Append(csvData[143]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.tradeItemID.supplierItemSubCode
                .Append(csvData[154]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.tradeItemID.brandName
                .Append(csvData[157]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.tradeItemID.brandName_sbcs
                .Append(csvData[161]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.color.standardCode
                .Append(csvData[160]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.color.makerCode
                .Append(csvData[162]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.color.description
                .Append(csvData[163]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.color.description_sbcs
                .Append(csvData[165]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.size.standardCode
                .Append(csvData[164]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.size.makerCode
                .Append(csvData[166]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.size.description
                .Append(csvData[167]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.size.description_sbcs
                .Append(csvData[212]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.buyerPrice.taxExclusivePrice
                .Append(csvData[206]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.buyerPrice.taxInclusivePrice
                .Append(csvData[187]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.netPrice.taxExclusivePrice
                .Append(csvData[183]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.netPrice.taxInclusivePrice
                .Append(csvData[259]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.orderQuantity.quantity
                .Append(csvData[270]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.shippingQuantity.quantity
                .Append(csvData[93]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.stockout.reasonCode
                .Append(csvData[264]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.stockout.quantity
                .Append(csvData[343]) // message.listOfShipmentNotification.user1.shipment.taxInfo.shipmentNotification.lineItem.extension
                .ToString();
        }
        /// <summary>
        /// Returns a new array one longer than src, holding src's elements in order with newObj
        /// last. For example, a 2-element src gives a 3-element result with newObj at index 2. Each
        /// call copies the whole array. A null src throws at src.Length, which is why every parent
        /// is created with an empty child array.
        /// </summary>
        static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ListOfShipmentNotificationType[] Redim(lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ListOfShipmentNotificationType[] src, lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ListOfShipmentNotificationType newObj)
        {
            lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ListOfShipmentNotificationType[] result1 = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ListOfShipmentNotificationType[(src.Length + 1)];
            System.Array.Copy(src, result1, src.Length);
            result1[src.Length] = newObj;
            return result1;
        }

        /// <summary>
        /// Same append-by-copy as the list overload, used to add a shipment to a list entry's
        /// shipment array.
        /// </summary>
        static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentType[] Redim(lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentType[] src, lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentType newObj)
        {
            lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentType[] result2 = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentType[(src.Length + 1)];
            System.Array.Copy(src, result2, src.Length);
            result2[src.Length] = newObj;
            return result2;
        }

        /// <summary>
        /// Same append-by-copy, used to add a notification to a shipment's notification array.
        /// </summary>
        static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationType[] Redim(lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationType[] src, lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationType newObj)
        {
            lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationType[] result3 = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationType[(src.Length + 1)];
            System.Array.Copy(src, result3, src.Length);
            result3[src.Length] = newObj;
            return result3;
        }

        /// <summary>
        /// Same append-by-copy, used to add a line item to a notification's line item array.
        /// </summary>
        static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationLineItemType[] Redim(lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationLineItemType[] src, lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationLineItemType newObj)
        {
            lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationLineItemType[] result4 = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationLineItemType[(src.Length + 1)];
            System.Array.Copy(src, result4, src.Length);
            result4[src.Length] = newObj;
            return result4;
        }

        /// <summary>
        /// Builds a list entry from one row: versions from 40 and 41, extension namespace and
        /// version from 42 and 43, buyer from 52, 53 and 56, seller from 44, 45 and 46. Only the
        /// row that opens the entry is read. The entry ends with an empty shipment array so that
        /// Redim can grow it.
        /// </summary>
        static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ListOfShipmentNotificationType createListOfShipmentNotificationType(string[] curLine)
        {
            lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ListOfShipmentNotificationType curList = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ListOfShipmentNotificationType();

            // 明細情報バージョン
            curList.contentVersion = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.VersionType();
            curList.contentVersion.version = curLine[40]; // message.listOfshipmentNotification.contentVersion
            // 構成情報バージョン
            curList.documentStructureVersion = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.VersionType();
            curList.documentStructureVersion.version = curLine[41]; // message.listOfshipmentNotification.documentStructureVersion
            // 拡張情報
            curList.extensionInformation = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ExtensionInformationType();
            // The @ prefix lets the C# keyword namespace be used as a member name.
            curList.extensionInformation.@namespace = curLine[42]; // message.listOfshipmentNotification.extension.namespace
            curList.extensionInformation.version = curLine[43]; // message.listOfshipmentNotification.extension.version
            // 発注者
            curList.buyer = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.PartyIdentificationWithJdsaType();
            curList.buyer.code = curLine[56]; // message.listOfshipmentNotification.buyer.code
            curList.buyer.gln = curLine[52]; // message.listOfshipmentNotification.buyer.gln
            curList.buyer.name = curLine[53]; // message.listOfshipmentNotification.buyer.name
            // 受注者
            curList.seller = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.PartyIdentificationType();
            curList.seller.code = curLine[46]; // message.listOfshipmentNotification.seller.code
            curList.seller.gln = curLine[44]; // message.listOfshipmentNotification.seller.gln
            curList.seller.name = curLine[45]; // message.listOfshipmentNotification.seller.name
            // 出荷予定情報詳細
            curList.shipment = new ShipmentType[0];
            // The shipment array set just above is empty, not null, so CreateGC's first Redim on
            // it succeeds.
            return curList;
        }

        /// <summary>
        /// Builds a shipment from the row that opens it. shippingSchedule is always created, even
        /// when its date column is empty, but deliverySchedule stays null when column 289 is empty.
        /// Extension is a new empty object rather than data from the row. The notification array
        /// starts empty for Redim.
        /// </summary>
        static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentType createShipmentType(string[] curLine)
        {
            lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentType curShipment = new ShipmentType();

            // 出荷予定情報
            curShipment.shippingSchedule = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShippingScheduleInformationType();
            // Null or empty text skips parsing and leaves shippingDate at its default.
            if (!string.IsNullOrEmpty(curLine[286])) // message.listOfshipmentNotification.shipment.taxInfo.shippingSchedule.shippingDate
            {
                // DateTime.Parse follows the current culture and throws FormatException on text it
                // cannot read. Such an exception ends the whole CreateGC call.
                curShipment.shippingSchedule.shippingDate = DateTime.Parse(curLine[286]); // message.listOfshipmentNotification.shipment.taxInfo.shippingSchedule.shippingDate
            }
            // 配送先
            curShipment.shipTo = new StoreIdentificationType();
            curShipment.shipTo.gln = curLine[68]; // message.listOfshipmentNotification.shipment.taxInfo.shipTo.gln
            curShipment.shipTo.name = curLine[69]; // message.listOfshipmentNotification.shipment.taxInfo.shipTo.name
            // 売場責任者
            curShipment.receiver = new StoreIdentificationType();
            curShipment.receiver.gln = curLine[70]; // message.listOfshipmentNotification.shipment.taxInfo.receiver.gln
            curShipment.receiver.name = curLine[71]; // message.listOfshipmentNotification.shipment.taxInfo.receiver.name
            // 取引内容
            curShipment.tradeSummary = new DeliverTradeTermInformationType();
            curShipment.tradeSummary.sellingLocationCode = curLine[75]; // message.listOfshipmentNotification.shipment.taxInfo.tradeSummary.sellingLocationCode
            curShipment.tradeSummary.buyerCategoryNumber = curLine[145]; // message.listOfshipmentNotification.shipment.taxInfo.tradeSummary.buyerCategoryNumber
            // 納品予定
            if (!string.IsNullOrEmpty(curLine[289])) // message.listOfshipmentNotification.shipment.taxInfo.deliverySchedule
            {
                // deliverySchedule is created only inside this branch, so output for a row without
                // a delivery date has no delivery schedule object at all.
                curShipment.deliverySchedule = new DeliverScheduleInformationType();
                curShipment.deliverySchedule.deliveryDate = DateTime.Parse(curLine[289]); // message.listOfshipmentNotification.shipment.taxInfo.deliverySchedule.deliveryDate
            }
            // 拡張
            curShipment.@extension = new ExtensionType();
            // 出荷予定情報
            curShipment.shipmentNotification = new ShipmentNotificationType[0];

            // The returned shipment has no notifications yet. CreateGC adds the first one right
            // after appending the shipment.
            return curShipment;
        }

        /// <summary>
        /// Builds a notification from the row that opens it. Text fields are copied as they are,
        /// dates and tax rate are parsed only when present, extension is an empty object, and the
        /// line item array starts empty for Redim.
        /// </summary>
        static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationType createShipmentNotificationType(string[] curLine)
        {
            lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationType curShipNotification = new ShipmentNotificationType();

            // 取引内容
            curShipNotification.tradeSummary = new ShipmentTradeSummaryType();
            // 発注番号
            curShipNotification.tradeSummary.orderTradeNumber = curLine[130]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.tradeSummary.orderTradeNumber
            // 仕入番号
            curShipNotification.tradeSummary.purchaseTradeNumber = curLine[132]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.tradeSummary.purchaseTradeNumber
            // 出荷管理番号
            curShipNotification.tradeSummary.shippingTradeNumber = curLine[123]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.tradeSummary.shippingTradeNumber
            // 発注日
            if (!string.IsNullOrEmpty(curLine[285])) // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.tradeSummary.orderDate
            {
                // DateTime.Parse follows the current culture and throws FormatException on
                // unreadable text.
                curShipNotification.tradeSummary.orderDate = DateTime.Parse(curLine[285]); // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.tradeSummary.orderDate
                // The Specified flag records that orderDate holds a parsed value. Both branches
                // set it, so it always matches the column.
                curShipNotification.tradeSummary.orderDateSpecified = true;
            }
            else
            {
                // Left false when the column is empty, so orderDate keeps its default and is
                // marked as absent.
                curShipNotification.tradeSummary.orderDateSpecified = false;
            }
            // 希望納品日
            if (!string.IsNullOrEmpty(curLine[287])) // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.tradeSummary.deliveryRequestDate
            {
                // Parsed the same way as the order date, and unreadable text throws
                // FormatException.
                curShipNotification.tradeSummary.deliveryRequestDate = DateTime.Parse(curLine[287]); // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.tradeSummary.deliveryRequestDate
                // Tracks whether deliveryRequestDate was filled, set in both branches like
                // orderDateSpecified.
                curShipNotification.tradeSummary.deliveryRequestDateSpecified = true;
            }
            else
            {
                curShipNotification.tradeSummary.deliveryRequestDateSpecified = false;
            }
            // 買手分類コード
            curShipNotification.tradeSummary.buyingClassificationCode = curLine[79]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.tradeSummary.buyingClassificationCode
            // 発行場所
            curShipNotification.sellerLocation = new OfficeIdentificationType();
            // Columns 47 and 50 also appear in the notification key, so a change of issuing
            // location opens a new notification.
            curShipNotification.sellerLocation.gln = curLine[47]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.sellerLocation.gln
            curShipNotification.sellerLocation.code = curLine[50]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.sellerLocation.code
            // 付帯情報
            curShipNotification.logistics = new LogisticalSimpleInformationType();
            curShipNotification.logistics.packagingTypeCode = curLine[96]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.logistics.packagingTypeCode
            // 商品税情報
            curShipNotification.taxInfo = new TaxInformationType();
            // Copied as text, while the tax rate next to it is parsed.
            curShipNotification.taxInfo.taxTypeCode = curLine[251]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.taxInfo.taxTypeCode
            // Only the tax rate has a guard here and no Specified flag, so an empty column leaves
            // taxRate at its default.
            if (!string.IsNullOrEmpty(curLine[253])) // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.taxInfo.tax_Rate
            {
                // decimal.Parse follows the current culture and throws FormatException on text
                // that is not a number.
                curShipNotification.taxInfo.taxRate = decimal.Parse(curLine[253]); // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.taxInfo.tax_Rate
            }
            // 拡張
            curShipNotification.@extension = new ExtensionType();
            // 納入明細
            curShipNotification.lineItem = new ShipmentNotificationLineItemType[0];

            // The returned notification has no line items yet. CreateGC appends the current row's
            // item right after this.
            return curShipNotification;
        }

        /// <summary>
        /// Builds one line item from a single row. Codes, names and buyer prices are copied as
        /// text. Net prices and quantities are parsed as decimals when present, with Specified
        /// flags where the target type has them. Extension is a new empty object.
        /// </summary>
        static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationLineItemType createLineItemType(string[] curLine)
        {
            lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationLineItemType result = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.ShipmentNotificationLineItemType();

            // 明細番号
            result.number = curLine[117]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.number

            // 取引明細
            result.tradeSummary = new ShipmentTradeSummaryDetailType();
            // 発注行番号
            result.tradeSummary.orderLineNumber = curLine[137]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.tradeSummary.orderLineNumber
            // 仕入行番号
            result.tradeSummary.purchaseLineNumber = curLine[122]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.tradeSummary.purchaseLineNumber
            // 出荷取引行番号
            result.tradeSummary.shippingLineNumber = curLine[133]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.tradeSummary.shippingLineNumber
            // 発注者商品情報
            result.tradeSummary.tradeBuyerInfo = new TradeBuyerInformationType();
            // Columns 149, 178 and 148 also take part in the line item key in the same order.
            result.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.tradeSummary.tradeBuyerInfo.buyerItemCode
            result.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode
            result.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[148]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.tradeSummary.tradeBuyerInfo.tradeTermCode

            // 商品識別情報
            result.tradeItemID = new TradeItemIdentificationType();
            // Columns 140–143 and 154–157 fill the item identity. Column 141 and columns 155–156
            // are not read.
            result.tradeItemID.tradeItemCode = curLine[140]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.tradeItemID.tradeItemCode
            result.tradeItemID.supplierItemCode = curLine[142]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.tradeItemID.supplierItemCode
            result.tradeItemID.supplierItemSubCode = curLine[143]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.tradeItemID.supplierItemSubCode
            result.tradeItemID.brandName = curLine[154]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.tradeItemID.brandName
            result.tradeItemID.brandName_sbcs = curLine[157]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.tradeItemID.brandName_sbcs

            // 色
            result.color = new TradeItemColorDescriptionWithStandardType();
            // Standard code comes from 161 and maker code from 160, the reverse of their column
            // order. The size fields follow the same reversed pattern with 165 and 164.
            result.color.standardCode = curLine[161]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.color.standardCode
            result.color.makerCode = curLine[160]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.color.makerCode
            result.color.description = curLine[162]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.color.description
            result.color.description_sbcs = curLine[163]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.color.description_sbcs
            // サイズ
            result.size = new TradeItemSizeDescriptionWithStandardType();
            result.size.standardCode = curLine[165]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.size.standardCode
            result.size.makerCode = curLine[164]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.size.makerCode
            result.size.description = curLine[166]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.size.description
            result.size.description_sbcs = curLine[167]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.size.description_sbcs

            // 発注者価格
            result.buyerPrice = new PriceInformationType();
            // Buyer prices stay strings, so no number check happens here, unlike the net prices
            // below.
            result.buyerPrice.taxExclusivePrice = curLine[212]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.buyerPrice.taxExclusivePrice
            result.buyerPrice.taxInclusivePrice = curLine[206]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.buyerPrice.taxInclusivePrice
            // 正味価格
            result.netPrice = new NetAmountInformationType();
            // Each net price is parsed only when its column has text. Its Specified flag is set in
            // both branches, so the flag always reflects whether a value was present.
            if (!string.IsNullOrEmpty(curLine[187])) // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.netPrice.taxExclusivePrice
            {
                // decimal.Parse follows the current culture and throws FormatException on
                // non-numeric text.
                result.netPrice.taxExclusivePrice = decimal.Parse(curLine[187]); // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.netPrice.taxExclusivePrice
                result.netPrice.taxExclusivePriceSpecified = true;
            }
            else
            {
                result.netPrice.taxExclusivePriceSpecified = false;
            }
            // Handled independently of the tax-exclusive price, so either one, both or neither can
            // be marked as present.
            if (!string.IsNullOrEmpty(curLine[183])) // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.netPrice.taxInclusivePrice
            {
                result.netPrice.taxInclusivePrice = decimal.Parse(curLine[183]); // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.netPrice.taxInclusivePrice
                result.netPrice.taxInclusivePriceSpecified = true;
            }
            else
            {
                result.netPrice.taxInclusivePriceSpecified = false;
            }

            // 発注数量
            if (!string.IsNullOrEmpty(curLine[259])) // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.orderQuantity.quantity
            {
                // orderQuantity is created only when column 259 has text, so it is null otherwise.
                // shippingQuantity, by contrast, is always created.
                result.orderQuantity = new QuantityInformationType();
                result.orderQuantity.quantity = decimal.Parse(curLine[259]); // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.orderQuantity.quantity
            }
            // 出荷数量
            result.shippingQuantity = new QuantityInformationType();
            // An empty column leaves shippingQuantity as an object whose quantity has its default
            // value, and there is no Specified flag.
            if (!string.IsNullOrEmpty(curLine[270])) // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.shippingQuantity.quantity
            {
                result.shippingQuantity.quantity = decimal.Parse(curLine[270]); // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.shippingQuantity.quantity
            }
            // 欠品数
            result.stockout = new StockoutQuantityType();
            // The reason code is copied even when the stockout quantity below is empty.
            result.stockout.reasonCode = curLine[93]; // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.stockout.reasonCode
            if (!string.IsNullOrEmpty(curLine[264])) // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.stockout.quantity
            {
                // Parsed with the current culture, and non-numeric text throws FormatException.
                result.stockout.quantity = decimal.Parse(curLine[264]); // message.listOfshipmentNotification.shipment.taxInfo.shipmentNotification.lineItem.stockout.quantity
                // quantitySpecified is set in both branches, so it always says whether column 264
                // had text.
                result.stockout.quantitySpecified = true;
            }
            else
            {
                result.stockout.quantitySpecified = false;
            }

            // 拡張
            result.@extension = new ExtensionType();

            // The item is not linked anywhere yet. CreateGC appends it to the current
            // notification.
            return result;
        }

        /// <summary>
        /// Replaces the per-thread static result_ every time it is called. CreateGC builds into
        /// this field, and each thread has its own.
        /// </summary>
        public static void createHeader(string[] curLine)
        {
            // dt_ListOfShipmentNotification作成
            ConListOfShipmentNotificationCsvToGc.result_ = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.StandardBusinessDocument();

            // StandardBusinessDocumentHeader作成
            lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.StandardBusinessDocumentHeader header = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification.StandardBusinessDocumentHeader();
            // Column 0 goes to HeaderVersion. The header is filled completely before it is
            // attached to result_ further down.
            header.HeaderVersion = curLine[0]; // StandardBusinessDocumentHeader.HeaderVersion
            // Exactly one sender is created, with its identifier built from columns 1 and 2.
            header.Sender = new Partner[1];
            header.Sender[0] = new Partner();
            header.Sender[0].Identifier = new PartnerIdentification();
            // Authority comes from column 2 and Value from column 1, the reverse of their column
            // order.
            header.Sender[0].Identifier.Authority = curLine[2]; // StandardBusinessDocumentHeader.Sender[0].Identifier
            header.Sender[0].Identifier.Value = curLine[1]; // StandardBusinessDocumentHeader.Sender[0].Identifier

            // Exactly one receiver, built like the sender but from columns 3 and 4.
            header.Receiver = new Partner[1];
            header.Receiver[0] = new Partner();
            header.Receiver[0].Identifier = new PartnerIdentification();
            // Authority comes from column 4 and Value from column 3, again reversed.
            header.Receiver[0].Identifier.Authority = curLine[4]; // StandardBusinessDocumentHeader.Receiver[0].Identifier
            header.Receiver[0].Identifier.Value = curLine[3]; // StandardBusinessDocumentHeader.Receiver[0].Identifier

            header.DocumentIdentification = new DocumentIdentification();
            header.DocumentIdentification.Standard = curLine[5]; // StandardBusinessDocumentHeader.DocumentIdentification.Standard
            header.DocumentIdentification.TypeVersion = curLine[6]; // StandardBusinessDocumentHeader.DocumentIdentification.TypeVersion
            header.DocumentIdentification.InstanceIdentifier = curLine[7]; // StandardBusinessDocumentHeader.DocumentIdentification.InstanceIdentifier
            // This copy of column 8 is later replaced by CreateGC with a fixed type string.
            header.DocumentIdentification.Type = curLine[8]; // StandardBusinessDocumentHeader.DocumentIdentification.Type
            // The match is exact and case-sensitive, so text such as True or an empty string sets
            // neither branch and MultipleType stays unassigned. A null value throws
            // NullReferenceException.
            if (curLine[9].Equals("true"))
            {
                header.DocumentIdentification.MultipleType = true; // StandardBusinessDocumentHeader.DocumentIdentification.MultipleType
            }
            else if (curLine[9].Equals("false"))
            {
                header.DocumentIdentification.MultipleType = false; // StandardBusinessDocumentHeader.DocumentIdentification.MultipleType
            }
            // Parsed unconditionally, unlike the other dates in this class, so an empty or
            // unreadable column 10 throws and no document is produced.
            header.DocumentIdentification.CreationDateAndTime = DateTime.Parse(curLine[10]); // StandardBusinessDocumentHeader.DocumentIdentification.CreationDateAndTime

            // All three scope slots always exist. A slot whose key column is empty stays an empty
            // Scope object rather than being left out.
            header.BusinessScope = new Scope[3];
            header.BusinessScope[0] = new Scope();
            // The first two slots take fixed Type and InstanceIdentifier strings, and only their
            // Identifier comes from the row, from column 14 here.
            if (!string.IsNullOrEmpty(curLine[14]))
            {
                header.BusinessScope[0].Type = "Communication";
                header.BusinessScope[0].InstanceIdentifier = "Test";
                header.BusinessScope[0].Identifier = curLine[14]; // StandardBusinessDocumentHeader.BusinessScope[0].Identifier
            }
            header.BusinessScope[1] = new Scope();
            // Column 17 drives the second slot the same way column 14 drives the first.
            if (!string.IsNullOrEmpty(curLine[17]))
            {
                header.BusinessScope[1].Type = "Communication";
                header.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
                header.BusinessScope[1].Identifier = curLine[17]; // StandardBusinessDocumentHeader.BusinessScope[0].Identifier
            }
            header.BusinessScope[2] = new Scope();
            // Column 20 alone decides whether the third slot is filled. When it is empty, columns
            // 18 and 19 are ignored even if they have text.
            if (!string.IsNullOrEmpty(curLine[20]))
            {
                header.BusinessScope[2].Type = curLine[18]; // Scope_gcMessageStandard.BusinessScope[1].Type
                header.BusinessScope[2].InstanceIdentifier = curLine[19]; // Scope_gcMessageStandard.BusinessScope[1].InstanceIdentifier
                header.BusinessScope[2].Identifier = curLine[20]; // Scope_gcMessageStandard.BusinessScope[1].Identifier
            }

            // Message作成
            MessageType messageType = new MessageType();
            messageType.entityIdentification = new EntityIdentificationType();
            // The message part starts at column 21 and runs through column 31, right after the
            // header's columns.
            messageType.entityIdentification.uniqueCreatorIdentification = curLine[21]; // Message.entityIdentification.uniqueCreatorIdentification
            messageType.messageInfo = new MessageInformationType();
            messageType.messageInfo.senderStationAddress = curLine[22]; // Message.messageInfo.senderStationAddress
            messageType.messageInfo.ultimateReceiverStationAddress = curLine[23]; // Message.messageInfo.ultimateReceiverStationAddress
            messageType.messageInfo.immediateReceiverStationAddress = curLine[24]; // Message.messageInfo.immediateReceiverStationAddress
            messageType.messageInfo.numberOfTradingDocuments = curLine[25]; // Message.messageInfo.numberOfTradingDocuments
            // Three systemInfo pairs are always created from columns 26–31, with no emptiness
            // check, so empty columns give entries with empty key or value.
            messageType.messageInfo.systemInfo = new SystemInfoType[3];
            messageType.messageInfo.systemInfo[0] = new SystemInfoType();
            messageType.messageInfo.systemInfo[0].key = curLine[26]; // Message.messageInfo.systemInfo[0].key
            messageType.messageInfo.systemInfo[0].value = curLine[27]; // Message.messageInfo.systemInfo[0].value
            messageType.messageInfo.systemInfo[1] = new SystemInfoType();
            messageType.messageInfo.systemInfo[1].key = curLine[28]; // Message.messageInfo.systemInfo[1].key
            messageType.messageInfo.systemInfo[1].value = curLine[29]; // Message.messageInfo.systemInfo[1].value
            messageType.messageInfo.systemInfo[2] = new SystemInfoType();
            messageType.messageInfo.systemInfo[2].key = curLine[30]; // Message.messageInfo.systemInfo[2].key
            messageType.messageInfo.systemInfo[2].value = curLine[31]; // Message.messageInfo.systemInfo[2].value

            // Attached only after every header field is set, so result_ is never seen with a
            // half-built header.
            ConListOfShipmentNotificationCsvToGc.result_.StandardBusinessDocumentHeader = header;
            // An empty array, not null, so CreateGC's first Redim on listOfShipmentNotification
            // has something to copy.
            messageType.listOfShipmentNotification = new ListOfShipmentNotificationType[0];
            // The message is attached last. At this point result_ holds a complete shell with no
            // list entries, which is the state CreateGC expects after calling this method.
            ConListOfShipmentNotificationCsvToGc.result_.message = messageType;
        }
    }
}
