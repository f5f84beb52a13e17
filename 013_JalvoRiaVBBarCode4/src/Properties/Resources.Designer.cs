namespace JalvoRia.VBBarCode4.Properties
{
	/// <summary>エラーメッセージのリソースです。(Resources.resx)</summary>
	internal class Resources {
		private static global::System.Resources.ResourceManager resourceMan;

		internal Resources() {
		}
		/// <summary>このクラスで使用する ResourceManager</summary>
		internal static global::System.Resources.ResourceManager ResourceManager {
			get {
				if (resourceMan == null) {
					resourceMan = new global::System.Resources.ResourceManager("JalvoRia.VBBarCode4.Properties.Resources", typeof(Resources).Assembly);
				}
				return resourceMan;
			}
		}
		/// <summary>バーコードの種類が正しくありません。</summary>
		internal static string Type {
			get {
				return ResourceManager.GetString("Type");
			}
		}
		/// <summary>生成単位が正しくありません。</summary>
		internal static string Unit {
			get {
				return ResourceManager.GetString("Unit");
			}
		}
		/// <summary>倍率が正しくありません。</summary>
		internal static string Zoom {
			get {
				return ResourceManager.GetString("Zoom");
			}
		}
		/// <summary>ポイントが正しくありません。</summary>
		internal static string Point {
			get {
				return ResourceManager.GetString("Point");
			}
		}
		/// <summary>回転角が正しくありません。</summary>
		internal static string Rotate {
			get {
				return ResourceManager.GetString("Rotate");
			}
		}
		/// <summary>X 軸方向の解像度が正しくありません。</summary>
		internal static string DpiX {
			get {
				return ResourceManager.GetString("DpiX");
			}
		}
		/// <summary>Y 軸方向の解像度が正しくありません。</summary>
		internal static string DpiY {
			get {
				return ResourceManager.GetString("DpiY");
			}
		}
		/// <summary>黒バーの比率が正しくありません。</summary>
		internal static string BlackRatio {
			get {
				return ResourceManager.GetString("BlackRatio");
			}
		}
		/// <summary>バーコードの高さが正しくありません。</summary>
		internal static string BarHeight {
			get {
				return ResourceManager.GetString("BarHeight");
			}
		}
		/// <summary>バーコードの幅が正しくありません。</summary>
		internal static string BarWidth {
			get {
				return ResourceManager.GetString("BarWidth");
			}
		}
		/// <summary>最小エレメント値が正しくありません。</summary>
		internal static string Element {
			get {
				return ResourceManager.GetString("Element");
			}
		}
		/// <summary>余白のサイズが正しくありません。</summary>
		internal static string Quiet {
			get {
				return ResourceManager.GetString("Quiet");
			}
		}
		/// <summary>太バーのエレメント率が正しくありません。</summary>
		internal static string BarRatio {
			get {
				return ResourceManager.GetString("BarRatio");
			}
		}
		/// <summary>キャラクタ間のギャップが正しくありません。</summary>
		internal static string CharGap {
			get {
				return ResourceManager.GetString("CharGap");
			}
		}
		/// <summary>キャラクタのフォントサイズが正しくありません。</summary>
		internal static string CharSize {
			get {
				return ResourceManager.GetString("CharSize");
			}
		}
		/// <summary>チェックデジットの計算方法が正しくありません。</summary>
		internal static string CheckPattern {
			get {
				return ResourceManager.GetString("CheckPattern");
			}
		}
		/// <summary>スタートコードセットが正しくありません。</summary>
		internal static string Codeset {
			get {
				return ResourceManager.GetString("Codeset");
			}
		}
		/// <summary>バーコードデータが正しくありません。</summary>
		internal static string Value {
			get {
				return ResourceManager.GetString("Value");
			}
		}
		/// <summary>チェックデジットが正しくありません。</summary>
		internal static string CheckDigit {
			get {
				return ResourceManager.GetString("CheckDigit");
			}
		}
		/// <summary>QR コードのモデルが正しくありません。</summary>
		internal static string QRModel {
			get {
				return ResourceManager.GetString("QRModel");
			}
		}
		/// <summary>QR コードの型番が正しくありません。</summary>
		internal static string QRVersion {
			get {
				return ResourceManager.GetString("QRVersion");
			}
		}
		/// <summary>QR コードの誤り訂正レベルが正しくありません。</summary>
		internal static string QRLevel {
			get {
				return ResourceManager.GetString("QRLevel");
			}
		}
		/// <summary>連結 QR コードの作成方法が正しくありません。</summary>
		internal static string QRConnectAct {
			get {
				return ResourceManager.GetString("QRConnectAct");
			}
		}
		/// <summary>連結 QR コードの設定が正しくありません。</summary>
		internal static string QRConnect {
			get {
				return ResourceManager.GetString("QRConnect");
			}
		}
		/// <summary>QR コードのデータがありません。</summary>
		internal static string QRSourceIsEmpty {
			get {
				return ResourceManager.GetString("QRSourceIsEmpty");
			}
		}
		/// <summary>QR コードのデータが大きすぎます。</summary>
		internal static string QRSourceIsLarge {
			get {
				return ResourceManager.GetString("QRSourceIsLarge");
			}
		}
		/// <summary>連結 QR コードのシンボル番号が正しくありません。</summary>
		internal static string QRConnectPos {
			get {
				return ResourceManager.GetString("QRConnectPos");
			}
		}
		/// <summary>QR コードのエスケープシーケンスが正しくありません。</summary>
		internal static string QREscSeq {
			get {
				return ResourceManager.GetString("QREscSeq");
			}
		}
		/// <summary>QR コードの ECI 指定が正しくありません。</summary>
		internal static string QRECIAssin {
			get {
				return ResourceManager.GetString("QRECIAssin");
			}
		}
		/// <summary>QR コードの漢字データが正しくありません。</summary>
		internal static string QRKanji {
			get {
				return ResourceManager.GetString("QRKanji");
			}
		}
		/// <summary>QR コードの数字データが正しくありません。</summary>
		internal static string QRNumChar {
			get {
				return ResourceManager.GetString("QRNumChar");
			}
		}
		/// <summary>QR コードの英数字データが正しくありません。</summary>
		internal static string QRAnkChar {
			get {
				return ResourceManager.GetString("QRAnkChar");
			}
		}
		/// <summary>QR コードの 8 ビットバイトデータが正しくありません。</summary>
		internal static string QRByteChar {
			get {
				return ResourceManager.GetString("QRByteChar");
			}
		}
		/// <summary>QR コードの漢字の文字が正しくありません。</summary>
		internal static string QRKanjiChar {
			get {
				return ResourceManager.GetString("QRKanjiChar");
			}
		}
		/// <summary>QR コードのシンボルの容量を超えました。</summary>
		internal static string QRSymbolOver {
			get {
				return ResourceManager.GetString("QRSymbolOver");
			}
		}
		/// <summary>連結 QR コードのモードが正しくありません。</summary>
		internal static string QRConnectMode {
			get {
				return ResourceManager.GetString("QRConnectMode");
			}
		}
		/// <summary>連結 QR コードのシンボル数が多すぎます。</summary>
		internal static string QRTooManySymbol {
			get {
				return ResourceManager.GetString("QRTooManySymbol");
			}
		}
		/// <summary>QR コードのマスクパターンが正しくありません。</summary>
		internal static string QRMask {
			get {
				return ResourceManager.GetString("QRMask");
			}
		}
		/// <summary>PDF417 シンボルが正しくありません。</summary>
		internal static string PDFModel {
			get {
				return ResourceManager.GetString("PDFModel");
			}
		}
		/// <summary>PDF417 の列数が正しくありません。</summary>
		internal static string PDFColumn {
			get {
				return ResourceManager.GetString("PDFColumn");
			}
		}
		/// <summary>PDF417 の行数が正しくありません。</summary>
		internal static string PDFRow {
			get {
				return ResourceManager.GetString("PDFRow");
			}
		}
		/// <summary>PDF417 のエラー訂正レベルが正しくありません。</summary>
		internal static string PDFLevel {
			get {
				return ResourceManager.GetString("PDFLevel");
			}
		}
		/// <summary>PDF417 の縦横比が正しくありません。</summary>
		internal static string PDFAspectRatio {
			get {
				return ResourceManager.GetString("PDFAspectRatio");
			}
		}
		/// <summary>PDF417 のデータがありません。</summary>
		internal static string PDFSourceIsEmpty {
			get {
				return ResourceManager.GetString("PDFSourceIsEmpty");
			}
		}
		/// <summary>PDF417 のデータが大きすぎます。</summary>
		internal static string PDFSourceIsLarge {
			get {
				return ResourceManager.GetString("PDFSourceIsLarge");
			}
		}
		/// <summary>PDF417 の GLI 値が正しくありません。</summary>
		internal static string PDFGLIValue {
			get {
				return ResourceManager.GetString("PDFGLIValue");
			}
		}
		/// <summary>PDF417 の数字データが正しくありません。</summary>
		internal static string PDFNumChar {
			get {
				return ResourceManager.GetString("PDFNumChar");
			}
		}
		/// <summary>PDF417 のテキストデータが正しくありません。</summary>
		internal static string PDFTextChar {
			get {
				return ResourceManager.GetString("PDFTextChar");
			}
		}
		/// <summary>PDF417 のバイトデータが正しくありません。</summary>
		internal static string PDFByteChar {
			get {
				return ResourceManager.GetString("PDFByteChar");
			}
		}
		/// <summary>PDF417 のシンボルの容量を超えました。</summary>
		internal static string PDFSymbolOver {
			get {
				return ResourceManager.GetString("PDFSymbolOver");
			}
		}
	}
}
