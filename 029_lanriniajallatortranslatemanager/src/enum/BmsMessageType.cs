namespace lanrinia.jallator.translate.manager.@enum
{
	/// <summary>
	/// The description of enum type.
	///  EDIメッセージのタイプ定義
	/// </summary>
	public sealed class BmsMessageType
	{
		/// <summary>
		/// Values are set only through the private constructor, so the static fields below are the
		/// only instances and each value is fixed once built.
		/// </summary>
		private int val;
		/// <summary>
		/// The message is what ToString returns; the translators pass it to
		/// SchemaUtility.GetNamespaces to pick namespaces, so it names a group of messages rather
		/// than a single one.
		/// </summary>
		private string message;
		
		/// <summary>
		/// Gets the Value property.
		/// </summary>
		/// <returns>The Value.</returns>
		public int Value {
			// The leading zeros in the literals below are only layout; C# reads 0119 as the
			// decimal 119, not as octal.
			get {
				return val;
			}
			// The setter is private and never used, so Value cannot change after construction.
			private set {
				val = value;
			}
		}
		
		/// <summary>
		///  BmsMessageTypeのconstructor
		/// </summary>
		/// <param name="value">the value (Gets the Value property).</param>
		/// <param name="message">the message.</param>
		///
		private BmsMessageType(int value, string message){
			// Nothing checks that values are unique; each new entry needs its own number.
			this.val = value;
			this.message = message;
		}
		
		/// <summary>
		///  toString.
		/// </summary>
		/// <returns>the message.</returns>
		public override string ToString(){
			// Many types share one string, e.g. every entry from 0105 to 0118 returns "deliver",
			// so ToString cannot tell them apart; use Value to identify a type.
			return this.message;
		}
		
		/// <summary>
		/// the definition of ordervalue.
		/// 発注
		/// </summary>
		public static readonly BmsMessageType Order = new BmsMessageType(0000, "nothing");
		/// <summary>
		/// the definition of sipmentNotification value.
		/// 出荷予定
		/// </summary>
		public static readonly BmsMessageType ShipmentNotification = new BmsMessageType(0001 , "nothing");
		/// <summary>
		/// the definition of packege shipping value.
		/// 梱包出荷予定
		/// </summary>
		public static readonly BmsMessageType PackageShipmentNotification = new BmsMessageType(0002, "nothing");
		/// <summary>
		/// the definition of nonAssociatedPackegeShippingNotification value
		/// 開放梱包出荷予定
		/// </summary>
		public static readonly BmsMessageType NonAssociatedPackageShipmentNotification = new BmsMessageType(0003, "nothing");
		/// <summary>
		/// the definition of packegeShipping value.
		/// 受注梱包出荷予定
		/// </summary>
		public static readonly BmsMessageType PackageShippingNotification = new BmsMessageType(0004, "nothing");
		/// <summary>
		/// the definition of receipt acknowledgement value.
		/// 
		/// </summary>
		public static readonly BmsMessageType ReceivingNotification = new BmsMessageType(0005, "nothing");
		/// <summary>
		/// the definition of correctedReceivingNotification value.
		/// 
		/// </summary>
		public static readonly BmsMessageType CorrectedReceivingNotification = new BmsMessageType(0006, "nothing");
		/// <summary>
		/// the definition of returnGoods value.
		/// 返品入荷予定
		/// </summary>
		public static readonly BmsMessageType ReturnNotification = new BmsMessageType(0007, "nothing");
		/// <summary>
		/// the definition of returnGoodsReceivingReceipt value.
		/// 返品受領確認
		/// </summary>
		public static readonly BmsMessageType ReturnReceivingNotification = new BmsMessageType(0008, "nothing");
		/// <summary>
		/// the definition of invoice value.
		/// 請求
		/// </summary>
		public static readonly BmsMessageType Invoice = new BmsMessageType(0009, "nothing");
		/// <summary>
		/// the definition of payment value.
		/// 支払
		/// </summary>
		public static readonly BmsMessageType Payment = new BmsMessageType(0010, "nothing");
		/// <summary>
		/// the definition of printLabel value.
		/// 
		/// </summary>
		public static readonly BmsMessageType PriceTag = new BmsMessageType(0011, "nothing");
		/// <summary>
		/// the definition of ReplenishmentProposal value.
		/// 補充提案
		/// </summary>
		public static readonly BmsMessageType ReplenishmentProposal = new BmsMessageType(0012, "nothing");
		/// <summary>
		/// the definition of foodProducts value.
		/// 生鮮_発注
		/// </summary>
		public static readonly BmsMessageType FreshOrder = new BmsMessageType(0013, "nothing");
		/// <summary>
		/// the definition of foodProductsDelivery value.
		/// 生鮮_出荷予定
		/// </summary>
		public static readonly BmsMessageType FreshShipmentNotification = new BmsMessageType(0014, "nothing");
		/// <summary>
		/// the definition of foodProductsReceipt value.
		/// 生鮮_入荷予定
		/// </summary>
		public static readonly BmsMessageType FreshReceivingNotification = new BmsMessageType(0015, "nothing");
		/// <summary>
		/// the definition of foodProductsReceivingReceipt value.
		/// 生鮮_入荷実績報告
		/// </summary>
		public static readonly BmsMessageType FreshReturnNotification = new BmsMessageType(0016, "nothing");
		/// <summary>
		/// the definition of pickUpList value.
		/// 
		/// </summary>
		public static readonly BmsMessageType PickingList = new BmsMessageType(0017, "nothing");
		/// <summary>
		/// the definition of pickUpListOrder value.
		/// ピッキングリスト発注
		/// </summary>
		public static readonly BmsMessageType PickingListOrder = new BmsMessageType(0018, "nothing");
		/// <summary>
		/// the definition of pickUpListDeliveryConfirmation value.
		/// ピッキングリスト（納品）
		/// </summary>
		public static readonly BmsMessageType PickingListShipment = new BmsMessageType(0019, "nothing");
		/// <summary>
		/// the definition of pickUpListReceiving value.
		/// ピッキングリスト(受入)
		/// </summary>
		public static readonly BmsMessageType PickingListReceiving = new BmsMessageType(0020, "nothing");
		/// <summary>
		/// the definition of pickUpListFreePackaDelivery value.
		/// ピッキングリスト(開放梱包出荷)
		/// </summary>
		public static readonly BmsMessageType PickingListPackageShipment = new BmsMessageType(0021, "nothing");
		/// <summary>
		/// the definition of salesDataReport value.
		/// 売上・在庫速報
		/// </summary>
		public static readonly BmsMessageType SalesDataReport = new BmsMessageType(0022, "nothing");
		/// <summary>
		/// the definition of foodProductsOrderPlan value.
		/// 生鮮_発注予定報告
		/// </summary>
		public static readonly BmsMessageType FreshOrderPlan = new BmsMessageType(0023, "nothing");
		/// <summary>
		/// the definition of merchandiseInfoCataloge value.
		/// 商品情報_カタログ
		/// </summary>
		public static readonly BmsMessageType MerchandiseInformationCatalogue = new BmsMessageType(0024, "nothing");
		/// <summary>
		/// the definition of merchandiseinfoTradeUnit value.
		/// 商品情報_品目
		/// </summary>
		public static readonly BmsMessageType MerchandiseInformationTradeItem = new BmsMessageType(0025, "nothing");
		/// <summary>
		/// the definition of merchandiseinfoProfile value.
		/// 商品情報_商品情報
		/// </summary>
		public static readonly BmsMessageType MerchandiseInformationProfile = new BmsMessageType(0026, "nothing");
		/// <summary>
		/// the definition of supplyDemandNotification value.
		/// 補充要求書
		/// </summary>
		public static readonly BmsMessageType ReplenishmentNotification = new BmsMessageType(0027, "nothing");
		/// <summary>
		/// the definition of inventoryForecast value.
		/// 入荷予測
		/// </summary>
		public static readonly BmsMessageType InboundForecast = new BmsMessageType(0028, "nothing");
		/// <summary>
		/// the definition of arrivalNotification value.
		/// 入荷通知
		/// </summary>
		public static readonly BmsMessageType InboundNotification = new BmsMessageType(0029, "nothing");
		/// <summary>
		/// HP9102_在庫状況報告
		/// 
		/// </summary>
		public static readonly BmsMessageType StockStatusReport = new BmsMessageType(0030, "nothing");
		
		/// <summary>
		/// the definition of purchaseMerchandiseInfoCataloge value.
		/// 百貨店_商品カタログ情報
		/// </summary>
		public static readonly BmsMessageType DepartmentStoreCatalogueItem = new BmsMessageType(0100, "profile");
		/// <summary>
		/// the definition of purchaseMerchandiseInfoPLU value.
		/// 百貨店_商品ＰＬＵ情報
		/// </summary>
		public static readonly BmsMessageType DepartmentStorePLUItem = new BmsMessageType(0101, "profile");
		/// <summary>
		/// the definition of purchaseMerchandiseInfoRecord value.
		/// 百貨店_催事場情報
		/// </summary>
		public static readonly BmsMessageType DepartmentStoreMarkdownItem = new BmsMessageType(0102, "profile");
		/// <summary>
		/// the definition of purchaseReplenishmentProposal value.
		/// 
		/// </summary>
		public static readonly BmsMessageType PurchaseReplenishmentProposal = new BmsMessageType(0103, "plan");
		/// <summary>
		/// the definition of purchaseOrder value.
		/// 百貨店_買取発注
		/// </summary>
		public static readonly BmsMessageType PurchaseOrder = new BmsMessageType(0104, "order");
		/// <summary>
		/// the definition of purchasePackageShipmentNotification value.
		/// 買取納品用梱包出荷予定
		/// </summary>
		public static readonly BmsMessageType PurchasePackageShipmentNotification = new BmsMessageType(0105, "deliver");
		/// <summary>
		/// the definition of purchaseShipmentNotification value.
		/// 買取出荷予定
		/// </summary>
		public static readonly BmsMessageType PurchaseShipmentNotification = new BmsMessageType(0106, "deliver");
		/// <summary>
		/// the definition of purchaseQuantityNotification value.
		/// 百貨店_買取数量伝達
		/// </summary>
		public static readonly BmsMessageType PurchaseQuantityNotification = new BmsMessageType(0107, "deliver");
		/// <summary>
		/// the definition of purchasePackageReceivingNotification value.
		/// 
		/// </summary>
		public static readonly BmsMessageType PurchasePackageReceivingNotification = new BmsMessageType(0108, "deliver");
		/// <summary>
		/// the definition of purchaseReceivingNanoless value.
		/// 百貨店_買取入荷明細
		/// </summary>
		public static readonly BmsMessageType PurchaseReceivingNotification = new BmsMessageType(0109, "deliver");
		/// <summary>
		/// the definition of puchaseReturnNotification value.
		/// 買取返品入荷予定
		/// </summary>
		public static readonly BmsMessageType PurchaseReturnNotification = new BmsMessageType(0110, "deliver");
		/// <summary>
		/// the definition of consiReplenishmentProposal value.
		/// 百貨店_売上仕入補充提案
		/// </summary>
		public static readonly BmsMessageType ConsignmentReplenishmentProposal = new BmsMessageType(0111, "plan");
		/// <summary>
		/// the definition of consignmentOrder value.
		/// 百貨店_売上仕入発注
		/// </summary>
		public static readonly BmsMessageType ConsignmentOrder = new BmsMessageType(0112, "order");
		/// <summary>
		/// the definition of conigmnetPackagerDelivery value.
		/// 百貨店_売上仕入納品用梱包出荷予定
		/// </summary>
		public static readonly BmsMessageType ConsignmentPackageShipmentNotification = new BmsMessageType(0113, "deliver");
		/// <summary>
		/// the definition of consignmentDelivery value.
		/// 百貨店_売上仕入出荷予定
		/// </summary>
		public static readonly BmsMessageType ConsignmentShipmentNotification = new BmsMessageType(0114, "deliver");
		/// <summary>
		/// the definition of consignmentQuantityNotification value.
		/// 百貨店_売上仕入数量伝達
		/// </summary>
		public static readonly BmsMessageType ConsignmentQuantityNotification = new BmsMessageType(0115, "deliver");
		/// <summary>
		/// the definition of consignmentPackageReceivingNotification value.
		/// 
		/// </summary>
		public static readonly BmsMessageType ConsignmentPackageReceivingNotification = new BmsMessageType(0116, "deliver");
		/// <summary>
		/// the definition of consignmentReceivingNotification value.
		/// 百貨店_売上仕入入荷明細
		/// </summary>
		public static readonly BmsMessageType ConsignmentReceivingNotification = new BmsMessageType(0117, "deliver");
		/// <summary>
		/// the definition of consignmentReturnNotification value.
		/// 百貨店_売上仕入返品
		/// </summary>
		public static readonly BmsMessageType ConsignmentReturnNotification = new BmsMessageType(0118, "deliver");
		/// <summary>
		/// the definition of purchaseClaimInfo value.
		/// 百貨店_買取納品明細
		/// </summary>
		public static readonly BmsMessageType DepartmentStorePurchaseRecord = new BmsMessageType(0119, "pay");
		/// <summary>
		/// the definition of paymentInfo value.
		/// 百貨店_買掛・売掛明細
		/// </summary>
		public static readonly BmsMessageType DepartmentStorePayment = new BmsMessageType(0120, "pay");
		/// <summary>
		/// the definition of consiReceptionReport value.
		/// 百貨店_売上仕入証明
		/// </summary>
		public static readonly BmsMessageType DepartmentStoreSalesDataReportReceipt = new BmsMessageType(0121, "report");
		/// <summary>
		/// the definition of consiDetailReport value.
		/// 百貨店_売上仕入売上速報
		/// </summary>
		public static readonly BmsMessageType DepartmentStoreSalesDataReportItem = new BmsMessageType(0122, "report");
		/// <summary>
		/// the definition of purchaseInventoryReport value.
		/// 百貨店_買取在庫報告
		/// </summary>
		public static readonly BmsMessageType DepartmentStoreInventoryReport = new BmsMessageType(0123, "report");
		/// <summary>
		/// the definition of purchaseInventoryTransferReport value.
		/// 移動・変更在庫報告
		/// </summary>
		public static readonly BmsMessageType DepartmentStoreInventoryReportTransfer = new BmsMessageType(0124, "report");
		/// <summary>
		/// the definition of purchasePriceTag value.
		/// 百貨店_プライスタグ印字
		/// </summary>
		public static readonly BmsMessageType DepartmentStorePriceTag = new BmsMessageType(0125, "order");
		/// <summary>
		/// the definition of purchaseInventoryForecastReport value.
		/// 百貨店_買取在庫商品対応表
		/// </summary>
		public static readonly BmsMessageType DepartmentStoreInventoryAndForecastReport = new BmsMessageType(0126, "forecastreport");
	}
}
