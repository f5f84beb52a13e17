/*
 * Turns Codabar data into bar widths. The Value setter checks the start, stop and data characters,
 * optionally appends a modulus-16 check character, and wraps the data in start and stop
 * characters. It then hands that string to Encode with ZXing's CodaBarWriter. Layout later maps
 * each run of 1 to the narrow width and every other run to the wide width. It then passes the
 * narrow width to LayoutRuns.
 */
using System;

namespace JalvoRia.VBBarCode4
{
	/// <summary>
	/// Codabar (NW-7) のエンコーダです。モジュール列は ZXing.Net が作ります。<br />
	/// スタート／ストップキャラクタは StartChar、StopChar(a～d)、チェックキャラクタはモジュラス 16 です。
	/// </summary>
	internal class CodaBar : RunSymbol {
		private const string Chars = "0123456789-$:/.+ABCD";

		public CodaBar(BarCodeProperties prop) : base(prop) {
		}

		/// <summary>バーコードデータ(数字と - $ : / . +)</summary>
		public string Value {
			set {
				char start = char.ToUpper(prop.StartChar);
				char stop = char.ToUpper(prop.StopChar);
				// Start and stop must sit at indexes 16 to 19 of Chars, which are A to D. A
				// missing character gives -1 and fails the same test. The default 'a' passes only
				// because it was upper-cased first.
				if (string.IsNullOrEmpty(value) || Chars.IndexOf(start) < 16 || Chars.IndexOf(stop) < 16) {
					SetError(ErrorNo.Value);
					return;
				}
				foreach (char c in value) {
					int n = Chars.IndexOf(c);
					// Data may use only the first 16 entries: digits and the six symbols. Letters
					// A to D inside the data are rejected.
					if (n < 0 || n >= 16) {
						SetError(ErrorNo.Value);
						return;
					}
				}
				string data = value;
				if (prop.CheckCharMode) {
					//  モジュラス 16：スタート、データ、ストップの値の合計を 16 の倍数にする文字
					int sum = Chars.IndexOf(start) + Chars.IndexOf(stop);
					foreach (char c in value) {
						sum += Chars.IndexOf(c);
					}
					// Example: start A (16), stop A (16) and data "12" give 16+16+1+2=35, and
					// 35%16=3. (16-3)%16=13 selects '/', which brings the total to 48. The outer
					// %16 makes an already balanced sum add '0' rather than index 16.
					data += Chars[(16 - sum % 16) % 16];
				}
				string contents = start + data + stop;
				Encode(() => new global::ZXing.OneD.CodaBarWriter().encode(contents));
				// The display text is the bare data, without start, stop or check character, while
				// InternalValue keeps the full encoded string.
				text = value;
				prop.InternalValue = contents;
			}
		}

		protected override void Layout() {
			double narrow = SnapX(prop.Element);
			double wide = SnapX(prop.Element * prop.BarRatio);
			widths.Clear();
			foreach (int r in runs) {
				//  ZXing の太エレメントは 2 モジュール
				widths.Add(r == 1 ? narrow : wide);
			}
			charSize = FontSizeMM;
			LayoutRuns(narrow, 0);
		}
	}
}
