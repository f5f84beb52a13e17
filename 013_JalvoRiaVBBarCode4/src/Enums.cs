namespace JalvoRia.VBBarCode4
{
	/// <summary>バーコードの種類</summary>
	public enum BarCodeType {
		/// <summary>JAN-13 (EAN-13)</summary>
		JAN13,
		/// <summary>JAN-8 (EAN-8)</summary>
		JAN8,
		/// <summary>UPC-A</summary>
		UPCA,
		/// <summary>UPC-E</summary>
		UPCE,
		/// <summary>ITF 6 桁</summary>
		ITF6,
		/// <summary>ITF 14 桁</summary>
		ITF14,
		/// <summary>ITF 16 桁</summary>
		ITF16,
		/// <summary>ITF 桁数自由</summary>
		ITF,
		/// <summary>Codabar (NW-7)</summary>
		CodaBar,
		/// <summary>Code39</summary>
		Code39,
		/// <summary>Code128</summary>
		Code128,
		/// <summary>GS1-128(旧称：UCC/EAN-128)</summary>
		GS1,
		/// <summary>公共料金代理収納 GS1-128</summary>
		GS1Fixed,
		/// <summary>郵便カスタマバーコード</summary>
		CustomerBarCode,
		/// <summary>QR コード</summary>
		QRCode,
		/// <summary>PDF417</summary>
		PDF417
	}

	/// <summary>バーコードの生成単位</summary>
	public enum Unit {
		/// <summary>ピクセル</summary>
		Pixel,
		/// <summary>ミリメートル</summary>
		Millimeter
	}

	/// <summary>バーコードの回転角</summary>
	public enum Rotate {
		/// <summary>回転なし</summary>
		Rotate0,
		/// <summary>時計回りに 90 度</summary>
		Rotate90,
		/// <summary>180 度</summary>
		Rotate180,
		/// <summary>時計回りに 270 度</summary>
		Rotate270
	}

	/// <summary>チェックデジットの計算方法(Codabar)</summary>
	public enum CheckPattern {
		/// <summary>モジュラス 16</summary>
		Modulus16
	}

	/// <summary>スタートコードセット(Code128、GS1-128)</summary>
	public enum Codeset {
		/// <summary>自動</summary>
		Auto,
		/// <summary>コードセット A</summary>
		A,
		/// <summary>コードセット B</summary>
		B,
		/// <summary>コードセット C</summary>
		C
	}

	/// <summary>QR コードのモデル(どちらもモデル 2 のシンボルで出力します)</summary>
	public enum QRModel {
		/// <summary>モデル 1</summary>
		Model1,
		/// <summary>モデル 2</summary>
		Model2
	}

	/// <summary>QR コードの型番</summary>
	public enum QRVersion {
		/// <summary>自動</summary>
		VersionAuto = 0,
		Version1, Version2, Version3, Version4, Version5, Version6, Version7, Version8, Version9, Version10,
		Version11, Version12, Version13, Version14, Version15, Version16, Version17, Version18, Version19, Version20,
		Version21, Version22, Version23, Version24, Version25, Version26, Version27, Version28, Version29, Version30,
		Version31, Version32, Version33, Version34, Version35, Version36, Version37, Version38, Version39, Version40
	}

	/// <summary>QR コードの誤り訂正レベル</summary>
	public enum QRLevel {
		/// <summary>L (約 7%)</summary>
		LevelL,
		/// <summary>M (約 15%)</summary>
		LevelM,
		/// <summary>Q (約 25%)</summary>
		LevelQ,
		/// <summary>H (約 30%)</summary>
		LevelH
	}

	/// <summary>QR コードのマスクパターン</summary>
	public enum QRMask {
		/// <summary>自動</summary>
		MaskAuto = -1,
		Mask0, Mask1, Mask2, Mask3, Mask4, Mask5, Mask6, Mask7
	}

	/// <summary>連結 QR コードの作成</summary>
	public enum QRConnect {
		/// <summary>連結しない</summary>
		NotConnect
	}

	/// <summary>PDF417 シンボル</summary>
	public enum PDFModel {
		/// <summary>標準の PDF417</summary>
		Default
	}

	/// <summary>エラー番号</summary>
	public enum ErrorNo {
		/// <summary>正常</summary>
		None = 0,
		Type, Unit, Zoom, Point, Rotate, DpiX, DpiY, BlackRatio, BarHeight, BarWidth,
		Element, Quiet, BarRatio, CharGap, CharSize, CheckPattern, CodeSet, Value, CheckDigit,
		QRModel, QRVersion, QRLevel, QRConnectAct, QRConnect, QRSourceIsEmpty, QRSourceIsLarge,
		QRConnectPos, QREscSeq, QRECIAssin, QRKanji, QRNumChar, QRAnkChar, QRByteChar, QRKanjiChar,
		QRSymbolOver, QRConnectMode, QRTooManySymbol, QRMask,
		PDFModel, PDFColumn, PDFRow, PDFLevel, PDFAspectRatio, PDFSourceIsEmpty, PDFSourceIsLarge,
		PDFGLIValue, PDFNumChar, PDFTextChar, PDFByteChar, PDFSymbolOver
	}
}
