/*
 * Checks a digit string for ITF, adds or verifies a Modulus10 check digit when the length is
 * fixed, and has ZXing encode it. Layout turns ZXing's runs into narrow and wide widths and passes
 * them to RunSymbol.LayoutRuns.
 */
using System;

namespace JalvoRia.VBBarCode4
{
	/// <summary>
	/// ITF のエンコーダです。モジュール列は ZXing.Net が作ります。<br />
	/// 100% の細バーは 1.016mm、太バーは細バーの 2.5 倍、バーの高さは 31.75mm、ベアラバーは 4.8mm です。
	/// </summary>
	internal class ITF : RunSymbol {
		private int length;
		private bool isFree;

		public ITF(BarCodeProperties prop) : base(prop) {
		}

		/// <summary>桁数(チェックデジットを含む)</summary>
		public int Length {
			get {
				return length;
			}
			set {
				length = value;
			}
		}
		/// <summary>true：桁数自由(チェックデジットは付加、検査しません。桁数は偶数)</summary>
		public bool IsFree {
			get {
				return isFree;
			}
			set {
				isFree = value;
			}
		}
		/// <summary>バーコードデータ</summary>
		public string Value {
			set {
				if (value == null || !IsDigits(value)) {
					SetError(ErrorNo.Value);
					return;
				}
				string data = value;
				// With IsFree set, Length and the check digit are not examined, but the
				// even-length rule below still applies, since ITF pairs the digits.
				if (!isFree) {
					if (prop.CheckCharMode && value.Length == length - 1) {
						data = value + Modulus10(value);
					} else if (value.Length != length) {
						SetError(ErrorNo.Value);
						return;
					} else if (data[length - 1] != Modulus10(data.Substring(0, length - 1))) {
						SetError(ErrorNo.CheckDigit);
						return;
					}
				}
				if (data.Length % 2 != 0) {
					SetError(ErrorNo.Value);
					return;
				}
				Encode(() => new global::ZXing.OneD.ITFWriter().encode(data));
				text = data;
				prop.InternalValue = data;
			}
		}

		protected override void Layout() {
			double narrow = SnapX(1.016 * zoom);
			// At zoom 1 the narrow element is about 1.016 and the wide one about 2.54, before
			// snapping.
			double wide = SnapX(2.5 * narrow);
			// widths, bearer and charSize must all be set before LayoutRuns, which reads each of
			// them.
			widths.Clear();
			foreach (int r in runs) {
				//  ZXing の太エレメントは 3 モジュール
				widths.Add(r == 1 ? narrow : wide);
			}
			bearer = prop.ShowBearer ? SnapY(4.8 * zoom) : 0;
			charSize = 4 * narrow;
			LayoutRuns(narrow, 31.75 * zoom);
		}
	}
}
