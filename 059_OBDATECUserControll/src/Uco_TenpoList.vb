' A user control that lists rows of 百貨店情報マスタ in the checked list Tenpo and reports which ones are
' checked. It is itself an observer: UpdateObserver reloads the list for the 百貨店企業ＧＬＮ in the first
' argument row, and initObserver empties it. When the selection changes or the all-on and all-off
' buttons are used, it builds one argument row and passes it to the observers held by moSubject.
' That row holds the loaded company GLN and the quoted, comma-joined 百貨店店舗ＧＬＮ values of the
' checked items. Checked items are mapped back to data rows by their display text.
Imports OBDATEC.FW.CommonProc.clsUtil
Imports OBDATEC.FW.Observers
Imports OBDATEC.FW.Observers.dsDao

Public Class Uco_TenpoList
    Implements IObserver

    ''' <summary>
    ''' Holds the rows last loaded by CsUpdateLst. It is Nothing after an empty key, which makes
    ''' IsErrPrm report an error and every getter return an empty result.
    ''' </summary>
    Private mdtListDataSource As dsDao.百貨店情報マスタDataTable = Nothing

    Private mValueMember As String = String.Empty
    
    Private mDisplayMember As String = String.Empty

    Protected ReadOnly moSubject As New FW.Observers.clsSubject

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        'チェックされたら
        AddHandler Tenpo.SelectedIndexChanged, AddressOf CsSelectedIndexChanged

    End Sub
    Public Sub SetAllItemChecked(ByVal pbChecked As Boolean)
        Dim i As Integer = 0
        For i = 0 To Tenpo.Items.Count - 1
            Me.Tenpo.SetItemChecked(i, pbChecked)
        Next
        ' The handler is called once after the loop, so observers get a single notification for
        ' the whole batch.
        CsSelectedIndexChanged(Me.Tenpo, EventArgs.Empty)

    End Sub

    Public Sub CsSelectedIndexChanged(ByVal sender As Object, ByVal eventArg As EventArgs)

        ' Detaching the handler while observers are notified keeps any selection change they cause
        ' from re-entering this method. It is reattached after the Try, so this also happens after
        ' an error.
        RemoveHandler Tenpo.SelectedIndexChanged, AddressOf CsSelectedIndexChanged

        Try

            '自身の状態に応じた行数分のデータテーブルを作成し、
            Dim oDataTable As FW.Observers.dsDao.ObserverArgsDataTable = PfCreateArg()
            '子のUpdateObserverに渡す
            moSubject.CsNotifyObservers(oDataTable)
        Catch ex As Exception
            MessageBox.Show("子コントロール更新中にエラーが発生しました。")
        End Try

        AddHandler Tenpo.SelectedIndexChanged, AddressOf CsSelectedIndexChanged
    End Sub


    Public Sub CsSetHissu()
        ' Sets the label to blue bold; CsSetNini restores black regular.
        Lbl_TenpoList.ForeColor = Color.Blue
        Lbl_TenpoList.Font = New System.Drawing.Font(Lbl_TenpoList.Font.FontFamily, Lbl_TenpoList. _
            Font.Size, FontStyle.Bold)
    End Sub

    Public Sub CsSetNini()
        Lbl_TenpoList.ForeColor = Color.Black
        Lbl_TenpoList.Font = New System.Drawing.Font(Lbl_TenpoList.Font.FontFamily, Lbl_TenpoList. _
            Font.Size, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' コンボボックスを完成させる
    ''' </summary>
    ''' <param name="psDeptCd">部門コード</param>
    ''' <remarks></remarks>
    Public Sub CsUpdateLst(ByVal psDeptCd As String)

        '====================================================
        '　各種ローカル変数宣言									
        '====================================================
        Dim dtTenpoInfo As dsDao.百貨店情報マスタDataTable = Nothing

        '既存のアイテムを削除する
        Tenpo.Items.Clear()

        If String.IsNullOrEmpty(psDeptCd) Then
            Me.mdtListDataSource = Nothing
            Exit Sub
        End If

        '百貨店情報マスタテーブルアダプター宣言
        Dim daTenpoInfo As New dsDaoTableAdapters.百貨店情報マスタTableAdapter

        '百貨店情報マスタデータテーブル宣言
        dtTenpoInfo = New dsDao.百貨店情報マスタDataTable

        daTenpoInfo.Fill(dtTenpoInfo, psDeptCd)

        Me.mdtListDataSource = dtTenpoInfo


        Me.mValueMember = "百貨店店舗ＧＬＮ"
        Me.mDisplayMember = "リスト表示用"

        '自身のデータをコンボに入れる
        PsBind()


    End Sub


    ''' <summary>
    ''' リストに渡されたデータをバインドする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PsBind()
        For Each lr As dsDao.百貨店情報マスタRow In Me.mdtListDataSource.Rows
            ' Only the display text is added, so each リスト表示用 value must be unique; a duplicate
            ' resolves to the first row the filtered view returns.
            Tenpo.Items.Add(lr(Me.mDisplayMember).ToString)
        Next

    End Sub

    Public Function CfGetSelectedTenpoFormatComma() As String
        Dim lsTemp As List(Of String) = CfGetSelectedTenpo()
        Dim lsRet As String = String.Empty

        For Each ls As String In lsTemp
            If lsRet <> String.Empty Then
                ' For example, checked values A and B give "A,B", and nothing checked gives an
                ' empty string.
                lsRet = lsRet & "," & ls
            Else
                lsRet = ls
            End If
        Next

        Return lsRet

    End Function

    Public Function CfGetSelectedTenpoFormatCommaQuote() As String
        Dim lsTemp As List(Of String) = CfGetSelectedTenpo()
        Dim lsRet As String = String.Empty

        For Each ls As String In lsTemp
            If lsRet <> String.Empty Then
                ' Each value is wrapped in single quotes, so A and B give "'A','B'".
                lsRet = lsRet & ",'" & ls & "'"
            Else
                lsRet = "'" & ls & "'"
            End If
        Next

        Return lsRet

    End Function

    Public Function CfGetSelectedTenpo() As List(Of String)

        '戻り値用リストの作成
        Dim lsRet As New List(Of String)
        '初期値処理
        Dim lsValue As String = String.Empty
        Dim liCnt As Integer = 0
        Dim dvTarget As DataView = Nothing

        If Me.IsErrPrm() Then
            Return lsRet
        End If


        For liCnt = 0 To Tenpo.CheckedItems.Count - 1
            dvTarget = Me.mdtListDataSource.DefaultView

            ' Single quotes in the text are doubled so the RowFilter literal stays well formed.
            ' The filter remains on the table's DefaultView after the method returns.
            dvTarget.RowFilter = Me.mDisplayMember & " = '" & Tenpo.CheckedItems.Item(liCnt).ToString().Replace("'", "''") & "'"

            lsRet.Add(dvTarget(0).Item(mValueMember).ToString)

        Next

        '返却
        Return lsRet

    End Function


    Public Function CfGetSelectedTenpoTbl() As dsDao.百貨店情報マスタDataTable

        '戻り値用リストの作成
        Dim retDt As New dsDao.百貨店情報マスタDataTable
        '初期値処理
        Dim lsValue As String = String.Empty
        Dim liCnt As Integer = 0
        Dim dvTarget As DataView = Nothing

        If Me.IsErrPrm() Then
            Return retDt
        End If

        For liCnt = 0 To Tenpo.CheckedItems.Count - 1
            dvTarget = Me.mdtListDataSource.DefaultView

            dvTarget.RowFilter = Me.mDisplayMember & " = '" & Tenpo.CheckedItems.Item(liCnt).ToString().Replace("'", "''") & "'"

            ' ImportRow copies the matched row into the new table along with its values and row
            ' state.
            retDt.ImportRow(dvTarget(0).Row)

        Next

        '返却
        Return retDt

    End Function

    Private Sub Btn_TenpoOn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_TenpoOn.Click
        SetAllItemChecked(True)
    End Sub
    Private Sub Btn_TenpoOff_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_TenpoOff.Click
        SetAllItemChecked(False)
    End Sub
    
    ''' <summary>
    ''' Observer引き渡し用オブジェクトの作成処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function PfCreateArg() As FW.Observers.dsDao.ObserverArgsDataTable
        '戻り値用リストの作成
        Dim retDt As New FW.Observers.dsDao.ObserverArgsDataTable
        '初期値処理
        Dim arg As FW.Observers.dsDao.ObserverArgsRow = Nothing

        If Me.IsErrPrm() Then
            Return retDt
        End If

        arg = retDt.NewObserverArgsRow
        ' The company GLN comes from the first loaded row, not from the checked items. With
        ' nothing checked, 百貨店店舗ＧＬＮ is an empty string and the row is still sent.
        arg.百貨店企業ＧＬＮ = Me.mdtListDataSource(0).百貨店企業ＧＬＮ
        arg.百貨店店舗ＧＬＮ = CfGetSelectedTenpoFormatCommaQuote()

        retDt.AddObserverArgsRow(arg)

        '返却
        Return retDt

    End Function
    Public Sub initObserver(ByVal poSender As Object) Implements FW.Observers.IObserver.initObserver
        Me.CsUpdateLst(String.Empty)
    End Sub

    Public Sub UpdateObserver(ByVal poSender As Object, ByVal poArg As FW.Observers.dsDao.ObserverArgsDataTable) Implements FW.Observers.IObserver.UpdateObserver
        Me.CsUpdateLst(poArg(0).百貨店企業ＧＬＮ)
    End Sub

    Private Function IsErrPrm() As Boolean

        ' No data source, zero rows or no value column each count as an error, and make the
        ' getters and PfCreateArg return empty results.
        If Me.mdtListDataSource Is Nothing Then
            Return True
        End If
        If Me.mdtListDataSource.Rows.Count = 0 Then
            Return True
        End If
        If String.IsNullOrEmpty(Me.mValueMember) Then
            Return True
        End If
        Return False

    End Function

End Class
