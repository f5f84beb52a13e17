Imports OBDATEC.FW.Observers
Imports OBDATEC.GV.C10130

''' <summary>
''' 画面名    ：単品別日別売上照会
''' 説明      ：小売・店舗・売上日の範囲で日別売上レシート集計を照会し、売上日ごとの列に並べる。CSV出力
''' </summary>
Public Class frmMain

#Region "Field"

    ''' <summary>検索した条件と結果（CSV出力はこの結果を使う）</summary>
    Private moModel As clsMainModel = Nothing

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        setTitle("単品別日別売上照会")
    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' ロード：小売→店舗をつなぎ、売上日は直近の１週間にする
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' Uco_TenpoList observes the retailer combo, so the stores offered follow the selected
            ' retailer.
            CType(Me.Cmb_Dept, clsCmbSubject).AddObserver(Uco_TenpoList)
            ' Six days back through today gives seven days inclusive, well inside the one-year
            ' limit checked on search.
            Txt_Date1.Text = Today.AddDays(-6).ToString("yyyy/MM/dd")
            Txt_Date2.Text = Today.ToString("yyyy/MM/dd")
            Mrs_SalesList.Template = New tmpSalesInfo
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 検索ボタン
    ''' </summary>
    Private Sub Btn_Search_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Search.Click
        Try
            WriteBtnPushLog(sender, False)

            Dim loModel As New clsMainModel
            With loModel
                .DeptGLN = Cmb_Dept.SelectedDeptGLN
                .TenpoList = Uco_TenpoList.CfGetSelectedTenpo()
                .TermDate1 = Txt_Date1.Text
                .TermDate2 = Txt_Date2.Text
                ' The radio button alone picks the unit: Rdo_Tanpin checked gives Tanpin, and
                ' anything else gives Dollar.
                .FunctionType = If(Rdo_Tanpin.Checked, clsMainModel.menFunctionType.Tanpin, clsMainModel.menFunctionType.Dollar)
            End With

            Dim loCheck As New clsCheckBus(loModel, 1)
            loCheck.CsActionBus()
            If CsShowModelMsg(loCheck.Model) <> DialogResult.OK Then
                Exit Sub
            End If

            ' The search runs on the same model the check passed, and it carries ListData back on
            ' it.
            Dim loSearch As New clsSearchBus(loModel, clsSearchBus.menCheckType.Search)
            loSearch.CsActionBus()
            ' The model is kept only after a successful search. CSV output then uses these
            ' conditions and results even if the screen changes later.
            moModel = loModel
            PsSetupMrs_SalesList(loModel)
            If loModel.ListData.Rows.Count = 0 Then
                CsShowErrMessage("rE2016：該当データがありません。", String.Empty)
            End If
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' CSV出力ボタン（検索した結果を、単品は型番・カラー・サイズ・ＪＡＮ、ダラーは百貨店商品コード・取引条件コードで出力する）
    ''' </summary>
    Private Sub Btn_CsvOutput_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_CsvOutput.Click
        Try
            WriteBtnPushLog(sender, False)

            ' moModel is Nothing before any search. The empty model makes check mode 2 raise
            ' warning rC1507 instead of failing.
            Dim loModel As clsMainModel = If(moModel, New clsMainModel)
            Dim loCheck As New clsCheckBus(loModel, 2)
            loCheck.CsActionBus()
            If CsShowModelMsg(loCheck.Model) <> DialogResult.OK Then
                Exit Sub
            End If

            Dim loCsv As New clsCSVController
            loCsv.CsSaveProc(New clsSearchBus(loModel, clsSearchBus.menCheckType.CsvOut))
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

#End Region

#Region "一覧"

    ''' <summary>
    ''' 一覧：売上日ごとに見出し（m/d）と数量・税抜・税込のセルを右へ並べ、合計売上数量N・合計実売金額税抜N・合計実売金額税込N に結び付ける
    ''' </summary>
    Private Sub PsSetupMrs_SalesList(ByVal poModel As clsMainModel)
        Dim loTemplate As New tmpSalesInfo
        ' A Dollar search relabels Hcl_Kataban, while Tanpin keeps the template's text.
        If poModel.GridType = clsMainModel.menGridType.HSyohin Then
            loTemplate.ColumnHeaders(0).Cells("Hcl_Kataban").Value = "百貨店商品コード／取引条件"
        End If

        ' The first day's cells already exist on the template. Later days are clones of these
        ' placed further right.
        Dim loHeader As GrapeCity.Win.MultiRow.Cell = loTemplate.ColumnHeaders(0).Cells("Hcl_Date1")
        Dim loSuuryo As GrapeCity.Win.MultiRow.Cell = loTemplate.Row.Cells("Lbl_Suuryou1")
        Dim loKingaku1 As GrapeCity.Win.MultiRow.Cell = loTemplate.Row.Cells("Lbl_Kingaku1")
        Dim loKingaku2 As GrapeCity.Win.MultiRow.Cell = loTemplate.Row.Cells("Lbl_Kingaku2")
        ' Every day column is as wide as the first date header cell.
        Dim liWidth As Integer = loHeader.Width

        Dim ldDate As Date = CDate(poModel.TermDate1)
        Dim liDay As Integer = 0
        ' Both ends of the range are included. For example, a seven-day range gives liDay 1 to 7
        ' and binds fields numbered 1 to 7.
        Do Until ldDate > CDate(poModel.TermDate2)
            liDay += 1
            If liDay = 1 Then
                loHeader.Value = ldDate.ToString("M/d")
                loSuuryo.DataField = "合計売上数量1"
                loKingaku1.DataField = "合計実売金額税抜1"
                loKingaku2.DataField = "合計実売金額税込1"
            Else
                ' Day n starts at the header's Left plus width × (n − 1). For example, a Left of
                ' 200 and width of 60 put day 3 at 320.
                Dim liLeft As Integer = loHeader.Left + liWidth * (liDay - 1)
                PsAddDayCell(loTemplate.ColumnHeaders(0), loHeader, "Hcl_Date" & liDay, liLeft, Nothing, ldDate.ToString("M/d"))
                PsAddDayCell(loTemplate.Row, loSuuryo, "Lbl_Suuryou" & liDay, liLeft, "合計売上数量" & liDay, Nothing)
                PsAddDayCell(loTemplate.Row, loKingaku1, "Lbl_Kingaku1_" & liDay, liLeft, "合計実売金額税抜" & liDay, Nothing)
                PsAddDayCell(loTemplate.Row, loKingaku2, "Lbl_Kingaku2_" & liDay, liLeft, "合計実売金額税込" & liDay, Nothing)
                ' The template grows by one column width per extra day, so the cloned cells fit
                ' inside it.
                loTemplate.Width += liWidth
            End If
            ldDate = ldDate.AddDays(1)
        Loop

        Mrs_SalesList.Template = loTemplate
        Mrs_SalesList.DataSource = poModel.ListData
    End Sub

    ''' <summary>日のセルを複製して横に置く</summary>
    Private Sub PsAddDayCell(ByVal poSection As GrapeCity.Win.MultiRow.Section, ByVal poBase As GrapeCity.Win.MultiRow.Cell, ByVal psName As String,
                             ByVal piLeft As Integer, ByVal psField As String, ByVal psValue As String)
        ' Clone copies the base cell's look and settings. The name is changed so each day's cell
        ' is unique in the section.
        Dim loCell As GrapeCity.Win.MultiRow.Cell = CType(poBase.Clone, GrapeCity.Win.MultiRow.Cell)
        loCell.Name = psName
        ' Top is kept from the base cell, so each copy sits on the same line as the cell it was
        ' cloned from.
        loCell.Location = New Point(piLeft, poBase.Top)
        ' Nothing keeps the cloned value: headers pass Nothing as the field, and data cells pass
        ' Nothing as the value.
        If psField IsNot Nothing Then
            loCell.DataField = psField
        End If
        If psValue IsNot Nothing Then
            loCell.Value = psValue
        End If
        poSection.Cells.Add(loCell)
    End Sub

#End Region

End Class
