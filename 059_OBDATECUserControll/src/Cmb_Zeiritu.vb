Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 税率コンボボックス。日付に適用される税率（システム設定「税率」の現行税率／新税率）を一覧にする（先頭は空行）。
''' </summary>
Public Class Cmb_Zeiritu
    Inherits System.Windows.Forms.ComboBox

    Public Sub New()
        MyBase.New()
        Me.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    ''' <summary>
    ''' 日付に適用される税率で一覧を作り直す。新税率適用開始日以降は新税率、それより前（日付でない場合も）は現行税率。
    ''' </summary>
    ''' <param name="psDate">日付（yyyy/MM/dd）</param>
    Public Sub SearchList(ByVal psDate As String)
        Dim lsCode As String = C_システム設定.コード_現行税率
        Dim ldtDate As Date
        Dim ldtApply As Date
        Dim lsApply As String = clsAppConfig.Getシステム設定(C_システム設定.区分_税率, C_システム設定.コード_新税率適用開始日)

        ' New rate only when both dates parse and psDate is on or after the start date; an equal
        ' date already counts, anything else keeps the current-rate code.
        If Date.TryParse(psDate, ldtDate) AndAlso Date.TryParse(lsApply, ldtApply) AndAlso ldtDate >= ldtApply Then
            lsCode = C_システム設定.コード_新税率
        End If

        Dim llstRate As New List(Of String)
        ' Empty first entry lets the rate stay unselected.
        llstRate.Add(String.Empty)
        For Each lsRate As String In clsAppConfig.Getシステム設定(C_システム設定.区分_税率, lsCode).Split(","c)
            ' Blank pieces are skipped and others trimmed: a setting of "x, y," gives the list "",
            ' "x", "y".
            If lsRate.Trim <> String.Empty Then
                llstRate.Add(lsRate.Trim)
            End If
        Next

        Me.DataSource = llstRate
    End Sub
End Class
