' Shows a dialog where the user ticks the stores that a copy should go to, and reports the outcome
' through EndStatus. The caller sets Dept, Ten and HinbetsuNo, and can also set TenpoSource,
' before showing the form. On load, PfSetModelData packs those values and the current grid table
' into a clsMainModel. clsGetTenpoBus then processes the model, and PsViewModelData binds the
' resulting store list to the grid. A copy of the table is kept in mdsBufTenpoSource so the close
' button can put back the rows as they were before the user's edits.
Option Explicit On
Option Strict On

Imports OBDATEC.FW.frmBase
Imports OBDATEC.GV.C10120.clsMainModel
Imports OBDATEC.GV.C10120.clsGetTenpoBus
Imports OBDATEC.FW.DataAccess

Public Class frmMain
    Inherits frmDialogBase

#Region "プロパティ"

    ''' <summary>
    ''' The getter returns Nothing both when the grid is Nothing and when it has zero rows, so
    ''' callers treat an empty selection like no selection.
    ''' </summary>
    Public Property TenpoSource() As dsDao.店舗選択テーブルDataTable
        Get
            If Tbl_TenpoSelect Is Nothing Then
                Return Nothing
            Else
                If Tbl_TenpoSelect.Rows.Count = 0 Then
                    Return Nothing
                Else
                    Return CType(Tbl_TenpoSelect.DataSource, dsDao.店舗選択テーブルDataTable)
                End If
            End If
        End Get
        Set(ByVal pdsTenpoSelect As dsDao.店舗選択テーブルDataTable)
            Me.Tbl_TenpoSelect.DataSource = pdsTenpoSelect
            If pdsTenpoSelect Is Nothing = False Then
                ' A copy is stored rather than the same table, because ticks made in the grid
                ' change the bound table and would otherwise also change the snapshot.
                mdsBufTenpoSource = CType(pdsTenpoSelect.Copy, dsDao.店舗選択テーブルDataTable)
            End If
        End Set
    End Property

    ''' <summary>
    ''' These values are stored as Integer in EndStatus, with 確定 as 0 and 閉じる as 1.
    ''' </summary>
    Public Enum enEndStatus
        確定
        閉じる
    End Enum

    Public Property Dept() As String
        Get
            Return mDept
        End Get
        Set(ByVal Value As String)
            mDept = Value
        End Set
    End Property

    Public Property Ten() As String
        Get
            Return mTen
        End Get
        Set(ByVal Value As String)
            mTen = Value
        End Set
    End Property

    Public Property HinbetsuNo() As String
        Get
            Return mHinbetsuNo
        End Get
        Set(ByVal Value As String)
            mHinbetsuNo = Value
        End Set
    End Property

    Public Property EndStatus() As Integer
        Get
            Return mEndStatus
        End Get
        Set(ByVal Value As Integer)
            mEndStatus = Value
        End Set
    End Property

#End Region

#Region "メンバ変数"

    ''' <summary>
    ''' This snapshot stays Nothing unless TenpoSource was assigned a non-null table;
    ''' Btn_Close_Click binds it back to the grid.
    ''' </summary>
    Private mdsBufTenpoSource As dsDao.店舗選択テーブルDataTable = Nothing 'メインフォーム表示時の値
    Private mDept As String = String.Empty
    Private mTen As String = String.Empty
    Private mHinbetsuNo As String = String.Empty
    Private mEndStatus As Integer

#End Region

#Region "定数"

    ''' <summary>
    ''' Cell names in the grid template: the selection checkbox and the store code used for sorting.
    ''' </summary>
    Private Const MRC_SENTAKU As String = "Mrc_Sentaku"
    Private Const MRC_TENPOCD As String = "Mrc_TenpoCd"

#End Region

