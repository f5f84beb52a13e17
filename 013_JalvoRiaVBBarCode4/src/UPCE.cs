/*
 * Checks the UPC-E number system digit, encodes 7 or 8 digits with ZXing's UPCEWriter, and
 * computes the check digit from the UPC-A expansion.
 */
using System;
using System.Collections.Generic;

namespace JalvoRia.VBBarCode4
{
	/// <summary>
	/// UPC-E のエンコーダです。モジュール列は ZXing.Net が作ります。<br />
	/// データはナンバーシステム(0 または 1)と 6 桁、チェックデジットの 8 桁です。(7 桁ならチェックデジットを付加)
	/// </summary>
	internal class UPCE : UPCEANSymbol {
		public UPCE(BarCodeProperties prop) : base(prop) {
		}

		/// <summary>バーコードデータ</summary>
		public string Value {
			set {
				// Null or empty input passes through, so Encode reports it as a Value error.
				if (value != null && value.Length > 0 && value[0] != '0' && value[0] != '1') {
					SetError(ErrorNo.Value);
					return;
				}
				Encode(value, 8, new global::ZXing.OneD.UPCEWriter().encode);
			}
		}
		/// <summary>UPC-A に展開した値のチェックデジットを返します。</summary>
		protected override char CheckDigit(string data) {
			// A placeholder 0 fills the eighth place for the conversion, and Substring(0, 11)
			// drops that last digit again before Modulus10.
			string upca = global::ZXing.OneD.UPCEReader.convertUPCEtoUPCA(data + "0");
			return Modulus10(upca.Substring(0, 11));
		}

		protected override int QuietLeft {
			get {
				return 9;
			}
		}
		protected override int QuietRight {
			get {
				return 7;
			}
		}
		protected override double StandardHeight {
			get {
				return 22.85;
			}
		}
		protected override bool IsLong(int index) {
			// UPC-E has 51 modules; 45..50 is the six-module end guard.
			return index < 3 || index >= 45;
		}
		protected override IEnumerable<Tuple<string, int, int>> TextCells() {
			yield return Tuple.Create(digits.Substring(0, 1), -QuietLeft, QuietLeft - 1);
			yield return Tuple.Create(digits.Substring(1, 6), 3, 42);
			yield return Tuple.Create(digits.Substring(7, 1), 52, QuietRight - 1);
		}
	}
}
