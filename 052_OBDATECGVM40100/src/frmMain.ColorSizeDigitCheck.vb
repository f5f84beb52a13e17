' Checks one parsed CSV record of color or size master data for required fields and character
' counts. Each violation adds a message with the record number and the field's 1-based position to
' Lbx_ErrBox, and sets the caller's ByRef flag to True. The flag is never set back to False here,
' so the caller can let it collect errors over many records. Every field is checked even after an
' earlier failure, so one record can add several messages. The row must hold at least four items
' for colors and five for sizes.
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.SystemInfo
Imports ADODB

Partial Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

#Region " メンバー変数 "

#End Region

#Region " メソッド "


#Region " カラー桁数チェック CSV"
    '*******************************************************************************
    '機能:カラー CSVレコード内桁チェック
    '引数:String[]:row　CSV1行分の項目をかませた文字列配列
    '     ByRef Boolean:桁数エラー　:エラー発生判断をかけるByReference
    '     Long:レコード数　:CSVのレコード番号
    Public Sub ColorCheckDNumber(ByVal row() As String,
                                  ByRef 桁数エラー As Boolean,
                                 レコード数 As Long)

        ' An empty value gets only the required message and skips the length test. Otherwise up to
        ' 10 characters pass; Count counts Char elements, not bytes.
        If String.IsNullOrEmpty(row(0)) Then
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(1) & "項目(メーカーカラーコード)は必須項目です。")
            桁数エラー = True
        ElseIf row(0).Count > 10 Then
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(1) & "項目(メーカーカラーコード)の桁数が正しくありません。")
            桁数エラー = True
        End If

        ' The standard color code must be exactly two characters, so both "0" and "001" fail.
        If String.IsNullOrEmpty(row(1)) Then
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(2) & "項目(標準カラーコード)は必須項目です。")
            桁数エラー = True
        ElseIf row(1).Count <> 2 Then
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(2) & "項目(標準カラーコード)の桁数が正しくありません。")
            桁数エラー = True
        End If

        ' This name is optional. An empty value passes, and a value fails only when it has more
        ' than 20 characters.
        If row(2).Count > 20 And Not String.IsNullOrEmpty(row(2)) Then
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(3) & "項目(カラー名称)の桁数が正しくありません。")
            桁数エラー = True
        End If

        If row(3).Count > 20 And Not String.IsNullOrEmpty(row(3)) Then
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(4) & "項目(カラー名称半角カナ)の桁数が正しくありません。")
            桁数エラー = True
        End If
    End Sub
#End Region

#Region " サイズ桁数チェック CSV"
    '*******************************************************************************
    '機能:サイズ CSVレコード内桁チェック
    '引数:String[]:row　CSV1行分の項目をかませた文字列配列
    '     ByRef Boolean:桁数エラー　:エラー発生判断をかけるByReference
    '     Long:レコード数　:CSVのレコード番号
    Public Sub SizeCheckDNumber(ByVal row() As String,
                                 ByRef 桁数エラー As Boolean,
                                  レコード数 As Long)

        ' The same exact two-character rule as the standard color code applies here.
        If String.IsNullOrEmpty(row(0)) Then
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(1) & "項目(細分類コード)は必須項目です。")
            桁数エラー = True
        ElseIf row(0).Count <> 2 Then
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(1) & "項目(細分類コード)の桁数が正しくありません。")
            桁数エラー = True
        End If

        If String.IsNullOrEmpty(row(1)) Then
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(2) & "項目(メーカーサイズコード)は必須項目です。")
            桁数エラー = True
        ElseIf row(1).Count > 10 Then
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(2) & "項目(メーカーサイズコード)の桁数が正しくありません。")
            桁数エラー = True
        End If

        ' The common size code must have 3 to 9 characters. "AB" fails, "ABC" passes, and a
        ' 10-character code fails.
        If String.IsNullOrEmpty(row(2)) Then
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(3) & "項目(共通サイズコード)必須項目です。")
            桁数エラー = True
        ElseIf row(2).Count > 9 Or row(2).Count < 3 Then
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(3) & "項目(共通サイズコード)の桁数が正しくありません。")
            桁数エラー = True
        End If

        ' The size name is required and may have at most 30 characters.
        If String.IsNullOrEmpty(row(3)) Then
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(4) & "項目(サイズ名称)は必須項目です。")
            桁数エラー = True
        ElseIf row(3).Count > 30 Then
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(4) & "項目(サイズ名称)の桁数が正しくありません。")
            桁数エラー = True
        End If

        ' This name is optional like the color names. An empty value passes, and only more than 30
        ' characters fails.
        If row(4).Count > 30 And Not String.IsNullOrEmpty(row(4)) Then
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(5) & "項目(サイズ名称半角カナ)の桁数が正しくありません。")
            桁数エラー = True
        End If

    End Sub


#End Region


#End Region


End Class
