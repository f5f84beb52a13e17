/*
 * Turns a department-store sales-data report document into CSV rows, one per line item. CreateCSV
 * walks report lists, reports and line items. For each line item, CreateHeader puts a fresh
 * 431-slot array into the per-thread field aLine_ and fills the header and message slots.
 * CreateCSVLine then writes list, report and line-item values into that array before it is stored.
 * CreateCSVLine relies on that call order, since it has no array of its own.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_salesdatareportitem;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
	/// <summary>
	/// DpsListOfSalesDataReportItemGc→Csv 
	/// </summary>
	public class DpsListOfSalesDataReportItemGcToCsv
	{
		#region 変数
		/// <summary>
		/// １行
		/// </summary>
		[ThreadStatic]
		private static string[] aLine_;
		#endregion

		#region CSV変換メソッド
		/// <summary>
		/// CSV出力用の配列作成
		/// </summary>
		/// <param name="pBusinessDocument">対象となるXMLデータ</param>
		/// <returns>CSV出力用の配列</returns>
		public static string[][] CreateCSV(StandardBusinessDocument pBusinessDocument)
		{
			List<string[]> listResult = new List<string[]>();

			// message, each list, each report and each lineItem array are read unguarded and must
			// be present; an empty array yields no rows. Example: two lists, each with one report
			// of two line items, give four rows.
			for (int i = 0; i < pBusinessDocument.message.listOfSalesDataReportItem.Length; i++)
			{
				var listOfSDR = pBusinessDocument.message.listOfSalesDataReportItem[i];
				for (int j = 0; j < listOfSDR.salesDataReportItem.Length; j++)
				{
					var sdr = listOfSDR.salesDataReportItem[j];
					for (int k = 0; k < sdr.lineItem.Length; k++)
					{
						var sdrlineItem = sdr.lineItem[k];

						//	CSVヘッダー情報の取得
						CreateHeader(pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message);
						// Must follow CreateHeader: it writes into the array CreateHeader just
						// allocated, so calling it first would write into the previous row's
						// array.
						CreateCSVLine(listOfSDR, sdr, sdrlineItem);
						// aLine_ is kept per thread, so conversions on different threads
						// do not share it.
						listResult.Add(aLine_);
					}
				}
			}
			// Rows keep document order: list, then report, then line item.
			return listResult.ToArray();
		}

		/// <summary>
		/// CSVの一行を作成
		/// </summary>
		/// <param name="pListOfSDR">リストオブ文書ルート情報</param>
		/// <param name="pSDR">文書ルート情報</param>
		/// <param name="pSalesDataReportItemLineItem">明細情報</param>
		private static void CreateCSVLine(ListOfSalesDataReportItemType pListOfSDR, SalesDataReportItemType pSDR, SalesDataReportItemLineItemType pSalesDataReportItemLineItem)
		{
			//	ヘッダー情報
			if (pListOfSDR.contentVersion != null)
			{
				// Slots 40 to 43 are set only when their optional group exists, and otherwise stay
				// null.
				aLine_[40] = pListOfSDR.contentVersion.version;
			}
			if (pListOfSDR.documentStructureVersion != null)
			{
				aLine_[41] = pListOfSDR.documentStructureVersion.version;
			}
			if (pListOfSDR.extensionInformation != null)
			{
				aLine_[42] = pListOfSDR.extensionInformation.@namespace;
				aLine_[43] = pListOfSDR.extensionInformation.version;
			}
			//	パーティ
			aLine_[52] = pListOfSDR.buyer.gln;
			// Buyer and seller are read unguarded and must be present; their GLN, name and code
			// fill 52, 53 and 56 and 44, 45 and 46, the same layout as the return-notification
			// converter.
			aLine_[56] = pListOfSDR.buyer.code;
			aLine_[53] = pListOfSDR.buyer.name;
			aLine_[44] = pListOfSDR.seller.gln;
			aLine_[46] = pListOfSDR.seller.code;
			aLine_[45] = pListOfSDR.seller.name;

			//	ヘッダー情報
			aLine_[58] = pSDR.ownershipLocation.gln;
			// ownershipLocation is required, while sellerLocation is optional and leaves 47 and 50
			// null when absent.
			aLine_[59] = pSDR.ownershipLocation.name;
			if (pSDR.sellerLocation != null)
			{
				aLine_[47] = pSDR.sellerLocation.gln;
				aLine_[50] = pSDR.sellerLocation.code;
			}

			//	拡張
			if (pSDR.extension != null)
			{
				// The report-level extension goes to 341 as its ToString text.
				aLine_[341] = pSDR.extension?.ToString();
			}


			//	アイテム

			aLine_[117] = pSalesDataReportItemLineItem.number;
			// tradeSummary and its tradeTermInfo are read without checks; the sales date is
			// formatted year-month-day.
			aLine_[113] = pSalesDataReportItemLineItem.tradeSummary.declaredCode;
			aLine_[298] = pSalesDataReportItemLineItem.tradeSummary.salesDate.ToString("yyyy-MM-dd");
			aLine_[75] = pSalesDataReportItemLineItem.tradeSummary.tradeTermInfo.sellingLocationCode;
			aLine_[145] = pSalesDataReportItemLineItem.tradeSummary.tradeTermInfo.buyerCategoryNumber;
			aLine_[79] = pSalesDataReportItemLineItem.tradeSummary.tradeTermInfo.buyingClassificationCode;
			aLine_[80] = pSalesDataReportItemLineItem.tradeSummary.tradeTermInfo.buyingClassificationName;
			// Inside tradeBuyerInfo the fields are copied without per-field checks, unlike the
			// return-notification converter; a null field simply leaves its slot null.
			if (pSalesDataReportItemLineItem.tradeSummary.tradeBuyerInfo != null)
			{
				aLine_[149] = pSalesDataReportItemLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;
				aLine_[178] = pSalesDataReportItemLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;
				aLine_[148] = pSalesDataReportItemLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode;
			}
			aLine_[261] = pSalesDataReportItemLineItem.tradeSummary.salesQuantity.ToString();
			// Prices go to fixed slots: retail 205 excluding tax and 214 including it, the retail
			// total 249 and 250, discount amount 246 and rate 245; each is written only when
			// present.
			if (pSalesDataReportItemLineItem.tradeSummary.retailPrice != null)
			{
				if (pSalesDataReportItemLineItem.tradeSummary.retailPrice.taxExclusivePrice != null)
				{
					aLine_[205] = pSalesDataReportItemLineItem.tradeSummary.retailPrice.taxExclusivePrice.ToString();
				}
				if (pSalesDataReportItemLineItem.tradeSummary.retailPrice.taxInclusivePrice != null)
				{
					aLine_[214] = pSalesDataReportItemLineItem.tradeSummary.retailPrice.taxInclusivePrice.ToString();
				}
			}
			if (pSalesDataReportItemLineItem.tradeSummary.retailPriceTotal != null)
			{
				if (pSalesDataReportItemLineItem.tradeSummary.retailPriceTotal.taxExclusivePrice != null)
				{
					aLine_[249] = pSalesDataReportItemLineItem.tradeSummary.retailPriceTotal.taxExclusivePrice.ToString();
				}
				if (pSalesDataReportItemLineItem.tradeSummary.retailPriceTotal.taxInclusivePrice != null)
				{
					aLine_[250] = pSalesDataReportItemLineItem.tradeSummary.retailPriceTotal.taxInclusivePrice.ToString();
				}
			}
			if (pSalesDataReportItemLineItem.tradeSummary.discount != null)
			{
				if (pSalesDataReportItemLineItem.tradeSummary.discount.discountForAmount != null)
				{
					aLine_[246] = pSalesDataReportItemLineItem.tradeSummary.discount.discountForAmount.ToString();
				}
				if (pSalesDataReportItemLineItem.tradeSummary.discount.discountForRate != null)
				{
					aLine_[245] = pSalesDataReportItemLineItem.tradeSummary.discount.discountForRate.ToString();
				}
			}
			// The three sales codes go to 100, 110 and 112, only when set.
			if (pSalesDataReportItemLineItem.tradeSummary.properSaleCode != null)
			{
				aLine_[100] = pSalesDataReportItemLineItem.tradeSummary.properSaleCode;
			}
			if (pSalesDataReportItemLineItem.tradeSummary.employeesSalesCode != null)
			{
				aLine_[110] = pSalesDataReportItemLineItem.tradeSummary.employeesSalesCode;
			}
			if (pSalesDataReportItemLineItem.tradeSummary.salesClassificationCode != null)
			{
				aLine_[112] = pSalesDataReportItemLineItem.tradeSummary.salesClassificationCode;
			}
			// The item, colour and size groups copy all their fields once the group exists; colour
			// and size standard codes go to 161 and 165, which the return-notification converter
			// does not fill.
			if (pSalesDataReportItemLineItem.tradeItemID != null)
			{
				aLine_[140] = pSalesDataReportItemLineItem.tradeItemID.tradeItemCode;
				aLine_[142] = pSalesDataReportItemLineItem.tradeItemID.supplierItemCode;
				aLine_[143] = pSalesDataReportItemLineItem.tradeItemID.supplierItemSubCode;
				aLine_[154] = pSalesDataReportItemLineItem.tradeItemID.brandName;
				aLine_[157] = pSalesDataReportItemLineItem.tradeItemID.brandName_sbcs;
			}
			if (pSalesDataReportItemLineItem.color != null)
			{
				aLine_[161] = pSalesDataReportItemLineItem.color.standardCode;
				aLine_[160] = pSalesDataReportItemLineItem.color.makerCode;
				aLine_[162] = pSalesDataReportItemLineItem.color.description;
				aLine_[163] = pSalesDataReportItemLineItem.color.description_sbcs;
			}
			if (pSalesDataReportItemLineItem.size != null)
			{
				aLine_[165] = pSalesDataReportItemLineItem.size.standardCode;
				aLine_[164] = pSalesDataReportItemLineItem.size.makerCode;
				aLine_[166] = pSalesDataReportItemLineItem.size.description;
				aLine_[167] = pSalesDataReportItemLineItem.size.description_sbcs;
			}
			if (pSalesDataReportItemLineItem.buyerPrice != null)
			{
				// buyerPrice excluding tax goes to 212 and including tax to 206.
				if (pSalesDataReportItemLineItem.buyerPrice.taxExclusivePrice != null)
				{
					aLine_[212] = pSalesDataReportItemLineItem.buyerPrice.taxExclusivePrice.ToString();
				}
				if (pSalesDataReportItemLineItem.buyerPrice.taxInclusivePrice != null)
				{
					aLine_[206] = pSalesDataReportItemLineItem.buyerPrice.taxInclusivePrice.ToString();
				}
			}
			//	DL項目
			if (pSalesDataReportItemLineItem.displaySpace != null)
			{
				aLine_[111] = pSalesDataReportItemLineItem.displaySpace.sellingLocationTypeCode;
			}

			//	拡張
			if (pSalesDataReportItemLineItem.extension != null)
			{
				// Line-item extensions go to 342, separate from the report's extension in 341.
				aLine_[342] = pSalesDataReportItemLineItem.extension?.ToString();
			}
		}
		#endregion

		#region CSVのヘッダー作成
		/// <summary>
		/// CSVのヘッダー作成
		/// </summary>
		/// <param name="pHeader">ヘッダー情報</param>
		protected static void CreateHeader(StandardBusinessDocumentHeader pHeader, MessageType pMessage)
		{
			// A new array per call gives every row its own storage; slots written nowhere stay
			// null and become empty columns when formatted.
			aLine_ = new string[431];

			if (pHeader != null)
			{
				aLine_[0] = pHeader.HeaderVersion;
				// Only the first sender and receiver are read, so both arrays need an element.
				Partner partner1 = pHeader.Sender[0];
				aLine_[2] = partner1.Identifier.Authority;
				aLine_[1] = partner1.Identifier.Value;
				Partner partner2 = pHeader.Receiver[0];
				aLine_[4] = partner2.Identifier.Authority;
				aLine_[3] = partner2.Identifier.Value;
				aLine_[5] = pHeader.DocumentIdentification.Standard;
				aLine_[6] = pHeader.DocumentIdentification.TypeVersion;
				aLine_[7] = pHeader.DocumentIdentification.InstanceIdentifier;
				aLine_[8] = pHeader.DocumentIdentification.Type;
				aLine_[9] = pHeader.DocumentIdentification.MultipleType.ToString();
				aLine_[10] = pHeader.DocumentIdentification.CreationDateAndTime.ToString("yyyy-MM-dd HH:mm:ss");

				if (pHeader.BusinessScope != null)
				{
					for (int i = 0; i < pHeader.BusinessScope.Length; i++)
					{
						Scope scope = pHeader.BusinessScope[i];
						// Test scopes fill 12 to 14; every other identifier competes for 15 to 17.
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
								// Once FinalReceiver holds slot 16, later other scopes are
								// skipped: scopes A, FinalReceiver, B leave FinalReceiver, while
								// A, B alone leave B.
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
			// Message fields are read unguarded even when the header is null, so pMessage,
			// entityIdentification and messageInfo must be present.
			aLine_[21] = pMessage.entityIdentification.uniqueCreatorIdentification;
			aLine_[22] = pMessage.messageInfo.senderStationAddress;
			aLine_[23] = pMessage.messageInfo.ultimateReceiverStationAddress;
			aLine_[24] = pMessage.messageInfo.immediateReceiverStationAddress;
			aLine_[25] = pMessage.messageInfo.numberOfTradingDocuments;
			if (pMessage.messageInfo.systemInfo != null)
			{
				for (int i = 0; i < pMessage.messageInfo.systemInfo.Length; i++)
				{
					SystemInfoType systemInfo = pMessage.messageInfo.systemInfo[i];
					// Only entries 0 to 2 are copied, into 26/27, 28/29 and 30/31; later entries
					// are ignored.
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
		}
		#endregion
	}
}
