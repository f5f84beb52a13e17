/*
 * Shared encoding, sizing and drawing for the JAN and UPC types. Encode validates the digits, adds
 * or checks the check digit, and stores ZXing's module array in code and the digits in digits.
 * Layout sizes the symbol from a 0.33 mm module scaled by zoom. DrawSymbol draws each black run,
 * extending long ones by guardExtend, and then the digits given by TextCells.
 */
using System;
using System.Collections.Generic;
using System.Drawing;

namespace JalvoRia.VBBarCode4
{
	/// <summary>
	/// JAN、UPC の共通部分です。<br />
	/// モジュール幅は 100% で 0.33mm、ガードバーはデータ表示部の下へ 5 モジュール伸ばします。(FlatHeight で均等化)
	/// </summary>
	internal abstract class UPCEANSymbol : BarCodeBase {
		/// <summary>モジュール列(ZXing の出力)</summary>
		protected bool[] code;
		/// <summary>チェックデジットを含むデータ</summary>
		protected string digits = "";
		private double module, barHeight, guardExtend, textHeight;

		protected UPCEANSymbol(BarCodeProperties prop) : base(prop) {
		}

		/// <summary>左余白(モジュール数)</summary>
		protected abstract int QuietLeft { get; }
		/// <summary>右余白(モジュール数)</summary>
		protected abstract int QuietRight { get; }
		/// <summary>100% のバーの高さ(mm)</summary>
		protected abstract double StandardHeight { get; }
		/// <summary>ガードバーなど、長く描くモジュールなら true</summary>
		protected abstract bool IsLong(int index);
		/// <summary>データ表示の文字と位置(シンボル左端からのモジュール位置、幅)</summary>
		protected abstract IEnumerable<Tuple<string, int, int>> TextCells();

		/// <summary>
		/// データを検査し、チェックデジットを付加して ZXing でモジュール列にします。
		/// </summary>
		/// <param name="value">データ</param>
		/// <param name="length">チェックデジットを含む桁数</param>
		/// <param name="encode">ZXing でモジュール列にする処理</param>
		protected void Encode(string value, int length, Func<string, bool[]> encode) {
			if (value == null || !IsDigits(value)) {
				SetError(ErrorNo.Value);
				return;
			}
			string data;
			// One digit short is accepted only when CheckCharMode is on; otherwise it falls
			// through to the Value error below.
			if (prop.CheckCharMode && value.Length == length - 1) {
				data = value + CheckDigit(value);
			} else if (value.Length == length) {
				data = value;
				if (data[length - 1] != CheckDigit(data.Substring(0, length - 1))) {
					SetError(ErrorNo.CheckDigit);
					return;
				}
			} else {
				SetError(ErrorNo.Value);
				return;
			}
			// On every error path, code, digits and InternalValue keep their earlier values.
			try {
				code = encode(data);
			} catch (ArgumentException) {
				SetError(ErrorNo.Value);
				return;
			}
			digits = data;
			prop.InternalValue = data;
		}
		/// <summary>チェックデジットを返します。(GTIN のモジュラス 10)</summary>
		protected virtual char CheckDigit(string data) {
			return Modulus10(data);
		}

		protected override void Layout() {
			module = SnapX(0.33 * zoom);
			barHeight = prop.BarHeight > 0 ? prop.BarHeight : SnapY(StandardHeight * zoom);
			guardExtend = prop.FlatHeight ? 0 : SnapY(5 * module);
			textHeight = prop.ShowMessage ? SnapY(8 * module * 1.2) : 0;
			int modules = code == null ? 0 : code.Length;
			symbolWidth = (QuietLeft + modules + QuietRight) * module;
			// With text shown, the lower part is the taller of the guard extension and the text
			// row. At zoom 1 these are about 1.65 and 3.17, so the text row decides.
			symbolHeight = barHeight + (prop.FlatHeight ? textHeight : Math.Max(guardExtend, textHeight));
		}
		protected override void DrawSymbol(Graphics g, Brush bar) {
			int start = 0;
			for (int i = 1; i <= code.Length; i++) {
				if (i == code.Length || code[i] != code[start]) {
					if (code[start]) {
						// A run counts as long when its first module is long, so IsLong only needs
						// to match run starts.
						double h = IsLong(start) ? barHeight + guardExtend : barHeight;
						FillBar(g, bar, (QuietLeft + start) * module, 0, (i - start) * module, h);
					}
					start = i;
				}
			}
			if (!prop.ShowMessage) {
				return;
			}
			using (Font font = CreateCharFont(8 * module)) {
				foreach (Tuple<string, int, int> cell in TextCells()) {
					string s = cell.Item1;
					// Each cell's width is split evenly among its characters; a 42-module cell
					// holding six digits gives 7 modules per digit.
					double w = cell.Item3 * module / s.Length;
					for (int k = 0; k < s.Length; k++) {
						// Text starts at barHeight, so the extended guard bars reach into the text
						// row.
						DrawText(g, bar, font, s.Substring(k, 1), (QuietLeft + cell.Item2) * module + k * w, barHeight, w, textHeight);
					}
				}
			}
		}
	}
}
