'******************************************************************************
'*  処理名        : 出荷明細書発行
'*
'*  ソース名      : frmMain.vb
'*　説明          : 伝票一覧（B20100）で選んだ伝票の明細書。表示と印刷は明細書発行（B20120）の画面による
'******************************************************************************
Public Class frmMain
    Inherits OBDATEC.GV.B20120.frmMain

    ''' <summary>コンストラクタ</summary>
    ''' <param name="data">伝票番号、仕入企業ＧＬＮ、百貨店企業ＧＬＮ、送信ステータス</param>
    Public Sub New(ByVal data As OBDATEC.FW.SystemInfo.clsSystemStructure.仕入伝票_出荷明細発行)
        MyBase.New(data)
        ' The base constructor has already set 明細書発行; this call comes after it, so this title is
        ' set last.
        setTitle("出荷明細書発行")
    End Sub

End Class
