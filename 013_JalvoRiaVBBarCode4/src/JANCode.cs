/*
 * Encodes JAN-13 or JAN-8 according to Length through UPCEANSymbol, and supplies the quiet zones,
 * bar height, long modules and digit cells for each length.
 */
using System;
using System.Collections.Generic;

namespace JalvoRia.VBBarCode4
{
	/// <summary>JAN-13、JAN-8 のエンコーダです。モジュール列は ZXing.Net が作ります。</summary>
	internal class JANCode : UPCEANSymbol {
		private int length = 13;

		public JANCode(BarCodeProperties prop) : base(prop) {
		}

		/// <summary>桁数(13 または 8、チェックデジットを含む)</summary>
		public int Length {
			get {
				return length;
			}
			set {
				length = value;
			}
		}
		/// <summary>バーコードデータ。チェックデジットを除いた桁数なら自動で付加します。</summary>
		public string Value {
			set {
				// Any Length other than 13 is encoded as 8 digits.
				if (length == 13) {
					Encode(value, 13, new global::ZXing.OneD.EAN13Writer().encode);
				} else {
					Encode(value, 8, new global::ZXing.OneD.EAN8Writer().encode);
				}
			}
		}

		protected override int QuietLeft {
			get {
				return length == 13 ? 11 : 7;
			}
		}
		protected override int QuietRight {
			get {
				return 7;
			}
		}
		protected override double StandardHeight {
			get {
				return length == 13 ? 22.85 : 18.23;
			}
		}
		protected override bool IsLong(int index) {
			int n = code.Length;
			// Long modules are the three at each end and the five around the middle. With 95
			// modules n / 2 is 47, giving 45..49; with 67 it is 33, giving 31..35.
			return index < 3 || index >= n - 3 || (index >= n / 2 - 2 && index <= n / 2 + 2);
		}
		protected override IEnumerable<Tuple<string, int, int>> TextCells() {
			if (length == 13) {
				yield return Tuple.Create(digits.Substring(0, 1), -QuietLeft, QuietLeft - 3);
				yield return Tuple.Create(digits.Substring(1, 6), 3, 42);
				yield return Tuple.Create(digits.Substring(7, 6), 50, 42);
			} else {
				yield return Tuple.Create(digits.Substring(0, 4), 3, 28);
				yield return Tuple.Create(digits.Substring(4, 4), 36, 28);
			}
		}
	}
}
