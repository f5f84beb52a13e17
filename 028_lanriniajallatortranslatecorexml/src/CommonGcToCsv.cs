/*
 * Fills the leading slots of one CSV row from a document's standard header and message info.
 * CreateHeader puts a fresh 431-slot array into the static field aLine_ on each call and fills it,
 * leaving it in place for further fields to be written into it.
 */
using System;
using lanrinia.jallator.translate.common.department.v1_0.gc.purchase_order;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
	/// <summary>
	/// 共通変換CSV出力
	/// </summary>
	public class CommonGcToCsv
	{
		/// <summary>
		/// 一行
		/// </summary>
		protected static string[] aLine_;


		#region ヘッダー取得
		/// <summary>
		/// CSVのヘッダー作成
		/// </summary>
		/// <param name="pHeader">ヘッダー情報</param>
		protected static void CreateHeader(StandardBusinessDocumentHeader pHeader, MessageType pMessage)
		{
			// A new array on every call means an earlier row is never overwritten; slots no source
			// writes, such as 11 and 18 to 20, stay null.
			aLine_ = new string[431];

			if (pHeader != null)
			{
				aLine_[0] = pHeader.HeaderVersion;
				// Only the first sender and the first receiver are copied, so both arrays need at
				// least one element.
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
						// With several scopes, a later one overwrites an earlier one in the same
						// slots; every identifier except "Test" lands in slots 15 to 17.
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
								aLine_[15] = scope.Type;
								aLine_[16] = scope.InstanceIdentifier;
								aLine_[17] = scope.Identifier;
								break;
						}
					}
				}
			}
			// Unlike the header, pMessage and its entityIdentification and messageInfo are read
			// without a null check, so they must be present.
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
					// Only the first three entries are kept, in slot pairs 26/27, 28/29 and 30/31;
					// with four entries, the last falls to the default case and is dropped.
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
