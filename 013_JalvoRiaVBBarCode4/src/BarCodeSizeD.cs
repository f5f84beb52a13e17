/*
 * Width and height pair held as doubles; the parameterless constructor leaves both at zero, and
 * the fields stay writable.
 */
namespace JalvoRia.VBBarCode4
{
	/// <summary>バーコードのサイズ(幅、高さ)を実数で保持します。</summary>
	public class BarCodeSizeD {
		/// <summary>幅</summary>
		public double Width;
		/// <summary>高さ</summary>
		public double Height;

		public BarCodeSizeD() {
		}
		/// <summary>幅と高さを指定して生成します。</summary>
		public BarCodeSizeD(double width, double height) {
			Width = width;
			Height = height;
		}
	}
}
