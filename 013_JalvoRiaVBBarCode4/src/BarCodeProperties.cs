/*
 * Holds every setting the encoders read when building a symbol, and also the results they write
 * back: InternalValue, InternalQRVersion and BarCodeSize. A checked setter stores the value only
 * when it passes its test, which is either an Enum.IsDefined check or a numeric range. On success
 * it resets ErrorNo to None. On failure it keeps the old value and records the ErrorNo matching
 * that setting. ErrorNo therefore describes only the latest checked assignment, so callers must
 * read it straight after each set. Unchecked setters store anything given and leave ErrorNo
 * untouched.
 */
using System;
using System.Drawing;
using System.Drawing.Text;

namespace JalvoRia.VBBarCode4
{
	/// <summary>
	/// バーコードのプロパティセットです。<br />
	/// 値を検査する設定は、検査結果を ErrorNo に残します。(不正な値は設定されません。)<br />
	/// 各エンコーダはこのセットを参照してシンボルを生成し、生成したサイズを BarCodeSize に格納します。
	/// </summary>
	internal class BarCodeProperties {
		//==========================================================================
		//  変数定義
		//==========================================================================
		private string value = "1234567890";
		/// <summary>
		/// Starts as an empty array, not null, and the setter keeps it that way.
		/// </summary>
		private byte[] binaryValue = new byte[0];
		/// <summary>
		/// Shared by all checked setters; each one overwrites it, so an earlier failure is lost
		/// once a later setting succeeds.
		/// </summary>
		private ErrorNo errorNo = ErrorNo.None;
		private Color barColor = Color.Black;
		private Color backColor = Color.White;
		/// <summary>
		/// Built white to match backColor; the BackColor setter replaces it whenever the color
		/// changes, keeping the two in step.
		/// </summary>
		private SolidBrush backColorBrush = new SolidBrush(Color.White);
		private Font font = new Font(FontFamily.GenericSansSerif, 9F);
		private TextRenderingHint textRenderingHint = TextRenderingHint.SystemDefault;
		/// <summary>
		/// Replaced wholesale through BarCodeSize rather than updated field by field here.
		/// </summary>
		private BarCodeSizeD barCodeSize = new BarCodeSizeD();
		private BarCodeType type = BarCodeType.JAN13;
		private Unit unit = Unit.Pixel;
		/// <summary>
		/// Percentage, so 100 means actual size.
		/// </summary>
		private int zoom = 100;
		private double point = 8.0;
		private Rotate rotate = Rotate.Rotate0;
		private double dpiX = 96.0;
		private double dpiY = 96.0;
		private int blackRatio = 100;
		private double barHeight = 0.0;
		private double barWidth = 0.0;
		private bool checkCharMode = true;
		private bool showMessage = true;
		private bool flatHeight = false;
		private bool showBearer = true;
		/// <summary>
		/// Default minimum element width in millimetres; Code128 uses it as the module width,
		/// CodaBar and Code39 as the narrow element width.
		/// </summary>
		private double element = 0.508;
		private double quiet = 0.0;
		private double barRatio = 2.0;
		private double charGap = 0.0;
		private double charSize = 0.0;
		/// <summary>
		/// Lower case is accepted because CodaBar upper-cases both start and stop characters before
		/// looking them up.
		/// </summary>
		private char startChar = 'a';
		private char stopChar = 'a';
		private CheckPattern checkPattern = CheckPattern.Modulus16;
		private Codeset codeset = Codeset.Auto;
		private int blackBarRevision = 0;
		private int whiteBarRevision = 0;
		private QRModel qRModel = QRModel.Model1;
		private QRVersion qRVersion = QRVersion.VersionAuto;
		private QRLevel qRLevel = QRLevel.LevelM;
		private QRMask qRMask = QRMask.MaskAuto;
		private QRConnect qRConnect = QRConnect.NotConnect;
		private int qRSymbolNumber = 0;
		private byte qREscapeCode = 0;
		private PDFModel pDFModel = PDFModel.Default;
		private int pDFColumn = 0;
		private int pDFRow = 0;
		private int pDFLevel = 0;
		private bool pDFInitialSymbol = false;
		private double pDFRatio = 7.5;
		//==========================================================================
		//  プロパティ
		//==========================================================================
		/// <summary>バーコードデータ(文字列)</summary>
		public string Value {
			get {
				return value;
			}
			set {
				// A null value becomes "", so the getter never returns null. Assigning data also
				// clears any error left by an earlier setting.
				this.value = value == null ? "" : value;
				errorNo = ErrorNo.None;
			}
		}
		/// <summary>バーコードデータ(バイナリデータ、QR コードと PDF417)</summary>
		public byte[] BinaryValue {
			get {
				return binaryValue;
			}
			set {
				// A null value becomes an empty array, and the pending error is cleared just as in
				// Value.
				binaryValue = value == null ? new byte[0] : value;
				errorNo = ErrorNo.None;
			}
		}
		/// <summary>最後に生成したシンボルが実際に保持するデータ(チェックキャラクタ付加後など)</summary>
		public string InternalValue { get; set; } = "";
		/// <summary>最後に生成した QR コードの型番</summary>
		public QRVersion InternalQRVersion { get; set; } = QRVersion.VersionAuto;
		/// <summary>最後に設定した値の検査結果</summary>
		public ErrorNo ErrorNo {
			get {
				return errorNo;
			}
		}
		/// <summary>バーコードの種類</summary>
		public BarCodeType Type {
			get {
				return type;
			}
			set {
				BarCodeType v = value;
				// Enum.IsDefined accepts only values that exist in the enum, so a cast such as
				// (BarCodeType)999 is rejected and type keeps its previous value.
				if (Enum.IsDefined(typeof(BarCodeType), v)) {
					type = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.Type;
				}
			}
		}
		/// <summary>生成単位</summary>
		public Unit Unit {
			get {
				return unit;
			}
			set {
				Unit v = value;
				if (Enum.IsDefined(typeof(Unit), v)) {
					unit = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.Unit;
				}
			}
		}
		/// <summary>倍率(%)。JAN、UPC、ITF の生成時に検査します。</summary>
		public int Zoom {
			get {
				return zoom;
			}
			set {
				// Stored as given, including zero or negative numbers, and errorNo is left
				// unchanged.
				zoom = value;
			}
		}
		/// <summary>ポイント(郵便カスタマバーコード)。生成時に検査します。</summary>
		public double Point {
			get {
				return point;
			}
			set {
				// No range check here, and errorNo is not touched.
				point = value;
			}
		}
		/// <summary>回転角</summary>
		public Rotate Rotate {
			get {
				return rotate;
			}
			set {
				Rotate v = value;
				if (Enum.IsDefined(typeof(Rotate), v)) {
					rotate = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.Rotate;
				}
			}
		}
		/// <summary>X 軸方向の解像度</summary>
		public double DpiX {
			get {
				return dpiX;
			}
			set {
				double v = value;
				// Zero and negative values are rejected. Code128 divides by DpiX when converting
				// the pixel revisions to millimetres, so a zero would break that conversion.
				if (v > 0) {
					dpiX = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.DpiX;
				}
			}
		}
		/// <summary>Y 軸方向の解像度</summary>
		public double DpiY {
			get {
				return dpiY;
			}
			set {
				double v = value;
				if (v > 0) {
					dpiY = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.DpiY;
				}
			}
		}
		/// <summary>黒バーの太さの比率(%、1～100)</summary>
		public int BlackRatio {
			get {
				return blackRatio;
			}
			set {
				int v = value;
				// Inclusive range: 1 and 100 are accepted, while 0 or 101 is rejected and the old
				// ratio stays.
				if (v >= 1 && v <= 100) {
					blackRatio = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.BlackRatio;
				}
			}
		}
		/// <summary>バーの高さ(mm、0 で標準)</summary>
		public double BarHeight {
			get {
				return barHeight;
			}
			set {
				double v = value;
				// Zero is accepted, unlike Element and the DPI values, because it selects the
				// standard height.
				if (v >= 0) {
					barHeight = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.BarHeight;
				}
			}
		}
		/// <summary>バーコードの幅(mm、0 で標準)</summary>
		public double BarWidth {
			get {
				return barWidth;
			}
			set {
				double v = value;
				if (v >= 0) {
					barWidth = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.BarWidth;
				}
			}
		}
		/// <summary>チェックキャラクタの自動付加</summary>
		public bool CheckCharMode {
			get {
				return checkCharMode;
			}
			set {
				checkCharMode = value;
			}
		}
		/// <summary>データの表示</summary>
		public bool ShowMessage {
			get {
				return showMessage;
			}
			set {
				showMessage = value;
			}
		}
		/// <summary>ガードバーの均等化</summary>
		public bool FlatHeight {
			get {
				return flatHeight;
			}
			set {
				flatHeight = value;
			}
		}
		/// <summary>ベアラバーの表示</summary>
		public bool ShowBearer {
			get {
				return showBearer;
			}
			set {
				showBearer = value;
			}
		}
		/// <summary>最小エレメント(mm)</summary>
		public double Element {
			get {
				return element;
			}
			set {
				double v = value;
				// Must be strictly positive, because every encoder derives its bar widths from it.
				if (v > 0) {
					element = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.Element;
				}
			}
		}
		/// <summary>余白(mm、0 で標準)</summary>
		public double Quiet {
			get {
				return quiet;
			}
			set {
				double v = value;
				if (v >= 0) {
					quiet = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.Quiet;
				}
			}
		}
		/// <summary>太バーのエレメント率(2.0～3.0)</summary>
		public double BarRatio {
			get {
				return barRatio;
			}
			set {
				double v = value;
				// Inclusive range, so 2.0 and 3.0 pass and 1.5 is rejected. CodaBar and Code39
				// multiply Element by this value to get the wide element width.
				if (v >= 2.0 && v <= 3.0) {
					barRatio = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.BarRatio;
				}
			}
		}
		/// <summary>キャラクタ間ギャップ(mm、0 で細エレメント幅)</summary>
		public double CharGap {
			get {
				return charGap;
			}
			set {
				double v = value;
				// Zero is allowed; Code39 then uses the narrow element width as the gap between
				// characters.
				if (v >= 0) {
					charGap = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.CharGap;
				}
			}
		}
		/// <summary>キャラクタのフォントサイズ(mm、0 で標準)</summary>
		public double CharSize {
			get {
				return charSize;
			}
			set {
				double v = value;
				// Zero is allowed and stands for the standard size.
				if (v >= 0) {
					charSize = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.CharSize;
				}
			}
		}
		/// <summary>スタートキャラクタ(Codabar)</summary>
		public char StartChar {
			get {
				return startChar;
			}
			set {
				// Not validated here. CodaBar rejects the value when generating if, after
				// upper-casing, it is not A to D.
				startChar = value;
			}
		}
		/// <summary>ストップキャラクタ(Codabar)</summary>
		public char StopChar {
			get {
				return stopChar;
			}
			set {
				stopChar = value;
			}
		}
		/// <summary>チェックデジットの計算方法</summary>
		public CheckPattern CheckPattern {
			get {
				return checkPattern;
			}
			set {
				CheckPattern v = value;
				// Same Enum.IsDefined rule as Type; a failure records ErrorNo.CheckPattern.
				if (Enum.IsDefined(typeof(CheckPattern), v)) {
					checkPattern = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.CheckPattern;
				}
			}
		}
		/// <summary>スタートコードセット</summary>
		public Codeset Codeset {
			get {
				return codeset;
			}
			set {
				Codeset v = value;
				// On failure the error recorded is ErrorNo.CodeSet, spelled differently from the
				// property name.
				if (Enum.IsDefined(typeof(Codeset), v)) {
					codeset = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.CodeSet;
				}
			}
		}
		/// <summary>黒バーのドット補正値(ピクセル)</summary>
		public int BlackBarRevision {
			get {
				return blackBarRevision;
			}
			set {
				// Unchecked and may be negative. Code128 adds it, converted to millimetres, to
				// each bar width and clamps the result at zero.
				blackBarRevision = value;
			}
		}
		/// <summary>白バーのドット補正値(ピクセル)</summary>
		public int WhiteBarRevision {
			get {
				return whiteBarRevision;
			}
			set {
				// Unchecked; Code128 adds it to the space widths in the same way as the black
				// revision.
				whiteBarRevision = value;
			}
		}
		/// <summary>QR コードのモデル</summary>
		public QRModel QRModel {
			get {
				return qRModel;
			}
			set {
				QRModel v = value;
				if (Enum.IsDefined(typeof(QRModel), v)) {
					qRModel = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.QRModel;
				}
			}
		}
		/// <summary>QR コードの型番</summary>
		public QRVersion QRVersion {
			get {
				return qRVersion;
			}
			set {
				QRVersion v = value;
				if (Enum.IsDefined(typeof(QRVersion), v)) {
					qRVersion = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.QRVersion;
				}
			}
		}
		/// <summary>QR コードの誤り訂正レベル</summary>
		public QRLevel QRLevel {
			get {
				return qRLevel;
			}
			set {
				QRLevel v = value;
				if (Enum.IsDefined(typeof(QRLevel), v)) {
					qRLevel = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.QRLevel;
				}
			}
		}
		/// <summary>QR コードのマスクパターン</summary>
		public QRMask QRMask {
			get {
				return qRMask;
			}
			set {
				QRMask v = value;
				if (Enum.IsDefined(typeof(QRMask), v)) {
					qRMask = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.QRMask;
				}
			}
		}
		/// <summary>連結 QR コードの作成</summary>
		public QRConnect QRConnect {
			get {
				return qRConnect;
			}
			set {
				QRConnect v = value;
				if (Enum.IsDefined(typeof(QRConnect), v)) {
					qRConnect = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.QRConnect;
				}
			}
		}
		/// <summary>連結 QR コードのシンボル番号(0～16)</summary>
		public int QRSymbolNumber {
			get {
				return qRSymbolNumber;
			}
			set {
				int v = value;
				// Inclusive 0 to 16. A value of 17 is rejected with ErrorNo.QRConnectPos, a name
				// that differs from the property.
				if (v >= 0 && v <= 16) {
					qRSymbolNumber = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.QRConnectPos;
				}
			}
		}
		/// <summary>QR コードのエスケープコード</summary>
		public byte QREscapeCode {
			get {
				return qREscapeCode;
			}
			set {
				// Any byte is accepted, including 0, and errorNo is untouched.
				qREscapeCode = value;
			}
		}
		/// <summary>PDF417 シンボル</summary>
		public PDFModel PDFModel {
			get {
				return pDFModel;
			}
			set {
				PDFModel v = value;
				if (Enum.IsDefined(typeof(PDFModel), v)) {
					pDFModel = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.PDFModel;
				}
			}
		}
		/// <summary>PDF417 の列数(0 で自動、1～30)</summary>
		public int PDFColumn {
			get {
				return pDFColumn;
			}
			set {
				int v = value;
				// 0 to 30 inclusive, with 0 meaning automatic.
				if (v >= 0 && v <= 30) {
					pDFColumn = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.PDFColumn;
				}
			}
		}
		/// <summary>PDF417 の行数(0 で自動、3～90)</summary>
		public int PDFRow {
			get {
				return pDFRow;
			}
			set {
				int v = value;
				// 0 is allowed as automatic, and otherwise 3 to 90; 1 and 2 are rejected.
				if (v == 0 || (v >= 3 && v <= 90)) {
					pDFRow = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.PDFRow;
				}
			}
		}
		/// <summary>PDF417 のエラー訂正レベル(0～8)</summary>
		public int PDFLevel {
			get {
				return pDFLevel;
			}
			set {
				int v = value;
				// Inclusive 0 to 8, so 9 or a negative value is rejected.
				if (v >= 0 && v <= 8) {
					pDFLevel = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.PDFLevel;
				}
			}
		}
		/// <summary>PDF417 の初期化シンボル</summary>
		public bool PDFInitialSymbol {
			get {
				return pDFInitialSymbol;
			}
			set {
				pDFInitialSymbol = value;
			}
		}
		/// <summary>PDF417 の 1 モジュールの高さ(最小エレメントに対する倍率)</summary>
		public double PDFRatio {
			get {
				return pDFRatio;
			}
			set {
				double v = value;
				// Strictly positive, recorded as ErrorNo.PDFAspectRatio on failure.
				if (v > 0) {
					pDFRatio = v;
					errorNo = ErrorNo.None;
				} else {
					errorNo = ErrorNo.PDFAspectRatio;
				}
			}
		}		/// <summary>バーの色</summary>
		public Color BarColor {
			get {
				return barColor;
			}
			set {
				// Any color is accepted and errorNo is not affected.
				barColor = value;
			}
		}
		/// <summary>背景色</summary>
		public Color BackColor {
			get {
				return backColor;
			}
			set {
				backColor = value;
				// A new brush is created on every assignment so that BackColorBrush always paints
				// the current color.
				backColorBrush = new SolidBrush(value);
			}
		}
		/// <summary>背景色のブラシ</summary>
		public Brush BackColorBrush {
			// Read-only; the brush can change only through the BackColor setter.
			get {
				return backColorBrush;
			}
		}
		/// <summary>バーコードキャラクタのフォント</summary>
		public Font Font {
			get {
				return font;
			}
			set {
				// A null font is ignored silently: the previous font stays and no error is
				// recorded.
				if (value != null) {
					font = value;
				}
			}
		}
		/// <summary>バーコードキャラクタのテキストレンダリングの品質</summary>
		public TextRenderingHint TextRenderingHint {
			get {
				return textRenderingHint;
			}
			set {
				// Any value is stored without an Enum.IsDefined check and without touching
				// errorNo.
				textRenderingHint = value;
			}
		}
		/// <summary>最後に生成したバーコードのサイズ(mm、回転後)</summary>
		public BarCodeSizeD BarCodeSize {
			get {
				return barCodeSize;
			}
			set {
				// Stores the reference as given, so later changes to the object through another
				// reference show up here.
				barCodeSize = value;
			}
		}
		/// <summary>印刷位置の X 座標</summary>
		public double PrintPositionX { get; set; }
		/// <summary>印刷位置の Y 座標</summary>
		public double PrintPositionY { get; set; }
	}
}
