/*
 * Turns a string of digits, hyphens and capital letters into a string of bar kinds for the postal
 * customer barcode, then draws it. The Value setter maps each character to indices into Patterns.
 * It fixes the count at 20, appends a check code and wraps the result in the start and stop codes
 * to build bars. Layout derives pitch from prop.Point, and DrawSymbol places one bar per pitch,
 * with each bar's height taken from its kind.
 */
using System;
using System.Collections.Generic;
using System.Drawing;

namespace JalvoRia.VBBarCode4
{
	/// <summary>
	/// 郵便カスタマバーコードのエンコーダです。(ZXing.Net にないため、ここで符号化します。)<br />
	/// データは郵便番号と住所表示番号(数字、- と英大文字)。英字は制御コード CC1～CC3 と数字の 2 キャラクタで表し、
	/// 20 キャラクタに満たない分は CC4 で埋め、チェックデジット(モジュラス 19)を付けます。<br />
	/// 大きさは Point で決まり、10 ポイントでバーの間隔 1.2mm、バーの幅 0.6mm、ロングバーの長さ 3.6mm です。
	/// </summary>
	internal class CustomerBarCode : BarCodeBase {
		//  バーの種類：1 ロングバー、2 セミロングバー(上)、3 セミロングバー(下)、4 タイミングバー
		private static readonly string[] Patterns = {
			"144", "114", "132", "312", "123", "141", "321", "213", "231", "411",	//  0～9
			"414",																	//  -
			"324", "342", "234", "432", "243", "423", "441", "111"					//  CC1～CC8
		};
		private const string StartCode = "13";
		private const string StopCode = "31";
		private const int DataLength = 20;
		private string bars = "";
		private double pitch, quiet;

		public CustomerBarCode(BarCodeProperties prop) : base(prop) {
		}

		/// <summary>バーコードデータ</summary>
		public string Value {
			set {
				if (prop.Point <= 0) {
					SetError(ErrorNo.Point);
					return;
				}
				if (string.IsNullOrEmpty(value)) {
					SetError(ErrorNo.Value);
					return;
				}
				List<int> codes = new List<int>();
				foreach (char c in value) {
					if (c >= '0' && c <= '9') {
						codes.Add(c - '0');
					} else if (c == '-') {
						codes.Add(10);
					} else if (c >= 'A' && c <= 'Z') {
						// A letter takes two codes: a control code chosen by n / 10 and a digit n
						// % 10. For 'K', n is 10, which gives 12 (CC2) and 0; for 'Z', n is 25,
						// which gives 13 (CC3) and 5.
						int n = c - 'A';
						codes.Add(11 + n / 10);
						codes.Add(n % 10);
					} else {
						SetError(ErrorNo.Value);
						return;
					}
				}
				//  20 キャラクタを超える分は切り捨て、足りない分は CC4 で埋めます。
				if (codes.Count > DataLength) {
					codes.RemoveRange(DataLength, codes.Count - DataLength);
				}
				while (codes.Count < DataLength) {
					codes.Add(14);
				}
				int sum = 0;
				foreach (int code in codes) {
					sum += code;
				}
				// The check code makes the total of all 21 codes a multiple of 19 and stays in
				// 0..18, so it always indexes Patterns. A sum of 40 gives (19 - 2) % 19 = 17.
				codes.Add((19 - sum % 19) % 19);
				System.Text.StringBuilder sb = new System.Text.StringBuilder(StartCode);
				foreach (int code in codes) {
					sb.Append(Patterns[code]);
				}
				sb.Append(StopCode);
				bars = sb.ToString();
				prop.InternalValue = value;
			}
		}

		protected override void Layout() {
			pitch = SnapX(1.2 * Math.Max(prop.Point, 0) / 10.0);
			quiet = 2.0;
			// Bars are one pitch apart and the last is half a pitch wide, so the span is (n * 2 -
			// 1) * pitch / 2. After a successful Value, n is 2 + 21 * 3 + 2 = 67.
			symbolWidth = quiet * 2 + (bars.Length * 2 - 1) * pitch / 2;
			symbolHeight = quiet * 2 + SnapY(pitch * 3);
		}
		protected override void DrawSymbol(Graphics g, Brush bar) {
			double unit = SnapY(pitch);
			double width = SnapX(pitch / 2);
			for (int i = 0; i < bars.Length; i++) {
				// Kind '1' spans units 0..3, '2' spans 0..2, '3' spans 1..3 and '4' spans 1..2.
				double top = bars[i] == '1' || bars[i] == '2' ? 0 : unit;
				double bottom = bars[i] == '1' || bars[i] == '3' ? unit * 3 : unit * 2;
				FillBar(g, bar, quiet + i * pitch, quiet + top, width, bottom - top);
			}
		}
	}
}
