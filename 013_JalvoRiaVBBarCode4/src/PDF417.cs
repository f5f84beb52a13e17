/*
 * Encodes a byte array as PDF417 with ZXing and draws the resulting matrix, one matrix row per
 * drawn row. The Value setter stores the matrix, Layout sizes it from Element, PDFRatio and Quiet,
 * and DrawSymbol fills each horizontal run of dark modules as a single bar.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Text;

namespace JalvoRia.VBBarCode4
{
	/// <summary>
	/// PDF417 のエンコーダです。シンボルは ZXing.Net が作ります。<br />
	/// モジュール幅は Element、行の高さは Element × PDFRatio、余白は Quiet(0 で 2 モジュール)です。
	/// </summary>
	internal class PDF417 : BarCodeBase {
		private global::ZXing.Common.BitMatrix matrix;
		private double module, rowHeight, quiet;

		public PDF417(BarCodeProperties prop) : base(prop) {
		}

		/// <summary>バーコードデータ(バイト列)</summary>
		public byte[] Value {
			set {
				if (value == null || value.Length == 0) {
					SetError(ErrorNo.PDFSourceIsEmpty);
					return;
				}
				Dictionary<global::ZXing.EncodeHintType, object> hints = new Dictionary<global::ZXing.EncodeHintType, object>();
				hints[global::ZXing.EncodeHintType.CHARACTER_SET] = "ISO-8859-1";
				hints[global::ZXing.EncodeHintType.MARGIN] = 0;
				//  1 行を 1 ピクセル行で受け取り、行の高さはここで決めます。
				hints[global::ZXing.EncodeHintType.PDF417_ASPECT_RATIO] = 1;
				hints[global::ZXing.EncodeHintType.ERROR_CORRECTION] = prop.PDFLevel;
				// Columns and rows are pinned to PDFColumn or PDFRow when these are positive.
				// Otherwise ZXing is free to choose within 1..30 columns and 3..90 rows.
				hints[global::ZXing.EncodeHintType.PDF417_DIMENSIONS] = new global::ZXing.PDF417.Internal.Dimensions(
					prop.PDFColumn > 0 ? prop.PDFColumn : 1, prop.PDFColumn > 0 ? prop.PDFColumn : 30,
					prop.PDFRow > 0 ? prop.PDFRow : 3, prop.PDFRow > 0 ? prop.PDFRow : 90);
				try {
					// Decoding as ISO-8859-1 gives exactly one character per byte, so each byte
					// value reaches the encoder unchanged.
					matrix = new global::ZXing.PDF417.PDF417Writer().encode(Encoding.GetEncoding("ISO-8859-1").GetString(value),
						global::ZXing.BarcodeFormat.PDF_417, 1, 0, hints);
					prop.InternalValue = Encoding.Default.GetString(value);
				} catch (global::ZXing.WriterException) {
					SetError(ErrorNo.PDFSourceIsLarge);
				}
			}
		}

		protected override bool IsMatrix {
			get {
				return true;
			}
		}
		protected override void Layout() {
			module = SnapX(prop.Element);
			rowHeight = SnapY(prop.Element * prop.PDFRatio);
			quiet = prop.Quiet > 0 ? prop.Quiet : 2 * module;
			// Before a successful Value, matrix is null and the size is only the quiet zone.
			// DrawSymbol needs a matrix.
			int w = matrix == null ? 0 : matrix.Width;
			int h = matrix == null ? 0 : matrix.Height;
			symbolWidth = w * module + quiet * 2;
			symbolHeight = h * rowHeight + quiet * 2;
		}
		protected override void DrawSymbol(Graphics g, Brush bar) {
			for (int y = 0; y < matrix.Height; y++) {
				int start = -1;
				// x runs one past the last column so that a dark run touching the right edge is
				// still closed and drawn. A row 1 1 0 1 gives bars at 0 (width 2) and 3 (width 1).
				for (int x = 0; x <= matrix.Width; x++) {
					bool on = x < matrix.Width && matrix[x, y];
					if (on && start < 0) {
						start = x;
					} else if (!on && start >= 0) {
						FillBar(g, bar, quiet + start * module, quiet + y * rowHeight, (x - start) * module, rowHeight);
						start = -1;
					}
				}
			}
		}
	}
}
