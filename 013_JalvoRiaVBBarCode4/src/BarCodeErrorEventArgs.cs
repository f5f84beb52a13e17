/*
 * Carries the error number of a failed barcode setting or generation to subscribers of the error
 * event. The number is fixed at construction and only readable afterwards.
 */
using System;

namespace JalvoRia.VBBarCode4
{
	/// <summary>エラーイベントのハンドラです。</summary>
	/// <param name="sender">イベントの発生元</param>
	/// <param name="e">エラー情報</param>
	public delegate void BarCodeErrorEventHandler(object sender, BarCodeErrorEventArgs e);

	/// <summary>エラーイベントの情報を格納します。</summary>
	public class BarCodeErrorEventArgs : EventArgs {
		private ErrorNo errorNo;

		/// <summary>エラー番号を指定して生成します。</summary>
		/// <param name="errorNo">エラー番号</param>
		public BarCodeErrorEventArgs(ErrorNo errorNo) {
			this.errorNo = errorNo;
		}
		/// <summary>エラー番号</summary>
		public ErrorNo ErrorNo {
			get {
				return errorNo;
			}
		}
	}
}
