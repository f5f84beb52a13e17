Imports OBDATEC.GV.I40100.dsDaoTableAdapters

''' <summary>
''' 画面名    ：ギフト出荷照会
''' 説明      ：小売・出荷予定日の範囲で、商品ごとの出荷済数量・予定数量を出荷予定日ごとの列に並べて一覧する
''' </summary>
Public Class frmMain

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        setTitle("ギフト出荷照会")
    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' ロード：出荷予定日は今日から１週間にする
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' Start is today and end is today plus six, a seven-day range that fills 数量1 to 数量7.
            Txt_Date1.Text = Today.ToString("yyyy/MM/dd")
            Txt_Date2.Text = Today.AddDays(6).ToString("yyyy/MM/dd")
            Mrs_GiftList.Template = New tmpGiftInfo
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

            ' One model instance goes through both the check and the search, so GiftList ends up
            ' on loModel for binding.
            Dim loModel As New clsMainModel
            With loModel
                .DeptGLN = Cmb_Dept.SelectedDeptGLN
                .TermDate1 = Txt_Date1.Text
                .TermDate2 = Txt_Date2.Text
                ' Plan if its radio button is checked, otherwise Result if checked, otherwise All.
                .SumType = If(Rdo_Plan.Checked, emSumType.Plan, If(Rdo_Result.Checked, emSumType.Result, emSumType.All))
            End With

            ' Mode 1 selects the search checks, including the one-year limit that bounds how many
            ' day columns are built.
            Dim loCheck As New clsCheckBus(loModel, 1)
            loCheck.CsActionBus()
            If CsShowModelMsg(loCheck.Model) <> DialogResult.OK Then
                Exit Sub
            End If

            Dim loSearch As New clsSearchBus(loModel)
            loSearch.CsActionBus()
            ' The template is built after the search because its number of day columns depends on
            ' the checked date range.
            PsSetupMrs_GiftList(loModel)
            If loModel.GiftList.Rows.Count = 0 Then
                CsShowErrMessage("rE2016：該当データがありません。", String.Empty)
            End If
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

#End Region

#Region "一覧"

    ''' <summary>
    ''' 一覧：出荷予定日ごとに見出し（mm/dd）と数量のセルを右へ並べ、数量N に結び付ける（「出荷済数量/予定数量」の見出しは全日にわたる）
    ''' </summary>
    Private Sub PsSetupMrs_GiftList(ByVal poModel As clsMainModel)
        ' A new designer template is made each time, so the cells added for an earlier range do
        ' not carry over.
        Dim loTemplate As New tmpGiftInfo
        ' The designer's title header, first date header and first quantity cell serve as
        ' patterns. Every day column takes the first date header's width.
        Dim loTitle As GrapeCity.Win.MultiRow.Cell = loTemplate.ColumnHeaders(0).Cells("Hcl_Quantity")
        Dim loHeader As GrapeCity.Win.MultiRow.Cell = loTemplate.ColumnHeaders(0).Cells("Hcl_Date1")
        Dim loQty As GrapeCity.Win.MultiRow.Cell = loTemplate.Row.Cells("Txt_Quantity1")
        Dim liWidth As Integer = loHeader.Width

        Dim ldDate As Date = CDate(poModel.TermDate1)
        Dim liDay As Integer = 0
        ' Loops once per day, both ends included, so liDay ends equal to liDays in clsSearchBus
        ' and every 数量N column gets a cell.
        Do Until ldDate > CDate(poModel.TermDate2)
            liDay += 1
            ' Day 1 reuses the designer cells and only sets the header caption. Later days are
            ' cloned from them.
            If liDay = 1 Then
                loHeader.Value = ldDate.ToString("MM/dd")
            Else
                Dim loCell As GrapeCity.Win.MultiRow.Cell = CType(loHeader.Clone, GrapeCity.Win.MultiRow.Cell)
                loCell.Name = "Hcl_Date" & liDay
                ' Day n is placed at the pattern's left plus width × (n − 1). With width 50, day 3
                ' sits 100 to the right of day 1.
                loCell.Location = New Point(loHeader.Left + liWidth * (liDay - 1), loHeader.Top)
                loCell.Value = ldDate.ToString("MM/dd")
                loTemplate.ColumnHeaders(0).Cells.Add(loCell)

                loCell = CType(loQty.Clone, GrapeCity.Win.MultiRow.Cell)
                loCell.Name = "Txt_Quantity" & liDay
                loCell.Location = New Point(loQty.Left + liWidth * (liDay - 1), loQty.Top)
                ' Binds the cloned cell to the 数量N column that clsSearchBus added for the same
                ' day.
                loCell.DataField = "数量" & liDay
                loTemplate.Row.Cells.Add(loCell)
            End If
            ldDate = ldDate.AddDays(1)
        Loop
        ' The quantity title is widened to span all day columns. The template ends at the right
        ' edge of the last day: left 400, width 50 and 7 days give 750.
        loTitle.Size = New Size(liWidth * liDay, loTitle.Height)
        loTemplate.Width = loHeader.Left + liWidth * liDay

        Mrs_GiftList.Template = loTemplate
        Mrs_GiftList.DataSource = poModel.GiftList
    End Sub

#End Region

End Class
