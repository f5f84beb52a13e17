Imports OBDATEC.FW.Observers
Imports OBDATEC.GV.C10130

''' <summary>
''' 画面名    ：支払案内照会
''' 説明      ：小売・支払法人・買掛締日（・店舗）の支払案内を表示し、明細の確認を保存する。CSV 出力もできる
''' </summary>
Public Class frmMain

#Region "メンバ変数"
    ''' <summary>表示中の支払案内（検索したときの条件と一覧）</summary>
    Private mMainModel As clsMainModel = Nothing
#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        setTitle("支払案内照会")
    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' ロード：小売→店舗をつなぎ、テンプレートを置く
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' Cmb_Tenpo is registered as an observer of Cmb_Dept, so the store list follows the
            ' retailer. CType throws if Cmb_Dept is not a clsCmbSubject.
            CType(Me.Cmb_Dept, clsCmbSubject).AddObserver(Cmb_Tenpo)
            Mrs_Header.Template = New tmpShiharaiHeaderInfo
            Mrs_Header2.Template = New tmpShiharaiHeaderInfo2
            Mrs_ShiharaiList.Template = New tmpShiharaiInfo
            ' The corp list is built once at load, so Cmb_Corp has its blank first row even before
            ' the retailer changes.
            PsSetCorpList()
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 小売の変更：その小売の支払法人を選べるようにする
    ''' </summary>
    Private Sub Cmb_Dept_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Cmb_Dept.SelectedIndexChanged
        Try
            ' The list is rebuilt on every retailer change, so corps offered always belong to the
            ' current retailer.
            PsSetCorpList()
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 支払法人の変更：その法人の買掛締日を選べるようにする
    ''' </summary>
    Private Sub Cmb_Corp_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Cmb_Corp.SelectedIndexChanged
        Try
            ' The dates are cleared first, so dates of the previous corp never remain when the new
            ' corp has none or is blank.
            Cmb_CutoffDate.Items.Clear()
            ' The result is empty for the blank row and while binding is in progress, and no date
            ' query runs in that case.
            Dim lsCorp As String = PfSelectedCorp()
            If lsCorp <> String.Empty Then
                For Each lsDate As String In New dsDaoTableAdapters.支払案内ヘダー_法人TableAdapter().GetCutoffDateList(Cmb_Dept.SelectedDeptGLN, lsCorp)
                    Cmb_CutoffDate.Items.Add(lsDate)
                Next
            End If
            ' Index 0 is the newest date, because GetCutoffDateList returns dates in descending
            ' order.
            If Cmb_CutoffDate.Items.Count > 0 Then Cmb_CutoffDate.SelectedIndex = 0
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

            ' A new model is read from the current combos each time, so conditions changed since
            ' the last search are the ones used.
            Dim loModel As clsMainModel = PfGetModel()
            Dim loCheck As New clsCheckBus(loModel, 1)
            loCheck.CsActionBus()
            ' Any result other than OK stops here, before anything is read.
            If CsShowModelMsg(loCheck.Model) <> DialogResult.OK Then
                Exit Sub
            End If

            Dim loSearch As New clsSearchBus(loModel, 1)
            loSearch.CsActionBus()
            ' The model is kept only after a successful search. 確定 then works on the rows and
            ' conditions of that search, not on whatever the combos show now.
            mMainModel = loModel
            PsSetupMultiRows()
            ' The "no data" message appears only when both header and meisai are empty. Header
            ' rows with no meisai rows are shown without a message.
            If loModel.HeaderData.Rows.Count = 0 AndAlso loModel.MeisaiData.Rows.Count = 0 Then
                CsShowErrMessage("rE2016：該当データがありません。", String.Empty)
            End If
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 確定ボタン：確認を変えた明細を保存する
    ''' </summary>
    Private Sub Btn_Update_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Update.Click
        Try
            WriteBtnPushLog(sender, False)
            ' EndEdit commits the cell being edited, so a 確認 just clicked reaches MeisaiData
            ' before changed rows are counted.
            Mrs_ShiharaiList.EndEdit()

            ' mMainModel is Nothing before any search. The empty model makes check mode 2 ask for
            ' a search instead of failing.
            Dim loModel As clsMainModel = If(mMainModel, New clsMainModel)
            Dim loCheck As New clsCheckBus(loModel, 2)
            loCheck.CsActionBus()
            If CsShowModelMsg(loCheck.Model) <> DialogResult.OK Then
                Exit Sub
            End If

            ' The update saves and re-reads MeisaiData on this same model, and then the grids are
            ' rebound to it.
            Dim loUpdate As New clsUpdateBus(loModel)
            loUpdate.CsActionBus()
            PsSetupMultiRows()
            CsShowInfomationMessage(OBDATEC.FW.SystemInfo.clsInformationMessage.rI1004, String.Empty)
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' CSV出力ボタン
    ''' </summary>
    Private Sub Btn_CsvOutput_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_CsvOutput.Click
        Try
            WriteBtnPushLog(sender, False)

            ' CSV output uses the current combo values rather than the last search, and check mode
            ' 3 checks them like a search.
            Dim loModel As clsMainModel = PfGetModel()
            Dim loCheck As New clsCheckBus(loModel, 3)
            loCheck.CsActionBus()
            If CsShowModelMsg(loCheck.Model) <> DialogResult.OK Then
                Exit Sub
            End If

            Dim loCSVController As New clsCSVController
            ' A mode 2 search bus is handed over. Its mode 2 run fills CsvData, which GetCSVData
            ' returns.
            loCSVController.CsSaveProc(New clsSearchBus(loModel, 2))
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

#End Region

#Region "表示"

    ''' <summary>
    ''' 支払法人の一覧を作り直す（先頭は未選択）
    ''' </summary>
    Private Sub PsSetCorpList()
        Dim loCorp As DataTable
        ' With no retailer, a table holding just the two bound columns is built, so the blank row
        ' below can still be inserted.
        If String.IsNullOrEmpty(Cmb_Dept.SelectedDeptGLN) Then
            loCorp = New DataTable
            loCorp.Columns.Add("支払法人ＧＬＮ", GetType(String))
            loCorp.Columns.Add("リスト表示用", GetType(String))
        Else
            loCorp = New dsDaoTableAdapters.支払案内ヘダー_法人TableAdapter().GetCorpList(Cmb_Dept.SelectedDeptGLN)
        End If
        ' The blank row at index 0 lets the corp stay unselected; PfSelectedCorp reads it as
        ' empty.
        Dim loBlank As DataRow = loCorp.NewRow
        loBlank("支払法人ＧＬＮ") = String.Empty
        loBlank("リスト表示用") = String.Empty
        loCorp.Rows.InsertAt(loBlank, 0)

        ' DisplayMember and ValueMember are set before DataSource, so the binding uses them from
        ' the start.
        Cmb_Corp.DisplayMember = "リスト表示用"
        Cmb_Corp.ValueMember = "支払法人ＧＬＮ"
        Cmb_Corp.DataSource = loCorp
        ' A count of 2 means one real corp plus the blank row, so that corp is picked
        ' automatically.
        If loCorp.Rows.Count = 2 Then Cmb_Corp.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' 支払案内のヘダーと明細を一覧に出す（品別番号の見出しは小売の呼び名）
    ''' </summary>
    Private Sub PsSetupMultiRows()
        Dim loDeptInfo As New OBDATEC.UserControll.clsDeptInfo
        loDeptInfo.LoadDeptInfo()
        ' A new template is built on every call, so a heading set for an earlier retailer does not
        ' remain when the current one has no name.
        Dim loTemplate As New tmpShiharaiInfo
        ' The heading follows the retailer of the last search, read from mMainModel, not the
        ' combo.
        Dim lsHinban As String = loDeptInfo.GetHinbetsu(mMainModel.DeptGLN)
        If Not String.IsNullOrEmpty(lsHinban) Then
            loTemplate.ColumnHeaders(0).Cells("Hcl_HinbanName").Value = lsHinban
        End If
        ' The template is set before the DataSource, so rows are created with the new headings.
        Mrs_ShiharaiList.Template = loTemplate

        ' Both header grids bind the same table.
        Mrs_Header.DataSource = mMainModel.HeaderData
        Mrs_Header2.DataSource = mMainModel.HeaderData
        Mrs_ShiharaiList.DataSource = mMainModel.MeisaiData
    End Sub

    ''' <summary>選択中の支払法人ＧＬＮ</summary>
    Private Function PfSelectedCorp() As String
        ' During binding, SelectedValue can be a DataRowView instead of the GLN. That case and
        ' Nothing both return empty.
        If Cmb_Corp.SelectedValue Is Nothing OrElse TypeOf Cmb_Corp.SelectedValue Is DataRowView Then Return String.Empty
        Return Cmb_Corp.SelectedValue.ToString
    End Function

#End Region

#Region "モデル"

    ''' <summary>画面の検索条件</summary>
    Private Function PfGetModel() As clsMainModel
        Dim loModel As New clsMainModel
        With loModel
            .DeptGLN = Cmb_Dept.SelectedDeptGLN
            .CorpGLN = PfSelectedCorp()
            ' Text is used, so a typed value is also accepted here and is then tested with IsDate
            ' in the check.
            .CutoffDate = Cmb_CutoffDate.Text
            .TenpoGLN = Cmb_Tenpo.SelectedTenpoGLN
        End With
        Return loModel
    End Function

#End Region

End Class
