/*
 * Wraps a barcode generator as a designer component. Its public properties forward settings to one
 * shared BarCodeProperties object, and each call that produces output rebuilds an encoder for the
 * current Type from those settings. CreateBarCode picks the encoder class, gives it length, zoom
 * and data, and has it compute the symbol size into barCodeProp.BarCodeSize in millimetres. The
 * bitmap, metafile, size and print paths then read that size, convert it to pixels or keep
 * millimetres, and hand a Graphics to Draw, which dispatches to the encoder's own Draw. Error
 * codes from setters and from CreateBarCode go through SetError, which records the latest code and
 * raises Error for anything other than None; output methods return null or false when the rebuilt
 * encoder reports an error.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.Drawing.Imaging;
using System.IO;
using System.Runtime.InteropServices;
using System.Resources;
using System.Text;

namespace JalvoRia.VBBarCode4
{
	/// <summary>
	/// VBBarCode.NET 4.0 のバーコードオブジェクト<br />
	/// バーコードデータ等はプロパティで設定します。<br />
	/// バーコードイメージはメソッドで取得します。
	/// </summary>
	[ToolboxBitmap(typeof(BarCode), "BarCode.bmp")]
	public class BarCode : System.ComponentModel.Component
	{
		//==========================================================================
		//  変数定義
		//==========================================================================
		//  クラス、構造体の定義
		private BarCodeProperties barCodeProp = new BarCodeProperties();
		//  エラー処理
		private BarCodeErrorEventHandler er;
		/// <summary>
		/// Latest code passed to SetError. Every SetError call overwrites it, including with None,
		/// so it reflects the most recent setter or build rather than an accumulated history.
		/// </summary>
		private ErrorNo errorNo;
		/// <summary>
		/// Holds only the text from the most recent ErrorMessage read; that getter rebuilds it from
		/// errorNo every time.
		/// </summary>
		private string errorMessage = "";
		//  色
		private Color barColor = Color.Black;
		/// <summary>
		/// Both colours are kept here and also pushed into barCodeProp by their setters; the
		/// getters return these local copies, while Clear and the encoders use the copies inside
		/// barCodeProp.
		/// </summary>
		private Color backColor = Color.White;
		//  メタファイルの設定
		private EmfType emfType = EmfType.EmfPlusDual;
		//  バイナリデータフラグ
		private bool isBinaryValue = false;
		//  メモリDC
		[DllImport("User32.dll")]
		private static extern IntPtr GetDC(IntPtr hWnd);
		/// <summary>
		/// GetDC with a zero window handle yields a DC for the whole screen; the metafile paths
		/// take one only as the reference device for the Metafile constructor and hand it back
		/// through ReleaseDC right after that constructor, or on an early error return.
		/// </summary>
		[DllImport("User32.dll")]
		private static extern int ReleaseDC(IntPtr hWnd, IntPtr hDC);
		//--------------------------------------------------------------------------
		//  IDE により生成されたデータ
		private System.ComponentModel.IContainer components;

		//==========================================================================
		//  イベント
		//==========================================================================
		/// <summary>
		/// エラーイベントです。
		/// </summary>
		/// <param name="e">エラー情報を格納しているオブジェクト</param>
		protected virtual void OnError(BarCodeErrorEventArgs e) {
			// Only SetError calls this, and only for codes other than None, so subscribers never
			// receive a None notification; a derived class can override it to see errors alongside
			// or instead of the handlers.
			if (er != null) er(this, e);
		}
		/// <summary>
		/// エラーイベントです。
		/// </summary>
		public event BarCodeErrorEventHandler Error {
			// Synchronized makes the add and remove accessors lock on this BarCode instance, so
			// concurrent subscribe and unsubscribe calls on one component do not drop a delegate
			// from the combined er chain.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			add {
				er += value;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			remove {
				er -= value;
			}
		}

		//==========================================================================
		//  コンストラクタ
		//==========================================================================
		public BarCode() {
			// InitializeComponent only creates the components container that Dispose later
			// releases; no barcode setting is touched here.
			InitializeComponent();
		}
		/// <summary>
		/// コンポーネントをコンテナに追加します。<br />
		/// (IDE でのみ有効なメソッドの為、コンソールアプリケーション等では使用できません。)
		/// </summary>
		public BarCode(System.ComponentModel.IContainer container) {
			///
			/// 必要に応じて、ユーザーが定義した出力方向プログラムコードを展開するには、
			///	このコンポーネントを System.ComponentModel.Container.Add メソッドでコンテナに追加します。
			/// Windows フォーム デザイナ出力方向:
			///			この呼び出しはコンポーネント デザイナ出力方向で必要です。
			///
			container.Add(this);

			// Adding to the container first means disposing that container also disposes this
			// component; InitializeComponent then creates the private components container as in
			// the parameterless constructor.
			InitializeComponent();
		}

		//==========================================================================
		//  プロパティ
		//==========================================================================
		/// <summary>バーコードデータを設定、取得します。</summary>
		/// <value>バーコードデータ(文字列)</value>
		[Category("バーコード")]
		[DefaultValue("1234567890")]
		[Description("バーコードデータを設定、取得します。(文字列)")]
		public string Value {
			get {
				return barCodeProp.Value;
			}
			// Clears isBinaryValue, so the next QRCode or PDF417 build encodes this string rather
			// than bytes set earlier through BinaryValue. SetError copies whatever code
			// barCodeProp reports after the assignment, so a None clears an earlier error and
			// anything else raises Error right away, before any image is requested.
			set {
				barCodeProp.Value = value;
				SetError(barCodeProp.ErrorNo);
				isBinaryValue = false;
			}
		}
		/// <summary>QRコードの最適化にかけられた後の文字列でバーコードを出力するかを取得します。</summary>
		/// <value>最適化した文字列</value>
		public string InternalValue {
			// Read-only view of barCodeProp.InternalValue; nothing in this class assigns it, so
			// its content comes entirely from BarCodeProperties or the encoders.
			get {
				return barCodeProp.InternalValue;
			}
		}
		/// <summary>QRコードのみ有効<br />バーコードデータを設定します。(バイナリデータ)</summary>
		/// <value>バーコードデータ(バイナリデータ)</value>
		[Browsable(false)]
		public byte[] BinaryValue {
			// Write-only and hidden from the designer. Setting it makes CreateBarCode's QRCode and
			// PDF417 branches read barCodeProp.BinaryValue; every other type still encodes the
			// Value string. Whichever of Value and BinaryValue was assigned last decides the
			// QR/PDF417 input.
			set {
				barCodeProp.BinaryValue = value;
				SetError(barCodeProp.ErrorNo);
				isBinaryValue = true;
			}
		}
		/// <summary>バーコードの種類を設定、取得します。</summary>
		/// <value>バーコードの種類</value>
		[Category("属性")]
		[DefaultValue(BarCodeType.JAN13)]
		[Description("バーコードの種類を設定、取得します。")]
		public BarCodeType Type {
			get {
				return barCodeProp.Type;
			}
			set {
				barCodeProp.Type = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>
		/// Label Vision Ver7.6 ActiveX 用の Type <br />
		/// バーコードの種類を設定、取得します。
		/// </summary>
		/// <value>バーコードの種類</value>
		[Category("属性")]
		[DefaultValue(BarCodeType.JAN13)]
		[Description("バーコードの種類を設定、取得します。")]
		public BarCodeType _Type {
			// Shares storage with Type, so setting either changes what the other returns and which
			// encoder CreateBarCode builds; _Unit below aliases Unit the same way.
			get {
				return barCodeProp.Type;
			}
			set {
				barCodeProp.Type = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>バーコードの生成単位を設定、取得します。</summary>
		/// <value>生成単位</value>
		[Category("属性")]
		[DefaultValue(Unit.Pixel)]
		[Description("バーコードの生成単位を設定、取得します。")]
		public Unit Unit {
			get {
				return barCodeProp.Unit;
			}
			// Unit decides the DPI used for image sizing and the page unit for printing: Pixel
			// uses DpiX and DpiY, any other unit uses 96 dpi for images and millimetres for print.
			set {
				barCodeProp.Unit = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>
		/// Label Vision Ver7.6 ActiveX 用の Unit <br />
		/// バーコードの生成単位を設定、取得します。
		/// </summary>
		/// <value>生成単位</value>
		[Category("属性")]
		[DefaultValue(Unit.Pixel)]
		[Description("バーコードの生成単位を設定、取得します。")]
		public Unit _Unit {
			get {
				return barCodeProp.Unit;
			}
			set {
				barCodeProp.Unit = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>倍率を設定、取得します。(JAN、UPC、ITF)</summary>
		/// <value>倍率</value>
		[Category("サイズ")]
		[DefaultValue(100)]
		[Description("倍率を設定、取得します。(JAN、UPC、ITF)")]
		public int Zoom {
			get {
				return barCodeProp.Zoom;
			}
			// No SetError call here, so errorNo keeps its previous value; the zoom only takes
			// effect in CreateBarCode, where CalcZoom applies it for the JAN, UPC, ITF and
			// customer barcode encoders.
			set {
				barCodeProp.Zoom = value;
			}
		}
		/// <summary>ポイントを設定、取得します。(郵便カスタマバーコード)</summary>
		/// <value>ポイント</value>
		[Category("サイズ")]
		[DefaultValue(8.0)]
		[Description("ポイントを設定、取得します。(郵便カスタマバーコード)")]
		public double Point {
			get {
				return barCodeProp.Point;
			}
			set {
				barCodeProp.Point = value;
			}
		}
		/// <summary>バーコードの回転を設定、取得します。</summary>
		/// <value>回転角</value>
		[Category("属性")]
		[DefaultValue(Rotate.Rotate0)]
		[Description("バーコードの回転を設定、取得します。")]
		public Rotate Rotate {
			get {
				return barCodeProp.Rotate;
			}
			set {
				barCodeProp.Rotate = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>X 軸方向の解像度を設定、取得します。(ピクセル単位)</summary>
		/// <value>解像度</value>
		[Category("サイズ")]
		[DefaultValue(96.0)]
		[Description("X 軸方向の解像度を設定、取得します。(ピクセル単位)")]
		public double DpiX {
			get {
				return barCodeProp.DpiX;
			}
			// DpiX sizes pixel output only when Unit is Pixel; the bitmap and metafile paths
			// switch to 96 dpi for other units, whereas GetScaleSize always converts with DpiX and
			// DpiY.
			set {
				barCodeProp.DpiX = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>Y 軸方向の解像度を設定、取得します。(ピクセル単位)</summary>
		/// <value>解像度</value>
		[Category("サイズ")]
		[DefaultValue(96.0)]
		[Description("Y 軸方向の解像度を設定、取得します。(ピクセル単位)")]
		public double DpiY {
			get {
				return barCodeProp.DpiY;
			}
			set {
				barCodeProp.DpiY = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>黒バーの太さの比率を設定、取得します。</summary>
		/// <value>黒バー比率</value>
		[Category("サイズ")]
		[DefaultValue(100)]
		[Description("黒バーの太さの比率を設定、取得します。")]
		public int BlackRatio {
			get {
				return barCodeProp.BlackRatio;
			}
			set {
				barCodeProp.BlackRatio = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>バーコードの高さを設定、取得します。</summary>
		/// <value>高さ</value>
		[Category("サイズ")]
		[DefaultValue(0.0)]
		[Description("バーコードの高さを設定、取得します。")]
		public double BarHeight {
			get {
				return barCodeProp.BarHeight;
			}
			set {
				barCodeProp.BarHeight = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>バーコードの幅を設定、取得します。</summary>
		/// <value>幅</value>
		[Category("サイズ")]
		[DefaultValue(0.0)]
		[Description("バーコードの幅を設定、取得します。")]
		public double BarWidth {
			get {
				return barCodeProp.BarWidth;
			}
			set {
				barCodeProp.BarWidth = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>自動でチェックキャラクタを付加するかを設定、取得します。</summary>
		/// <value>自動チェックキャラクタ付加</value>
		[Category("属性")]
		[DefaultValue(true)]
		[Description("自動でチェックキャラクタを付加するかを設定、取得します。")]
		public bool CheckCharMode {
			get {
				return barCodeProp.CheckCharMode;
			}
			// Stored without SetError; any effect on errors shows up only when CreateBarCode next
			// builds an encoder.
			set {
				barCodeProp.CheckCharMode = value;
			}
		}
		/// <summary>バーコードシンボルにデータを表示するかを設定、取得します。</summary>
		/// <value>データ表示</value>
		[Category("表示")]
		[DefaultValue(true)]
		[Description("バーコードシンボルにデータを表示するかを設定、取得します。")]
		public bool ShowMessage {
			get {
				return barCodeProp.ShowMessage;
			}
			set {
				barCodeProp.ShowMessage = value;
			}
		}
		/// <summary>ガードバーの均等化を設定、取得します。(JAN、UPC)</summary>
		/// <value>ガードバー均等化</value>
		[Category("表示")]
		[DefaultValue(false)]
		[Description("ガードバーの均等化を設定、取得します。(JAN、UPC)")]
		public bool FlatHeight {
			get {
				return barCodeProp.FlatHeight;
			}
			set {
				barCodeProp.FlatHeight = value;
			}
		}
		/// <summary>ベアラバーを表示するかを設定、取得します。(ITF)</summary>
		/// <value>ベアラバー表示</value>
		[Category("表示")]
		[DefaultValue(true)]
		[Description("ベアラバーを表示するかを設定、取得します。(ITF)")]
		public bool ShowBearer {
			get {
				return barCodeProp.ShowBearer;
			}
			set {
				barCodeProp.ShowBearer = value;
			}
		}
		/// <summary>最小エレメント値を設定、取得します。</summary>
		/// <value>最小エレメント値</value>
		[Category("サイズ")]
		[DefaultValue(0.508)]
		[Description("最小エレメント値を設定、取得します。")]
		public double Element {
			get {
				return barCodeProp.Element;
			}
			set {
				barCodeProp.Element = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>余白のサイズを設定、取得します。(Codabar、Code39、Code128、GS1-128(旧称：UCC/EAN-128)、QRCode、PDF417、公共料金代理収納 GS1-128)</summary>
		/// <value>余白</value>
		[Category("サイズ")]
		[DefaultValue(0.0)]
		[Description("余白のサイズを設定、取得します。(Codabar、Code39、Code128、GS1-128(旧称：UCC/EAN-128)、QRCode、PDF417、公共料金代理収納 GS1-128)")]
		public double Quiet {
			get {
				return barCodeProp.Quiet;
			}
			set {
				barCodeProp.Quiet = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>太バーのエレメント率を設定、取得します。(Codabar、Code39)</summary>
		/// <value>太バーエレメント率</value>
		[Category("サイズ")]
		[DefaultValue(2.0)]
		[Description("太バーのエレメント率を設定、取得します。(Codabar、Code39)")]
		public double BarRatio {
			get {
				return barCodeProp.BarRatio;
			}
			set {
				barCodeProp.BarRatio = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>キャラクタ間のギャップを設定、取得します。(Code39)</summary>
		/// <value>キャラクタ間ギャップ</value>
		[Category("サイズ")]
		[DefaultValue(0.0)]
		[Description("キャラクタ間のギャップを設定、取得します。(Code39)")]
		public double CharGap {
			get {
				return barCodeProp.CharGap;
			}
			set {
				barCodeProp.CharGap = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>バーコードキャラクタのフォントサイズを設定、取得します。</summary>
		/// <value>キャラクタサイズ</value>
		[Category("サイズ")]
		[DefaultValue(0.0)]
		[Description("バーコードキャラクタのフォントサイズを設定、取得します。")]
		public double CharSize {
			get {
				return barCodeProp.CharSize;
			}
			set {
				barCodeProp.CharSize = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>スタートキャラクタを設定、取得します。(Codabar)</summary>
		/// <value>スタートキャラクタ</value>
		[Category("属性")]
		[DefaultValue('a')]
		[Description("スタートキャラクタを設定、取得します。(Codabar)")]
		public char StartChar {
			get {
				return barCodeProp.StartChar;
			}
			set {
				barCodeProp.StartChar = value;
			}
		}
		/// <summary>ストップキャラクタを設定、取得します。(Codabar)</summary>
		/// <value>ストップキャラクタ</value>
		[Category("属性")]
		[DefaultValue('a')]
		[Description("ストップキャラクタを設定、取得します。(Codabar)")]
		public char StopChar {
			get {
				return barCodeProp.StopChar;
			}
			set {
				barCodeProp.StopChar = value;
			}
		}
		/// <summary>チェックデジットの計算方法を設定、取得します。(Codabar)</summary>
		/// <value>チェックデジットパターン</value>
		[Category("属性")]
		[DefaultValue(CheckPattern.Modulus16)]
		[Description("チェックデジットの計算方法を設定、取得します。(Codabar)")]
		public CheckPattern CheckPattern {
			get {
				return barCodeProp.CheckPattern;
			}
			set {
				barCodeProp.CheckPattern = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>スタートコードセットを設定、取得します。(Code128、GS1-128(旧称：UCC/EAN-128)、公共料金代理収納 GS1-128)</summary>
		/// <value>スタートコードセット</value>
		[Category("属性")]
		[DefaultValue(Codeset.Auto)]
		[Description("スタートコードセットを設定、取得します。(Code128、GS1-128(旧称：UCC/EAN-128)、公共料金代理収納 GS1-128)")]
		public Codeset Codeset {
			get {
				return barCodeProp.Codeset;
			}
			set {
				barCodeProp.Codeset = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>黒バーのドット補正値を設定、取得します。(Code128、GS1-128(旧称：UCC/EAN-128)、公共料金代理収納 GS1-128)</summary>
		/// <value>黒バードット補正</value>
		[Category("サイズ")]
		[DefaultValue(0)]
		[Description("黒バーのドット補正値を設定、取得します。(Code128、GS1-128(旧称：UCC/EAN-128)、公共料金代理収納 GS1-128)")]
		public int BlackBarRevision {
			get {
				return barCodeProp.BlackBarRevision;
			}
			set {
				barCodeProp.BlackBarRevision = value;
			}
		}
		/// <summary>白バーのドット補正値を設定、取得します。(Code128、GS1-128(旧称：UCC/EAN-128)、公共料金代理収納 GS1-128)</summary>
		/// <value>白バードット補正</value>
		[Category("サイズ")]
		[DefaultValue(0)]
		[Description("白バーのドット補正値を設定、取得します。(Code128、GS1-128(旧称：UCC/EAN-128)、公共料金代理収納 GS1-128)")]
		public int WhiteBarRevision {
			get {
				return barCodeProp.WhiteBarRevision;
			}
			set {
				barCodeProp.WhiteBarRevision = value;
			}
		}
		/// <summary>QRコードのモデルを設定、取得します。</summary>
		/// <value>QRコードモデル</value>
		[Category("QR コード")]
		[DefaultValue(QRModel.Model1)]
		[Description("QR コードのモデルを設定、取得します。")]
		public QRModel QRModel {
			get {
				return barCodeProp.QRModel;
			}
			set {
				barCodeProp.QRModel = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>QRコードの型番を設定、取得します。</summary>
		/// <value>QRコード型番</value>
		[Category("QR コード")]
		[DefaultValue(QRVersion.VersionAuto)]
		[Description("QR コードの型番を設定、取得します。")]
		public QRVersion QRVersion {
			get {
				return barCodeProp.QRVersion;
			}
			set {
				barCodeProp.QRVersion = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>QRコードをマイクロモデル時のQRバージョンを読み取ります。</summary>
		/// <value>実際のQRバージョン</value>
		[Browsable(false)]
		public QRVersion InternalQRVersion {
			get {
				return barCodeProp.InternalQRVersion;
			}
		}
		/// <summary>QRコードの誤り訂正レベルを設定、取得します。</summary>
		/// <value>誤り訂正レベル</value>
		[Category("QR コード")]
		[DefaultValue(QRLevel.LevelM)]
		[Description("QR コードの誤り訂正レベルを設定、取得します。")]
		public QRLevel QRLevel {
			get {
				return barCodeProp.QRLevel;
			}
			set {
				barCodeProp.QRLevel = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>QRコードのマスクパターンを設定、取得します。</summary>
		/// <value>QRコードのマスクパターン</value>
		[Category("QR コード")]
		[DefaultValue(QRMask.MaskAuto)]
		[Description("QR コードのマスクパターンを設定、取得します。")]
		public QRMask QRMask {
			get {
				return barCodeProp.QRMask;
			}
			set {
				barCodeProp.QRMask = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>連結 QRコードを作成するかを設定、取得します。</summary>
		/// <value>連結QRコード作成</value>
		[Category("QR コード")]
		[DefaultValue(QRConnect.NotConnect)]
		[Description("連結 QR コードを作成するかを設定、取得します。")]
		public QRConnect QRConnect {
			get {
				return barCodeProp.QRConnect;
			}
			set {
				barCodeProp.QRConnect = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>連結QRコードで出力するシンボル番号を設定、取得します。</summary>
		/// <value>出力するシンボル番号</value>
		[Category("QR コード")]
		[DefaultValue(0)]
		[Description("連結 QR コードで出力するシンボル番号を設定、取得します。")]
		public int QRSymbolNumber {
			get {
				return barCodeProp.QRSymbolNumber;
			}
			set {
				barCodeProp.QRSymbolNumber = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>QRコードのエスケープコードを設定、取得します。</summary>
		/// <value>エスケープコード</value>
		[Category("QR コード")]
		[DefaultValue(0)]
		[Description("QR コードのエスケープコードを設定、取得します。")]
		public byte QREscapeCode {
			get {
				return barCodeProp.QREscapeCode;
			}
			set {
				barCodeProp.QREscapeCode = value;
			}
		}
		/// <summary>PDF417シンボルを設定、取得します。</summary>
		/// <value>PDF417シンボル</value>
		[Category("PDF417")]
		[DefaultValue(PDFModel.Default)]
		[Description("PDF417 シンボルを設定、取得します。")]
		public PDFModel PDFModel {
			get {
				return barCodeProp.PDFModel;
			}
			set {
				barCodeProp.PDFModel = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>PDF417の列数を設定、取得します。</summary>
		/// <value>列数</value>
		[Category("PDF417")]
		[DefaultValue(0)]
		[Description("PDF417 の列数を設定、取得します。")]
		public int PDFColumn {
			get {
				return barCodeProp.PDFColumn;
			}
			set {
				barCodeProp.PDFColumn = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>PDF417の行数を設定、取得します。</summary>
		/// <value>行数</value>
		[Category("PDF417")]
		[DefaultValue(0)]
		[Description("PDF417 の行数を設定、取得します。")]
		public int PDFRow {
			get {
				return barCodeProp.PDFRow;
			}
			set {
				barCodeProp.PDFRow = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>PDF417のエラー訂正レベルを設定、取得します。</summary>
		/// <value>エラー訂正レベル</value>
		[Category("PDF417")]
		[DefaultValue(0)]
		[Description("PDF417 のエラー訂正レベルを設定、取得します。")]
		public int PDFLevel {
			get {
				return barCodeProp.PDFLevel;
			}
			set {
				barCodeProp.PDFLevel = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>PDF417の初期化シンボルを設定、取得します。</summary>
		/// <value>初期化シンボル</value>
		[Category("PDF417")]
		[DefaultValue(false)]
		[Description("PDF417 の初期化シンボルを設定、取得します。")]
		public bool PDFInitialSymbol {
			get {
				return barCodeProp.PDFInitialSymbol;
			}
			set {
				barCodeProp.PDFInitialSymbol = value;
			}
		}
		/// <summary>PDF417の1モジュールの高さを設定、取得します。</summary>
		/// <value>1モジュールの高さ</value>
		[Category("PDF417")]
		[DefaultValue(7.5)]
		[Description("PDF417 の 1 モジュールの高さを設定、取得します。")]
		public double PDFRatio {
			get {
				return barCodeProp.PDFRatio;
			}
			set {
				barCodeProp.PDFRatio = value;
				SetError(barCodeProp.ErrorNo);
			}
		}
		/// <summary>エラー番号</summary>
		/// <value>エラー番号</value>
		[Browsable(false)]
		public ErrorNo ErrorNo {
			// Returns the code from the latest SetError call, which may come from a property
			// setter or from the CreateBarCode run inside the most recent output or size method.
			get {
				return errorNo;
			}
		}
		/// <summary>エラーメッセージ</summary>
		/// <value>エラーメッセージ</value>
		[Browsable(false)]
		public string ErrorMessage {
			get {
				// Translates errorNo into a resource string. Each case reads the resource of the
				// same name except CodeSet, which reads Codeset; None and any code not listed fall
				// through to the default.
				switch (errorNo) {
					case ErrorNo.Type:
						errorMessage = Properties.Resources.Type;
						break;
					case ErrorNo.Unit:
						errorMessage = Properties.Resources.Unit;
						break;
					case ErrorNo.Zoom:
						errorMessage = Properties.Resources.Zoom;
						break;
					case ErrorNo.Point:
						errorMessage = Properties.Resources.Point;
						break;
					case ErrorNo.Rotate:
						errorMessage = Properties.Resources.Rotate;
						break;
					case ErrorNo.DpiX:
						errorMessage = Properties.Resources.DpiX;
						break;
					case ErrorNo.DpiY:
						errorMessage = Properties.Resources.DpiY;
						break;
					case ErrorNo.BlackRatio:
						errorMessage = Properties.Resources.BlackRatio;
						break;
					case ErrorNo.BarHeight:
						errorMessage = Properties.Resources.BarHeight;
						break;
					case ErrorNo.BarWidth:
						errorMessage = Properties.Resources.BarWidth;
						break;
					case ErrorNo.Element:
						errorMessage = Properties.Resources.Element;
						break;
					case ErrorNo.Quiet:
						errorMessage = Properties.Resources.Quiet;
						break;
					case ErrorNo.BarRatio:
						errorMessage = Properties.Resources.BarRatio;
						break;
					case ErrorNo.CharGap:
						errorMessage = Properties.Resources.CharGap;
						break;
					case ErrorNo.CharSize:
						errorMessage = Properties.Resources.CharSize;
						break;
					case ErrorNo.CheckPattern:
						errorMessage = Properties.Resources.CheckPattern;
						break;
					case ErrorNo.CodeSet:
						errorMessage = Properties.Resources.Codeset;
						break;
					case ErrorNo.Value:
						errorMessage = Properties.Resources.Value;
						break;
					case ErrorNo.CheckDigit:
						errorMessage = Properties.Resources.CheckDigit;
						break;
					case ErrorNo.QRModel:
						errorMessage = Properties.Resources.QRModel;
						break;
					case ErrorNo.QRVersion:
						errorMessage = Properties.Resources.QRVersion;
						break;
					case ErrorNo.QRLevel:
						errorMessage = Properties.Resources.QRLevel;
						break;
					case ErrorNo.QRConnectAct:
						errorMessage = Properties.Resources.QRConnectAct;
						break;
					case ErrorNo.QRConnect:
						errorMessage = Properties.Resources.QRConnect;
						break;
					case ErrorNo.QRSourceIsEmpty:
						errorMessage = Properties.Resources.QRSourceIsEmpty;
						break;
					case ErrorNo.QRSourceIsLarge:
						errorMessage = Properties.Resources.QRSourceIsLarge;
						break;
					case ErrorNo.QRConnectPos:
						errorMessage = Properties.Resources.QRConnectPos;
						break;
					case ErrorNo.QREscSeq:
						errorMessage = Properties.Resources.QREscSeq;
						break;
					case ErrorNo.QRECIAssin:
						errorMessage = Properties.Resources.QRECIAssin;
						break;
					case ErrorNo.QRKanji:
						errorMessage = Properties.Resources.QRKanji;
						break;
					case ErrorNo.QRNumChar:
						errorMessage = Properties.Resources.QRNumChar;
						break;
					case ErrorNo.QRAnkChar:
						errorMessage = Properties.Resources.QRAnkChar;
						break;
					case ErrorNo.QRByteChar:
						errorMessage = Properties.Resources.QRByteChar;
						break;
					case ErrorNo.QRKanjiChar:
						errorMessage = Properties.Resources.QRKanjiChar;
						break;
					case ErrorNo.QRSymbolOver:
						errorMessage = Properties.Resources.QRSymbolOver;
						break;
					case ErrorNo.QRConnectMode:
						errorMessage = Properties.Resources.QRConnectMode;
						break;
					case ErrorNo.QRTooManySymbol:
						errorMessage = Properties.Resources.QRTooManySymbol;
						break;
					case ErrorNo.QRMask:
						errorMessage = Properties.Resources.QRMask;
						break;
					case ErrorNo.PDFModel:
						errorMessage = Properties.Resources.PDFModel;
						break;
					case ErrorNo.PDFColumn:
						errorMessage = Properties.Resources.PDFColumn;
						break;
					case ErrorNo.PDFRow:
						errorMessage = Properties.Resources.PDFRow;
						break;
					case ErrorNo.PDFLevel:
						errorMessage = Properties.Resources.PDFLevel;
						break;
					case ErrorNo.PDFAspectRatio:
						errorMessage = Properties.Resources.PDFAspectRatio;
						break;
					case ErrorNo.PDFSourceIsEmpty:
						errorMessage = Properties.Resources.PDFSourceIsEmpty;
						break;
					case ErrorNo.PDFSourceIsLarge:
						errorMessage = Properties.Resources.PDFSourceIsLarge;
						break;
					case ErrorNo.PDFGLIValue:
						errorMessage = Properties.Resources.PDFGLIValue;
						break;
					case ErrorNo.PDFNumChar:
						errorMessage = Properties.Resources.PDFNumChar;
						break;
					case ErrorNo.PDFTextChar:
						errorMessage = Properties.Resources.PDFTextChar;
						break;
					case ErrorNo.PDFByteChar:
						errorMessage = Properties.Resources.PDFByteChar;
						break;
					case ErrorNo.PDFSymbolOver:
						errorMessage = Properties.Resources.PDFSymbolOver;
						break;
					default:
						// Empty text for None and for any unlisted code alike, so an empty
						// ErrorMessage does not tell the two apart.
						errorMessage = "";
						break;
				}
				return errorMessage;
			}
		}
		/// <summary>バーの色を設定、取得します。</summary>
		/// <value>バーの色</value>
		[Category("属性")]
		[DefaultValue(typeof(Color), "Black")]
		[Description("バーの色を設定、取得します。")]
		public Color BarColor {
			get {
				return barColor;
			}
			// Updating both the field and barCodeProp keeps this getter and the encoders' drawing
			// colour in step.
			set {
				barColor = value;
				barCodeProp.BarColor = barColor;
			}
		}
		/// <summary>バーコードシンボルの背景色を設定、取得します。</summary>
		/// <value>背景色</value>
		[Category("属性")]
		[DefaultValue(typeof(Color), "White")]
		[Description("バーコードシンボルの背景色を設定、取得します。")]
		public Color BackColor {
			get {
				return backColor;
			}
			set {
				backColor = value;
				barCodeProp.BackColor = value;
			}
		}
		/// <summary>バーコードキャラクタのフォントを設定、取得します。</summary>
		/// <value>フォント</value>
		[Category("属性")]
		[Description("バーコードキャラクタのフォントを設定、取得します。")]
		public Font Font {
			get {
				// Hands out a clone, so a caller that disposes or keeps the returned Font does not
				// hold the object stored in barCodeProp; the setter passes the caller's Font
				// straight to barCodeProp.
				return (Font)barCodeProp.Font.Clone();
			}
			set {
				barCodeProp.Font = value;
			}
		}
		/// <summary>バーコードキャラクタのテキストレンダリングの品質を設定、取得します。</summary>
		[Category("属性")]
		[DefaultValue(System.Drawing.Text.TextRenderingHint.SystemDefault)]
		[Description("バーコードキャラクタのテキストレンダリングの品質を設定、取得します。")]
		public System.Drawing.Text.TextRenderingHint TextRenderingHint {
			get {
				return barCodeProp.TextRenderingHint;
			}
			set {
				barCodeProp.TextRenderingHint = value;
			}
		}
		/// <summary>拡張メタファイル(EMF)に格納されるレコードの品質を設定します。</summary>
		[Category("属性")]
		[DefaultValue(EmfType.EmfPlusDual)]
		[Description("拡張メタファイル(EMF)に格納されるレコードの品質を設定します。")]
		public EmfType EmfType {
			get {
				return emfType;
			}
			// Only GetMetafile and SaveMetafile read emfType; bitmap output ignores it.
			set {
				emfType = value;
			}
		}

		//==========================================================================
		//  メソッド
		//==========================================================================
		/// <summary>バーコードのイメージを System.Drawing.Image オブジェクトで返します。</summary>
		/// <param name="format">出力フォーマット</param>
		/// <returns>イメージ</returns>
		public Image GetBarCodeImage(ImageFormat format) {
			// Resolution defaults to false, so bitmaps keep the resolution Bitmap assigns rather
			// than DpiX and DpiY.
			return GetBarCodeImage(format, false);
		}
		/// <summary>バーコードのイメージを System.Drawing.Image オブジェクトで返します。</summary>
		/// <param name="format">出力フォーマット</param>
		/// <param name="resolution">フォーマットが拡張メタファイル、且つ生成単位がmmの場合は無視されます。<br />true：解像度の設定が有効となる。(デフォルトがfalseのため一部 ActiveX の FileFormat、ExportImage の挙動とは違います。)</param>
		/// <returns>イメージ</returns>
		public Image GetBarCodeImage(ImageFormat format, bool resolution) {
			// Emf selects the metafile path, where resolution is ignored; any other format gets
			// the same in-memory Bitmap, since format is used only for this test. Both paths
			// return null when the rebuilt encoder reports an error.
			if (format == ImageFormat.Emf) {
				return GetMetafile();
			} else {
				return GetBitmap(resolution);
			}
		}
		/// <summary>バーコードのイメージを拡張メタファイル System.Drawing.Imaging.Metafile オブジェクトで返します。</summary>
		/// <returns>メタファイルイメージ</returns>
		private Metafile GetMetafile() {
			//  メモリDCを取得
			IntPtr hdc = GetDC((IntPtr)0);
			double dpiX, dpiY = 0;
			//  バーコードイメージの生成
			BarCodeBase barCode = CreateBarCode();
			// A null return tells the caller to read ErrorNo; the screen DC is released first
			// because no metafile will be created from it.
			if (barCode.ErrorNo != ErrorNo.None) {
				//  メモリDCの解放
				ReleaseDC((IntPtr)0, hdc);
				return null;	//  エラー
			}
			// Example: with Unit set to Millimeter and DpiX 300, the conversion below still uses
			// 96 dpi; with Unit Pixel and DpiX 300 it uses 300, giving a proportionally larger
			// pixel frame.
			if (barCodeProp.Unit != Unit.Pixel) {
				dpiX = dpiY = 96;
			} else {
				dpiX = barCodeProp.DpiX;
				dpiY = barCodeProp.DpiY;
			}
			// BarCodeSize is held in millimetres, as the Millimeter-to-Pixel conversions show; the
			// resulting rectangle is the metafile frame in pixels.
			RectangleF rect = new RectangleF(0, 0, (float)ConvertUnits.ConvertUnit(Unit.Millimeter, Unit.Pixel, barCodeProp.BarCodeSize.Width,dpiX), (float)ConvertUnits.ConvertUnit(Unit.Millimeter, Unit.Pixel, barCodeProp.BarCodeSize.Height, dpiY));
			// The Metafile takes its device characteristics from the screen DC; once constructed
			// it no longer needs that DC, which is why the release follows immediately.
			Metafile m = new Metafile(hdc, rect, MetafileFrameUnit.Pixel, emfType);
			//  メモリDCの解放
			ReleaseDC((IntPtr)0, hdc);
			// Clearing first paints the whole frame in the background colour, so areas the encoder
			// leaves untouched are not transparent.
			Graphics gr = Graphics.FromImage(m);
			gr.Clear(barCodeProp.BackColor);
			//  バーコードイメージの描画
			Draw(gr, barCode, false);
			// Disposing the Graphics ends recording; the metafile cannot be used as an image or
			// cloned while that Graphics is open. The clone is what the caller receives.
			gr.Dispose();
			//  拡張メタファイルの返信
			return (Metafile)m.Clone();
		}
		/// <summary>バーコードのイメージを PNG(Gdi+)形式のビットマップ System.Drawing.Image オブジェクトで返します。<br />特に問題がなければ GetBarCodeImage メソッドを使用して下さい。</summary>
		/// <returns>ビットマップイメージ</returns>
		private Bitmap GetBitmap() {
			// Convenience overload that leaves the bitmap resolution untouched.
			return GetBitmap(false);
		}
		/// <summary>バーコードのイメージを PNG(Gdi+)形式のビットマップ System.Drawing.Image オブジェクトで返します。<br />特に問題がなければ GetBarCodeImage メソッドを使用して下さい。</summary>
		/// <param name="resolution">true：解像度の設定が有効となる。</param>
		/// <returns>ビットマップイメージ</returns>
		private Bitmap GetBitmap(bool resolution) {
			double dpiX, dpiY = 0;
			//  バーコードイメージの生成
			BarCodeBase barCode = CreateBarCode();
			// Returns null on an encoder error; the Save overloads turn the exception from calling
			// Save on that null into false.
			if (barCode.ErrorNo != ErrorNo.None) {
				return null;	//  エラー
			}
			if (barCodeProp.Unit != Unit.Pixel) {
				dpiX = dpiY = 96;
			} else {
				dpiX = barCodeProp.DpiX;
				dpiY = barCodeProp.DpiY;
			}
			// Pixel width from the millimetre size, using the same DPI rule as GetMetafile: 96
			// unless Unit is Pixel.
			double width = ConvertUnits.ConvertUnit(Unit.Millimeter, Unit.Pixel, barCodeProp.BarCodeSize.Width, dpiX);
			double height = ConvertUnits.ConvertUnit(Unit.Millimeter, Unit.Pixel, barCodeProp.BarCodeSize.Height, dpiY);
			// Casting truncates, so a width of 150.9 pixels gives a 150-pixel bitmap and anything
			// drawn past that edge is cut off.
			Bitmap b = new Bitmap((int)width, (int)height);
			Graphics gr = Graphics.FromImage(b);
			gr.Clear(barCodeProp.BackColor);
			// Clear and the filled rectangle both paint the background, the second with
			// barCodeProp's brush. After Draw, SetResolution stamps DpiX and DpiY only when
			// resolution is true and Unit is Pixel; otherwise the bitmap keeps the resolution it
			// was created with, and a clone is returned.
			gr.FillRectangle(barCodeProp.BackColorBrush, 0, 0, (float)width, (float)height);
			//  バーコードイメージの描画
			Draw(gr, barCode, false);
			//  画像解像度を設定
			if (resolution && barCodeProp.Unit == Unit.Pixel)
				b.SetResolution((float)dpiX, (float)dpiY);
			//  ビットマップの返信
			return (Bitmap)b.Clone();
		}

		/// <summary>バーコードを指定フォーマットでファイルに保存します。</summary>
		/// <param name="fileName">ファイル名</param>
		/// <param name="format">保存フォーマット</param>
		/// <returns>処理結果</returns>
		public bool Save(string fileName, ImageFormat format) {
			// Resolution defaults to false, matching GetBarCodeImage.
			return Save(fileName, format, false);
		}
		/// <summary>バーコードを指定フォーマットでファイルに保存します。</summary>
		/// <param name="fileName">ファイル名</param>
		/// <param name="format">保存フォーマット</param>
		/// <param name="resolution">フォーマットが拡張メタファイル、且つ生成単位がmmの場合は無視されます。<br />true：解像度の設定が有効となる。(デフォルトがfalseのため一部 ActiveX の FileFormat の挙動とは違います。)</param>
		/// <returns>処理結果</returns>
		public bool Save(string fileName, ImageFormat format, bool resolution) {
			//  拡張メタファイルの保存
			if (format == ImageFormat.Emf) {
				// Metafiles go through SaveMetafile, which ignores resolution and opens the named
				// file itself.
				return SaveMetafile(fileName);
			}
			//  画像の保存
			try {
				// A null from GetBitmap after an encoder error makes the Save call throw, and the
				// catch turns that, like any I/O or encoding failure, into false.
				Image image = GetBitmap(resolution);
				image.Save(fileName, format);
			} catch {
				return false;
			}
			return true;
		}
		/// <summary>バーコードを指定フォーマットで指定ストリームに保存します。</summary>
		/// <param name="stream">ストリーム</param>
		/// <param name="format">保存フォーマット</param>
		/// <returns>処理結果</returns>
		public bool Save(Stream stream, ImageFormat format) {
			// Resolution defaults to false, as for the file overload.
			return Save(stream, format, false);
		}
		/// <summary>バーコードを指定フォーマットで指定ストリームに保存します。</summary>
		/// <param name="stream">ストリーム</param>
		/// <param name="format">保存フォーマット</param>
		/// <param name="resolution">フォーマットが拡張メタファイル、且つ生成単位がmmの場合は無視されます。<br />true：解像度の設定が有効となる。(デフォルトがfalseのため一部 ActiveX の FileFormat の挙動とは違います。)</param>
		/// <returns>処理結果</returns>
		public bool Save(Stream stream, ImageFormat format, bool resolution) {
			//  拡張メタファイルの保存
			if (format == ImageFormat.Emf) {
				// Emf data is recorded straight into the caller's stream by SaveMetafile(Stream).
				return SaveMetafile(stream);
			}
			//  画像の保存
			try {
				// Same null and exception handling as the file overload.
				Image image = GetBitmap(resolution);
				image.Save(stream, format);
			} catch {
				return false;
			}
			return true;
		}
		/// <summary>バーコードの拡張メタファイルを指定ファイルにEMFサイズで保存します。</summary>
		/// <param name="fileName">保存ファイル名</param>
		/// <returns>処理結果</returns>
		private bool SaveMetafile(string fileName) {
			FileStream fs;
			//  ファイル名の存在チェック
			try {
				// FileMode.Create makes a new file or truncates an existing one, so opening alone
				// can replace earlier contents; failing to open returns false before any barcode
				// is built.
				fs = new FileStream(fileName, FileMode.Create);
			} catch {
				return false;
			}
			//  拡張メタファイルの保存
			bool ret = SaveMetafile(fs);
			//  ファイルクローズ
			fs.Close();
			// fs is closed whatever SaveMetafile returned, so on false the created or truncated
			// file stays behind with whatever was written to it.
			return ret;
		}
		/// <summary>バーコードの拡張メタファイルを指定ストリームにEMFサイズで保存します。</summary>
		/// <param name="stream">保存ストリーム</param>
		/// <returns>処理結果</returns>
		private bool SaveMetafile(Stream stream) {
			IntPtr hdc;
			// The locals are declared outside the try so its body can assign them; the catch turns
			// any exception in building, sizing or recording into false.
			double dpiX, dpiY = 0;
			BarCodeBase barCode;
			RectangleF rect;
			Metafile m;
			Graphics gr;
			try {
				//  メモリDCを取得
				hdc = GetDC((IntPtr)0);
				//  バーコードイメージの生成
				barCode = CreateBarCode();
				// The DC obtained above is released on this early return too.
				if (barCode.ErrorNo != ErrorNo.None) {
					ReleaseDC((IntPtr)0, hdc);
					return false;
				}
				// Same DPI rule as GetMetafile: 96 for non-pixel units, DpiX and DpiY for Pixel.
				if (barCodeProp.Unit != Unit.Pixel) {
					dpiX = dpiY = 96;
				} else {
					dpiX = barCodeProp.DpiX;
					dpiY = barCodeProp.DpiY;
				}
				rect = new RectangleF(0, 0, (float)ConvertUnits.ConvertUnit(Unit.Millimeter, Unit.Pixel, barCodeProp.BarCodeSize.Width,dpiX), (float)ConvertUnits.ConvertUnit(Unit.Millimeter, Unit.Pixel, barCodeProp.BarCodeSize.Height, dpiY));
				//  拡張メタファイルの生成(ストリーム,hdc,サイズ,サイズ単位,詳細レベル)
				m = new Metafile(stream, hdc, rect, MetafileFrameUnit.Pixel, emfType);
				// The Metafile writes its records into stream, so the DC was needed only for
				// construction and is released here.
				ReleaseDC((IntPtr)0, hdc);
				//  グラフィックオブジェクトの生成と白の初期化
				gr = Graphics.FromImage(m);
				gr.Clear(barCodeProp.BackColor);
				//  バーコードイメージの描画
				Draw(gr, barCode, false);
				// Disposing the Graphics ends recording and disposing the Metafile finishes its
				// output to the stream; closing the stream is left to the caller, as
				// SaveMetafile(string) does with its FileStream.
				gr.Dispose();
				m.Dispose();
			} catch {
				return false;
			}
			//  処理終了
			return true;
		}
		/// <summary>指定単位でのバーコードのサイズを取得します。</summary>
		/// <param name="unit">サイズ出力単位</param>
		/// <returns>バーコードのサイズ</returns>
		public BarCodeSizeD GetScaleSize(Unit unit) {
			// Rebuilds the encoder first, so its CalcBarCodeSize runs before the size is read, but
			// no encoder error is checked; whatever size results is reported.
			BarCodeSizeD barCodeSize = new BarCodeSizeD();
			//  バーコード用のプロパティセットを用いてビットマップを作成
			BarCodeBase barCode = CreateBarCode();
			// For units other than Pixel the stored millimetre size is used as is; for Pixel the
			// encoder's own GetScaleSize supplies the millimetre size instead.
			if (barCodeProp.Unit != Unit.Pixel) {
				barCodeSize.Width = barCodeProp.BarCodeSize.Width;
				barCodeSize.Height = barCodeProp.BarCodeSize.Height;
			} else {
				barCodeSize = GetScaleSize(barCode);
			}
			//  指定単位へ変換
			if (unit != Unit.Millimeter) {
				// Conversion always uses DpiX and DpiY, even for non-pixel units where image
				// output uses 96 dpi. Example: asking for Unit.Millimeter skips this block and
				// returns the millimetres unchanged.
				barCodeSize.Width = ConvertUnits.ConvertUnit(Unit.Millimeter, unit, barCodeSize.Width, barCodeProp.DpiX);
				barCodeSize.Height = ConvertUnits.ConvertUnit(Unit.Millimeter, unit, barCodeSize.Height, barCodeProp.DpiY);
			}
			//  バーコードサイズを返す
			return barCodeSize;
		}
		/// <summary>Label Vision ActiveX 用<br />指定単位でのバーコードのサイズを取得します。</summary>
		/// <param name="unit">バーコードの生成単位</param>
		/// <param name="dpiX">X 軸方向の解像度</param>
		/// <param name="dpiY">Y 軸方向の解像度</param>
		/// <returns>バーコードのサイズ</returns>
		internal BarCodeSizeD GetBarCodeSize(Unit unit, double dpiX, double dpiY) {
			// CreateBarCode is called only for its side effects, recomputing BarCodeSize and
			// passing errors to SetError; the encoder itself is discarded, and the supplied unit
			// and DPI replace the component's own settings in the conversion.
			CreateBarCode();
			return new BarCodeSizeD(ConvertUnits.ConvertUnit(Unit.Millimeter, unit, barCodeProp.BarCodeSize.Width, dpiX),
				ConvertUnits.ConvertUnit(Unit.Millimeter, unit, barCodeProp.BarCodeSize.Height, dpiY));
		}
		/// <summary>Label Vision ActiveX 用<br />指定単位でのバーコードのサイズを取得します。</summary>
		/// <param name="unit">生成単位</param>
		/// <param name="dpiX">X 軸方向の解像度</param>
		/// <param name="dpiY">Y 軸方向の解像度</param>
		/// <returns>バーコードのサイズ</returns>
		internal BarCodeSizeD GetBarCodeSize2(Unit unit, double dpiX, double dpiY) {
			// Does not rebuild the encoder, so it converts whatever BarCodeSize was last computed;
			// it reflects current settings only after something has run CreateBarCode with them.
			return new BarCodeSizeD(ConvertUnits.ConvertUnit(Unit.Millimeter, unit, barCodeProp.BarCodeSize.Width, dpiX),
				ConvertUnits.ConvertUnit(Unit.Millimeter, unit, barCodeProp.BarCodeSize.Height, dpiY));
		}
		/// <summary>バーコードのイメージをプリンタに出力します。<br />出力は左上からです。<br />出力ドキュメント名は自動取得されます。</summary>
		/// <returns>処理結果</returns>
		public bool Print() {
			// Prints at the page origin with an empty document name.
			return Print(0, 0, "");
		}
		/// <summary>バーコードのイメージを指定位置で印刷します。<br />出力ドキュメント名は自動取得されます。</summary>
		/// <param name="x">X 座標</param>
		/// <param name="y">Y 座標</param>
		/// <returns>処理結果</returns>
		public bool Print(double x, double y) {
			return Print(x, y, "");
		}
		/// <summary>指定ドキュメント名でプリンタに出力します。<br />出力は左上からです。</summary>
		/// <param name="documentName">ドキュメント名</param>
		/// <returns>処理結果</returns>
		public bool Print(string documentName) {
			return Print(0, 0, documentName);
		}
		/// <summary>指定ドキュメント名で指定位置に出力します。</summary>
		/// <param name="x">X 座標</param>
		/// <param name="y">Y 座標</param>
		/// <param name="documentName">ドキュメント名</param>
		/// <returns>処理結果</returns>
		public bool Print(double x, double y, string documentName) {
			// The position is parked in barCodeProp because pd_PrintPage has the fixed PrintPage
			// signature and reads it from there. It is in the page unit the handler chooses: with
			// Unit.Millimeter, Print(10, 5) shifts the symbol 10 mm right and 5 mm down; with
			// Unit.Pixel the same call shifts it by pixels.
			barCodeProp.PrintPositionX = x;
			barCodeProp.PrintPositionY = y;
			// A new PrintDocument per call uses the default printer and page settings; only the
			// page handler and document name are configured.
			PrintDocument pd = new PrintDocument();
			//  イベントハンドラの設定
			pd.PrintPage += new PrintPageEventHandler(pd_PrintPage);
			//  ドキュメント名の設定
			pd.DocumentName = documentName;
			//  印刷を実行
			pd.Print();
			// Reset after Print returns so the next call starts from the position it passes
			// itself.
			barCodeProp.PrintPositionX = 0;
			barCodeProp.PrintPositionY = 0;
			// True whenever pd.Print returns without throwing; an encoder error cancels the page
			// in pd_PrintPage but does not change this result.
			return true;
		}
		/// <summary>
		/// Runs per page and never sets HasMorePages, so the job is a single page; it builds its
		/// own encoder from the current settings.
		/// </summary>
		void pd_PrintPage(object sender, PrintPageEventArgs e) {
			RectangleF area;
			//  バーコードイメージの生成
			BarCodeBase barCode = CreateBarCode();
			// Cancel asks PrintDocument to abandon the job rather than print an empty page.
			if (barCode.ErrorNo != ErrorNo.None) {
				//  バーコードが生成できない（エラー）場合は、処理を中止します。
				e.Cancel = true;
				return;
			}
			// With Unit.Pixel the page is measured in printer pixels and the clip is converted
			// with DpiX and DpiY, so the printed physical size depends on how those values relate
			// to the printer's resolution.
			if (barCodeProp.Unit == Unit.Pixel) {
				e.Graphics.PageUnit = GraphicsUnit.Pixel;
				area = new RectangleF(0, 0, (float)ConvertUnits.ConvertUnit(Unit.Millimeter, Unit.Pixel, barCodeProp.BarCodeSize.Width, barCodeProp.DpiX),
					(float)ConvertUnits.ConvertUnit(Unit.Millimeter, Unit.Pixel, barCodeProp.BarCodeSize.Height, barCodeProp.DpiY));
			} else {
				// Any other unit prints in millimetres, taking the stored millimetre size
				// directly.
				e.Graphics.PageUnit = GraphicsUnit.Millimeter;
				area = new RectangleF(0, 0, (float)barCodeProp.BarCodeSize.Width, (float)barCodeProp.BarCodeSize.Height);
			}
			//  原点を指定位置に移動
			e.Graphics.TranslateTransform((float)barCodeProp.PrintPositionX, (float)barCodeProp.PrintPositionY);
			// The clip is set after the translation, so area is read in the shifted coordinates
			// and bounds the drawing to the symbol at the print position.
			e.Graphics.SetClip(area);
			Draw(e.Graphics, barCode, false);
		}

		/// <summary>指定単位、単位系のバーコードのオブジェクトを生成します。</summary>
		/// <returns>バーコードオブジェクト</returns>
		private BarCodeBase CreateBarCode() {
			// Builds a new encoder for the current Type on every call, all sharing barCodeProp.
			// The usual order is size settings such as length and zoom, then the data, then
			// forwarding a non-None error, then CalcBarCodeSize. Only non-None codes reach
			// SetError, so a successful build leaves errorNo as it was.
			switch (barCodeProp.Type) {
				case BarCodeType.JAN13:
				case BarCodeType.JAN8:
					JANCode j = new JANCode(barCodeProp);
					// Length is set before Value: 13 for JAN13, otherwise 8, since only JAN8
					// reaches this case as well.
					j.Length = barCodeProp.Type == BarCodeType.JAN13 ? 13 : 8;
					j.CalcZoom(barCodeProp.Zoom, true);
					j.Value = barCodeProp.Value;
					if (j.ErrorNo != ErrorNo.None) {
						SetError(j.ErrorNo);
					}
					j.CalcBarCodeSize();
					return j;
				case BarCodeType.UPCA:
					UPCA ua = new UPCA(barCodeProp);
					ua.CalcZoom(barCodeProp.Zoom, true);
					ua.Value = barCodeProp.Value;
					if (ua.ErrorNo != ErrorNo.None) {
						SetError(ua.ErrorNo);
					}
					ua.CalcBarCodeSize();
					return ua;
				case BarCodeType.UPCE:
					UPCE ue = new UPCE(barCodeProp);
					ue.CalcZoom(barCodeProp.Zoom, true);
					ue.Value = barCodeProp.Value;
					if (ue.ErrorNo != ErrorNo.None) {
						SetError(ue.ErrorNo);
					}
					ue.CalcBarCodeSize();
					return ue;
				case BarCodeType.ITF6:
				case BarCodeType.ITF14:
				case BarCodeType.ITF16:
				case BarCodeType.ITF:
					ITF i = new ITF(barCodeProp);
					i.CalcZoom(barCodeProp.Zoom, true);
					// IsFree starts false for the fixed ITF6, ITF14 and ITF16 lengths; only plain
					// ITF switches it on.
					i.IsFree = false;
					if (barCodeProp.Type == BarCodeType.ITF6) {
						i.Length = 6;
					} else if (barCodeProp.Type == BarCodeType.ITF14) {
						i.Length = 14;
					} else if (barCodeProp.Type == BarCodeType.ITF16) {
						i.Length = 16;
					} else {
						// Plain ITF takes its length from the data itself; for example Value
						// "12345678" gives Length 8 with IsFree true.
						i.Length = barCodeProp.Value.Length;
						i.IsFree = true;
					}
					i.Value = barCodeProp.Value;
					if (i.ErrorNo != ErrorNo.None) {
						SetError(i.ErrorNo);
					}
					i.CalcBarCodeSize();
					return i;
				case BarCodeType.CodaBar:
					CodaBar c = new CodaBar(barCodeProp);
					// CodaBar, Code39, the Code128 family, QRCode and PDF417 get no CalcZoom call,
					// so Zoom does not reach those encoders here.
					c.Value = barCodeProp.Value;
					if (c.ErrorNo != ErrorNo.None) {
						SetError(c.ErrorNo);
					}
					c.CalcBarCodeSize();
					return c;
				case BarCodeType.Code39:
					Code39 c3 = new Code39(barCodeProp);
					c3.Value = barCodeProp.Value;
					if (c3.ErrorNo != ErrorNo.None) {
						SetError(c3.ErrorNo);
					}
					c3.CalcBarCodeSize();
					return c3;
				case BarCodeType.Code128:
				case BarCodeType.GS1:
				case BarCodeType.GS1Fixed:
					Code128 c128 = new Code128(barCodeProp);
					string value = barCodeProp.Value;
					//  FNC1 を付加する 
					if (barCodeProp.Type != BarCodeType.Code128 && value.Length > 0 && value[0] != '~') {
						value = "~FNC1" + value;
					}
					c128.Value = value;
					if (c128.ErrorNo != ErrorNo.None) {
						SetError(c128.ErrorNo);
					}
					c128.CalcBarCodeSize();
					return c128;
				case BarCodeType.CustomerBarCode:
					CustomerBarCode cu = new CustomerBarCode(barCodeProp);
					cu.CalcZoom(barCodeProp.Zoom, true);
					cu.Value = barCodeProp.Value;
					if (cu.ErrorNo != ErrorNo.None) {
						SetError(cu.ErrorNo);
					}
					cu.CalcBarCodeSize();
					return cu;
				case BarCodeType.QRCode:
					QRCode q = new QRCode(barCodeProp);
					// isBinaryValue picks the byte source: the array last set through BinaryValue,
					// or the Value string converted to bytes.
					if (isBinaryValue) {
						q.Value = barCodeProp.BinaryValue;
					} else {
						// Encoding.Default is the process's default encoding, so the same string
						// can yield different bytes where the default code page differs.
						q.Value = Encoding.Default.GetBytes(barCodeProp.Value);
					}
					if (q.ErrorNo != ErrorNo.None) {
						SetError(q.ErrorNo);
					}
					q.CalcBarCodeSize();
					return q;
				case BarCodeType.PDF417:
					PDF417 p = new PDF417(barCodeProp);
					if (isBinaryValue) {
						p.Value = barCodeProp.BinaryValue;
					} else {
						byte[] s = Encoding.Default.GetBytes(barCodeProp.Value);
						p.Value = s;
					}
					if (p.ErrorNo != ErrorNo.None) {
						SetError(p.ErrorNo);
					}
					p.CalcBarCodeSize();
					return p;
			}
			// Reached only for a Type value none of the cases cover.
			return null;
		}
		/// <summary>バーコードのイメージのサイズをミリメートルで返します。</summary>
		/// <param name="barCode">バーコードオブジェクト</param>
		private BarCodeSizeD GetScaleSize(BarCodeBase barCode) {
			// Each cast mirrors the class CreateBarCode builds for that Type, so both switches
			// have to map the same types to the same classes; a mismatch would throw
			// InvalidCastException.
			switch (barCodeProp.Type) {
				case BarCodeType.JAN13:
				case BarCodeType.JAN8:
					return ((JANCode)barCode).GetScaleSize();
				case BarCodeType.UPCA:
					#region [UPCA の処理]
					return ((UPCA)barCode).GetScaleSize();
				#endregion
				case BarCodeType.UPCE:
					#region [UPCE の処理]
					return ((UPCE)barCode).GetScaleSize();
				#endregion
				case BarCodeType.ITF6:
				case BarCodeType.ITF14:
				case BarCodeType.ITF16:
				case BarCodeType.ITF:
					#region [ITF の処理]
					return ((ITF)barCode).GetScaleSize();
				#endregion
				case BarCodeType.CodaBar:
					#region [Codabar の処理]
					return ((CodaBar)barCode).GetScaleSize();
				#endregion
				case BarCodeType.Code39:
					#region [Code39 の処理]
					return ((Code39)barCode).GetScaleSize();
				#endregion
				case BarCodeType.Code128:
				case BarCodeType.GS1:
				case BarCodeType.GS1Fixed:
					#region [Code128 の処理]
					return ((Code128)barCode).GetScaleSize();
				#endregion
				case BarCodeType.CustomerBarCode:
					#region [郵便カスタマバーコードの処理]
					return ((CustomerBarCode)barCode).GetScaleSize();
				#endregion
				case BarCodeType.QRCode:
					#region [QRコードの処理]
					return ((QRCode)barCode).GetScaleSize();
				#endregion
				case BarCodeType.PDF417:			//  PDF417 用の処理
					#region [PDF417 の処理]
					return ((PDF417)barCode).GetScaleSize();
				#endregion
			}
			// Any Type not listed gives an empty size.
			return new BarCodeSizeD();
		}
		/// <summary>内部クラスを利用して描画を行います。</summary>
		/// <param name="g">グラフィックオブジェクト</param>
		/// <param name="display">プレビュー用の描画フラグ true でプレビュー</param>
		internal void Draw(Graphics g, bool display) {
			//  バーコード用のプロパティセットを用いてビットマップを描画
			BarCodeBase barCode = CreateBarCode();
			// Builds a fresh encoder from the current settings on every call and draws it, passing
			// display through as the encoder's preview flag.
			Draw(g, barCode, display);
		}
		/// <summary>内部クラスを利用して描画を行います。</summary>
		/// <param name="g">グラフィックオブジェクト</param>
		/// <param name="barCode">バーコードオブジェクト</param>
		/// <param name="display">プレビュー用の描画フラグ true でプレビュー</param>
		private void Draw(Graphics g, BarCodeBase barCode, bool display) {
			// Same Type-to-class mapping as CreateBarCode; a Type not listed draws nothing.
			switch (barCodeProp.Type) {
				case BarCodeType.JAN13:
				case BarCodeType.JAN8:		//  JAN 用の処理
					#region [JAN 用の処理]
					((JANCode)barCode).Draw(g, display);
					break;
				#endregion
				case BarCodeType.UPCA:
					#region [UPCA 用の処理]
					((UPCA)barCode).Draw(g, display);
					break;
				#endregion
				case BarCodeType.UPCE:
					#region [UPCE 用の処理]
					((UPCE)barCode).Draw(g, display);
					break;
				#endregion
				case BarCodeType.ITF6:
				case BarCodeType.ITF14:
				case BarCodeType.ITF16:
				case BarCodeType.ITF:
					#region [ITF 用の処理]
					((ITF)barCode).Draw(g, display);
					break;
				#endregion
				case BarCodeType.CodaBar:
					#region [Codabar 用の処理]
					((CodaBar)barCode).Draw(g, display);
					break;
				#endregion
				case BarCodeType.Code39:
					#region [Code39 用の処理]
					((Code39)barCode).Draw(g, display);
					break;
				#endregion
				case BarCodeType.Code128:
				case BarCodeType.GS1:
				case BarCodeType.GS1Fixed:
					#region [Code128 用の処理]
					((Code128)barCode).Draw(g, display);
					break;
				#endregion
				case BarCodeType.CustomerBarCode:
					#region [郵便カスタマバーコード用の処理]
					((CustomerBarCode)barCode).Draw(g, display);
					break;
				#endregion
				case BarCodeType.QRCode:			//  QRコード用の処理
					#region [QRコード用の処理]
					((QRCode)barCode).Draw(g, display);
					break;
				#endregion
				case BarCodeType.PDF417:			//  PDF417 用の処理
					#region [PDF417 用の処理]
					((PDF417)barCode).Draw(g, display);
					break;
				#endregion
			}
		}
		/// <summary>エラーの処理を行います。</summary>
		/// <param name="errorNo">エラー番号</param>
		private void SetError(ErrorNo errorNo) {
			//  エラー情報データ保管
			this.errorNo = errorNo;
			// errorNo is stored even when it is None, which is how setters clear a previous error;
			// only real errors build event args and raise Error.
			if (errorNo != ErrorNo.None) {
				BarCodeErrorEventArgs enz = new BarCodeErrorEventArgs(errorNo);
				OnError(enz);
			}
		}

		//==========================================================================
		//  IDE により生成されたコード
		//==========================================================================
		#region コンポーネント デザイナで生成されたコード 
		protected override void Dispose(bool disposing)
		{
			// On explicit disposal, releases the components container created in
			// InitializeComponent, then lets Component finish its own disposal.
			if (disposing && components != null) {
				components.Dispose();
			}
			base.Dispose(disposing);
		}
		private void InitializeComponent() {
			components = new System.ComponentModel.Container();
		}
		#endregion
	}
}
