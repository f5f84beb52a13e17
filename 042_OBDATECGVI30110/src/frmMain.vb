Imports OBDATEC.FW.Observers

''' <summary>
''' 画面名    ：売上商品別集計照会
''' 説明      ：小売・店舗・売上日の範囲・品番で売上商品別集計を一覧する
''' </summary>
Public Class frmMain

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        setTitle("売上商品別集計照会")
    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' ロード：小売→店舗をつなぎ、売上日は直近の１週間にする
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' Uco_TenpoList observes the retailer combo, so its stores follow the selection.
            CType(Me.Cmb_Dept, clsCmbSubject).AddObserver(Uco_TenpoList)
            ' Six days back through today gives a seven-day inclusive range.
            Txt_Date1.Text = Today.AddDays(-6).ToString("yyyy/MM/dd")
            Txt_Date2.Text = Today.ToString("yyyy/MM/dd")
            Mrs_SalesList.Template = New tmpSalesInfo
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 小売・店舗の変更：売上のある品番を選べるようにする
    ''' </summary>
    Private Sub Cmb_Dept_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Cmb_Dept.SelectedIndexChanged, Uco_TenpoList.Validated
        Try
            Dim loHinban As New DataTable
            ' The hinban list is read with the full screen conditions from PfGetModel, so it
            ' reflects the current retailer and stores.
            Call New dsDaoTableAdapters.売上商品別集計TableAdapter().FillHinban(loHinban, PfGetModel())
            ' The list is cleared and then given an empty first entry, so a search without a
            ' hinban stays possible. The previous choice is dropped.
            Cmb_Hinbetsu.Items.Clear()
            Cmb_Hinbetsu.Items.Add(String.Empty)
            For Each loRow As DataRow In loHinban.Rows
                Cmb_Hinbetsu.Items.Add(loRow("品別番号").ToString)
            Next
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

            ' The check uses a fresh model read from the screen, and that same model goes on to
            ' the search through loCheck.Model.
            Dim loCheck As New clsCheckBus(PfGetModel())
            loCheck.CsActionBus()
            If CsShowModelMsg(loCheck.Model) <> DialogResult.OK Then
                Exit Sub
            End If

            Dim loSearch As New clsSearchBus(loCheck.Model)
            loSearch.CsActionBus()
            ' The template is rebuilt on each search, so its headings follow the retailer just
            ' searched.
            Mrs_SalesList.Template = PfGetTemplate(loSearch.Model.DeptGLN)
            Mrs_SalesList.DataSource = loSearch.Model.SalesList
            ' The empty-result message is shown after binding, so the grid is already cleared when
            ' it appears.
            If loSearch.Model.SalesList.Rows.Count = 0 Then
                CsShowErrMessage("rE2016：該当データがありません。", String.Empty)
            End If
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

#End Region

#Region "一覧"

    ''' <summary>小売ごとの見出し（品別番号・百貨店商品コード・補助コード・取引条件コードの呼び名）を付けた一覧のテンプレート</summary>
    Private Function PfGetTemplate(ByVal psDeptGLN As String) As tmpSalesInfo
        ' A new template is built on every call, so headings are written onto a clean copy.
        Dim loTemplate As New tmpSalesInfo
        Dim loDeptInfo As New OBDATEC.UserControll.clsDeptInfo
        loDeptInfo.LoadDeptInfo()
        With loTemplate.ColumnHeaders(0)
            ' Each heading takes the retailer's own name for that code, as returned by clsDeptInfo
            ' after LoadDeptInfo.
            .Cells("Head_hincode").Value = loDeptInfo.GetHinbetsu(psDeptGLN)
            .Cells("Head_Syouhincode").Value = loDeptInfo.GetHSyohin(psDeptGLN)
            .Cells("Head_SyouhinSub").Value = loDeptInfo.GetHSyohinSub(psDeptGLN)
            .Cells("Head_Trjk").Value = loDeptInfo.GetTrjk(psDeptGLN)
        End With
        Return loTemplate
    End Function

#End Region

#Region "モデル"

    ''' <summary>画面の検索条件</summary>
    Private Function PfGetModel() As clsMainModel
        Dim loModel As New clsMainModel
        With loModel
            .DeptGLN = Cmb_Dept.SelectedDeptGLN
            .TenpoList = Uco_TenpoList.CfGetSelectedTenpo()
            .HinbetsuNo = Cmb_Hinbetsu.Text
            .TermDate1 = Txt_Date1.Text
            .TermDate2 = Txt_Date2.Text
        End With
        Return loModel
    End Function

#End Region

End Class
