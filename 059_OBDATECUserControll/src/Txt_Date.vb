' A masked date box that holds year/month/day text, can fill itself with today, tomorrow or
' yesterday, and reads back as parts or as a Date. The getters go through IsDate and MaskFull, and
' return -1 or Date.MinValue instead of throwing when the text is incomplete or unparseable. Input
' is screened in three places: OnKeyPress drops spaces and full-width digits as they are typed,
' WndProc drops a whole paste that contains them, and OnValidating rewrites parseable text as
' yyyy/MM/dd and keeps focus on text that does not parse.
Imports System.Windows.Forms.MaskedTextBox

Public Class Txt_Date
    Inherits System.Windows.Forms.MaskedTextBox

    '貼り付け対応時 使用
    Private WM_PASTE As Integer = &H302

    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        ' The mask is applied when the control is created, replacing any mask set in the designer;
        ' each 9 accepts a digit or a space.
        Me.Mask = "9999/99/99"
    End Sub

    ''' <summary>
    ''' 今日の日付を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetToday()
        Dim sToday As String = String.Empty

        ' The / in the format string is the current culture's date separator, so the text fits the
        ' mask only where that separator is a slash.
        sToday = Now.ToString("yyyy/MM/dd")

        Me.Text = sToday
    End Sub

    ''' <summary>
    ''' 明日の日付を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetTommorow()
        Dim sTommorow As String = String.Empty

        sTommorow = DateAdd(DateInterval.Day, 1, Now()).ToString("yyyy/MM/dd")

        Me.Text = sTommorow
    End Sub

    ''' <summary>
    ''' 昨日の日付を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub setYesterday()
        Dim sYesterday As String = String.Empty

        sYesterday = DateAdd(DateInterval.Day, -1, Now()).ToString("yyyy/MM/dd")

        Me.Text = sYesterday
    End Sub

    ''' <summary>
    ''' 年月日部分の文字列を取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property NoMaskTxt() As String
        Get
            Dim sDate As String = String.Empty

            If Not Me.MaskFull Then
                NoMaskTxt = String.Empty
            Else
                ' Removing the slashes leaves eight digits in yyyyMMdd order, which GetYear,
                ' GetMonth and GetDay slice at positions 0, 4 and 6.
                NoMaskTxt = Me.Text.Replace("/", "")
            End If

        End Get
    End Property

    ''' <summary>
    ''' 日付に変換できるかどうかを返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsDate() As Boolean
        Dim dtyyyyMMdd As Date = System.DateTime.MinValue

        If DateTime.TryParse(Me.Text, dtyyyyMMdd) Then
            IsDate = True
        Else
            IsDate = False
        End If
    End Function

    ''' <summary>
    ''' 年を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetYear() As Integer
        If Not IsDate() OrElse Not Me.MaskFull Then
            GetYear = -1
        Else
            GetYear = Integer.Parse(Me.NoMaskTxt.Substring(0, 4))
        End If
    End Function

    ''' <summary>
    ''' 月を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetMonth() As Integer
        If Not IsDate() OrElse Not Me.MaskFull Then
            GetMonth = -1
        Else
            GetMonth = Integer.Parse(Me.NoMaskTxt.Substring(4, 2))
        End If
    End Function

    ''' <summary>
    ''' 日を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetDay() As Integer
        If Not IsDate() OrElse Not Me.MaskFull Then
            GetDay = -1
        Else
            GetDay = Integer.Parse(Me.NoMaskTxt.Substring(6, 2))
        End If
    End Function

    ''' <summary>
    ''' 日付として取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetDate() As Date
        Try
            If Not Me.IsDate() Then
                Return Date.MinValue
            Else
                ' If the text parses but the mask is not full, the getters return -1 and the Date
                ' constructor throws, which the Catch turns into Date.MinValue.
                Return New Date(Me.GetYear, Me.GetMonth, Me.GetDay)
            End If
        Catch ex As Exception
            Return Date.MinValue
        End Try
    End Function

    '(onLeaveの後)
    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnValidating(e)

        Dim dtyyyyMMdd As Date = System.DateTime.MinValue

        ' An untouched mask's text skips the check, so an empty field passes validation. Setting
        ' Cancel keeps focus in the box until the text parses.
        If Me.Text <> "    /  /" Then
            If Not DateTime.TryParse(Me.Text, dtyyyyMMdd) Then
                MessageBox.Show("rE1006：日付として適当でありません。")
                e.Cancel = True
            Else
                Me.Text = dtyyyyMMdd.ToString("yyyy/MM/dd")
            End If
        End If
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim i As Integer = 0
        Dim mbCancel As Boolean = False

        ' Both the half-width and the full-width space are blocked.
        If e.KeyChar = " "c Or e.KeyChar = "　"c Then
            mbCancel = True
        End If


        For i = 0 To 9
            If CStr(e.KeyChar) = StrConv(i.ToString, vbWide) Then
                mbCancel = True
            End If
        Next

        If mbCancel Then
            e.Handled = True
        Else
            MyBase.OnKeyPress(e)
        End If
    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Dim ClipText As String = String.Empty
        Dim i As Integer = 0

        If m.Msg = WM_PASTE Then

            ClipText = Clipboard.GetText

            ' Returning without calling MyBase.WndProc swallows the paste message, so the pasted
            ' text is discarded whole rather than filtered.
            If Not (ClipText.IndexOf(" ") = -1 And ClipText.IndexOf("　") = -1) Then
                Exit Sub
            End If

            For i = 0 To 9
                If ClipText.IndexOf(StrConv(i.ToString, vbWide)) <> -1 Then
                    Exit Sub
                End If
            Next

        End If

        MyBase.WndProc(m)

    End Sub
End Class