#Region "イベント"

    Private Sub frmTenpoSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim oMainModel As clsMainModel = Nothing
        Dim oGetTenpoBus As clsGetTenpoBus = Nothing

        Try
            ''タイトル設定
            Me.setTitle("コピー店舗選択")

            ' If any of the three keys is empty, loading stops here and the grid keeps whatever
            ' table it already had.
            If String.IsNullOrEmpty(Me.mDept) = True Then
                Return
            End If

            If String.IsNullOrEmpty(Me.mTen) = True Then
                Return
            End If

            If String.IsNullOrEmpty(Me.mHinbetsuNo) = True Then
                Return
            End If

            'モデル生成
            oMainModel = Me.PfSetModelData()

            '店舗Bus生成
            oGetTenpoBus = New clsGetTenpoBus(oMainModel)
            ' The bus works on the model built above, and its Model is read back afterwards for
            ' display.
            Call oGetTenpoBus.CsActionBus()

            '画面設定
            Call Me.PsViewModelData(oGetTenpoBus.Model)

            ' The snapshot is replaced only when one already exists. Both sides are evaluated
            ' because the operator is And, not AndAlso.
            If oGetTenpoBus.Model.TenpoLst Is Nothing = False And Me.mdsBufTenpoSource Is Nothing = False Then
                Me.mdsBufTenpoSource = CType(oGetTenpoBus.Model.TenpoLst.Copy, dsDao.店舗選択テーブルDataTable)
            End If

        Catch ex As Exception
            ' Any failure while building the model, running the bus or binding is shown only as
            ' this generic message, and the form stays open.
            MessageBox.Show("rE2001：処理においてエラーが発生しました。")
        End Try

    End Sub

    Private Sub Btn_TenpoSelectDecision_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_TenpoSelectDecision.Click

        Dim lresult As DialogResult

        ''ログ
        Me.WriteBtnPushLog(sender, False)

        '選択存在チェック
        If Me.PfIsExistCheckedRow = False Then
            ' Returning here leaves EndStatus unchanged and the dialog open.
            MessageBox.Show("rC1505：コピー対象の店舗をチェックしてください。")
            Exit Sub
        End If

        ' Chr(13) & Chr(10) puts the note about codes that already exist at the destination on its
        ' own line.
        lresult = Me.CsShowQuestionMessage("rQ1027：選択した店舗にコピーを実施します。よろしいですか？" + _
                                            Chr(13) & Chr(10) + _
                                            "※コピー先店舗に既に登録があるコードはコピーされません。" + _
                                            "修正の必要が有る場合は個別に修正してください。", "")

        ' Any answer other than Cancel counts as confirmation and leaves the ticked rows in the
        ' bound table for the caller.
        If lresult <> Windows.Forms.DialogResult.Cancel Then
            Me.mEndStatus = CInt(enEndStatus.確定)
            Me.Close()
            Me.Dispose()
            Exit Sub
        End If

    End Sub

    Private Sub Btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Close.Click
        ' Rebinding the snapshot discards ticks made since it was taken. If the snapshot is
        ' Nothing, the grid becomes unbound.
        Me.Tbl_TenpoSelect.DataSource = Me.mdsBufTenpoSource
        Me.mEndStatus = CInt(enEndStatus.閉じる)
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Btn_ZentenOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ZentenOn.Click

        Try
            'ログ
            Me.WriteBtnPushLog(sender, False)

            '全店ON
            Call Me.ZentenCheck(True)

        Catch ex As Exception
            MessageBox.Show("rE2001：処理においてエラーが発生しました。")
        End Try

    End Sub

    Private Sub Btn_ZentenOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ZentenOff.Click

        Try
            'ログ
            Me.WriteBtnPushLog(sender, False)

            '全店OFF
            Call Me.ZentenCheck(False)

        Catch ex As Exception
            MessageBox.Show("rE2001：処理においてエラーが発生しました。")
        End Try

    End Sub
#End Region

#Region "メソッド"

    '********************************************************************************
    'クラス名  ：frmMain
    'メソッド名：モデルデータ設定
    'メソッド名：Private Function PfSetModelData() As clsMainModel
    '処理    　：処理　<--> PsViewModelData を分かりやすくするために設けている。
    '履歴　　　：新規作成
    '********************************************************************************
    Private Function PfSetModelData() As clsMainModel

        '初期化
        PfSetModelData = New clsMainModel()
        ' The three key values are copied into the model unchanged; checking that they are not
        ' empty is done by the Load handler before this call.
        PfSetModelData.DeptGLN = Me.mDept
        PfSetModelData.TenGLN = Me.mTen
        PfSetModelData.HinbetsuNo = Me.mHinbetsuNo

        ' TenpoLst is set only when the grid is already bound; otherwise the model's own default
        ' is left in place.
        If Me.Tbl_TenpoSelect.DataSource Is Nothing = False Then
            PfSetModelData.TenpoLst = CType(Me.Tbl_TenpoSelect.DataSource, dsDao.店舗選択テーブルDataTable)
        End If

    End Function

    '********************************************************************************
    'クラス名  ：frmMain
    'メソッド名：店舗選択テーブル設定
    'メソッド名：Private Sub PsViewModelData(ByVal poModel As clsMainModel)
    '処理    　：処理　<--> モデルデータ設定 を分かりやすくするために設けている。
    '履歴　　　：新規作成
    '********************************************************************************
    Private Sub PsViewModelData(ByVal poModel As clsMainModel)

        If Not poModel.TenpoLst Is Nothing Then
            Tbl_TenpoSelect.DataSource = poModel.TenpoLst
            ' Sorting by store code happens only when a list was returned; otherwise the previous
            ' binding stays.
            Tbl_TenpoSelect.Sort(MRC_TENPOCD)
        End If

    End Sub

    '********************************************************************************
    'クラス名  ：frmMain
    'メソッド名：全店チェック制御
    'メソッド名：Private Sub ZentenCheck(ByVal pbChecked As Boolean)
    '履歴　　　：新規作成
    '********************************************************************************
    Private Sub ZentenCheck(ByVal pbChecked As Boolean)

        ' Every grid row's checkbox cell is set to the same flag, and the change goes through the
        ' binding to the table's 選択 column.
        For Each Row As GrapeCity.Win.MultiRow.Row In Me.Tbl_TenpoSelect.Rows
            Row.Cells(MRC_SENTAKU).Value = pbChecked
        Next

    End Sub

    '********************************************************************************
    'クラス名　：frmMain
    'メソッド名：PfIsExistCheckedRow
    '処理　　　：選択されている行が１行でも存在する場合は、Trueを返す
    '履歴　　　：新規作成
    '********************************************************************************
    Public Function PfIsExistCheckedRow() As Boolean

        Dim odsTenpoSelect As dsDao.店舗選択テーブルDataTable = Nothing

        ' This expects the grid to be bound to a 店舗選択テーブル table; the rows are read from the table,
        ' not from the grid cells.
        odsTenpoSelect = CType(Tbl_TenpoSelect.DataSource, dsDao.店舗選択テーブルDataTable)

        For Each oRow As dsDao.店舗選択テーブルRow In odsTenpoSelect
            ' Rows whose 選択 is null count as not selected, and the loop stops at the first ticked
            ' row.
            If oRow.Is選択Null = False Then
                If oRow.選択 = True Then
                    Return True
                End If
            End If
        Next

        Return False

    End Function
#End Region

End Class
