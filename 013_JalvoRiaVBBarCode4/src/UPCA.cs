/*
 * Encodes 11 or 12 UPC-A digits as a JAN-13 symbol with a leading 0, and gives UPCEANSymbol the
 * UPC-A quiet zones, long bars and digit cells.
 */
using System;
using System.Collections.Generic;

namespace JalvoRia.VBBarCode4
{
	/// <summary>UPC-A のエンコーダです。モジュール列は ZXing.Net が作ります。</summary>
	internal class UPCA : UPCEANSymbol {
		public UPCA(BarCodeProperties prop) : base(prop) {
		}

		/// <summary>バーコードデータ(11 桁ならチェックデジットを付加、12 桁はチェックデジットを検査)</summary>
		public string Value {
			set {
				//  UPC-A は先頭を 0 とした JAN-13 と同じバーになります。(ZXing の UPCAWriter と同じ)
				Encode(value, 12, data => new global::ZXing.OneD.EAN13Writer().encode("0" + data));
			}
		}

		protected override int QuietLeft {
			get {
				return 9;
			}
		}
		protected override int QuietRight {
			get {
				return 9;
			}
		}
		protected override double StandardHeight {
			get {
				return 22.85;
			}
		}
		protected override bool IsLong(int index) {
			//  ガードバーと、先頭・末尾のキャラクタのバー
			return index < 10 || index >= 85 || (index >= 45 && index <= 49);
		}
		protected override IEnumerable<Tuple<string, int, int>> TextCells() {
			yield return Tuple.Create(digits.Substring(0, 1), -QuietLeft, QuietLeft - 1);
			yield return Tuple.Create(digits.Substring(1, 5), 10, 35);
			yield return Tuple.Create(digits.Substring(6, 5), 50, 35);
			// Module 96 is one past the 95 modules, so the check digit sits in the right quiet
			// zone.
			yield return Tuple.Create(digits.Substring(11, 1), 96, QuietRight - 1);
		}
	}
}
