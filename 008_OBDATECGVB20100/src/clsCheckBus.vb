'******************************************************************************
'*  処理名        : 伝票一覧
'*
'*  ソース名      : clsCheckBus.vb
'*　説明          : 入力チェック（1:検索 2:削除 4:確定・明細印刷 5:CSV 6:伝票印刷）
'******************************************************************************
''' <summary>チェックビジネスクラス</summary>
Public Class clsCheckBus
    Inherits OBDATEC.FW.MVCCommon.clsBaseBus(Of clsMainModel)

    ''' <summary>一度に選択できる伝票数</summary>
    Public Const C_最大選択数 As Integer = 300

    ''' <summary>チェックの種類</summary>
    Private ReadOnly mintCheckType As Integer

    ''' <summary>コンストラクタ</summary>
    ''' <param name="poModel">モデル</param>
    ''' <param name="pintCheckType">1:検索 2:削除 4:確定・明細印刷 5:CSV 6:伝票印刷</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal pintCheckType As Integer)
        MyBase.New(poModel)
        ' Type 1 validates the dates; any other value, including 2, 4, 5 and 6, validates the
        ' selection.
        mintCheckType = pintCheckType
    End Sub

    ''' <summary>チェックを行い、エラーをモデルに設定する</summary>
    Protected Overrides Sub CsSeveralAction()
        ' Earlier messages are cleared, so only this run's error remains.
        moModel.InitModelMsg()
        If mintCheckType = 1 Then
            PsCheckDate()
        Else
            PsCheckSelect()
        End If
    End Sub

    ''' <summary>日付の範囲（日付として正しいこと、From が To 以前であること）</summary>
    Private Sub PsCheckDate()
        ' The check reads the Ch* properties, not FromDate and EndDate, which the search uses.
        Dim strFrom As String = PfDateText(moModel.ChFromDate)
        Dim strTo As String = PfDateText(moModel.ChEndDate)
        ' An empty date means that bound was not entered and is not checked. IsDate parses
        ' according to the current culture.
        If strFrom <> String.Empty AndAlso Not IsDate(strFrom) Then
            moModel.SetErrObj("Txt_Date1", "rE1006：日付として適当でありません。")
        ElseIf strTo <> String.Empty AndAlso Not IsDate(strTo) Then
            moModel.SetErrObj("Txt_Date2", "rE1006：日付として適当でありません。")
        ElseIf strFrom <> String.Empty AndAlso strTo <> String.Empty AndAlso CDate(strFrom) > CDate(strTo) Then
            moModel.SetErrObj("Txt_Date1", "rE1056：範囲指定の大小関係が正しくありません。")
        End If
    End Sub

    ''' <summary>一覧の選択（1件以上、300件まで）</summary>
    Private Sub PsCheckSelect()
        ' The count comes from GetSelectedDenpyouNo, so deleted rows and rows with a null 選択 are
        ' not counted.
        Dim intCount As Integer = moModel.GetSelectedDenpyouNo().Count
        If intCount = 0 Then
            moModel.SetErrObj("Tbl_DenpyouPrint", "rE1045：対象のデータを選択してください。")
        ElseIf intCount > C_最大選択数 Then
            moModel.SetErrObj("Tbl_DenpyouPrint", "rE1543：一度に選択可能な伝票数は300伝票までです。")
        End If
    End Sub

    ''' <summary>日付入力の文字列（区切りと空白だけなら未入力）</summary>
    Private Shared Function PfDateText(ByVal psText As String) As String
        ' A null input is treated as empty before trimming.
        Dim strText As String = If(psText, String.Empty).Trim()
        ' Separators and underscores are trimmed away. For example, "____/__/__" or "  /  /"
        ' becomes empty, so a blank masked field counts as not entered.
        If strText.Trim("/"c, "_"c, " "c) = String.Empty Then Return String.Empty
        Return strText
    End Function

End Class
