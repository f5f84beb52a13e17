/*
 * Flattens a business document of orders into rows of 431 string columns, one row per order line
 * item, with one class for the purchase_order schema types and a near-identical one for
 * consignment_order. CreateCSV walks listOfOrder, then each order, then each lineItem. For every
 * line item it calls CreateHeader, which puts a fresh row in the thread-static aLine_ and fills
 * the header and message columns, then CreateCSVLine, which writes list, order and line-item
 * fields into that same row. The row is then collected, so header and order values repeat on every
 * line item's row, and unreached columns stay null.
 */
using System;
using System.Collections.Generic;
using lanrinia.jallator.translate.common.department.v1_0.gc.purchase_order;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
	/// <summary>
	/// Builds the purchase_order rows; every member is static, so the only state carried between
	/// calls is the per-thread aLine_ row.
	/// </summary>
	public class PurListOfOrderGcToCsv
	{
		/// <summary>
		/// Row being filled for the current line item. ThreadStatic gives each thread its own slot,
		/// so CreateCSV calls running on different threads don't write into each other's rows; on a
		/// new thread it starts null until CreateHeader assigns it.
		/// </summary>
		[ThreadStatic]
		private static string[] aLine_;

		#region CreateCSV
		/// <summary>
		/// Returns one string[431] per line item in document order: for two orders with three and
		/// two line items, five rows come back, the first three sharing the first order's columns.
		/// An empty listOfOrder, order or lineItem array adds no rows, so a document with none
		/// returns an empty array; a null message or null array throws NullReferenceException.
		/// </summary>
		public static string[][] CreateCSV(StandardBusinessDocument pBusinessDocument)
		{
            List<string[]> tLineList = new List<string[]>();
			for (int ido = 0; ido < pBusinessDocument.message.listOfOrder.Length; ido++)
			{
                ListOfOrderType tListOfOrder = pBusinessDocument.message.listOfOrder[ido]; 
				for (int io = 0; io < tListOfOrder.order.Length;io++ )
				{
					OrderType tOrder = tListOfOrder.order[io];
					for (int il = 0; il < tOrder.lineItem.Length;il++)
					{
						OrderLineItemType tOrderLineItem = tOrder.lineItem[il];
						// Must run first: it replaces aLine_ with a new array, so each row added
						// below is a separate object. Calling CreateCSVLine first would write into
						// the previous row, or into null on a fresh thread. The header is rebuilt
						// per line item because each row needs its own copy of those columns.
						CreateHeader(pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message);
						CreateCSVLine(tListOfOrder, tOrder, tOrderLineItem);
						// Adds the reference to aLine_, not a copy; each row stays distinct only
						// because the next iteration's CreateHeader allocates a new array instead
						// of clearing this one.
						tLineList.Add(aLine_);
					}
				}
			}
			
			// Rows keep their walk order: listOfOrder first, then order, then line item.
			return tLineList.ToArray();
		}

        /// <summary>
        /// Writes listOfOrder, order and line-item fields into aLine_ by fixed column index; the
        /// indices follow the output layout, not the order of the source fields. Optional groups
        /// are null-checked and left null when absent. Buyer, seller, tradeSummary, tradeTermInfo,
        /// sellerLocation, shipTo, receiver, taxInfo, totalAmount, totalQuantity and orderQuantity
        /// are read without checks, so each must be non-null or a NullReferenceException is thrown.
        /// </summary>
        private static void CreateCSVLine(ListOfOrderType pListOfOrder, OrderType pOrder, OrderLineItemType pOrderLineItem)
		{
			// listOfOrder
			if (pListOfOrder.contentVersion != null)
			{
				aLine_[40] = pListOfOrder.contentVersion.version; // *** contentVersion
			}
			if (pListOfOrder.documentStructureVersion != null)
			{
				aLine_[41] = pListOfOrder.documentStructureVersion.version; // *** documentStructureVersion
			}
			if (pListOfOrder.extensionInformation != null)
			{
				aLine_[42] = pListOfOrder.extensionInformation.@namespace; // *** extensionInformation namespace
				aLine_[43] = pListOfOrder.extensionInformation.version; // *** extensionInformation version
			}
			// listOfOrder/buyer
			aLine_[52] = pListOfOrder.buyer.gln; // *** buyer GLN
			// Index order differs from field order: buyer code goes to 56 while name goes to 53,
			// and the seller below does the same with 46 and 45.
			aLine_[56] = pListOfOrder.buyer.code; // *** buyer code
			aLine_[53] = pListOfOrder.buyer.name; // *** buyer name
			// listOfOrder/seller
			aLine_[44] = pListOfOrder.seller.gln; // *** seller GLN
			aLine_[46] = pListOfOrder.seller.code; // *** seller code
			aLine_[45] = pListOfOrder.seller.name; // *** seller name
			// listOfOrder/order
			aLine_[130] = pOrder.tradeSummary.orderTradeNumber; // *** orderTradeNumber
			aLine_[129] = pOrder.tradeSummary.aggregationOrderNumber; // *** aggregationOrderNumber
			aLine_[132] = pOrder.tradeSummary.purchaseTradeNumber; // *** purchaseTradeNumber
			aLine_[123] = pOrder.tradeSummary.shippingTradeNumber; // *** shippingTradeNumber
			aLine_[75] = pOrder.tradeSummary.tradeTermInfo.sellingLocationCode; // *** sellingLocationCode
			aLine_[145] = pOrder.tradeSummary.tradeTermInfo.buyerCategoryNumber; // *** buyerCategoryNumber
			aLine_[79] = pOrder.tradeSummary.tradeTermInfo.buyingClassificationCode; // *** buyingClassificationCode
			aLine_[80] = pOrder.tradeSummary.tradeTermInfo.buyingClassificationName; // *** buyingClassificationName
			// orderDate is written every time, as a four-digit year, two-digit month and two-digit
			// day joined by hyphens; the two optional dates below use the same format.
			aLine_[285] = pOrder.tradeSummary.orderDate.ToString("yyyy-MM-dd"); // *** orderDate
			// The Specified flag records whether the optional date was supplied; when it is false
			// the column stays null, so a date that was not supplied never reaches the row.
			if (pOrder.tradeSummary.deliveryRequestDateSpecified == true)
			{
				aLine_[287] = pOrder.tradeSummary.deliveryRequestDate.ToString("yyyy-MM-dd"); // *** deliveryRequestDate
			}
			if (pOrder.tradeSummary.displayDateSpecified == true)
			{
				aLine_[292] = pOrder.tradeSummary.displayDate.ToString("yyyy-MM-dd"); // *** displayDate
			}
			aLine_[109] = pOrder.tradeSummary.orderPatternCode; // *** orderPatternCode
			aLine_[315] = pOrder.tradeSummary.orderNote; // *** orderNote
			// listOfOrder/order/sellerLocation
			aLine_[47] = pOrder.sellerLocation.gln; // *** sellerLocation GLN
			aLine_[50] = pOrder.sellerLocation.code; // *** sellerLocation code
			// listOfOrder/order/diplaySpace
			if (pOrder.displaySpace != null)
			{
				aLine_[111] = pOrder.displaySpace.sellingLocationTypeCode; // *** sellingLocationTypeCode
				aLine_[72] = pOrder.displaySpace.locationCode; // *** locationCode
				aLine_[73] = pOrder.displaySpace.locationName; // *** locationName
				aLine_[74] = pOrder.displaySpace.floorName; // *** floorName
			}
			// listOfOrder/order/logistics
			if (pOrder.logistics != null)
			{
				aLine_[95] = pOrder.logistics.asnAgentCode; // *** asnAgentCode
				aLine_[92] = pOrder.logistics.asnDictateCode; // *** asnDictateCode
				aLine_[96] = pOrder.logistics.packagingTypeCode; // *** packagingTypeCode
			}
			// listOfOrder/order/priceTagInstructions
			if (pOrder.priceTagInstructions != null)
			{
				aLine_[106] = pOrder.priceTagInstructions.priceTagUseCode; // *** priceTagUseCode
				aLine_[107] = pOrder.priceTagInstructions.priceTagMethodCode; // *** priceTagMethodCode
			}
			// listOfOrder/order/shipTo
			aLine_[68] = pOrder.shipTo.gln; // *** shipTo GLN
			aLine_[69] = pOrder.shipTo.name; // *** shipTo name
			// listOfOrder/order/receiver
			aLine_[70] = pOrder.receiver.gln; // *** receiver GLN
			aLine_[71] = pOrder.receiver.name; // *** receiver name
			// listOfOrder/order/shipFrom
			if (pOrder.shipFrom != null)
			{
				aLine_[51] = pOrder.shipFrom.gln; // *** shipFrom GLN
				aLine_[335] = pOrder.shipFrom.code; // *** shipFrom code
			}
			// listOfOrder/order/buyerContactInfo
			if (pOrder.buyerContactInfo != null)
			{
				aLine_[311] = pOrder.buyerContactInfo.code; // *** buyerContactInfo code
				aLine_[312] = pOrder.buyerContactInfo.name; // *** buyerContactInfo name
				aLine_[313] = pOrder.buyerContactInfo.dialNumber; // *** buyerContactInfo dialNumber
				aLine_[314] = pOrder.buyerContactInfo.approverCode; // *** buyerContactInfo approverCode
			}
			// listOfOrder/order/taxInfo
			aLine_[251] = pOrder.taxInfo.taxTypeCode; // *** taxTypeCode
			// taxRate and the other non-string numbers in this method are turned into text with
			// their parameterless ToString, so their text follows the type's default formatting
			// with no fixed precision.
			aLine_[253] = pOrder.taxInfo.taxRate.ToString(); // *** taxRate
			// listOfOrder/order/inspection
			if (pOrder.inspection != null)
			{
				aLine_[85] = pOrder.inspection.provisoCode; // *** inspection provisoCode
			}
			// listOfOrder/order/totalAmount
			aLine_[236] = pOrder.totalAmount.sellingPriceTotal; // *** sellingPriceTotal
			aLine_[228] = pOrder.totalAmount.netPriceTotal; // *** netPriceTotal
			aLine_[241] = pOrder.totalAmount.taxTotal; // *** taxTotal
			// listOfOrder/order/totalQuantity
			aLine_[257] = pOrder.totalQuantity.itemTotal.ToString(); // *** itemTotal
            // listOfOrder/order/extension
            if (pOrder.extension != null)
            {
                // The extension object is written as whatever its ToString returns; column 341
                // holds the order extension and column 342 the line-item one.
                aLine_[341] = pOrder.@extension.ToString(); // *** ListOfOrder/order/extension
            }
			// listOfOrder/order/lineItem
			aLine_[117] = pOrderLineItem.number; // *** Number
			aLine_[137] = pOrderLineItem.tradeSummary.orderLineNumber; // *** orderLineNumber
			aLine_[122] = pOrderLineItem.tradeSummary.purchaseLineNumber; // *** purchaseLineNumber
			aLine_[133] = pOrderLineItem.tradeSummary.shippingLineNumber; // *** shippingLineNumber
			// listOfOrder/order/lineItem/tradeBuyerInfo
			if (pOrderLineItem.tradeSummary.tradeBuyerInfo != null)
			{
				aLine_[149] = pOrderLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode; // *** buyerItemCode
				aLine_[178] = pOrderLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode; // *** buyerItemSubCode
				aLine_[148] = pOrderLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode; // *** tradeTermCode
			}
			// listOfOrder/order/lineItem/tradeItemID
			if (pOrderLineItem.tradeItemID != null)
			{
				aLine_[140] = pOrderLineItem.tradeItemID.tradeItemCode; // *** tradeItemCode
				aLine_[142] = pOrderLineItem.tradeItemID.supplierItemCode; // *** supplierItemCode
				aLine_[143] = pOrderLineItem.tradeItemID.supplierItemSubCode; // *** supplierItemSubCode
				aLine_[154] = pOrderLineItem.tradeItemID.brandName; // *** brandName
				aLine_[157] = pOrderLineItem.tradeItemID.brandName_sbcs; // *** brandName_sbcs
			}
			// listOfOrder/order/lineItem/color
			if (pOrderLineItem.color != null)
			{
				aLine_[161] = pOrderLineItem.color.standardCode; // *** color standardCode
				aLine_[160] = pOrderLineItem.color.makerCode; // *** color makerCode
				aLine_[162] = pOrderLineItem.color.description; // *** color description
				aLine_[163] = pOrderLineItem.color.description_sbcs; // *** color description_sbcs
			}
			// listOfOrder/order/lineItem/size
			if (pOrderLineItem.size != null)
			{
				aLine_[165] = pOrderLineItem.size.standardCode; // *** size standardCode
				aLine_[164] = pOrderLineItem.size.makerCode; // *** size makerCode
				aLine_[166] = pOrderLineItem.size.description; // *** size description
				aLine_[167] = pOrderLineItem.size.description_sbcs; // *** size description_sbcs
			}
			// listOfOrder/order/lineItem/priceTagInfo
			if (pOrderLineItem.priceTagInfo != null)
			{
				aLine_[105] = pOrderLineItem.priceTagInfo.priceTagFormCode; // *** priceTagFormCode
			}
			// listOfOrder/order/lineItem/buyerPrice
			if (pOrderLineItem.buyerPrice != null)
			{
				// buyerPrice and markdownPrice test each price against null, whereas netPrice
				// below uses Specified flags; either way a missing price leaves its column null.
				if (pOrderLineItem.buyerPrice.taxExclusivePrice != null)
				{
					aLine_[212] = pOrderLineItem.buyerPrice.taxExclusivePrice.ToString(); // *** taxExclusivePrice
				}
				if (pOrderLineItem.buyerPrice.taxInclusivePrice != null)
				{
					aLine_[206] = pOrderLineItem.buyerPrice.taxInclusivePrice.ToString(); // *** taxInclusivePrice
				}
			}
			// listOfOrder/order/lineItem/markdownPrice
			if (pOrderLineItem.markdownPrice != null)
			{
				if (pOrderLineItem.markdownPrice.taxExclusivePrice != null)
				{
					aLine_[213] = pOrderLineItem.markdownPrice.taxExclusivePrice.ToString(); // *** taxExclusivePrice
				}
				if (pOrderLineItem.markdownPrice.taxInclusivePrice != null)
				{
					aLine_[207] = pOrderLineItem.markdownPrice.taxInclusivePrice.ToString(); // *** taxInclusivePrice
				}
			}
			// listOfOrder/order/lineItem/netPrice
			if (pOrderLineItem.netPrice != null)
			{
				// Prices are written only when flagged as present, so an unflagged price is not
				// output even if its field holds a value.
				if (pOrderLineItem.netPrice.taxExclusivePriceSpecified == true)
				{
					aLine_[187] = pOrderLineItem.netPrice.taxExclusivePrice.ToString(); // *** taxExclusivePrice
				}
				if (pOrderLineItem.netPrice.taxInclusivePriceSpecified == true)
				{
					aLine_[183] = pOrderLineItem.netPrice.taxInclusivePrice.ToString(); // *** taxInclusivePrice
				}
			}
			// listOfOrder/order/lineItem/orderQuantity
			aLine_[259] = pOrderLineItem.orderQuantity.quantity.ToString(); // *** quantity
			// listOfOrder/order/lineItem/orderQuantity/orderUnitInfo
			if (pOrderLineItem.orderQuantity.orderUnitInfo != null)
			{
				// unitMultiple and insertionQuantity are copied as they are; both columns stay
				// null when orderUnitInfo is absent, while quantity above is written every time.
				aLine_[255] = pOrderLineItem.orderQuantity.orderUnitInfo.unitMultiple; // *** unitMultiple
				aLine_[256] = pOrderLineItem.orderQuantity.orderUnitInfo.insertionQuantity; // *** insertionQuantity
			}
			// listOfOrder/order/lineItem/inspection
			if (pOrderLineItem.inspection != null)
			{
				aLine_[87] = pOrderLineItem.inspection.scanClassificationCode; // *** inspection scanClassificationCode
			}
			// listOfOrder/order/lineItem/extension
			if (pOrderLineItem.extension != null)
			{
				aLine_[342] = pOrderLineItem.@extension.ToString(); // *** ListOfOrder/order/lineItem/extension
			}
		}
		#endregion

		#region Ref
	    /// <summary>
	    /// Starts a new row and fills columns 0 to 17 from the document header and 21 to 31 from
	    /// the message. It is the only place aLine_ is assigned, so it must be called before
	    /// CreateCSVLine for every row. A null pHeader skips columns 0 to 17, but the message
	    /// columns are still written, so pMessage, its entityIdentification and its messageInfo
	    /// must be non-null.
	    /// </summary>
	    protected static void CreateHeader(StandardBusinessDocumentHeader pHeader, MessageType pMessage)
		{
			// 431 columns, indices 0 to 430; a new string array starts all null, so every column
			// not written for this line item reads null in the result.
			aLine_ = new string[431];
			if (pHeader != null)
			{
				aLine_[0] = pHeader.HeaderVersion; // *** HeaderVersion
				// Only the first Sender and the first Receiver are used; further partners are
				// ignored, and an empty array throws IndexOutOfRangeException.
				Partner tPartner = pHeader.Sender[0];
				aLine_[2] = tPartner.Identifier.Authority; // *** Sender/Identifier/Authority
				aLine_[1] = tPartner.Identifier.Value; // *** Sender/Identifier/Value
				Partner tPartner2 = pHeader.Receiver[0];
				aLine_[4] = tPartner2.Identifier.Authority; // *** Receiver/Identifier/Authority
				aLine_[3] = tPartner2.Identifier.Value; // *** Receiver/Identifier/Value
				aLine_[5] = pHeader.DocumentIdentification.Standard; // *** DocumentIdentification/Standard
				aLine_[6] = pHeader.DocumentIdentification.TypeVersion; // *** DocumentIdentification/TypeVersion
				aLine_[7] = pHeader.DocumentIdentification.InstanceIdentifier; // *** DocumentIdentification/InstanceIdentifier
				aLine_[8] = pHeader.DocumentIdentification.Type; // *** DocumentIdentification/Type
				// MultipleType goes through its ToString, so the column holds that value's default
				// text.
				aLine_[9] = pHeader.DocumentIdentification.MultipleType.ToString(); // *** DocumentIdentification/MultipleType
				// The timestamp is written as the date plus 24-hour time to the second, with no
				// fractional seconds and no time-zone offset.
				aLine_[10] = pHeader.DocumentIdentification.CreationDateAndTime.ToString("yyyy-MM-dd HH:mm:ss"); // *** DocumentIdentification/CreationDateAndTime
				if (pHeader.BusinessScope != null)
				{
					// Scopes are processed in order, and a later scope overwrites the columns
					// written by an earlier one. A "Test" scope fills columns 12 to 14. Any other
					// identifier, "FinalReceiver" included, fills columns 15 to 17, so the last
					// non-Test scope wins those columns, but none overwrites "FinalReceiver".
					for (int ibs = 0; ibs < pHeader.BusinessScope.Length; ibs++)
					{
						Scope tScope = pHeader.BusinessScope[ibs];
						switch (tScope.InstanceIdentifier)
						{
							case "Test":
							{
								aLine_[12] = tScope.Type; // *** Test
								aLine_[13] = tScope.InstanceIdentifier; // *** Test
								aLine_[14] = tScope.Identifier; // *** Test
								break;
							}
							case "FinalReceiver":
							{
								aLine_[15] = tScope.Type; // *** FinalReceiver
								aLine_[16] = tScope.InstanceIdentifier; // *** FinalReceiver
								aLine_[17] = tScope.Identifier; // *** FinalReceiver
								break;
							}
							default:
							{
								// Example: scopes in the order FinalReceiver, Other leave
								// FinalReceiver in 15 to 17 because this check finds it in column
								// 16; in the order Other, FinalReceiver, the FinalReceiver case
								// overwrites Other.
								if (aLine_[16] != "FinalReceiver")
								{
									aLine_[15] = tScope.Type; // *** FinalReceiver
									aLine_[16] = tScope.InstanceIdentifier; // *** FinalReceiver
									aLine_[17] = tScope.Identifier; // *** FinalReceiver
								}
								break;
							}
						}
					}
				}
			}
			// message
			aLine_[21] = pMessage.entityIdentification.uniqueCreatorIdentification; // *** entityIdentification uniqueCreatorIdentification
			aLine_[22] = pMessage.messageInfo.senderStationAddress; // *** senderStationAddress
			aLine_[23] = pMessage.messageInfo.ultimateReceiverStationAddress; // *** ultimateReceiverStationAddress
			aLine_[24] = pMessage.messageInfo.immediateReceiverStationAddress; // *** immediateReceiverStationAddress
			aLine_[25] = pMessage.messageInfo.numberOfTradingDocuments; // *** numberOfTradingDocuments
			// systemInfo is optional; when it is null, columns 26 to 31 stay null.
			if (pMessage.messageInfo.systemInfo != null)
			{
                for (int isy = 0; isy < pMessage.messageInfo.systemInfo.Length; isy++)
				{
					SystemInfoType tSystemInfo = pMessage.messageInfo.systemInfo[isy];
					// Position in the array, not the key, picks the columns: entry 0 fills 26 and
					// 27, entry 1 fills 28 and 29, and entry 2 fills 30 and 31, each as key then
					// value.
					switch (isy)
					{
						case 0:
						{
							aLine_[26] = tSystemInfo.key;
							aLine_[27] = tSystemInfo.value;
							break;
						}
						case 1:
						{
							aLine_[28] = tSystemInfo.key;
							aLine_[29] = tSystemInfo.value;
							break;
						}
						case 2:
						{
							aLine_[30] = tSystemInfo.key;
							aLine_[31] = tSystemInfo.value;
							break;
						}
						// A fourth or later entry is dropped; with five entries, only the first
						// three reach the row.
						default:
						{
							break;
						}
					}
				}
			}
		}
		#endregion
	}

	/// <summary>
	/// Builds consignment_order rows with the same column layout and call sequence as
	/// PurListOfOrderGcToCsv, using the fully qualified consignment_order types, so the same source
	/// field lands at the same index in both. A column change made in one class has to be repeated
	/// in the other to keep the layouts aligned.
	/// </summary>
	public class ConListOfOrderGcToCsv
	{
		/// <summary>
		/// Separate from the purchase class's aLine_ and held per thread, so the two classes never
		/// share a row, even on one thread.
		/// </summary>
		[ThreadStatic]
		private static string[] aLine_;

		#region CreateCSV
		/// <summary>
		/// Yields one row per line item across every order of every listOfOrder; the row count
		/// equals the total number of line items, and empty arrays contribute none.
		/// </summary>
		public static string[][] CreateCSV(lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.StandardBusinessDocument pBusinessDocument)
		{
            List<string[]> tLineList = new List<string[]>();
			for (int ido = 0; ido < pBusinessDocument.message.listOfOrder.Length; ido++)
			{
                lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ListOfOrderType tListOfOrder = pBusinessDocument.message.listOfOrder[ido]; 
				for (int io = 0; io < tListOfOrder.order.Length;io++ )
				{
					lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderType tOrder = tListOfOrder.order[io];
					for (int il = 0; il < tOrder.lineItem.Length;il++)
					{
						lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderLineItemType tOrderLineItem = tOrder.lineItem[il];
						// New row for this line item; the header and message columns are copied
						// into each row again, so every row stands on its own.
						CreateHeader(pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message);
						CreateCSVLine(tListOfOrder, tOrder, tOrderLineItem);
						// The stored array is not touched again, since the next CreateHeader call
						// points aLine_ at a fresh array.
						tLineList.Add(aLine_);
					}
				}
			}
			
			// Converts the collected rows to a jagged array in walk order.
			return tLineList.ToArray();
		}

        /// <summary>
        /// Fills the same indices as the purchase version; only the parameter types differ.
        /// Optional groups are null-checked, but the required ones (buyer, seller, tradeSummary
        /// with its tradeTermInfo, sellerLocation, shipTo, receiver, taxInfo, the totals and
        /// orderQuantity) must be present.
        /// </summary>
        private static void CreateCSVLine(lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ListOfOrderType pListOfOrder, lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderType pOrder, lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderLineItemType pOrderLineItem)
		{
			// listOfOrder
			if (pListOfOrder.contentVersion != null)
			{
				aLine_[40] = pListOfOrder.contentVersion.version; // *** contentVersion
			}
			if (pListOfOrder.documentStructureVersion != null)
			{
				aLine_[41] = pListOfOrder.documentStructureVersion.version; // *** documentStructureVersion
			}
			if (pListOfOrder.extensionInformation != null)
			{
				aLine_[42] = pListOfOrder.extensionInformation.@namespace; // *** extensionInformation namespace
				aLine_[43] = pListOfOrder.extensionInformation.version; // *** extensionInformation version
			}
			// listOfOrder/buyer
			aLine_[52] = pListOfOrder.buyer.gln; // *** buyer GLN
			aLine_[56] = pListOfOrder.buyer.code; // *** buyer code
			aLine_[53] = pListOfOrder.buyer.name; // *** buyer name
			// listOfOrder/seller
			aLine_[44] = pListOfOrder.seller.gln; // *** seller GLN
			aLine_[46] = pListOfOrder.seller.code; // *** seller code
			aLine_[45] = pListOfOrder.seller.name; // *** seller name
			// listOfOrder/order
			aLine_[130] = pOrder.tradeSummary.orderTradeNumber; // *** orderTradeNumber
			aLine_[129] = pOrder.tradeSummary.aggregationOrderNumber; // *** aggregationOrderNumber
			aLine_[132] = pOrder.tradeSummary.purchaseTradeNumber; // *** purchaseTradeNumber
			aLine_[123] = pOrder.tradeSummary.shippingTradeNumber; // *** shippingTradeNumber
			aLine_[75] = pOrder.tradeSummary.tradeTermInfo.sellingLocationCode; // *** sellingLocationCode
			aLine_[145] = pOrder.tradeSummary.tradeTermInfo.buyerCategoryNumber; // *** buyerCategoryNumber
			aLine_[79] = pOrder.tradeSummary.tradeTermInfo.buyingClassificationCode; // *** buyingClassificationCode
			aLine_[80] = pOrder.tradeSummary.tradeTermInfo.buyingClassificationName; // *** buyingClassificationName
			// orderDate has no Specified check here either, so it is formatted and written for
			// every row.
			aLine_[285] = pOrder.tradeSummary.orderDate.ToString("yyyy-MM-dd"); // *** orderDate
			// The delivery request and display dates follow their Specified flags; when a flag is
			// false, column 287 or 292 stays null.
			if (pOrder.tradeSummary.deliveryRequestDateSpecified == true)
			{
				aLine_[287] = pOrder.tradeSummary.deliveryRequestDate.ToString("yyyy-MM-dd"); // *** deliveryRequestDate
			}
			if (pOrder.tradeSummary.displayDateSpecified == true)
			{
				aLine_[292] = pOrder.tradeSummary.displayDate.ToString("yyyy-MM-dd"); // *** displayDate
			}
			aLine_[109] = pOrder.tradeSummary.orderPatternCode; // *** orderPatternCode
			aLine_[315] = pOrder.tradeSummary.orderNote; // *** orderNote
			// listOfOrder/order/sellerLocation
			aLine_[47] = pOrder.sellerLocation.gln; // *** sellerLocation GLN
			aLine_[50] = pOrder.sellerLocation.code; // *** sellerLocation code
			// listOfOrder/order/diplaySpace
			if (pOrder.displaySpace != null)
			{
				aLine_[111] = pOrder.displaySpace.sellingLocationTypeCode; // *** sellingLocationTypeCode
				aLine_[72] = pOrder.displaySpace.locationCode; // *** locationCode
				aLine_[73] = pOrder.displaySpace.locationName; // *** locationName
				aLine_[74] = pOrder.displaySpace.floorName; // *** floorName
			}
			// listOfOrder/order/logistics
			if (pOrder.logistics != null)
			{
				aLine_[95] = pOrder.logistics.asnAgentCode; // *** asnAgentCode
				aLine_[92] = pOrder.logistics.asnDictateCode; // *** asnDictateCode
				aLine_[96] = pOrder.logistics.packagingTypeCode; // *** packagingTypeCode
			}
			// listOfOrder/order/priceTagInstructions
			if (pOrder.priceTagInstructions != null)
			{
				aLine_[106] = pOrder.priceTagInstructions.priceTagUseCode; // *** priceTagUseCode
				aLine_[107] = pOrder.priceTagInstructions.priceTagMethodCode; // *** priceTagMethodCode
			}
			// listOfOrder/order/shipTo
			aLine_[68] = pOrder.shipTo.gln; // *** shipTo GLN
			aLine_[69] = pOrder.shipTo.name; // *** shipTo name
			// listOfOrder/order/receiver
			aLine_[70] = pOrder.receiver.gln; // *** receiver GLN
			aLine_[71] = pOrder.receiver.name; // *** receiver name
			// listOfOrder/order/shipFrom
			if (pOrder.shipFrom != null)
			{
				aLine_[51] = pOrder.shipFrom.gln; // *** shipFrom GLN
				aLine_[335] = pOrder.shipFrom.code; // *** shipFrom code
			}
			// listOfOrder/order/buyerContactInfo
			if (pOrder.buyerContactInfo != null)
			{
				aLine_[311] = pOrder.buyerContactInfo.code; // *** buyerContactInfo code
				aLine_[312] = pOrder.buyerContactInfo.name; // *** buyerContactInfo name
				aLine_[313] = pOrder.buyerContactInfo.dialNumber; // *** buyerContactInfo dialNumber
				aLine_[314] = pOrder.buyerContactInfo.approverCode; // *** buyerContactInfo approverCode
			}
			// listOfOrder/order/taxInfo
			aLine_[251] = pOrder.taxInfo.taxTypeCode; // *** taxTypeCode
			// taxRate, itemTotal and the line item's quantity are converted with their default
			// ToString.
			aLine_[253] = pOrder.taxInfo.taxRate.ToString(); // *** taxRate
			// listOfOrder/order/inspection
			if (pOrder.inspection != null)
			{
				aLine_[85] = pOrder.inspection.provisoCode; // *** inspection provisoCode
			}
			// listOfOrder/order/totalAmount
			aLine_[236] = pOrder.totalAmount.sellingPriceTotal; // *** sellingPriceTotal
			aLine_[228] = pOrder.totalAmount.netPriceTotal; // *** netPriceTotal
			aLine_[241] = pOrder.totalAmount.taxTotal; // *** taxTotal
			// listOfOrder/order/totalQuantity
			aLine_[257] = pOrder.totalQuantity.itemTotal.ToString(); // *** itemTotal
            // listOfOrder/order/extension
            if (pOrder.extension != null)
            {
                // The order extension lands in 341 and the line-item extension in 342; each is
                // skipped when null.
                aLine_[341] = pOrder.@extension.ToString(); // *** ListOfOrder/order/extension
            }
			// listOfOrder/order/lineItem
			aLine_[117] = pOrderLineItem.number; // *** Number
			aLine_[137] = pOrderLineItem.tradeSummary.orderLineNumber; // *** orderLineNumber
			aLine_[122] = pOrderLineItem.tradeSummary.purchaseLineNumber; // *** purchaseLineNumber
			aLine_[133] = pOrderLineItem.tradeSummary.shippingLineNumber; // *** shippingLineNumber
			// listOfOrder/order/lineItem/tradeBuyerInfo
			if (pOrderLineItem.tradeSummary.tradeBuyerInfo != null)
			{
				aLine_[149] = pOrderLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode; // *** buyerItemCode
				aLine_[178] = pOrderLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode; // *** buyerItemSubCode
				aLine_[148] = pOrderLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode; // *** tradeTermCode
			}
			// listOfOrder/order/lineItem/tradeItemID
			if (pOrderLineItem.tradeItemID != null)
			{
				aLine_[140] = pOrderLineItem.tradeItemID.tradeItemCode; // *** tradeItemCode
				aLine_[142] = pOrderLineItem.tradeItemID.supplierItemCode; // *** supplierItemCode
				aLine_[143] = pOrderLineItem.tradeItemID.supplierItemSubCode; // *** supplierItemSubCode
				aLine_[154] = pOrderLineItem.tradeItemID.brandName; // *** brandName
				aLine_[157] = pOrderLineItem.tradeItemID.brandName_sbcs; // *** brandName_sbcs
			}
			// listOfOrder/order/lineItem/color
			if (pOrderLineItem.color != null)
			{
				aLine_[161] = pOrderLineItem.color.standardCode; // *** color standardCode
				aLine_[160] = pOrderLineItem.color.makerCode; // *** color makerCode
				aLine_[162] = pOrderLineItem.color.description; // *** color description
				aLine_[163] = pOrderLineItem.color.description_sbcs; // *** color description_sbcs
			}
			// listOfOrder/order/lineItem/size
			if (pOrderLineItem.size != null)
			{
				aLine_[165] = pOrderLineItem.size.standardCode; // *** size standardCode
				aLine_[164] = pOrderLineItem.size.makerCode; // *** size makerCode
				aLine_[166] = pOrderLineItem.size.description; // *** size description
				aLine_[167] = pOrderLineItem.size.description_sbcs; // *** size description_sbcs
			}
			// listOfOrder/order/lineItem/priceTagInfo
			if (pOrderLineItem.priceTagInfo != null)
			{
				aLine_[105] = pOrderLineItem.priceTagInfo.priceTagFormCode; // *** priceTagFormCode
			}
			// listOfOrder/order/lineItem/buyerPrice
			if (pOrderLineItem.buyerPrice != null)
			{
				// The inner checks allow a buyerPrice with only one of its two prices; the missing
				// one leaves 212 or 206 null.
				if (pOrderLineItem.buyerPrice.taxExclusivePrice != null)
				{
					aLine_[212] = pOrderLineItem.buyerPrice.taxExclusivePrice.ToString(); // *** taxExclusivePrice
				}
				if (pOrderLineItem.buyerPrice.taxInclusivePrice != null)
				{
					aLine_[206] = pOrderLineItem.buyerPrice.taxInclusivePrice.ToString(); // *** taxInclusivePrice
				}
			}
			// listOfOrder/order/lineItem/markdownPrice
			if (pOrderLineItem.markdownPrice != null)
			{
				if (pOrderLineItem.markdownPrice.taxExclusivePrice != null)
				{
					aLine_[213] = pOrderLineItem.markdownPrice.taxExclusivePrice.ToString(); // *** taxExclusivePrice
				}
				if (pOrderLineItem.markdownPrice.taxInclusivePrice != null)
				{
					aLine_[207] = pOrderLineItem.markdownPrice.taxInclusivePrice.ToString(); // *** taxInclusivePrice
				}
			}
			// listOfOrder/order/lineItem/netPrice
			if (pOrderLineItem.netPrice != null)
			{
				// netPrice relies on Specified flags; columns 187 and 183 are filled only when the
				// matching flag is true.
				if (pOrderLineItem.netPrice.taxExclusivePriceSpecified == true)
				{
					aLine_[187] = pOrderLineItem.netPrice.taxExclusivePrice.ToString(); // *** taxExclusivePrice
				}
				if (pOrderLineItem.netPrice.taxInclusivePriceSpecified == true)
				{
					aLine_[183] = pOrderLineItem.netPrice.taxInclusivePrice.ToString(); // *** taxInclusivePrice
				}
			}
			// listOfOrder/order/lineItem/orderQuantity
			aLine_[259] = pOrderLineItem.orderQuantity.quantity.ToString(); // *** quantity
			// listOfOrder/order/lineItem/orderQuantity/orderUnitInfo
			if (pOrderLineItem.orderQuantity.orderUnitInfo != null)
			{
				// Both unit fields are written together when orderUnitInfo exists, and both stay
				// null otherwise.
				aLine_[255] = pOrderLineItem.orderQuantity.orderUnitInfo.unitMultiple; // *** unitMultiple
				aLine_[256] = pOrderLineItem.orderQuantity.orderUnitInfo.insertionQuantity; // *** insertionQuantity
			}
			// listOfOrder/order/lineItem/inspection
			if (pOrderLineItem.inspection != null)
			{
				aLine_[87] = pOrderLineItem.inspection.scanClassificationCode; // *** inspection scanClassificationCode
			}
			// listOfOrder/order/lineItem/extension
			if (pOrderLineItem.extension != null)
			{
				aLine_[342] = pOrderLineItem.@extension.ToString(); // *** ListOfOrder/order/lineItem/extension
			}
		}
		#endregion

		#region Ref
	    /// <summary>
	    /// Allocates the row for the current line item and writes the header and message columns;
	    /// with a null header, only columns 21 to 31 get values.
	    /// </summary>
	    protected static void CreateHeader(lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.StandardBusinessDocumentHeader pHeader, lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.MessageType pMessage)
		{
			// A fresh 431-element array on each call; replacing the reference is what keeps
			// earlier rows in the result unchanged.
			aLine_ = new string[431];
			// The header is optional, but when present its Sender, Receiver and
			// DocumentIdentification must be present, and each partner array needs at least one
			// element.
			if (pHeader != null)
			{
				aLine_[0] = pHeader.HeaderVersion; // *** HeaderVersion
				// Index 0 only: columns 1 and 2 hold the first sender's value and authority, and 3
				// and 4 hold the first receiver's.
				lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.Partner tPartner = pHeader.Sender[0];
				aLine_[2] = tPartner.Identifier.Authority; // *** Sender/Identifier/Authority
				aLine_[1] = tPartner.Identifier.Value; // *** Sender/Identifier/Value
				lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.Partner tPartner2 = pHeader.Receiver[0];
				aLine_[4] = tPartner2.Identifier.Authority; // *** Receiver/Identifier/Authority
				aLine_[3] = tPartner2.Identifier.Value; // *** Receiver/Identifier/Value
				aLine_[5] = pHeader.DocumentIdentification.Standard; // *** DocumentIdentification/Standard
				aLine_[6] = pHeader.DocumentIdentification.TypeVersion; // *** DocumentIdentification/TypeVersion
				aLine_[7] = pHeader.DocumentIdentification.InstanceIdentifier; // *** DocumentIdentification/InstanceIdentifier
				aLine_[8] = pHeader.DocumentIdentification.Type; // *** DocumentIdentification/Type
				aLine_[9] = pHeader.DocumentIdentification.MultipleType.ToString(); // *** DocumentIdentification/MultipleType
				// Same timestamp layout as the purchase class: precision to the second, with no
				// zone.
				aLine_[10] = pHeader.DocumentIdentification.CreationDateAndTime.ToString("yyyy-MM-dd HH:mm:ss"); // *** DocumentIdentification/CreationDateAndTime
				if (pHeader.BusinessScope != null)
				{
					// Later scopes overwrite earlier ones. Any identifier other than "Test" lands
					// in columns 15 to 17, but none overwrites "FinalReceiver".
					for (int ibs = 0; ibs < pHeader.BusinessScope.Length; ibs++)
					{
						lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.Scope tScope = pHeader.BusinessScope[ibs];
						switch (tScope.InstanceIdentifier)
						{
							case "Test":
							{
								aLine_[12] = tScope.Type; // *** Test
								aLine_[13] = tScope.InstanceIdentifier; // *** Test
								aLine_[14] = tScope.Identifier; // *** Test
								break;
							}
							case "FinalReceiver":
							{
								aLine_[15] = tScope.Type; // *** FinalReceiver
								aLine_[16] = tScope.InstanceIdentifier; // *** FinalReceiver
								aLine_[17] = tScope.Identifier; // *** FinalReceiver
								break;
							}
							default:
							{
								// Column 16 holds the InstanceIdentifier of whichever scope last
								// wrote 15 to 17, so comparing it with "FinalReceiver" tells
								// whether that scope is already recorded.
								if (aLine_[16] != "FinalReceiver")
								{
									aLine_[15] = tScope.Type; // *** FinalReceiver
									aLine_[16] = tScope.InstanceIdentifier; // *** FinalReceiver
									aLine_[17] = tScope.Identifier; // *** FinalReceiver
								}
								break;
							}
						}
					}
				}
			}
			// message
			aLine_[21] = pMessage.entityIdentification.uniqueCreatorIdentification; // *** entityIdentification uniqueCreatorIdentification
			aLine_[22] = pMessage.messageInfo.senderStationAddress; // *** senderStationAddress
			aLine_[23] = pMessage.messageInfo.ultimateReceiverStationAddress; // *** ultimateReceiverStationAddress
			aLine_[24] = pMessage.messageInfo.immediateReceiverStationAddress; // *** immediateReceiverStationAddress
			aLine_[25] = pMessage.messageInfo.numberOfTradingDocuments; // *** numberOfTradingDocuments
			// A null systemInfo leaves columns 26 to 31 null; an array with one entry fills only
			// 26 and 27.
			if (pMessage.messageInfo.systemInfo != null)
			{
                for (int isy = 0; isy < pMessage.messageInfo.systemInfo.Length; isy++)
				{
					lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.SystemInfoType tSystemInfo = pMessage.messageInfo.systemInfo[isy];
					// Array position selects the column pair: two columns per entry, starting at
					// 26.
					switch (isy)
					{
						case 0:
						{
							aLine_[26] = tSystemInfo.key;
							aLine_[27] = tSystemInfo.value;
							break;
						}
						case 1:
						{
							aLine_[28] = tSystemInfo.key;
							aLine_[29] = tSystemInfo.value;
							break;
						}
						case 2:
						{
							aLine_[30] = tSystemInfo.key;
							aLine_[31] = tSystemInfo.value;
							break;
						}
						// Entries past the third are ignored.
						default:
						{
							break;
						}
					}
				}
			}
		}
		#endregion
	}
}
