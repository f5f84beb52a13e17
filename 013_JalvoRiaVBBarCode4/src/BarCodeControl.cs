/*
 * Wraps a BarCode object as a WinForms UserControl. Most properties forward their value to barCode
 * and then call PropertyChange, which measures the symbol at the control's screen DPI, resizes the
 * control to fit, invalidates it and raises Error if barCode reports one. BarCodeControl_Paint
 * draws through barCode and resizes again, and OnSizeChanged invalidates after any resize. The
 * image, save, size and print methods call barCode directly and leave the control alone. RePaint
 * lets callers skip the measure, resize and invalidate steps outside design mode, while errors are
 * still reported.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Imaging;
using System.Drawing.Printing;
using System.Drawing.Text;
using System.IO;
using System.Windows.Forms;
using System.Runtime.CompilerServices;

namespace JalvoRia.VBBarCode4
{
    [ToolboxBitmap(typeof(BarCodeControl), "BarCodeControl.bmp")]
    public partial class BarCodeControl : UserControl
    {
        /// <summary>
        /// Holds every barcode setting and does all measuring, drawing, saving and printing. The
        /// control keeps only the two colors and the repaint flag itself, so nearly every getter
        /// reads straight from this instance.
        /// </summary>
        private BarCode barCode = new BarCode();                //!< @brief 要素バーコード

        /// <summary>
        /// Raised by SetError whenever ErrorNo is not None after a property change. An error that
        /// persists is therefore raised again on every later change.
        /// </summary>
        public event BarCodeErrorEventHandler Error;

        /// <summary>
        /// Local copies of the colors, returned by the BarColor and BackColor getters. Each setter
        /// compares against these before it also pushes the color into barCode.
        /// </summary>
        private Color barColor = Color.Black;
        private Color backColor = Color.White;
        /// <summary>
        /// When false outside design mode, PropertyChange only reports errors and skips measuring,
        /// resizing and invalidating. It starts true so that the constructor's PropertyChange sizes
        /// the control.
        /// </summary>
        private bool rePaint = true;

        public BarCodeControl()
        {
            // BackColor is overridden below, so the designer's BackColor assignment in here runs
            // that setter. It stores SystemColors.Window in backColor and in barCode and calls
            // PropertyChange once, before the designer sets Size to 150×100 and attaches the Paint
            // handler.
            this.InitializeComponent();
            
            // With UserPaint, all drawing happens in BarCodeControl_Paint. AllPaintingInWmPaint
            // skips the separate background erase, and DoubleBuffer renders to an off-screen
            // buffer, which together reduce flicker on each Invalidate.
            this.SetStyle(ControlStyles.UserPaint, true);
            this.SetStyle(ControlStyles.AllPaintingInWmPaint, true);
            this.SetStyle(ControlStyles.DoubleBuffer, true);

            // Resizes the control to the barcode's pixel size and reports any error from the
            // initial settings. Without this call the control would keep the 150×100 size that
            // InitializeComponent sets after its own earlier PropertyChange.
            this.PropertyChange();
        }

        /// <summary>バーコードデータを設定、取得します。(文字列)</summary>
        [DefaultValue("1234567890")]
        [Description("バーコードデータを設定、取得します。(文字列)")]
        [Category("バーコード")]
        public String Value
        {
            // Unlike most setters below, this one has no equality check. Assigning the same text
            // still re-measures and invalidates, and it raises Error again if barCode still
            // reports one.
            set
            {
                // barCode must hold the new value before PropertyChange measures it, so every
                // setter assigns first and calls PropertyChange second.
                this.barCode.Value = value;
                this.PropertyChange();
            }
            get
            {
                return this.barCode.Value;
            }
        }

        /// <summary>内部で使用されるバーコードデータを取得します。</summary>
        public String InternalValue
        {
            get { return this.barCode.InternalValue; }
        }

        /// <summary>バーコードデータを設定します。(バイト配列)</summary>
        [Browsable(false)]
        public Byte[] BinaryValue
        {
            // Write-only and hidden from the property grid. Each assignment, including a repeated
            // one, runs PropertyChange.
            set
            {
                this.barCode.BinaryValue = value;
                this.PropertyChange();
            }
        }

        /// <summary>バーコードの種類を設定、取得します。</summary>
        [DefaultValue(BarCodeType.JAN13)]
        [Description("バーコードの種類を設定、取得します。")]
        [Category("属性")]
        public BarCodeType Type
        {
            set
            {
                // The early return skips PropertyChange when the type is unchanged, so
                // re-assigning it neither resizes, repaints nor re-raises Error. Most enum, bool,
                // char and ratio setters below follow the same pattern.
                if(this.barCode.Type == value) return;

                this.barCode.Type = value;
                this.PropertyChange();
            }
            get { return this.barCode.Type; }
        }

        /// <summary>バーコードの種類を設定、取得します。</summary>
        [DefaultValue(BarCodeType.JAN13)]
        [Description("バーコードの種類を設定、取得します。")]
        [Category("属性")]
        public BarCodeType _Type
        {
            // Reads and writes the same barCode.Type as Type, so setting either property changes
            // both.
            set
            {
                if(this.barCode.Type == value) return;

                this.barCode.Type = value;
                this.PropertyChange();
            }
            get { return this.barCode.Type; }
        }

        /// <summary>バーコードの生成単位を設定、取得します。</summary>
        [DefaultValue(Unit.Pixel)]
        [Description("バーコードの生成単位を設定、取得します。")]
        [Category("属性")]
        public Unit Unit
        {
            set
            {
                if(this.barCode.Unit == value) return;

                this.barCode.Unit = value;
                this.PropertyChange();
            }
            get { return this.barCode.Unit; }
        }

        /// <summary>バーコードの生成単位を設定、取得します。</summary>
        [DefaultValue(Unit.Pixel)]
        [Description("バーコードの生成単位を設定、取得します。")]
        [Category("属性")]
        public Unit _Unit
        {
            // Shares barCode.Unit with Unit, so setting either property changes the other.
            set
            {
                if(this.barCode.Unit == value) return;

                this.barCode.Unit = value;
                this.PropertyChange();
            }
            get { return this.barCode.Unit; }
        }

        /// <summary>倍率を設定、取得します。</summary>
        /// <remarks>JAN、UPC、ITFで有効</remarks>
        [DefaultValue(100)]
        [Description("倍率を設定、取得します。(JAN、UPC、ITF)")]
        [Category("サイズ")]
        public Int32 Zoom
        {
            // Zoom, Point, BarHeight, BarWidth, Element, Quiet, CharGap, CharSize and both bar
            // revisions are set without comparing first, so they run PropertyChange even for an
            // unchanged value.
            set
            {
                this.barCode.Zoom = value;
                this.PropertyChange();
            }
            get { return this.barCode.Zoom; }
        }

        /// <summary>ポイントを設定、取得します。</summary>
        /// <remarks>郵便カスタマバーコードで有効</remarks>
        [DefaultValue(8.0)]
        [Description("ポイントを設定、取得します。(郵便カスタマバーコード)")]
        [Category("サイズ")]
        public Double Point
        {
            set
            {
                this.barCode.Point = value;
                this.PropertyChange();
            }
            get { return this.barCode.Point; }
        }

        /// <summary>バーコードの回転を設定、取得します。</summary>
        [DefaultValue(Rotate.Rotate0)]
        [Description("バーコードの回転を設定、取得します。")]
        [Category("属性")]
        public Rotate Rotate
        {
            set
            {
                if(this.barCode.Rotate == value) return;

                this.barCode.Rotate = value;
                this.PropertyChange();
            }
            get { return this.barCode.Rotate; }
        }

        /// <summary>X 軸方向の解像度を設定、取得します。(ピクセル単位)</summary>
        [DefaultValue(96.0)]
        [Description("X 軸方向の解像度を設定、取得します。(ピクセル単位)")]
        [Category("サイズ")]
        public Double DpiX
        {
            // Changes only barCode's resolution setting. PropertyChange sizes the control from the
            // DPI of the control's own Graphics, not from this value.
            set
            {
                if(this.barCode.DpiX == value) return;

                this.barCode.DpiX = value;
                this.PropertyChange();
            }
            get { return this.barCode.DpiX; }
        }

        /// <summary>Y 軸方向の解像度を設定、取得します。(ピクセル単位)</summary>
        [DefaultValue(96.0)]
        [Description("Y 軸方向の解像度を設定、取得します。(ピクセル単位)")]
        [Category("サイズ")]
        public Double DpiY
        {
            set
            {
                if(this.barCode.DpiY == value) return;

                this.barCode.DpiY = value;
                this.PropertyChange();
            }
            get { return this.barCode.DpiY; }
        }

        /// @brief 黒バーの太さの比率を設定、取得します。
        [DefaultValue(100)]
        [Description("黒バーの太さの比率を設定、取得します。")]
        [Category("サイズ")]
        public Int32 BlackRatio
        {
            set
            {
                if(this.barCode.BlackRatio == value) return;

                this.barCode.BlackRatio = value;
                this.PropertyChange();
            }
            get { return this.barCode.BlackRatio; }
        }

        /// @brief バーコードの高さを設定、取得します。
        [DefaultValue(0.0)]
        [Description("バーコードの高さを設定、取得します。")]
        [Category("サイズ")]
        public Double BarHeight
        {
            set
            {
                this.barCode.BarHeight = value;
                this.PropertyChange();
            }
            get { return this.barCode.BarHeight; }
        }

        /// @brief バーコードの幅を設定、取得します。
        [DefaultValue(0.0)]
        [Description("バーコードの幅を設定、取得します。")]
        [Category("サイズ")]
        public Double BarWidth
        {
            set
            {
                this.barCode.BarWidth = value;
                this.PropertyChange();
            }
            get { return this.barCode.BarWidth; }
        }

        /// <summary>自動でチェックキャラクタを付加するかを設定、取得します。</summary>
        [DefaultValue(true)]
        [Description("自動でチェックキャラクタを付加するかを設定、取得します。")]
        [Category("属性")]
        public Boolean CheckCharMode
        {
            set
            {
                if(this.barCode.CheckCharMode == value) return;

                this.barCode.CheckCharMode = value;
                this.PropertyChange();
            }
            get { return this.barCode.CheckCharMode; }
        }

        /// <summary>バーコードシンボルにデータを表示するかを設定、取得します。</summary>
        [DefaultValue(true)]
        [Description("バーコードシンボルにデータを表示するかを設定、取得します。")]
        [Category("表示")]
        public Boolean ShowMessage
        {
            set
            {
                if(this.barCode.ShowMessage == value) return;

                this.barCode.ShowMessage = value;
                this.PropertyChange();
            }
            get { return this.barCode.ShowMessage; }
        }

        /// <summary>ガードバーの均等化を設定、取得します。</summary>
        [DefaultValue(false)]
        [Description("ガードバーの均等化を設定、取得します。(JAN、UPC)")]
        [Category("表示")]
        public Boolean FlatHeight
        {
            set
            {
                if(this.barCode.FlatHeight == value) return;

                this.barCode.FlatHeight = value;
                this.PropertyChange();
            }
            get { return this.barCode.FlatHeight; }
        }

        /// <summary>ベアラバーを表示するかを設定、取得します。</summary>
        [DefaultValue(true)]
        [Description("ベアラバーを表示するかを設定、取得します。(ITF)")]
        [Category("表示")]
        public Boolean ShowBearer
        {
            set
            {
                if(this.barCode.ShowBearer == value) return;

                this.barCode.ShowBearer = value;
                this.PropertyChange();
            }
            get { return this.barCode.ShowBearer; }
        }

        /// <summary>最小エレメント値を設定、取得します。</summary>
        [DefaultValue(0.508)]
        [Description("最小エレメント値を設定、取得します。")]
        [Category("サイズ")]
        public Double Element
        {
            set
            {
                this.barCode.Element = value;
                this.PropertyChange();
            }
            get { return this.barCode.Element; }
        }

        /// <summary>余白のサイズを設定、取得します。</summary>
        /// <remarks>Codabar、Code39、Code128、GS1-128(旧称：UCC/EAN-128)、公共料金代理収納 GS1-128 で有効</remarks>
        [DefaultValue(0.0)]
        [Description("余白のサイズを設定、取得します。(Codabar、Code39、Code128、GS1-128(旧称：UCC/EAN-128)、QRCode、PDF417、公共料金代理収納 GS1-128)")]
        [Category("サイズ")]
        public Double Quiet
        {
            set
            {
                this.barCode.Quiet = value;
                this.PropertyChange();
            }
            get { return this.barCode.Quiet; }
        }

        /// <summary>太バーのエレメント率を設定、取得します。</summary>
        /// <remarks>Codabar、Code39 で有効</remarks>
        [DefaultValue(2.0)]
        [Description("太バーのエレメント率を設定、取得します。(Codabar、Code39)")]
        [Category("サイズ")]
        public Double BarRatio
        {
            set
            {
                if(this.barCode.BarRatio == value) return;

                this.barCode.BarRatio = value;
                this.PropertyChange();
            }
            get { return this.barCode.BarRatio; }
        }

        /// <summary>キャラクタ間のギャップを設定、取得します。</summary>
        [DefaultValue(0.0)]
        [Description("キャラクタ間のギャップを設定、取得します。(Code39)")]
        [Category("サイズ")]
        public Double CharGap
        {
            set
            {
                this.barCode.CharGap = value;
                this.PropertyChange();
            }
            get { return this.barCode.CharGap; }
        }

        /// @brief バーコードキャラクタのフォントサイズを設定、取得します。
        [DefaultValue(0.0)]
        [Description("バーコードキャラクタのフォントサイズを設定、取得します。")]
        [Category("サイズ")]
        public Double CharSize
        {
            set
            {
                this.barCode.CharSize = value;
                this.PropertyChange();
            }
            get { return this.barCode.CharSize; }
        }

        /// <summary>スタートキャラクタを設定、取得します。</summary>
        /// <remarks>Codabar で有効</remarks>
        [DefaultValue('a')]
        [Description("スタートキャラクタを設定、取得します。(Codabar)")]
        [Category("属性")]
        public Char StartChar
        {
            set
            {
                if(this.barCode.StartChar == value) return;

                this.barCode.StartChar = value;
                this.PropertyChange();
            }
            get { return this.barCode.StartChar; }
        }

        /// <summary>ストップキャラクタを設定、取得します。</summary>
        /// <remarks>Codabar で有効</remarks>
        [DefaultValue('a')]
        [Description("ストップキャラクタを設定、取得します。(Codabar)")]
        [Category("属性")]
        public Char StopChar
        {
            set
            {
                if(this.barCode.StopChar == value) return;

                this.barCode.StopChar = value;
                this.PropertyChange();
            }
            get { return this.barCode.StopChar; }
        }

        /// <summary>チェックデジットの計算方法を設定、取得します。</summary>
        /// <remarks>Codabar で有効</remarks>
        [DefaultValue(CheckPattern.Modulus16)]
        [Description("チェックデジットの計算方法を設定、取得します。(Codabar)")]
        [Category("属性")]
        public CheckPattern CheckPattern
        {
            set
            {
                if(this.barCode.CheckPattern == value) return;

                this.barCode.CheckPattern = value;
                this.PropertyChange();
            }
            get { return this.barCode.CheckPattern; }
        }

        /// <summary>スタートコードセットを設定、取得します。</summary>
        /// <remarks>Code128、GS1-128(旧称：UCC/EAN-128)、公共料金代理収納 GS1-128 で有効</remarks>
        [DefaultValue(Codeset.Auto)]
        [Description("スタートコードセットを設定、取得します。(Code128、GS1-128(旧称：UCC/EAN-128)、公共料金代理収納 GS1-128)")]
        [Category("属性")]
        public Codeset Codeset
        {
            set
            {
                if(this.barCode.Codeset == value) return;

                this.barCode.Codeset = value;
                this.PropertyChange();
            }
            get { return this.barCode.Codeset; }
        }

        /// <summary>黒バーのドット補正値を設定、取得します。</summary>
        /// <remarks>Code128、GS1-128(旧称：UCC/EAN-128)、公共料金代理収納 GS1-128で有効</remarks>
        [DefaultValue(0)]
        [Description("黒バーのドット補正値を設定、取得します。(Code128、GS1-128(旧称：UCC/EAN-128)、公共料金代理収納 GS1-128)")]
        [Category("サイズ")]
        public Int32 BlackBarRevision
        {
            set
            {
                this.barCode.BlackBarRevision = value;
                this.PropertyChange();
            }
            get { return this.barCode.BlackBarRevision; }
        }

        /// <summary>白バーのドット補正値を設定、取得します。</summary>
        /// <remarks>Code128、GS1-128(旧称：UCC/EAN-128)、公共料金代理収納 GS1-128で有効</remarks>
        [DefaultValue(0)]
        [Description("白バーのドット補正値を設定、取得します。(Code128、GS1-128(旧称：UCC/EAN-128)、公共料金代理収納 GS1-128)")]
        [Category("サイズ")]
        public Int32 WhiteBarRevision
        {
            set
            {
                this.barCode.WhiteBarRevision = value;
                this.PropertyChange();
            }
            get { return this.barCode.WhiteBarRevision; }
        }

        /// <summary>QR コードのモデルを設定、取得します。</summary>
        [DefaultValue(QRModel.Model1)]
        [Description("QR コードのモデルを設定、取得します。")]
        [Category("QR コード")]
        public QRModel QRModel
        {
            set
            {
                if(this.barCode.QRModel == value) return;

                this.barCode.QRModel = value;
                this.PropertyChange();
            }
            get { return this.barCode.QRModel; }
        }

        /// <summary>QR コードの型番を設定、取得します。</summary>
        [DefaultValue(QRVersion.VersionAuto)]
        [Description("QR コードの型番を設定、取得します。")]
        [Category("QR コード")]
        public QRVersion QRVersion
        {
            set
            {
                if(this.barCode.QRVersion == value) return;

                this.barCode.QRVersion = value;
                this.PropertyChange();
            }
            get { return this.barCode.QRVersion; }
        }

        /// <summary>
        /// Read-only and hidden from the property grid, unlike QRVersion, which the grid shows and
        /// lets users set.
        /// </summary>
        [Browsable(false)]
        public QRVersion InternalQRVersion
        {
            get { return this.barCode.InternalQRVersion; }
        }

        /// <summary>QR コードの誤り訂正レベルを設定、取得します。</summary>
        [DefaultValue(QRLevel.LevelM)]
        [Description("QR コードの誤り訂正レベルを設定、取得します。")]
        [Category("QR コード")]
        public QRLevel QRLevel
        {
            set
            {
                if(this.barCode.QRLevel == value) return;

                this.barCode.QRLevel = value;
                this.PropertyChange();
            }
            get { return this.barCode.QRLevel; }
        }

        /// <summary>QR コードのマスクパターンを設定、取得します。</summary>
        [DefaultValue(QRMask.MaskAuto)]
        [Description("QR コードのマスクパターンを設定、取得します。")]
        [Category("QR コード")]
        public QRMask QRMask
        {
            set
            {
                if(this.barCode.QRMask == value) return;

                this.barCode.QRMask = value;
                this.PropertyChange();
            }
            get { return this.barCode.QRMask; }
        }


        /// <summary>連結 QR コードを作成するかを設定、取得します。</summary>
        [DefaultValue(QRConnect.NotConnect)]
        [Description("連結 QR コードを作成するかを設定、取得します。")]
        [Category("QR コード")]
        public QRConnect QRConnect
        {
            set
            {
                if(this.barCode.QRConnect == value) return;

                this.barCode.QRConnect = value;
                this.PropertyChange();
            }
            get { return this.barCode.QRConnect; }
        }

        /// @brief 連結 QR コードで出力するシンボル番号を設定、取得
        [DefaultValue(0)]
        [Description("連結 QR コードで出力するシンボル番号を設定、取得します。")]
        [Category("QR コード")]
        public Int32 QRSymbolNumber
        {
            set
            {
                if(this.barCode.QRSymbolNumber == value) return;

                this.barCode.QRSymbolNumber = value;
                this.PropertyChange();
            }
            get { return this.barCode.QRSymbolNumber; }
        }

        /// <summary>QR コードのエスケープコードを設定、取得します。</summary>
        [DefaultValue(0)]
        [Description("QR コードのエスケープコードを設定、取得します。")]
        [Category("QR コード")]
        public Byte QREscapeCode
        {
            set
            {
                if(this.barCode.QREscapeCode == value) return;

                this.barCode.QREscapeCode = value;
                this.PropertyChange();
            }
            get { return this.barCode.QREscapeCode; }
        }

        /// <summary>PDF417 シンボルを設定、取得します。</summary>
        [DefaultValue(PDFModel.Default)]
        [Description("PDF417 シンボルを設定、取得します。")]
        [Category("PDF417")]
        public PDFModel PDFModel
        {
            set
            {
                if(this.barCode.PDFModel == value) return;

                this.barCode.PDFModel = value;
                this.PropertyChange();
            }
            get { return this.barCode.PDFModel; }
        }

        /// <summary>PDF417 の列数を設定、取得します。</summary>
        [DefaultValue(0)]
        [Description("PDF417 の列数を設定、取得します。")]
        [Category("PDF417")]
        public Int32 PDFColumn
        {
            set
            {
                if(this.barCode.PDFColumn == value) return;

                this.barCode.PDFColumn = value;
                this.PropertyChange();
            }
            get { return this.barCode.PDFColumn; }
        }

        /// <summary>PDF417 の行数を設定、取得します。</summary>
        [DefaultValue(0)]
        [Description("PDF417 の行数を設定、取得します。")]
        [Category("PDF417")]
        public Int32 PDFRow
        {
            set
            {
                if(this.barCode.PDFRow == value) return;

                this.barCode.PDFRow = value;
                this.PropertyChange();
            }
            get { return this.barCode.PDFRow; }
        }

        /// <summary>PDF417 のエラー訂正レベルを設定、取得します。</summary>
        [DefaultValue(0)]
        [Description("PDF417 のエラー訂正レベルを設定、取得します。")]
        [Category("PDF417")]
        public Int32 PDFLevel
        {
            set
            {
                if(this.barCode.PDFLevel == value) return;

                this.barCode.PDFLevel = value;
                this.PropertyChange();
            }
            get { return this.barCode.PDFLevel; }
        }

        /// <summary>PDF417 の初期化シンボルを設定、取得します。</summary>
        [DefaultValue(false)]
        [Description("PDF417 の初期化シンボルを設定、取得します。")]
        [Category("PDF417")]
        public Boolean PDFInitialSymbol
        {
            set
            {
                if(this.barCode.PDFInitialSymbol == value) return;

                this.barCode.PDFInitialSymbol = value;
                this.PropertyChange();
            }
            get { return this.barCode.PDFInitialSymbol; }
        }

        /// <summary>PDF417 の 1 モジュールの高さを設定、取得します。</summary>
        [DefaultValue(7.5)]
        [Description("PDF417 の 1 モジュールの高さを設定、取得します。")]
        [Category("PDF417")]
        public Double PDFRatio
        {
            set
            {
                if(this.barCode.PDFRatio == value) return;

                this.barCode.PDFRatio = value;
                this.PropertyChange();
            }
            get { return this.barCode.PDFRatio; }
        }

        /// <summary>
        /// Reflects barCode's state after the latest change. SetError reads this same value to
        /// decide whether to raise Error, so polling it after a property set gives the result a
        /// handler would receive.
        /// </summary>
        [Browsable(false)]
        public ErrorNo ErrorNo
        {
            get { return this.barCode.ErrorNo; }
        }

        /// <summary>
        /// Read-only text companion to ErrorNo, taken from barCode.
        /// </summary>
        [Browsable(false)]
        public String ErrorMessage
        {
            get { return this.barCode.ErrorMessage; }
        }

        [Browsable(false)]
        public Boolean RePaint
        {
            // Write-only. Setting it back to true does not itself resize or repaint; the next
            // property change that reaches PropertyChange does. PropertyChange ignores the flag in
            // design mode.
            set { this.rePaint = value; }
        }

        [Category("属性")]
        [Description("バーの色を設定、取得します。")]
        [DefaultValue(typeof(Color), "Black")]
        public Color BarColor
        {
            set
            {
                // The comparison uses the local barColor copy, so this check and the getter both
                // follow the value last assigned through this property.
                if(this.barColor == value) return;
                this.barColor = value;

                this.barCode.BarColor = value;
                this.PropertyChange();
            }
            get { return this.barColor; }
        }

        [Description("バーコードシンボルの背景色を設定、取得します。")]
        [DefaultValue(typeof(Color), "White")]
        [Category("属性")]
        public override Color BackColor
        {
            set
            {
                // Overrides Control.BackColor without calling base. The value is kept only in
                // backColor and barCode, and the getter returns backColor.
                if(this.backColor == value) return;
                this.backColor = value;

                this.barCode.BackColor = value;
                this.PropertyChange();
            }
            get { return this.backColor; }
        }

        [Description("バーコードキャラクタのフォントを設定、取得します。")]
        [Category("属性")]
        public override Font Font
        {
            // There is no equality check, so each assignment reruns PropertyChange. The getter
            // returns a clone, so a caller that disposes or keeps the returned Font does not hold
            // barCode's own instance.
            set
            {
                this.barCode.Font = value;
                this.PropertyChange();
            }
            get { return (Font)this.barCode.Font.Clone(); }
        }

        [Description("バーコードキャラクタのテキストレンダリングの品質を設定、取得します。")]
        [DefaultValue(TextRenderingHint.SystemDefault)]
        [Category("属性")]
        public TextRenderingHint TextRenderingHint
        {
            set
            {
                if(this.barCode.TextRenderingHint == value) return;

                this.barCode.TextRenderingHint = value;
                this.PropertyChange();
            }
            get { return this.barCode.TextRenderingHint; }
        }

        [Description("拡張メタファイル(EMF)に格納されるレコードの品質を設定します。")]
        [DefaultValue(EmfType.EmfPlusDual)]
        [Category("属性")]
        public EmfType EmfType
        {
            // Unlike the other barcode settings, this setter does not call PropertyChange.
            // Changing it neither resizes nor repaints the control, and it raises no Error.
            set { this.barCode.EmfType = value; }
            get { return this.barCode.EmfType; }
        }

        public Image GetBarCodeImage(ImageFormat format)
        {
            // Passes false for the resolution flag; the two-argument overload below lets the
            // caller choose it. The shorter Save overloads do the same.
            return this.barCode.GetBarCodeImage(format, false);
        }

        public Image GetBarCodeImage(ImageFormat format, Boolean resolution)
        {
            return this.barCode.GetBarCodeImage(format, resolution);
        }

        /// <summary>
        /// Delegates to barCode with resolution false. None of the Save, GetBarCodeImage or Print
        /// methods resize the control or raise Error.
        /// </summary>
        public void Save(string fileName, ImageFormat format)
        {
            this.barCode.Save(fileName, format, false);
        }

        public void Save(string fileName, ImageFormat format, Boolean resolution)
        {
            this.barCode.Save(fileName, format, resolution);
        }

        public void Save(Stream stream, ImageFormat format)
        {
            this.barCode.Save(stream, format, false);
        }

        public void Save(Stream stream, ImageFormat format, Boolean resolution)
        {
            this.barCode.Save(stream, format, resolution);
        }

        /// <summary>
        /// Passes only the unit. PropertyChange instead calls GetBarCodeSize with the screen DPI
        /// taken from a Graphics.
        /// </summary>
        public BarCodeSizeD GetScaleSize(Unit unit)
        {
            return this.barCode.GetScaleSize(unit);
        }

        /// <summary>
        /// These overloads fill in position 0.0, 0.0 and an empty document name. The Boolean result
        /// is whatever barCode.Print returns.
        /// </summary>
        public Boolean Print()
        {
            return this.barCode.Print(0.0, 0.0, "");
        }

        public Boolean Print(Double x, Double y)
        {
            return this.barCode.Print(x, y, "");
        }

        public Boolean Print(String documentName)
        {
            return this.barCode.Print(0.0, 0.0, documentName);
        }

        public Boolean Print(Double x, Double y, String documentName)
        {
            return this.barCode.Print(x, y, documentName);
        }

        private void PropertyChange()
        {
            // With RePaint false outside design mode, only errors are reported: the control keeps
            // its old size and is not invalidated, so a batch of property sets does no measuring.
            // In design mode this check is bypassed, so the designer shows the current symbol.
            if(!this.DesignMode && !this.rePaint)
            {
                this.SetError();
                return;
            }

            // The Graphics is created only to read the control's current DPI and is disposed right
            // after measuring. Passing Unit.Pixel with that DPI gives the size in device pixels.
            Graphics g = this.CreateGraphics();
            BarCodeSizeD size = this.barCode.GetBarCodeSize(Unit.Pixel, g.DpiX, g.DpiY);
            g.Dispose();

            // Error is raised before the resize, so handlers see the old Size. Even when barCode
            // reports an error, the control is still resized to whatever size it returned.
            this.SetError();

            // The casts truncate toward zero: a 120.7 × 60.9 pixel symbol gives a 120 × 60
            // control. A changed size triggers OnSizeChanged, which invalidates; the Invalidate
            // here covers new content drawn at an unchanged size.
            this.Size = new Size((Int32)size.Width, (Int32)size.Height);
            this.Invalidate();
        }

        private void BarCodeControl_Paint(object sender, PaintEventArgs e)
        {
            // Draws first, then measures with GetBarCodeSize2 at the paint Graphics' DPI and
            // resizes to that size. Setting Size raises SizeChanged only when the value differs,
            // which through OnSizeChanged invalidates and schedules another paint; an unchanged
            // size ends the cycle.
            this.barCode.Draw(e.Graphics, true);
            var size = this.barCode.GetBarCodeSize2(Unit.Pixel, e.Graphics.DpiX, e.Graphics.DpiY);

            this.Size = new Size((Int32)size.Width, (Int32)size.Height);
        }

        protected override void OnSizeChanged(EventArgs e)
        {
            // The base call raises SizeChanged for subscribers first. The Invalidate is needed
            // because the styles set in the constructor do not include ResizeRedraw, so without it
            // a resize would repaint only newly exposed areas.
            base.OnSizeChanged(e);
            this.Invalidate();
        }

        protected virtual void OnError(BarCodeErrorEventArgs e)
        {
            // The null check skips the call when no handler is subscribed. Derived classes can
            // override OnError to see errors before, or instead of, raising the event.
            if(this.Error != null) this.Error(this, e);
        }

        private void SetError()
        {
            // Nothing is raised when ErrorNo returns to None, so handlers are not told that an
            // error has cleared.
            if(this.barCode.ErrorNo != ErrorNo.None)
            {
                // The args carry only the error number; handlers can read ErrorMessage from the
                // control for the text.
                BarCodeErrorEventArgs e = new BarCodeErrorEventArgs(this.barCode.ErrorNo);
                this.OnError(e);
            }
        }
    }
}
