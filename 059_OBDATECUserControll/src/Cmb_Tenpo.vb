Imports OBDATEC.FW.Observers

''' <summary>
''' 店舗コンボボックス。小売コンボボックスのオブザーバーとして、通知された企業の店舗（百貨店情報マスタ）を一覧にし、
''' 選択した店舗を自身のオブザーバーへ通知する。
''' </summary>
Public Class Cmb_Tenpo
    Inherits clsCmbSubject
    Implements IObserver

#Region "メンバー変数"
    ''' <summary>
    ''' 一覧の百貨店企業ＧＬＮ
    ''' </summary>
    Private msDeptCd As String = String.Empty
#End Region

    Public Sub New()
        MyBase.New()
        Me.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

#Region "プロパティー"
    ''' <summary>
    ''' 選択中の百貨店店舗ＧＬＮ
    ''' </summary>
    Public ReadOnly Property SelectedTenpoGLN() As String
        Get
            ' Reads the 百貨店店舗ＧＬＮ column of the selected row; empty when no list is loaded or
            ' nothing is selected.
            Return PfGetSelectedProperty("百貨店店舗ＧＬＮ")
        End Get
    End Property

    ''' <summary>
    ''' 選択中の百貨店店舗名
    ''' </summary>
    Public ReadOnly Property SelectedTenpoMeisyo() As String
        Get
            Return PfGetSelectedProperty("百貨店店舗名")
        End Get
    End Property
#End Region

#Region "基本操作"
    ''' <summary>
    ''' 企業の店舗を読み込み、先頭に空行を持つ一覧にする
    ''' </summary>
    ''' <param name="psDeptCd">百貨店企業ＧＬＮ</param>
    Public Sub CsUpdateLst(ByVal psDeptCd As String)
        ' Stored before the empty check so that after clearing, msDeptCd is empty too and
        ' PfCreateArg sends no row.
        msDeptCd = psDeptCd

        If String.IsNullOrEmpty(psDeptCd) Then
            Me.DataSource = Nothing
            Return
        End If

        Dim loTable As New dsDao.百貨店情報マスタDataTable
        Dim loTA As New dsDaoTableAdapters.百貨店情報マスタTableAdapter
        ' This adapter's Fill takes the company GLN, so only that company's stores are loaded.
        loTA.Fill(loTable, psDeptCd)

        '未選択行を追加
        Dim loRow As dsDao.百貨店情報マスタRow = loTable.New百貨店情報マスタRow
        loRow.百貨店企業ＧＬＮ = String.Empty
        loRow.百貨店店舗ＧＬＮ = String.Empty
        loRow.百貨店店舗名 = String.Empty
        loRow.リスト表示用 = String.Empty
        ' Blank row at index 0: choosing it gives an empty store GLN and PfCreateArg returns an
        ' empty table.
        loTable.Rows.InsertAt(loRow, 0)

        Me.DisplayMember = "リスト表示用"
        Me.ValueMember = "百貨店店舗ＧＬＮ"
        Me.DataSource = loTable
    End Sub

    ''' <summary>
    ''' オブザーバーへ渡す引数（企業ＧＬＮと選択中の店舗ＧＬＮ）。未選択は空のテーブル。
    ''' </summary>
    Protected Overrides Function PfCreateArg() As OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable
        Dim loArg As New OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable
        Dim lsTenpoCd As String = Me.SelectedTenpoGLN

        ' Both values are required. Example: a list built for company A with the blank row
        ' selected gives an empty store GLN, so an empty table is returned; with store S chosen,
        ' one row A/S is sent.
        If String.IsNullOrEmpty(msDeptCd) Then Return loArg
        If String.IsNullOrEmpty(lsTenpoCd) Then Return loArg

        Dim loRow As OBDATEC.FW.Observers.dsDao.ObserverArgsRow = loArg.NewObserverArgsRow
        ' The company comes from msDeptCd, the GLN the list was built for, not from the company
        ' control's current state.
        loRow.百貨店企業ＧＬＮ = msDeptCd
        loRow.百貨店店舗ＧＬＮ = lsTenpoCd
        loArg.AddObserverArgsRow(loRow)
        Return loArg
    End Function

    ''' <summary>
    ''' 通知された企業の店舗で一覧を作り直す
    ''' </summary>
    Public Sub UpdateObserver(ByVal poSender As Object, ByVal poArg As OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable) Implements IObserver.UpdateObserver
        ' Only the company GLN of the first notification row is needed to rebuild the store list.
        Me.CsUpdateLst(poArg(0).百貨店企業ＧＬＮ)
    End Sub

    ''' <summary>
    ''' 一覧を空にし、自身のオブザーバーも初期化する
    ''' </summary>
    Public Sub initObserver(ByVal poSender As Object) Implements IObserver.initObserver
        Me.CsUpdateLst(String.Empty)
        ' Clearing this list alone does not reset anything further, so the reset is also passed on
        ' through moSubject.CsInitObservers.
        moSubject.CsInitObservers()
    End Sub
#End Region

#Region "プロパティー取得"
    ''' <summary>
    ''' 選択中の行の列の値を返す
    ''' </summary>
    Private Function PfGetSelectedProperty(ByVal psPName As String) As String
        If Me.DataSource Is Nothing OrElse Me.SelectedValue Is Nothing Then Return String.Empty
        Return CType(Me.DataSource, dsDao.百貨店情報マスタDataTable).GetAttr(Me.SelectedValue, psPName)
    End Function
#End Region
End Class
