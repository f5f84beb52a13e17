/*
 * Lays out and draws bar codes built from alternating black and white runs. A subclass fills runs
 * through Encode, then in its Layout fills widths, bearer and charSize before calling LayoutRuns.
 * DrawSymbol paints the black widths between optional bearer bars, with the text below.
 */
using System;
using System.Collections.Generic;
using System.Drawing;

namespace JalvoRia.VBBarCode4
{
	/// <summary>
	/// 細エレメントと太エレメントで組み立てるバーコード(ITF、Codabar、Code39、Code128)の共通部分です。<br />
	/// ZXing が出力したモジュール列を黒白交互の並びにし、各エレメントの幅(mm)に置き換えて描画します。
	/// </summary>
	internal abstract class RunSymbol : BarCodeBase {
		/// <summary>黒白交互のモジュール数の並び(ZXing の出力)</summary>
		protected List<int> runs = new List<int>();
		/// <summary>表示するデータ</summary>
		protected string text = "";
		/// <summary>各エレメントの幅(mm、黒から始まる黒白交互)</summary>
		protected List<double> widths = new List<double>();
		/// <summary>左右の余白(mm)</summary>
		protected double quiet;
		/// <summary>バーの高さ(mm)</summary>
		protected double barHeight;
		/// <summary>ベアラバーの太さ(mm、0 で表示しない)</summary>
		protected double bearer;
		/// <summary>データ表示のフォントサイズ(mm)</summary>
		protected double charSize;
		private double textHeight;

		protected RunSymbol(BarCodeProperties prop) : base(prop) {
		}

		/// <summary>ZXing でモジュール列を作ります。ZXing が受け付けないデータは Value エラーにします。</summary>
		protected void Encode(Func<bool[]> encode) {
			try {
				// If encode throws, runs keeps its earlier contents.
				runs = ToRuns(encode());
			} catch (ArgumentException) {
				SetError(ErrorNo.Value);
			}
		}
		/// <summary>エレメント幅の並びから、シンボルの大きさを決めます。</summary>
		/// <param name="narrow">細エレメントの幅(mm)</param>
		/// <param name="defaultHeight">標準のバーの高さ(mm、0 で幅の 15% と 6.35mm の大きい方)</param>
		protected void LayoutRuns(double narrow, double defaultHeight) {
			double total = 0;
			foreach (double w in widths) {
				total += w;
			}
			quiet = prop.Quiet > 0 ? prop.Quiet : 10 * narrow;
			if (prop.BarHeight > 0) {
				barHeight = prop.BarHeight;
			} else if (defaultHeight > 0) {
				barHeight = SnapY(defaultHeight);
			} else {
				// With no height given, bars are 15% of the element total but at least 6.35.
				// Totals of 60 and 30 give 9 and 6.35.
				barHeight = SnapY(Math.Max(6.35, total * 0.15));
			}
			textHeight = prop.ShowMessage && text.Length > 0 ? SnapY((prop.CharSize > 0 ? prop.CharSize : charSize) * 1.2) : 0;
			symbolWidth = quiet * 2 + total;
			// Bars sit between the two bearers, and the text row comes below the bottom one.
			symbolHeight = bearer * 2 + barHeight + textHeight;
		}
		protected override void DrawSymbol(Graphics g, Brush bar) {
			double x = quiet;
			for (int i = 0; i < widths.Count; i++) {
				// widths starts with black, so even indices are bars and odd indices only advance
				// x.
				if (i % 2 == 0) {
					FillBar(g, bar, x, bearer, widths[i], barHeight);
				}
				x += widths[i];
			}
			if (bearer > 0) {
				g.FillRectangle(bar, 0, 0, (float)symbolWidth, (float)bearer);
				g.FillRectangle(bar, 0, (float)(bearer + barHeight), (float)symbolWidth, (float)bearer);
			}
			if (textHeight > 0) {
				using (Font font = CreateCharFont(charSize)) {
					DrawText(g, bar, font, text, 0, bearer * 2 + barHeight, symbolWidth, textHeight);
				}
			}
		}
	}
}
