/*
 * Numbers the envelope fields with values 0 to 31, below the 40 where the document body enums
 * start, so the two ranges never overlap.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
	public enum EnumHeader
	{
		HeaderVersion = 0,
		Sender_Identifier_Value = 1,
		Sender_Identifier_authority = 2,
		Receiver_Identifier_Value = 3,
		Receiver_Identifier_authority = 4,
		DocumentIdentification_Standard = 5,
		DocumentIdentification_TypeVersion = 6,
		DocumentIdentification_InstanceIdentifier = 7,
		DocumentIdentification_Type = 8,
		DocumentIdentification_MultipleType = 9,
		DocumentIdentification_CreationDateAndTime = 10,
		Manifest = 11,
		/// <summary>
		/// The business scope entries come in triples. TypeNN is 3·NN + 9, followed by
		/// InstanceIdentifier and Identifier, so Type03 is 18 and Identifier03 is 20.
		/// </summary>
		BusinessScope_Scope_Type01 = 12,
		BusinessScope_Scope_InstanceIdentifier01 = 13,
		BusinessScope_Scope_Identifier01 = 14,
		BusinessScope_Scope_Type02 = 15,
		BusinessScope_Scope_InstanceIdentifier02 = 16,
		BusinessScope_Scope_Identifier02 = 17,
		BusinessScope_Scope_Type03 = 18,
		BusinessScope_Scope_InstanceIdentifier03 = 19,
		BusinessScope_Scope_Identifier03 = 20,
		entityIdentification_uniqueCreatorIdentification = 21,
		messageInfo_senderStationAddress = 22,
		messageInfo_ultimateReceiverStationAddress = 23,
		messageInfo_immediateReceiverStationAddress = 24,
		messageInfo_numberOfTradingDocuments = 25,
		/// <summary>
		/// System info keys and values alternate from 26. keyNN is 24 + 2·NN, so key03 is 30 and
		/// value03 is 31.
		/// </summary>
		messageInfo_systemInfo_key01 = 26,
		messageInfo_systemInfo_value01 = 27,
		messageInfo_systemInfo_key02 = 28,
		messageInfo_systemInfo_value02 = 29,
		messageInfo_systemInfo_key03 = 30,
		messageInfo_systemInfo_value03 = 31,

		MAX_ITEM_COUNT = 431
	}
}
