/*
 * Turns a consignment return-notification document into CSV rows, one per line item. CreateCSV
 * walks notification lists, notifications and line items. For each line item, CreateHeader puts a
 * fresh 431-slot array into the per-thread field aLine_ and fills the header and message slots.
 * CreateCSVLine then writes the list, notification and line-item slots into that same array, and
 * CreateCSV stores the array as a row. The helpers must run in that order, because CreateCSVLine
 * writes into whatever array CreateHeader last allocated.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using lanrinia.jallator.translate.common.department.v1_0.gc.consignment_returnnotification;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
	/// <summary>
	/// ConListOfReturnNotificationGc to Csv コンバータ
	/// </summary>
	public class ConListOfReturnNotificationGcToCsv
	{
		#region 一行情報を文字配列
		/// <summary>
		/// 一行
		/// </summary>
		[ThreadStatic]
		private static string[] aLine_;
		#endregion

		#region CSV配列を返却
		/// <summary>
		/// CSV配列を返却
		/// </summary>
		/// <param name="pBusinessDocument">対象となるXMLデータ</param>
		/// <returns>CSV用文字列</returns>
		public static string[][] CreateCSV(StandardBusinessDocument pBusinessDocument)
		{
			//	出力配列
			List<string[]> listResult = new List<string[]>();

			// Every level is read without a null check, so message, each list, each notification
			// and each lineItem array must be present; an empty array at any level just yields no
			// rows. Example: one list with two notifications holding three and one line items
			// gives four rows.
			for (int i = 0; i < pBusinessDocument.message.listOfConReturnNotification.Length; i++)
			{
				var listOfConReturnNotification = pBusinessDocument.message.listOfConReturnNotification[i];
				for (int j = 0; j < listOfConReturnNotification.conReturnNotification.Length; j++)
				{
					var conReturnNotification = listOfConReturnNotification.conReturnNotification[j];
					for (int k = 0; k < conReturnNotification.lineItem.Length; k++)
					{
						// The header is rebuilt per line item rather than once per document so
						// that each row gets its own array; reusing one array would make every
						// stored row the same object, showing the last item.
						var conReturnNotificationLineItem = conReturnNotification.lineItem[k];

						//	CSVヘッダー情報の取得
						CreateHeader(pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message);
						//	CSV情報の作成
						CreateCSVLine(listOfConReturnNotification, conReturnNotification, conReturnNotificationLineItem);
						//	出力配列に格納
						listResult.Add(aLine_);
					}
				}
			}
			// Each element is the array built for one line item, in document order.
			return listResult.ToArray();
		}
		#endregion

		#region CSVの一行情報を作成
		/// <summary>
		/// CSVの一行情報を作成
		/// </summary>
		/// <param name="pListOfConReturnNotification">リストオブ文書ルート情報</param>
		/// <param name="pConReturnNotification">文書ルート情報</param>
		/// <param name="pConReturnNotificationLineItem">明細情報</param>
		private static void CreateCSVLine(ListOfConReturnNotificationType pListOfConReturnNotification, ConReturnNotificationType pConReturnNotification, ConReturnNotificationLineItemType pConReturnNotificationLineItem)
		{
			// Optional groups are guarded and their slots stay null when absent, which the
			// formatter writes as empty columns. Buyer, seller, tradeSummary, ownershipLocation,
			// tradeTermInfo, the line item's tradeSummary and returnQuantity are read unguarded
			// and must be present.
			if (pListOfConReturnNotification.contentVersion != null)
			{
				aLine_[40] = pListOfConReturnNotification.contentVersion.version;
			}
			if (pListOfConReturnNotification.documentStructureVersion != null)
			{
				aLine_[41] = pListOfConReturnNotification.documentStructureVersion.version;
			}
			if (pListOfConReturnNotification.extensionInformation != null)
			{
				aLine_[42] = pListOfConReturnNotification.extensionInformation.@namespace;
				aLine_[43] = pListOfConReturnNotification.extensionInformation.version;
			}
			// Party slots follow a fixed layout shared with the sales-data converter: seller GLN,
			// name and code in 44, 45 and 46, and buyer GLN, name and code in 52, 53 and 56.
			aLine_[52] = pListOfConReturnNotification.buyer.gln;
			aLine_[56] = pListOfConReturnNotification.buyer.code;
			aLine_[53] = pListOfConReturnNotification.buyer.name;
			aLine_[44] = pListOfConReturnNotification.seller.gln;
			aLine_[46] = pListOfConReturnNotification.seller.code;
			aLine_[45] = pListOfConReturnNotification.seller.name;
			aLine_[58] = pConReturnNotification.tradeSummary.ownershipLocation.gln;
			aLine_[127] = pConReturnNotification.tradeSummary.checkNumber;
			if (pConReturnNotification.tradeSummary.tradeTermInfo.sellingLocationCode != null)
			{
				aLine_[75] = pConReturnNotification.tradeSummary.tradeTermInfo.sellingLocationCode;
			}
			aLine_[145] = pConReturnNotification.tradeSummary.tradeTermInfo.buyerCategoryNumber;
			// The redelivery date is formatted as year-month-day, with no time part.
			aLine_[293] = pConReturnNotification.tradeSummary.redeliverDate.ToString("yyyy-MM-dd");
			if (pConReturnNotification.tradeSummary.redeliverReasonCode != null)
			{
				aLine_[99] = pConReturnNotification.tradeSummary.redeliverReasonCode;
			}
			if (pConReturnNotification.extension != null)
			{
				// The extension object is written through its ToString, so the column holds
				// whatever text that type produces.
				aLine_[341] = pConReturnNotification.extension?.ToString();
			}
			// Line-item fields start here; each nested group such as tradeBuyerInfo, tradeItemID,
			// color and size is checked before its fields, and each field is checked again, so a
			// missing one leaves its slot null.
			aLine_[117] = pConReturnNotificationLineItem.number;
			aLine_[135] = pConReturnNotificationLineItem.tradeSummary.checkLineNumber;
			if (pConReturnNotificationLineItem.tradeSummary.tradeBuyerInfo != null)
			{
				if (pConReturnNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode != null)
				{
					aLine_[149] = pConReturnNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;
				}
				if (pConReturnNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode != null)
				{
					aLine_[178] = pConReturnNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;
				}
			}
			if (pConReturnNotificationLineItem.tradeItemID != null)
			{
				if (pConReturnNotificationLineItem.tradeItemID.tradeItemCode != null)
				{
					aLine_[140] = pConReturnNotificationLineItem.tradeItemID.tradeItemCode;
				}
				if (pConReturnNotificationLineItem.tradeItemID.supplierItemCode != null)
				{
					aLine_[142] = pConReturnNotificationLineItem.tradeItemID.supplierItemCode;
				}
				if (pConReturnNotificationLineItem.tradeItemID.supplierItemSubCode != null)
				{
					aLine_[143] = pConReturnNotificationLineItem.tradeItemID.supplierItemSubCode;
				}
				if (pConReturnNotificationLineItem.tradeItemID.brandName != null)
				{
					aLine_[154] = pConReturnNotificationLineItem.tradeItemID.brandName;
				}
				if (pConReturnNotificationLineItem.tradeItemID.brandName_sbcs != null)
				{
					aLine_[157] = pConReturnNotificationLineItem.tradeItemID.brandName_sbcs;
				}
			}
			if (pConReturnNotificationLineItem.color != null)
			{
				if (pConReturnNotificationLineItem.color.makerCode != null)
				{
					aLine_[160] = pConReturnNotificationLineItem.color.makerCode;
				}
				if (pConReturnNotificationLineItem.color.description != null)
				{
					aLine_[162] = pConReturnNotificationLineItem.color.description;
				}
				if (pConReturnNotificationLineItem.color.description_sbcs != null)
				{
					aLine_[163] = pConReturnNotificationLineItem.color.description_sbcs;
				}
			}
			if (pConReturnNotificationLineItem.size != null)
			{
				if (pConReturnNotificationLineItem.size.makerCode != null)
				{
					aLine_[164] = pConReturnNotificationLineItem.size.makerCode;
				}
				if (pConReturnNotificationLineItem.size.description != null)
				{
					aLine_[166] = pConReturnNotificationLineItem.size.description;
				}
				if (pConReturnNotificationLineItem.size.description_sbcs != null)
				{
					aLine_[167] = pConReturnNotificationLineItem.size.description_sbcs;
				}
			}
			// The return quantity is converted with ToString into slot 278; a null returnQuantity
			// makes this line throw and ends the whole conversion.
			aLine_[278] = pConReturnNotificationLineItem.returnQuantity.quantity.ToString();
			if (pConReturnNotificationLineItem.extension != null)
			{
				aLine_[342] = pConReturnNotificationLineItem.extension?.ToString();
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
			// Header slots: 0 to 10 come from the standard header, 12 to 17 from business scopes,
			// and 21 to 31 from message info.
			aLine_ = new string[431];

			if (pHeader != null)
			{
				aLine_[0] = pHeader.HeaderVersion;
				// Only the first sender and receiver are used, so both arrays need at least one
				// element.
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
						// "FinalReceiver" and any other identifier both fill slots 15 to 17, and a
						// later scope overwrites an earlier one, so only the last non-Test scope
						// remains, except that no other scope overwrites "FinalReceiver".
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
								// Example: scopes A, FinalReceiver, B leave FinalReceiver in slots
								// 15 to 17, since A is overwritten and B is skipped by this check.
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
			// pMessage, entityIdentification and messageInfo are not null-checked and must be
			// present even when the header is null.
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
					// Only entries 0 to 2 are kept, in slot pairs 26/27, 28/29 and 30/31; a fourth
					// entry and beyond is ignored.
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
