' Shows a dialog for choosing stores (店舗) for the department code given in DeptCd. On load it puts
' the department and any table already bound to the grid into a clsMainModel, runs clsGetTenpoBus,
' and binds the model's resulting TenpoLst to the Tbl_TenpoSelect grid. A copy of the table is
' kept so that CsCheckCloseBtn can rebind it and replace any grid edits. The decision button
' closes without rebinding, so the bound table keeps the checks the user set.
Option Strict On
Option Explicit On

Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmDialogBase
    ''' <summary>
    ''' Holds a separate copy of the store table, made whenever TenpoSource is set to a table.
    ''' CsCheckCloseBtn rebinds the grid to this copy.
    ''' </summary>
    Private mdsBufTenpoSource As dsDao.店舗選択テーブルDataTable = Nothing
    ''' <summary>
    ''' Must be set before the form loads; while it is empty, Load skips the store query.
    ''' </summary>
    Private mDeptCd As String = String.Empty

    Property TenpoSource() As dsDao.店舗選択テーブルDataTable
        Get
            ' The getter returns Nothing both when no grid exists and when the grid has zero rows,
            ' so callers cannot tell an empty table from an unset one.
            If Me.Tbl_TenpoSelect Is Nothing Then
                Return Nothing
            ElseIf Me.Tbl_TenpoSelect.Rows.Count = 0 Then
                Return Nothing
            End If
            Return DirectCast(Me.Tbl_TenpoSelect.DataSource, dsDao.店舗選択テーブルDataTable)
        End Get
        Set(ByVal value As dsDao.店舗選択テーブルDataTable)
            Me.Tbl_TenpoSelect.DataSource = value
            If Not value Is Nothing Then
                ' Copy is taken so that later check edits in the bound table do not reach this
                ' copy.
                Me.mdsBufTenpoSource = DirectCast(value.Copy, dsDao.店舗選択テーブルDataTable)
            End If
        End Set
    End Property

    Property DeptCd() As String
        Get
            Return Me.mDeptCd
        End Get
        Set(ByVal value As String)
            Me.mDeptCd = value
        End Set
    End Property

    'モジュール共通
    Private Sub frmTenpoSelect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim poMainModel As clsMainModel = Nothing
        Dim poBus As clsGetTenpoBus = Nothing
        Try

            '画面タイトル初期化
            Me.setTitle("店舗選択")

            '前画面で部課が選択されていない場合終了
            If String.IsNullOrEmpty(Me.mDeptCd) = True Then
                ' Exits after setting the title, so the grid keeps whatever TenpoSource bound
                ' before Load.
                Exit Sub
            End If
            'Modelにデータをいれる
            poMainModel = Me.PfSetModelData()
            'Modelを照会業務クラスに渡す
            poBus = New clsGetTenpoBus(poMainModel)
            'アクション実行
            Call poBus.CsActionBus()
            '業務の結果をViewにいれる
            Call Me.PsViewModelData(poBus.Model)
            ' Refreshes the copy only when TenpoSource was set earlier; if the caller never set
            ' it, the copy stays Nothing.
            If poBus.Model.TenpoLst IsNot Nothing And Me.mdsBufTenpoSource IsNot Nothing Then
                mdsBufTenpoSource = DirectCast(poBus.Model.TenpoLst.Copy, dsDao.店舗選択テーブルDataTable)
            End If

        Catch ex As Exception
            Call Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

    Private Sub Btn_TenpoSelectDecision_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_TenpoSelectDecision.Click
        Call WriteBtnPushLog(sender, False)

        ' Closes without rebinding the grid to the copy, so the table bound to the grid keeps the
        ' user's selections.
        Call Me.Close()
        Call Me.Dispose()
    End Sub

    Protected Overrides Function CsCheckCloseBtn() As System.Windows.Forms.DialogResult
        ' Rebinding to the copy replaces all check changes made since the copy was taken.
        Me.Tbl_TenpoSelect.DataSource = mdsBufTenpoSource
        Return Windows.Forms.DialogResult.OK
    End Function

    Private Sub Tbl_SelectTenpo_DataError(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.DataErrorEventArgs) Handles Tbl_TenpoSelect.DataError
        Call Me.CsShowExceptionMessage(e.Exception)
    End Sub

    ''' <summary>
    ''' 全店ONボタン処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_ZentenOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ZentenOn.Click
        Try
            Call WriteBtnPushLog(sender, False)
            Call Me.ZentenCheck(True)
        Catch ex As Exception
            Call Me.CsShowExceptionMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' 全店OFFボタン処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_ZentenOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ZentenOff.Click
        Try
            Call WriteBtnPushLog(sender, False)
            Call Me.ZentenCheck(False)
        Catch ex As Exception
            Call Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Modelにデータをいれる
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfSetModelData() As clsMainModel
        Dim poRtn As New clsMainModel
        'Modelに部課をいれる
        poRtn.DepartCd = Me.mDeptCd
        If Me.Tbl_TenpoSelect.DataSource IsNot Nothing Then
            ' Passes the bound table itself, so clsGetTenpoBus receives the same object that the
            ' grid shows.
            poRtn.TenpoLst = DirectCast(Me.Tbl_TenpoSelect.DataSource, dsDao.店舗選択テーブルDataTable)

        End If
        Return poRtn
    End Function

    ''' <summary>
    ''' ModelからViewにデータを移送する
    ''' </summary>
    ''' <param name="poModel"></param>
    ''' <remarks></remarks>
    Private Sub PsViewModelData(ByVal poModel As clsMainModel)

        ' When the query leaves TenpoLst as Nothing, the grid keeps its current binding.
        If Not poModel.TenpoLst Is Nothing Then
            Me.Tbl_TenpoSelect.DataSource = poModel.TenpoLst
        End If
    End Sub


    ''' <summary>
    ''' 全店チェックメソッド
    ''' </summary>
    ''' <param name="pbChecked">チェックフラグ</param>
    ''' <remarks></remarks>
    Private Sub ZentenCheck(ByVal pbChecked As Boolean)
        Dim poTenpoRow As GrapeCity.Win.MultiRow.Row

        For Each poTenpoRow In Me.Tbl_TenpoSelect.Rows
            ' Sets the "Mrc_Select" cell of every grid row to the same value: True for 全店ON and
            ' False for 全店OFF.
            poTenpoRow.Cells("Mrc_Select").Value = pbChecked
        Next

    End Sub

    Private Sub Tbl_TenpoSelect_RowValidating(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellCancelEventArgs) Handles Tbl_TenpoSelect.RowValidating
        Dim strErr As String = String.Empty
        Try
            ' A non-empty string means the row's binding has an error. The message is shown and
            ' e.Cancel keeps the focus on that row.
            strErr = FW.CommonProc.clsMultirowUtil.CheckErrBindingSource(Me.Tbl_TenpoSelect.Rows(e.RowIndex))
            If String.IsNullOrEmpty(strErr) = False Then
                Call Me.CsShowErrMessage(strErr, String.Empty)
                e.Cancel = True
            End If

        Catch ex As Exception
            Call Me.CsShowExceptionMessage(ex)
        End Try
    End Sub
    Private Sub Btn_Close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Close.Click
        ' Closes without rebinding the grid, the same as the decision button.
        Me.Close()
        Me.Dispose()
    End Sub

End Class
