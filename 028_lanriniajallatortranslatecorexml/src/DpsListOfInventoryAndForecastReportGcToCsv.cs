/*
 * Flattens a parsed business document into CSV rows of 431 string columns: one row per report line
 * item, or one row per shipping-desired entry when a line item carries that array. CreateCSV walks
 * the nested arrays of lists, reports and line items. For each row it first calls CreateHeader,
 * which fills the envelope and message columns. It then calls CreateCSVLine, which writes the
 * list, report and line-item columns into the same array before that array is added to the result.
 * Any column that no step writes stays null.
 */
using System;
using System.Collections.Generic;

using lanrinia.jallator.translate.common;
using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryandforecastreport;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
	/// <summary>
	/// DPSプロジェクトの13 計画・実績の授受（月進報）のフォーマット変換XML -> CSV を行う
	/// </summary>
	public class DpsListOfInventoryAndForecastReportGcToCsv
	{
		#region ( Private Const Value )

		#region static string aLine

		/// <summary>
		/// Holds the row currently being filled; CreateHeader replaces it with a fresh array for
		/// every output row, and CreateCSVLine writes into whatever array is current. It is kept
		/// per thread, so conversions running at the same time on different threads each fill
		/// their own rows.
		/// </summary>
		[ThreadStatic]
		private static string[] aLine_;
		#endregion
		#endregion

		#region ( Public Methods )

		/// <summary>
		/// 計画・実績データCSV変換
		/// </summary>
		/// <param name="pBusinessDocument">計画・実績データ</param>
		/// <returns></returns>
		public static string[][] CreateCSV( StandardBusinessDocument pBusinessDocument )
		{
			List< string[] > aResultLines = new List< string[] >();

			// Only the header and systemInfo are null-checked. A null message, or a null array at
			// any of the three nesting levels here, throws NullReferenceException, while an empty
			// array simply adds no rows.
			for ( int i = 0; i < pBusinessDocument.message.listOfInventoryAndForecastReport.Length; i++)
			{
				ListOfInventoryAndForecastReportType aListOfInventoryAndForecastReport =
					pBusinessDocument.message.listOfInventoryAndForecastReport[ i ];

				for ( int j = 0; j < aListOfInventoryAndForecastReport.inventoryAndForecastReport.Length; j++ )
				{
					InventoryAndForecastReportType aInventoryAndForecastReport =
						aListOfInventoryAndForecastReport.inventoryAndForecastReport[ j ];

					for ( int k = 0; k < aInventoryAndForecastReport.lineItem.Length; k++ )
					{
						InventoryAndForecastReportLineItemType aInventoryAndForecastReportLineItem =
							aInventoryAndForecastReport.lineItem[ k ];

						// A line item without shipping-desired entries still yields exactly one
						// row, with null passed for the entry. CreateCSVLine leaves columns 346 to
						// 348 empty because it tests the line item's array, not this argument.
						if ( aInventoryAndForecastReportLineItem.shippingDesiredInfo == null )
						{
							// The header columns are the same for every row but are rebuilt each
							// time, because this call is what swaps a new array into aLine_.
							// Without it, CreateCSVLine would write into the array already added
							// for the previous row.
							CreateHeader( pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message );

							CreateCSVLine( aListOfInventoryAndForecastReport, aInventoryAndForecastReport,
								aInventoryAndForecastReportLineItem, null );

							aResultLines.Add( aLine_ );
						}
						else
						{
							// Each entry gives its own full row. A line item with three entries
							// yields three rows that differ only in columns 346 to 348, and a
							// non-null but empty array yields no row for that item.
							for ( int l = 0; l < aInventoryAndForecastReportLineItem.shippingDesiredInfo.Length; l++ )
							{
								ShippingDesiredInformationType aShippindDesiredInfo =
									aInventoryAndForecastReportLineItem.shippingDesiredInfo[ l ];

								CreateHeader( pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message );

								CreateCSVLine( aListOfInventoryAndForecastReport, aInventoryAndForecastReport,
									aInventoryAndForecastReportLineItem, aShippindDesiredInfo );

								aResultLines.Add( aLine_ );
							}
						}
					}
				}
			}

			return aResultLines.ToArray();
		}
		#endregion

		#region (Private Methods)
		/// <summary>
		/// Fills columns 40 and up for one row and only writes into the array that CreateHeader
		/// just installed, so it must never run first. Optional parts are null-checked and leave
		/// their columns null when absent. Buyer, seller, shipTo, sellerLocation,
		/// tradeSummary.tradeTermInfo and inventoryInfo are read unchecked and must be present.
		/// Column numbers do not follow field order: for example, buyer gln, name and code go to
		/// 52, 53 and 56.
		/// </summary>
		private static void CreateCSVLine( ListOfInventoryAndForecastReportType pListOfInventoryAndForecastReport,
			InventoryAndForecastReportType pInventoryAndForecastReport, InventoryAndForecastReportLineItemType pInventoryAndForecastReportLineItem,
			ShippingDesiredInformationType pShippingDesiredInformationType )
		{
			#region ( ListOfInventoryAndForecastReport )
			//ListOfInventoryAndForecastReport
			if ( pListOfInventoryAndForecastReport.contentVersion != null )
			{
				aLine_[ 40 ] = pListOfInventoryAndForecastReport.contentVersion.version;
			}
			if ( pListOfInventoryAndForecastReport.documentStructureVersion != null )
			{
				aLine_[ 41 ] = pListOfInventoryAndForecastReport.documentStructureVersion.version;
			}
			if ( pListOfInventoryAndForecastReport.extensionInformation != null )
			{
				aLine_[ 42 ] = pListOfInventoryAndForecastReport.extensionInformation.@namespace;
				aLine_[ 43 ] = pListOfInventoryAndForecastReport.extensionInformation.version;
			}
			aLine_[ 52 ] = pListOfInventoryAndForecastReport.buyer.gln;
			aLine_[ 56 ] = pListOfInventoryAndForecastReport.buyer.code;
			aLine_[ 53 ] = pListOfInventoryAndForecastReport.buyer.name;
			aLine_[ 44 ] = pListOfInventoryAndForecastReport.seller.gln;
			aLine_[ 46 ] = pListOfInventoryAndForecastReport.seller.code;
			aLine_[ 45 ] = pListOfInventoryAndForecastReport.seller.name;
			#endregion

			#region ( InventoryAndForecastReport )
			//InventoryAndForecastReport
			aLine_[ 68 ] = pInventoryAndForecastReport.shipTo.gln;
			aLine_[ 69 ] = pInventoryAndForecastReport.shipTo.name;
			aLine_[ 47 ] = pInventoryAndForecastReport.sellerLocation.gln;
			aLine_[ 50 ] = pInventoryAndForecastReport.sellerLocation.code;
			if ( pInventoryAndForecastReport.@extension != null )
			{
				aLine_[ 341 ] = pInventoryAndForecastReport.@extension.ToString();
			}
			#endregion

			#region ( InventoryAndForecastReportLineItem )
			aLine_[ 117 ] = pInventoryAndForecastReportLineItem.number;
			aLine_[ 75 ] = pInventoryAndForecastReportLineItem.tradeSummary.tradeTermInfo.sellingLocationCode;
			aLine_[ 145 ] = pInventoryAndForecastReportLineItem.tradeSummary.tradeTermInfo.buyerCategoryNumber;

			aLine_[ 79 ] = pInventoryAndForecastReportLineItem.tradeSummary.tradeTermInfo.buyingClassificationCode;
			if ( pInventoryAndForecastReportLineItem.tradeSummary.tradeBuyerInfo != null )
			{
				aLine_[ 149 ] = pInventoryAndForecastReportLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;
				aLine_[ 178 ] = pInventoryAndForecastReportLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;
				aLine_[ 148 ] = pInventoryAndForecastReportLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode;
			}

			// The custom format keeps only year, month and day joined by hyphens and drops any
			// time of day.
			aLine_[ 306 ] = pInventoryAndForecastReportLineItem.inventoryInfo.date.ToString( "yyyy-MM-dd" );
			aLine_[ 282 ] = pInventoryAndForecastReportLineItem.inventoryInfo.bookQuantity.ToString();
			// Without this flag check, column 280 would hold a default value for a real quantity
			// the document never gave; with it, the column stays null.
			if ( pInventoryAndForecastReportLineItem.inventoryInfo.realQuantitySpecified )
			{
				aLine_[ 280 ] = pInventoryAndForecastReportLineItem.inventoryInfo.realQuantity.ToString();
			}

			if ( pInventoryAndForecastReportLineItem.tradeItemID != null )
			{
				aLine_[ 140 ] = pInventoryAndForecastReportLineItem.tradeItemID.tradeItemCode;
				aLine_[ 142 ] = pInventoryAndForecastReportLineItem.tradeItemID.supplierItemCode;
				aLine_[ 143 ] = pInventoryAndForecastReportLineItem.tradeItemID.supplierItemSubCode;
				aLine_[ 154 ] = pInventoryAndForecastReportLineItem.tradeItemID.brandName;
				aLine_[ 157 ] = pInventoryAndForecastReportLineItem.tradeItemID.brandName_sbcs;
			}

			if ( pInventoryAndForecastReportLineItem.color != null )
			{
				aLine_[ 160 ] = pInventoryAndForecastReportLineItem.color.makerCode;
				aLine_[ 162 ] = pInventoryAndForecastReportLineItem.color.description;
				aLine_[ 163 ] = pInventoryAndForecastReportLineItem.color.description_sbcs;
			}
			if ( pInventoryAndForecastReportLineItem.size != null )
			{
				aLine_[ 164 ] = pInventoryAndForecastReportLineItem.size.makerCode;
				aLine_[ 166 ] = pInventoryAndForecastReportLineItem.size.description;
				aLine_[ 167 ] = pInventoryAndForecastReportLineItem.size.description_sbcs;
			}

			// Buyer prices go to 212 (tax exclusive) and 206 (tax inclusive), and maker prices go
			// to 211 and 204. Each is written only when both the price object and that price are
			// non-null.
			if ( pInventoryAndForecastReportLineItem.buyerPrice != null )
			{
				if ( pInventoryAndForecastReportLineItem.buyerPrice.taxExclusivePrice != null )
				{
					aLine_[ 212 ] = pInventoryAndForecastReportLineItem.buyerPrice.taxExclusivePrice.ToString();
				}
				if ( pInventoryAndForecastReportLineItem.buyerPrice.taxInclusivePrice != null )
				{
					aLine_[ 206 ] = pInventoryAndForecastReportLineItem.buyerPrice.taxInclusivePrice.ToString();
				}
			}

			if ( pInventoryAndForecastReportLineItem.makerPrice != null )
			{
				if ( pInventoryAndForecastReportLineItem.makerPrice.taxExclusivePrice != null )
				{
					aLine_[ 211 ] = pInventoryAndForecastReportLineItem.makerPrice.taxExclusivePrice.ToString();
				}
				if ( pInventoryAndForecastReportLineItem.makerPrice.taxInclusivePrice != null )
				{
					aLine_[ 204 ] = pInventoryAndForecastReportLineItem.makerPrice.taxInclusivePrice.ToString();
				}
			}

			if ( pInventoryAndForecastReportLineItem.@extension != null )
			{
				aLine_[ 342 ] = pInventoryAndForecastReportLineItem.@extension.ToString();
			}

			#region ( ShippingDesiredInformation )
			//ShippingDesiredInformation
			if ( pInventoryAndForecastReportLineItem.shippingDesiredInfo != null )
			{
				// Reached only when the line item has shipping-desired entries, so the passed
				// entry must then be non-null. CreateCSV keeps this rule by passing null only when
				// that array is null.
				aLine_[ 346 ] = pShippingDesiredInformationType.number;
				// Date and quantity each depend on their own Specified flag, so an entry may fill
				// 346 alone, or 346 with either or both of 347 and 348.
				if ( pShippingDesiredInformationType.dateSpecified )
				{
					aLine_[ 347 ] = pShippingDesiredInformationType.date.ToString( "yyyy-MM-dd" );
				}
				if ( pShippingDesiredInformationType.quantitySpecified )
				{
					aLine_[ 348 ] = pShippingDesiredInformationType.quantity.ToString();
				}
			}
			#endregion
			#endregion
		}
		#endregion

		#region ( Protected Methods )

		/// <summary>
		/// This is the only place aLine_ is assigned, so each call starts a row with all 431
		/// columns null. It fills columns 0 to 17 from the envelope header and 21 to 31 from the
		/// message; columns 11 and 18 to 20 are never written.
		/// </summary>
		protected static void CreateHeader( StandardBusinessDocumentHeader pHeader, MessageType pMessage )
		{
			aLine_ = new string[ 431 ];

			#region ( StandardBusinessDocumentHeader )
			// A missing header leaves columns 0 to 17 null, but the message below is read without
			// a check and must be present.
			if ( pHeader != null )
			{
				aLine_[ 0 ] = pHeader.HeaderVersion;

				// Only the first sender and the first receiver are written; an empty array throws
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

						// A "Test" scope goes to columns 12 to 14. Every other scope, including
						// "FinalReceiver", shares columns 15 to 17, so among several such scopes
						// the last one wins, but none overwrites "FinalReceiver".
						switch ( aScope.InstanceIdentifier )
						{
							// The string switch matches ordinally and case-sensitively, so "test"
							// or a null identifier falls to the default branch.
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
				for ( int i = 0; i < pMessage.messageInfo.systemInfo.Length; i++ )
				{
					SystemInfoType aSystemInfo = pMessage.messageInfo.systemInfo[ i ];

					// Only the first three systemInfo entries are kept, as key-value pairs in
					// columns 26–27, 28–29 and 30–31. With five entries, the fourth and fifth are
					// ignored.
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
