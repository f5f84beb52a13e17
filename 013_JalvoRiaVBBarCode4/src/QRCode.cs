/*
 * Encodes a byte array as a QR code with ZXing and draws its modules as square cells. The Value
 * setter passes version, mask and error correction from prop as hints, keeps the matrix and
 * records the version used. Layout sizes a square from Element and Quiet, and DrawSymbol fills
 * each dark cell.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Text;
using ZXingQR = global::ZXing.QrCode.Internal;

namespace JalvoRia.VBBarCode4
{
	/// <summary>
	/// QR コードのエンコーダです。シンボルは ZXing.Net が作ります。<br />
	/// ZXing.Net はモデル 2 のみ作成するため、QRModel の指定にかかわらずモデル 2 のシンボルになります。<br />
	/// セルの大きさは Element、余白は Quiet(0 で 4 セル)です。
	/// </summary>
	internal class QRCode : BarCodeBase {
		private ZXingQR.ByteMatrix matrix;
		private double cell, quiet;

		public QRCode(BarCodeProperties prop) : base(prop) {
		}

		/// <summary>バーコードデータ(バイト列をそのまま 8 ビットバイトモード等で符号化します)</summary>
		public byte[] Value {
			set {
				if (value == null || value.Length == 0) {
					SetError(ErrorNo.QRSourceIsEmpty);
					return;
				}
				Dictionary<global::ZXing.EncodeHintType, object> hints = new Dictionary<global::ZXing.EncodeHintType, object>();
				//  ISO-8859-1 にするとバイト列がそのまま符号化されます。
				hints[global::ZXing.EncodeHintType.CHARACTER_SET] = "ISO-8859-1";
				if (prop.QRVersion != QRVersion.VersionAuto) {
					// Version1 follows VersionAuto = 0, so each QRVersion value cast to int is its
					// version number.
					hints[global::ZXing.EncodeHintType.QR_VERSION] = (int)prop.QRVersion;
				}
				if (prop.QRMask != QRMask.MaskAuto) {
					// MaskAuto is -1, so Mask0..Mask7 cast to 0..7.
					hints[global::ZXing.EncodeHintType.QR_MASK_PATTERN] = (int)prop.QRMask;
				}
				ZXingQR.ErrorCorrectionLevel level;
				switch (prop.QRLevel) {
					case QRLevel.LevelL: level = ZXingQR.ErrorCorrectionLevel.L; break;
					case QRLevel.LevelQ: level = ZXingQR.ErrorCorrectionLevel.Q; break;
					case QRLevel.LevelH: level = ZXingQR.ErrorCorrectionLevel.H; break;
					// LevelM and any value outside the enum both fall back to M.
					default: level = ZXingQR.ErrorCorrectionLevel.M; break;
				}
				try {
					ZXingQR.QRCode qr = ZXingQR.Encoder.encode(Encoding.GetEncoding("ISO-8859-1").GetString(value), level, hints);
					matrix = qr.Matrix;
					// Records the version actually used; with VersionAuto, this is the one ZXing
					// picked.
					prop.InternalQRVersion = (QRVersion)qr.Version.VersionNumber;
					prop.InternalValue = Encoding.Default.GetString(value);
				} catch (global::ZXing.WriterException) {
					SetError(ErrorNo.QRSourceIsLarge);
				}
			}
		}

		protected override bool IsMatrix {
			get {
				return true;
			}
		}
		protected override void Layout() {
			cell = SnapX(prop.Element);
			// cell is used on both axes, so the symbol and each cell are square. The default quiet
			// zone is four cells.
			quiet = prop.Quiet > 0 ? prop.Quiet : 4 * cell;
			int n = matrix == null ? 0 : matrix.Width;
			symbolWidth = symbolHeight = n * cell + quiet * 2;
		}
		protected override void DrawSymbol(Graphics g, Brush bar) {
			for (int y = 0; y < matrix.Height; y++) {
				for (int x = 0; x < matrix.Width; x++) {
					if (matrix[x, y] == 1) {
						g.FillRectangle(bar, (float)(quiet + x * cell), (float)(quiet + y * cell), (float)cell, (float)cell);
					}
				}
			}
		}
	}
}
