/*
 * Turns Code128 and GS1-128 data into bar widths. The Value setter swaps the ~FNC1 to ~FNC4 tokens
 * for the characters ZXing expects. It forces a code set only when Codeset is not Auto and encodes
 * with Code128Writer. Layout multiplies each run by the module width and adds the black or white
 * pixel revision, converted to millimetres. Even-indexed runs get the black revision, odd-indexed
 * runs the white one. The result is clamped at zero.
 */
using System;
using System.Collections.Generic;

namespace JalvoRia.VBBarCode4
{
	/// <summary>
	/// Code128、GS1-128 のエンコーダです。モジュール列は ZXing.Net が作ります。<br />
	/// データ中の ~FNC1～~FNC4 はファンクションキャラクタです。モジュール幅は Element、
	/// 黒バー／白バーのドット補正値(ピクセル)を各エレメントの幅に加えます。
	/// </summary>
	internal class Code128 : RunSymbol {
		public Code128(BarCodeProperties prop) : base(prop) {
		}

		/// <summary>バーコードデータ</summary>
		public string Value {
			set {
				if (string.IsNullOrEmpty(value)) {
					SetError(ErrorNo.Value);
					return;
				}
				//  ZXing のファンクションキャラクタ(U+00F1～U+00F4)に置き換え
				string contents = value.Replace("~FNC1", "\u00f1").Replace("~FNC2", "\u00f2")
					.Replace("~FNC3", "\u00f3").Replace("~FNC4", "\u00f4");
				Dictionary<global::ZXing.EncodeHintType, object> hints = new Dictionary<global::ZXing.EncodeHintType, object>();
				// With Auto no hint is added, so ZXing chooses the code sets itself. Otherwise the
				// enum member's name is passed as the forced code set.
				if (prop.Codeset != Codeset.Auto) {
					hints[global::ZXing.EncodeHintType.FORCE_CODE_SET] = prop.Codeset.ToString();
				}
				Encode(() => new global::ZXing.OneD.Code128Writer().encode(contents, hints));
				// The shown text drops the ~FNC tokens entirely, while InternalValue keeps the raw
				// value with its tokens.
				text = value.Replace("~FNC1", "").Replace("~FNC2", "").Replace("~FNC3", "").Replace("~FNC4", "");
				prop.InternalValue = value;
			}
		}

		protected override void Layout() {
			double module = SnapX(prop.Element);
			// Converts the pixel revision to millimetres; for example 2 px at 96 dpi gives
			// 2*25.4/96, about 0.529 mm.
			double black = prop.BlackBarRevision * 25.4 / prop.DpiX;
			double white = prop.WhiteBarRevision * 25.4 / prop.DpiX;
			widths.Clear();
			for (int i = 0; i < runs.Count; i++) {
				// Example: a 1-module bar of 0.254 mm with a -2 px black revision at 96 dpi gives
				// 0.254-0.529. That is below zero, so the width is clamped to 0 instead of going
				// negative.
				widths.Add(Math.Max(0, runs[i] * module + (i % 2 == 0 ? black : white)));
			}
			charSize = FontSizeMM;
			LayoutRuns(module, 0);
		}
	}
}
