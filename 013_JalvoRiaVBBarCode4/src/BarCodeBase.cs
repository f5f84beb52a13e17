/*
 * Base class for barcode encoders. Subclasses compute symbolWidth and symbolHeight in Layout and
 * paint in DrawSymbol, working in millimetres with the origin at the top left before rotation.
 * CalcBarCodeSize must run before Draw, because Draw takes its rotation offsets from the
 * prop.BarCodeSize that CalcBarCodeSize stores. Only the first error passed to SetError is kept,
 * and once any error is set Draw paints nothing. When Unit is Pixel, the Snap helpers and
 * GetScaleSize round lengths to whole device pixels.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Drawing2D;

namespace JalvoRia.VBBarCode4
{
	/// <summary>
	/// 各エンコーダの基本クラスです。<br />
	/// シンボルは回転前の左上を原点とするミリメートル座標で組み立て、Draw で生成単位と回転に合わせて描画します。<br />
	/// 生成単位がピクセルの場合、エレメントの幅と高さは解像度に合わせて整数ピクセルに丸めます。
	/// </summary>
	internal abstract class BarCodeBase {
		//==========================================================================
		//  変数定義
		//==========================================================================
		/// <summary>プロパティセット</summary>
		protected BarCodeProperties prop;
		/// <summary>エラー番号(最初に見つかったエラーを保持します)</summary>
		private ErrorNo errorNo = ErrorNo.None;
		/// <summary>倍率(1.0 で 100%)</summary>
		protected double zoom = 1.0;
		/// <summary>回転前のシンボルの幅(mm)</summary>
		protected double symbolWidth;
		/// <summary>回転前のシンボルの高さ(mm)</summary>
		protected double symbolHeight;

		//==========================================================================
		//  コンストラクタ
		//==========================================================================
		protected BarCodeBase(BarCodeProperties prop) {
			this.prop = prop;
		}

		//==========================================================================
		//  プロパティ
		//==========================================================================
		/// <summary>エラー番号</summary>
		public ErrorNo ErrorNo {
			get {
				return errorNo;
			}
		}

		//==========================================================================
		//  メソッド
		//==========================================================================
		/// <summary>倍率を設定します。</summary>
		/// <param name="zoom">倍率(%)</param>
		/// <param name="apply">true：倍率をエレメントの大きさに反映します。false：100% で生成します。</param>
		public void CalcZoom(int zoom, bool apply) {
			// A zoom of 0 or less records ErrorNo.Zoom and leaves the previous factor, 1.0 by
			// default, in place.
			if (zoom <= 0) {
				SetError(ErrorNo.Zoom);
				return;
			}
			// With apply true, 150 becomes 1.5; with apply false the symbol is built at 1.0
			// whatever the percentage.
			this.zoom = apply ? zoom / 100.0 : 1.0;
		}
		/// <summary>シンボルのサイズを計算し、プロパティセットの BarCodeSize に格納します。</summary>
		public void CalcBarCodeSize() {
			Layout();
			double w = symbolWidth;
			double h = symbolHeight;
			//  幅、高さの指定は全体の拡大縮小で合わせます。
			if (prop.BarWidth > 0) {
				w = prop.BarWidth;
			}
			// BarHeight replaces the height only for matrix symbols; linear symbols keep the
			// height that Layout computed.
			if (prop.BarHeight > 0 && IsMatrix) {
				h = prop.BarHeight;
			}
			// Quarter turns swap the axes, so a 30 by 10 mm symbol is stored as 10 by 30.
			if (prop.Rotate == Rotate.Rotate90 || prop.Rotate == Rotate.Rotate270) {
				prop.BarCodeSize = new BarCodeSizeD(h, w);
			} else {
				prop.BarCodeSize = new BarCodeSizeD(w, h);
			}
		}
		/// <summary>バーコードのサイズ(mm)を、生成単位がピクセルの場合は整数ピクセルに丸めて返します。</summary>
		public BarCodeSizeD GetScaleSize() {
			BarCodeSizeD size = prop.BarCodeSize;
			if (prop.Unit != Unit.Pixel) {
				return new BarCodeSizeD(size.Width, size.Height);
			}
			// At 96 dpi, 10 mm is 37.8 px, which rounds to 38 px and comes back as about 10.05 mm.
			return new BarCodeSizeD(Math.Round(size.Width * prop.DpiX / 25.4) * 25.4 / prop.DpiX,
				Math.Round(size.Height * prop.DpiY / 25.4) * 25.4 / prop.DpiY);
		}
		/// <summary>バーコードを描画します。エラーがある場合は何も描画しません。</summary>
		/// <param name="g">グラフィックオブジェクト</param>
		/// <param name="display">プレビュー用の描画フラグ</param>
		public void Draw(Graphics g, bool display) {
			if (errorNo != ErrorNo.None) {
				return;
			}
			// Saving and restoring the state hands the page unit and transforms back to the caller
			// unchanged.
			GraphicsState state = g.Save();
			//  ミリメートル座標で描画できるよう単位を合わせます。
			if (prop.Unit == Unit.Pixel) {
				g.PageUnit = GraphicsUnit.Pixel;
				// Scaling by dpi/25.4 lets the mm coordinates land on pixels; 96 dpi gives about
				// 3.78 px per mm.
				g.ScaleTransform((float)(prop.DpiX / 25.4), (float)(prop.DpiY / 25.4));
			} else {
				g.PageUnit = GraphicsUnit.Millimeter;
			}
			double w = prop.BarCodeSize.Width;
			double h = prop.BarCodeSize.Height;
			switch (prop.Rotate) {
				case Rotate.Rotate90:
					// Rotating about the origin swings the symbol out of view, so the stored size,
					// already swapped for rotation, first shifts the origin to bring it back.
					g.TranslateTransform((float)w, 0);
					g.RotateTransform(90);
					break;
				case Rotate.Rotate180:
					g.TranslateTransform((float)w, (float)h);
					g.RotateTransform(180);
					break;
				case Rotate.Rotate270:
					g.TranslateTransform(0, (float)h);
					g.RotateTransform(270);
					break;
			}
			//  幅、高さの指定に合わせて拡大縮小します。
			double sx = prop.BarWidth > 0 ? prop.BarWidth / symbolWidth : 1.0;
			// These factors match CalcBarCodeSize: a 40 mm symbol with BarWidth 50 gets sx 1.25.
			double sy = prop.BarHeight > 0 && IsMatrix ? prop.BarHeight / symbolHeight : 1.0;
			g.ScaleTransform((float)sx, (float)sy);
			g.SmoothingMode = SmoothingMode.None;
			g.PixelOffsetMode = PixelOffsetMode.Half;
			g.TextRenderingHint = prop.TextRenderingHint;
			// The background fills the unscaled symbol area before any bar is drawn over it.
			g.FillRectangle(prop.BackColorBrush, 0, 0, (float)symbolWidth, (float)symbolHeight);
			using (SolidBrush bar = new SolidBrush(prop.BarColor)) {
				DrawSymbol(g, bar);
			}
			g.Restore(state);
		}

		/// <summary>シンボルの大きさ(symbolWidth、symbolHeight)を計算します。</summary>
		protected abstract void Layout();
		/// <summary>回転前のミリメートル座標でシンボルを描画します。</summary>
		protected abstract void DrawSymbol(Graphics g, Brush bar);
		/// <summary>二次元シンボルの場合 true (BarHeight を全体の高さとして扱います)</summary>
		protected virtual bool IsMatrix {
			get {
				return false;
			}
		}

		/// <summary>エラーを記録します。最初のエラーを残します。</summary>
		protected void SetError(ErrorNo no) {
			if (errorNo == ErrorNo.None) {
				errorNo = no;
			}
		}
		/// <summary>横方向の長さ(mm)を、生成単位がピクセルの場合は 1 ピクセル以上の整数ピクセルに丸めます。</summary>
		protected double SnapX(double mm) {
			return Snap(mm, prop.DpiX);
		}
		/// <summary>縦方向の長さ(mm)を、生成単位がピクセルの場合は 1 ピクセル以上の整数ピクセルに丸めます。</summary>
		protected double SnapY(double mm) {
			return Snap(mm, prop.DpiY);
		}
		private double Snap(double mm, double dpi) {
			if (prop.Unit != Unit.Pixel) {
				return mm;
			}
			// The Max keeps thin elements visible: 0.1 mm at 96 dpi is 0.38 px, which would round
			// to 0 but is kept at 1 px.
			double px = Math.Max(1, Math.Round(mm * dpi / 25.4));
			return px * 25.4 / dpi;
		}
		/// <summary>ZXing が出力したモジュール列を、黒から始まる黒白交互のモジュール数の並びにします。</summary>
		protected static List<int> ToRuns(bool[] code) {
			List<int> runs = new List<int>();
			// Leading and trailing white modules are dropped, and an all-white input returns an
			// empty list. For example, F,T,T,F,T,F gives runs 2,1,1.
			int start = Array.IndexOf(code, true);
			int end = Array.LastIndexOf(code, true);
			if (start < 0) {
				return runs;
			}
			int count = 1;
			for (int i = start + 1; i <= end; i++) {
				if (code[i] == code[i - 1]) {
					count++;
				} else {
					runs.Add(count);
					count = 1;
				}
			}
			runs.Add(count);
			return runs;
		}
		/// <summary>黒バー 1 本を黒バー比率で細らせて描画します。(中心は変えません。)</summary>
		protected void FillBar(Graphics g, Brush bar, double x, double y, double width, double height) {
			// At BlackRatio 80, a 0.5 mm bar becomes 0.4 mm and shifts right by 0.05 mm to stay
			// centred.
			double w = width * prop.BlackRatio / 100.0;
			g.FillRectangle(bar, (float)(x + (width - w) / 2), (float)y, (float)w, (float)height);
		}
		/// <summary>バーコードキャラクタ用のフォントを生成します。</summary>
		/// <param name="size">標準のサイズ(mm)。CharSize が指定されていればそちらを使います。</param>
		protected Font CreateCharFont(double size) {
			double em = prop.CharSize > 0 ? prop.CharSize : size;
			// The World unit lets the em size be read in millimetres under the transform that Draw
			// sets up.
			return new Font(prop.Font.FontFamily, (float)em, prop.Font.Style, GraphicsUnit.World);
		}
		/// <summary>フォントサイズ(mm)の標準値です。(バーコードキャラクタのフォントのポイント数)</summary>
		protected double FontSizeMM {
			get {
				// Converts points to millimetres; 10 pt gives about 3.53 mm.
				return prop.Font.SizeInPoints * 25.4 / 72.0;
			}
		}
		/// <summary>文字列を指定範囲の中央に描画します。</summary>
		protected static void DrawText(Graphics g, Brush bar, Font font, string text, double x, double y, double width, double height) {
			using (StringFormat sf = new StringFormat()) {
				sf.Alignment = StringAlignment.Center;
				sf.LineAlignment = StringAlignment.Near;
				// NoClip lets wide text spill past the rectangle rather than being cut off.
				sf.FormatFlags = StringFormatFlags.NoWrap | StringFormatFlags.NoClip;
				g.DrawString(text, font, bar, new RectangleF((float)x, (float)y, (float)width, (float)height), sf);
			}
		}
		/// <summary>GTIN 形式(モジュラス 10／ウェイト 3・1)のチェックデジットを返します。</summary>
		protected static char Modulus10(string digits) {
			int sum = 0;
			for (int i = 0; i < digits.Length; i++) {
				// Weights run 3,1,3… starting from the rightmost digit. For "12", the sum is 2×3+1
				// = 7, giving a check digit of 3; the outer % 10 turns a sum that is a multiple of
				// 10 into 0.
				int d = digits[digits.Length - 1 - i] - '0';
				sum += (i % 2 == 0) ? d * 3 : d;
			}
			return (char)('0' + (10 - sum % 10) % 10);
		}
		/// <summary>数字だけの文字列なら true を返します。</summary>
		protected static bool IsDigits(string s) {
			// An empty string counts as not numeric.
			if (s.Length == 0) {
				return false;
			}
			foreach (char c in s) {
				if (c < '0' || c > '9') {
					return false;
				}
			}
			return true;
		}
	}
}
