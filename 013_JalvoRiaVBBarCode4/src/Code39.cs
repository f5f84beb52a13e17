/*
 * Turns Code39 data into bar widths. The Value setter rejects characters outside the 43-character
 * set and can append a modulus-43 check character. It encodes through ZXing's Code39Writer and
 * shows the data between asterisks. Layout treats every tenth run as the gap between characters,
 * using CharGap or the narrow width. It gives the other runs the narrow or wide width.
 */
using System;

namespace JalvoRia.VBBarCode4
{
	/// <summary>
	/// Code39 のエンコーダです。モジュール列は ZXing.Net が作ります。<br />
	/// チェックキャラクタはモジュラス 43、キャラクタ間ギャップは CharGap(0 で細エレメント幅)です。
	/// </summary>
	internal class Code39 : RunSymbol {
		private const string Chars = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ-. $/+%";

		public Code39(BarCodeProperties prop) : base(prop) {
		}

		/// <summary>バーコードデータ(数字、英大文字と - . 空白 $ / + %)</summary>
		public string Value {
			set {
				if (string.IsNullOrEmpty(value)) {
					SetError(ErrorNo.Value);
					return;
				}
				int sum = 0;
				foreach (char c in value) {
					// Any character outside Chars, lower-case letters included, rejects the whole
					// value.
					int n = Chars.IndexOf(c);
					if (n < 0) {
						SetError(ErrorNo.Value);
						return;
					}
					sum += n;
				}
				// Example: "AB" sums 10+11=21, and 21%43 selects 'L', so the encoded data becomes
				// "ABL".
				string data = prop.CheckCharMode ? value + Chars[sum % 43] : value;
				Encode(() => new global::ZXing.OneD.Code39Writer().encode(data));
				// The check character is not shown; only the data appears between the start and
				// stop asterisks.
				text = "*" + value + "*";
				prop.InternalValue = data;
			}
		}

		protected override void Layout() {
			double narrow = SnapX(prop.Element);
			double wide = SnapX(prop.Element * prop.BarRatio);
			double gap = prop.CharGap > 0 ? SnapX(prop.CharGap) : narrow;
			widths.Clear();
			for (int i = 0; i < runs.Count; i++) {
				//  1 キャラクタは 9 エレメント、その後がキャラクタ間ギャップ(ZXing の太エレメントは 2 モジュール)
				if (i % 10 == 9) {
					widths.Add(gap);
				} else {
					widths.Add(runs[i] == 1 ? narrow : wide);
				}
			}
			charSize = FontSizeMM;
			LayoutRuns(narrow, 0);
		}
	}
}
