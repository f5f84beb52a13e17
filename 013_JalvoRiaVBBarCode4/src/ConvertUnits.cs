using System;

namespace JalvoRia.VBBarCode4
{
	/// <summary>生成単位の変換を行います。</summary>
	internal static class ConvertUnits {
		/// <summary>値を指定単位から別の単位に変換します。</summary>
		/// <param name="from">変換元の単位</param>
		/// <param name="to">変換先の単位</param>
		/// <param name="value">値</param>
		/// <param name="dpi">解像度(ピクセル／インチ)</param>
		/// <returns>変換後の値</returns>
		public static double ConvertUnit(Unit from, Unit to, double value, double dpi) {
			if (from == to) {
				return value;
			}
			if (to == Unit.Pixel) {
				//  桁落ちで 1 ピクセル減らないよう、百万分の 1 ピクセルで丸めます。
				return Math.Round(value * dpi / 25.4, 6);
			}
			return value * 25.4 / dpi;
		}
	}
}
