/*
 * Flattens a parsed inventory-transfer document into CSV rows of 431 string columns, exactly one
 * row per transfer line item. CreateCSV walks lists, transfers and line items. For each line item
 * it calls CreateHeader, which installs a new array in the per-thread aLine_ and fills the
 * envelope and message columns. It then calls CreateCSVLine, which fills the list, transfer and
 * line-item columns into that same array, and adds the array to the result. The two calls must
 * keep that order for each row, since only CreateHeader allocates. Many columns match those used
 * by DpsListOfInventoryAndForecastReportGcToCsv, and columns nobody writes stay null.
 */
using System.Collections.Generic;

using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
	/// <summary>
	/// DPSプロジェクトの14 在庫情報（月締報）のフォーマット変換 XML -> CSV を行う
	/// </summary>
	public class DpsListOfInventoryReportTransferGcToCsv
	{
		/// <summary>
		/// Holds the row currently being built. CreateHeader replaces it for each line item, and it
		/// is held per thread, so concurrent conversions each build their own rows.
		/// </summary>
		[System.ThreadStatic]
		private static string[] aLine_;

		/// <summary>
		/// 在庫情報（月締報）CSV変換
		/// </summary>
		/// <param name="pBusinessDocument"></param>
		/// <returns></returns>
		public static string[][] CreateCSV( StandardBusinessDocument pBusinessDocument )
		{
			// Rows come out in document order: list by list, transfer by transfer, item by item.
			List< string[] > aResultLines = new List<string[]>();

			// The message and the three nested arrays are not null-checked, so a null one throws
			// NullReferenceException. An empty one just adds no rows, and a document with no line
			// items returns an empty outer array.
			for ( int i = 0; i < pBusinessDocument.message.listOfInventoryReportTransfer.Length; i++ )
			{
				ListOfInventoryReportTransferType aListOfInventoryReportTransfer =
					pBusinessDocument.message.listOfInventoryReportTransfer[ i ];

				for ( int j = 0; j < aListOfInventoryReportTransfer.inventoryReportTransfer.Length; j++ )
				{
					InventoryReportTransferType aInventoryReportTransfer =
						aListOfInventoryReportTransfer.inventoryReportTransfer[ j ];

					for ( int k = 0; k < aInventoryReportTransfer.lineItem.Length; k++ )
					{
						InventoryReportTransferLineItemType aInventoryReportTransferLineItem =
							aInventoryReportTransfer.lineItem[ k ];

						// Rebuilding the header for every row is what gives each row its own
						// array. Skipping it would make CreateCSVLine overwrite the array already
						// stored for the previous item.
						CreateHeader( pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message );

						CreateCSVLine( aListOfInventoryReportTransfer, aInventoryReportTransfer,
							aInventoryReportTransferLineItem );

						// Only a reference is stored. The next CreateHeader replaces the field,
						// not this array, so stored rows stay as written.
						aResultLines.Add( aLine_ );
					}
				}
			}

			return aResultLines.ToArray();
		}
		#region ( Private Methods )
		/// <summary>
		/// Writes columns 40 and up for one line item into the array CreateHeader just installed.
		/// Some objects are read without checks and must be present: buyer, seller,
		/// appropriationSection with its sender and receiver, tradeID, totalAmount, the transfer's
		/// seller pair, tradeSpecifics, both tradeSummary sides with their tradeTermInfo, and
		/// inventoryInfo. Optional objects and most single strings are checked, and a skipped write
		/// leaves the column null.
		/// </summary>
		private static void CreateCSVLine( ListOfInventoryReportTransferType pListOfInventoryReportTransfer,
			InventoryReportTransferType pInventoryReportTransfer, InventoryReportTransferLineItemType pInventoryReportTransferLineItem )
		{
			#region ( ListOfInventoryReportTransfer )
			//ListOfInventoryReportTransfer
			if ( pListOfInventoryReportTransfer.contentVersion != null )
			{
				aLine_[ 40 ] = pListOfInventoryReportTransfer.contentVersion.version;
			}
			if ( pListOfInventoryReportTransfer.documentStructureVersion != null )
			{
				aLine_[ 41 ] = pListOfInventoryReportTransfer.documentStructureVersion.version;
			}
			if ( pListOfInventoryReportTransfer.extensionInformation != null )
			{
				aLine_[ 42 ] = pListOfInventoryReportTransfer.extensionInformation.@namespace;
				aLine_[ 43 ] = pListOfInventoryReportTransfer.extensionInformation.version;
			}
			aLine_[ 52 ] = pListOfInventoryReportTransfer.buyer.gln;
			aLine_[ 56 ] = pListOfInventoryReportTransfer.buyer.code;
			aLine_[ 53 ] = pListOfInventoryReportTransfer.buyer.name;
			aLine_[ 44 ] = pListOfInventoryReportTransfer.seller.gln;
			aLine_[ 46 ] = pListOfInventoryReportTransfer.seller.code;
			aLine_[ 45 ] = pListOfInventoryReportTransfer.seller.name;
			#endregion

			#region ( InventoryReportTransfer )
			//InventoryReportTransfer
			aLine_[ 62 ] = pInventoryReportTransfer.appropriationSection.sender.gln;
			// The appropriation sender fills 62 and 63 and the receiver fills 64 and 65, gln first
			// and name second. A null name leaves its column null.
			if ( pInventoryReportTransfer.appropriationSection.sender.name != null )
			{
				aLine_[ 63 ] = pInventoryReportTransfer.appropriationSection.sender.name;
			}
			aLine_[ 64 ] = pInventoryReportTransfer.appropriationSection.receiver.gln;
			if ( pInventoryReportTransfer.appropriationSection.receiver.name != null )
			{
				aLine_[ 65 ] = pInventoryReportTransfer.appropriationSection.receiver.name;
			}

			// The trade number and the totals are copied directly as strings. The net prices
			// further down are value fields that are converted with ToString.
			aLine_[ 121 ] = pInventoryReportTransfer.tradeID.transferTradeNumber;

			aLine_[ 239 ] = pInventoryReportTransfer.totalAmount.sellingPriceTotal;
			aLine_[ 234 ] = pInventoryReportTransfer.totalAmount.netPriceTotal;

			// The transfer-level seller pair fills 48 (sender gln) and 49 (receiver gln), next to
			// the list-level seller columns 44 to 46.
			aLine_[ 48 ] = pInventoryReportTransfer.seller.sender.gln;
			aLine_[ 49 ] = pInventoryReportTransfer.seller.receiver.gln;

			// The transfer extension goes to 341, and the line-item extension further down goes to
			// 342.
			if ( pInventoryReportTransfer.@extension != null )
			{
				aLine_[ 341 ] = pInventoryReportTransfer.@extension.ToString();
			}
			#endregion

			#region ( InventoryReportTransferLineItem )
			//InventoryReportTransferLineItem
			aLine_[ 117 ] = pInventoryReportTransferLineItem.number;
			aLine_[ 131 ] = pInventoryReportTransferLineItem.tradeSpecifics.transferLineNumber;

			// Sender and receiver use neighbouring columns, sender first in each pair: selling
			// location 76/77, category 146/147, item code 152/153, item sub-code 179/180, trade
			// term 150/151.
			if ( pInventoryReportTransferLineItem.tradeSummary.sender.tradeTermInfo.sellingLocationCode != null )
			{
				aLine_[ 76 ] = pInventoryReportTransferLineItem.tradeSummary.sender.tradeTermInfo.sellingLocationCode;
			}

			// A null category number just leaves 146 null, but a missing tradeTermInfo on either
			// side throws NullReferenceException.
			aLine_[ 146 ] = pInventoryReportTransferLineItem.tradeSummary.sender.tradeTermInfo.buyerCategoryNumber;

			if ( pInventoryReportTransferLineItem.tradeSummary.sender.tradeBuyerInfo != null )
			{
				if ( pInventoryReportTransferLineItem.tradeSummary.sender.tradeBuyerInfo.buyerItemCode != null )
				{
					aLine_[ 152 ] = pInventoryReportTransferLineItem.tradeSummary.sender.tradeBuyerInfo.buyerItemCode;
				}
				if ( pInventoryReportTransferLineItem.tradeSummary.sender.tradeBuyerInfo.buyerItemSubCode != null )
				{
					aLine_[ 179 ] = pInventoryReportTransferLineItem.tradeSummary.sender.tradeBuyerInfo.buyerItemSubCode;
				}
				if ( pInventoryReportTransferLineItem.tradeSummary.sender.tradeBuyerInfo.tradeTermCode != null )
				{
					aLine_[ 150 ] = pInventoryReportTransferLineItem.tradeSummary.sender.tradeBuyerInfo.tradeTermCode;
				}
			}

			if ( pInventoryReportTransferLineItem.tradeSummary.receiver.tradeTermInfo.sellingLocationCode != null )
			{
				aLine_[ 77 ] = pInventoryReportTransferLineItem.tradeSummary.receiver.tradeTermInfo.sellingLocationCode;
			}
			aLine_[ 147 ] = pInventoryReportTransferLineItem.tradeSummary.receiver.tradeTermInfo.buyerCategoryNumber;
			if ( pInventoryReportTransferLineItem.tradeSummary.receiver.tradeBuyerInfo != null )
			{
				if ( pInventoryReportTransferLineItem.tradeSummary.receiver.tradeBuyerInfo.buyerItemCode != null )
				{
					aLine_[ 153 ] = pInventoryReportTransferLineItem.tradeSummary.receiver.tradeBuyerInfo.buyerItemCode;
				}
				if ( pInventoryReportTransferLineItem.tradeSummary.receiver.tradeBuyerInfo.buyerItemSubCode != null )
				{
					aLine_[ 180 ] = pInventoryReportTransferLineItem.tradeSummary.receiver.tradeBuyerInfo.buyerItemSubCode;
				}
				if ( pInventoryReportTransferLineItem.tradeSummary.receiver.tradeBuyerInfo.tradeTermCode != null )
				{
					aLine_[ 151 ] = pInventoryReportTransferLineItem.tradeSummary.receiver.tradeBuyerInfo.tradeTermCode;
				}
			}

			// Column 79 is the one the forecast converter also uses for buyingClassificationCode,
			// but here the value comes from tradeSummary itself rather than from a side's
			// tradeTermInfo.
			aLine_[ 79 ] = pInventoryReportTransferLineItem.tradeSummary.buyingClassificationCode;
			aLine_[ 97 ] = pInventoryReportTransferLineItem.tradeSummary.transferReasonCode;

			// Inventory date and quantity go to 283 and 263, not the 306 and 282 used by the
			// forecast converter. The date keeps only year, month and day joined by hyphens.
			aLine_[ 283 ] = pInventoryReportTransferLineItem.inventoryInfo.date.ToString( "yyyy-MM-dd" );
			aLine_[ 263 ] = pInventoryReportTransferLineItem.inventoryInfo.quantity.ToString();

			// Item identification, color and size fill the same columns as the forecast converter
			// (140–143, 154, 157, 160–167). Here, though, each string is also checked on its own
			// before it is written.
			if ( pInventoryReportTransferLineItem.tradeItemID != null )
			{
				if ( pInventoryReportTransferLineItem.tradeItemID.tradeItemCode != null )
				{
					aLine_[ 140 ] = pInventoryReportTransferLineItem.tradeItemID.tradeItemCode;
				}
				if ( pInventoryReportTransferLineItem.tradeItemID.supplierItemCode != null )
				{
					aLine_[ 142 ] = pInventoryReportTransferLineItem.tradeItemID.supplierItemCode;
				}
				if ( pInventoryReportTransferLineItem.tradeItemID.supplierItemSubCode != null )
				{
					aLine_[ 143 ] = pInventoryReportTransferLineItem.tradeItemID.supplierItemSubCode;
				}
				if ( pInventoryReportTransferLineItem.tradeItemID.brandName != null )
				{
					aLine_[ 154 ] = pInventoryReportTransferLineItem.tradeItemID.brandName;
				}
				if ( pInventoryReportTransferLineItem.tradeItemID.brandName_sbcs != null )
				{
					aLine_[ 157 ] = pInventoryReportTransferLineItem.tradeItemID.brandName_sbcs;
				}
			}

			if ( pInventoryReportTransferLineItem.color != null )
			{
				if ( pInventoryReportTransferLineItem.color.makerCode != null )
				{
					aLine_[ 160 ] = pInventoryReportTransferLineItem.color.makerCode;
				}
				if ( pInventoryReportTransferLineItem.color.description != null )
				{
					aLine_[ 162 ] = pInventoryReportTransferLineItem.color.description;
				}
				if ( pInventoryReportTransferLineItem.color.description_sbcs != null )
				{
					aLine_[ 163 ] = pInventoryReportTransferLineItem.color.description_sbcs;
				}
			}
			if ( pInventoryReportTransferLineItem.size != null )
			{
				if ( pInventoryReportTransferLineItem.size.makerCode != null )
				{
					aLine_[ 164 ] = pInventoryReportTransferLineItem.size.makerCode;
				}
				if ( pInventoryReportTransferLineItem.size.description != null )
				{
					aLine_[ 166 ] = pInventoryReportTransferLineItem.size.description;
				}
				if ( pInventoryReportTransferLineItem.size.description_sbcs != null )
				{
					aLine_[ 167 ] = pInventoryReportTransferLineItem.size.description_sbcs;
				}
			}

			// Buyer prices go to 212 and 206 and maker prices to 211 and 204, tax exclusive first.
			// They are string fields and are copied as they are, without conversion.
			if ( pInventoryReportTransferLineItem.buyerPrice != null )
			{
				if ( pInventoryReportTransferLineItem.buyerPrice.taxExclusivePrice != null )
				{
					aLine_[ 212 ] = pInventoryReportTransferLineItem.buyerPrice.taxExclusivePrice;
				}
				if ( pInventoryReportTransferLineItem.buyerPrice.taxInclusivePrice != null )
				{
					aLine_[ 206 ] = pInventoryReportTransferLineItem.buyerPrice.taxInclusivePrice;
				}
			}

			if ( pInventoryReportTransferLineItem.makerPrice != null )
			{
				if ( pInventoryReportTransferLineItem.makerPrice.taxExclusivePrice != null )
				{
					aLine_[ 211 ] = pInventoryReportTransferLineItem.makerPrice.taxExclusivePrice;
				}
				if ( pInventoryReportTransferLineItem.makerPrice.taxInclusivePrice != null )
				{
					aLine_[ 204 ] = pInventoryReportTransferLineItem.makerPrice.taxInclusivePrice;
				}
			}

			//NetPrice
			if ( pInventoryReportTransferLineItem.netPrice != null )
			{
				// Net prices pair sender and receiver columns: tax exclusive 198/199, tax
				// inclusive 200/201 and cost rate 332/333. Each is written only when its Specified
				// flag is set, so an absent value leaves the column null rather than showing a
				// default.
				if ( pInventoryReportTransferLineItem.netPrice.sender != null )
				{
					if ( pInventoryReportTransferLineItem.netPrice.sender.taxExclusivePriceSpecified )
					{
						aLine_[ 198 ] = pInventoryReportTransferLineItem.netPrice.sender.taxExclusivePrice.ToString();
					}
					if ( pInventoryReportTransferLineItem.netPrice.sender.taxInclusivePriceSpecified )
					{
						aLine_[ 200 ] = pInventoryReportTransferLineItem.netPrice.sender.taxInclusivePrice.ToString();
					}
					if ( pInventoryReportTransferLineItem.netPrice.sender.costRateSpecified )
					{
						aLine_[ 332 ] = pInventoryReportTransferLineItem.netPrice.sender.costRate.ToString();
					}
				}
				if ( pInventoryReportTransferLineItem.netPrice.receiver != null )
				{
					if ( pInventoryReportTransferLineItem.netPrice.receiver.taxExclusivePriceSpecified )
					{
						aLine_[ 199 ] = pInventoryReportTransferLineItem.netPrice.receiver.taxExclusivePrice.ToString();
					}
					if ( pInventoryReportTransferLineItem.netPrice.receiver.taxInclusivePriceSpecified )
					{
						aLine_[ 201 ] = pInventoryReportTransferLineItem.netPrice.receiver.taxInclusivePrice.ToString();
					}
					if ( pInventoryReportTransferLineItem.netPrice.receiver.costRateSpecified )
					{
						aLine_[ 333 ] = pInventoryReportTransferLineItem.netPrice.receiver.costRate.ToString();
					}
				}
			}

			if ( pInventoryReportTransferLineItem.@extension != null )
			{
				aLine_[ 342 ] = pInventoryReportTransferLineItem.@extension.ToString();
			}
			#endregion
		}
		#endregion

		#region ( Protected Methods )
		/// <summary>
		/// Starts each row by installing a fresh 431-column array as aLine_. It fills columns 0 to
		/// 17 from the envelope header when one is present, and 21 to 31 from the message; columns
		/// 11 and 18 to 20 are never written. The body is the same as the forecast converter's
		/// CreateHeader.
		/// </summary>
		protected static void CreateHeader( StandardBusinessDocumentHeader pHeader, MessageType pMessage )
		{
			aLine_ = new string[ 431 ];

			#region ( StandardBusinessDocumentHeader )
			// Without a header only the message columns are filled. pMessage, its
			// entityIdentification and its messageInfo must all be non-null.
			if ( pHeader != null )
			{
				aLine_[ 0 ] = pHeader.HeaderVersion;

				// Only the first sender and the first receiver are used; an empty array throws
				// IndexOutOfRangeException.
				Partner aSender = pHeader.Sender[ 0 ];
				aLine_[ 2 ] = aSender.Identifier.Authority;
				aLine_[ 1 ] = aSender.Identifier.Value;

				Partner aReceiver = pHeader.Receiver[ 0 ];
				aLine_[ 4 ] = aReceiver.Identifier.Authority;
				aLine_[ 3 ] = aReceiver.Identifier.Value;

				aLine_[ 5 ] = pHeader.DocumentIdentification.Standard;
				aLine_[ 6 ] = pHeader.DocumentIdentification.TypeVersion;
				aLine_[ 7 ] = pHeader.DocumentIdentification.InstanceIdentifier;
				aLine_[ 8 ] = pHeader.DocumentIdentification.Type;
				aLine_[ 9 ] = pHeader.DocumentIdentification.MultipleType.ToString();
				aLine_[ 10 ] = pHeader.DocumentIdentification.CreationDateAndTime.ToString( "yyyy-MM-dd HH:mm:ss" );

				if ( pHeader.BusinessScope != null )
				{
					for ( int i = 0; i < pHeader.BusinessScope.Length; i++ )
					{
						Scope aScope = pHeader.BusinessScope[ i ];

						// Any scope other than "Test" overwrites columns 15 to 17 unless they hold
						// "FinalReceiver", so otherwise the last such scope in the array is kept.
						switch ( aScope.InstanceIdentifier )
						{
							case "Test":
								aLine_[ 12 ] = aScope.Type;
								aLine_[ 13 ] = aScope.InstanceIdentifier;
								aLine_[ 14 ] = aScope.Identifier;
								break;
							case "FinalReceiver":
								aLine_[ 15 ] = aScope.Type;
								aLine_[ 16 ] = aScope.InstanceIdentifier;
								aLine_[ 17 ] = aScope.Identifier;
								break;
							default:
								// For scopes "A", "FinalReceiver" and "B" in that order, A is
								// written first and FinalReceiver then replaces it. B is skipped
								// because column 16 now holds "FinalReceiver". Matching is ordinal
								// and case-sensitive.
								if ( aLine_[ 16 ] != "FinalReceiver" )
								{
									aLine_[ 15 ] = aScope.Type;
									aLine_[ 16 ] = aScope.InstanceIdentifier;
									aLine_[ 17 ] = aScope.Identifier;
								}
								break;
						}
					}
				}
			}
			#endregion
			#region ( MessageInfo )

			aLine_[ 21 ] = pMessage.entityIdentification.uniqueCreatorIdentification;
			aLine_[ 22 ] = pMessage.messageInfo.senderStationAddress;
			aLine_[ 23 ] = pMessage.messageInfo.ultimateReceiverStationAddress;
			aLine_[ 24 ] = pMessage.messageInfo.immediateReceiverStationAddress;
			aLine_[ 25 ] = pMessage.messageInfo.numberOfTradingDocuments;

			if ( pMessage.messageInfo.systemInfo != null )
			{
				// Only indices 0 to 2 are mapped, to the key-value column pairs 26–27, 28–29 and
				// 30–31. Any later entries are looped over and ignored.
				for ( int i = 0; i < pMessage.messageInfo.systemInfo.Length; i++ )
				{
					SystemInfoType aSystemInfo = pMessage.messageInfo.systemInfo[ i ];

					switch ( i )
					{
						case 0:
							aLine_[ 26 ] = aSystemInfo.key;
							aLine_[ 27 ] = aSystemInfo.value;
							break;
						case 1:
							aLine_[ 28 ] = aSystemInfo.key;
							aLine_[ 29 ] = aSystemInfo.value;
							break;
						case 2:
							aLine_[ 30 ] = aSystemInfo.key;
							aLine_[ 31 ] = aSystemInfo.value;
							break;
					}
				}
			}

			#endregion
		}
		#endregion
	}
}
