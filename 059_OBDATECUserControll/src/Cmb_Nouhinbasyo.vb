Imports OBDATEC.FW.Observers

''' <summary>
''' 納品場所コンボボックス。店舗コンボボックスのオブザーバーとして、通知された企業の納品場所（納品場所マスタ）を一覧にする。
''' 先頭に空行を持ち、未選択にできる。
''' </summary>
Public Class Cmb_Nouhinbasyo
    Inherits System.Windows.Forms.ComboBox
    Implements IObserver

    Public Sub New()
        MyBase.New()
        Me.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

#Region "プロパティー"
    ''' <summary>
    ''' 選択中の納品場所名称
    ''' </summary>
    Public ReadOnly Property SelectedMiseNm() As String
        Get
            ' Reads the 納品場所名称 column of the selected row; with no list or no selection it returns
            ' an empty string.
            Return PfGetSelectedProperty("納品場所名称")
        End Get
    End Property
#End Region

#Region "基本操作"
    ''' <summary>
    ''' 一覧を読み込む（企業が空なら一覧を空にする）
    ''' </summary>
    ''' <param name="psDeptCd">百貨店企業ＧＬＮ</param>
    Public Sub CsUpdateLst(ByVal psDeptCd As String)
        ' An empty company clears the list completely, with no blank row.
        If String.IsNullOrEmpty(psDeptCd) Then
            Me.DataSource = Nothing
            Return
        End If

        Dim loTable As New dsDao.納品場所マスタDataTable
        Dim loTA As New dsDaoTableAdapters.納品場所マスタTableAdapter
        ' Only the company GLN is passed; the store sent in the notification is not used by this
        ' list.
        loTA.FillByNmOrGln(loTable, psDeptCd)

        '未選択行を追加
        Dim loRow As dsDao.納品場所マスタRow = loTable.New納品場所マスタRow
        loRow.百貨店企業ＧＬＮ = String.Empty
        loRow.納品場所ＧＬＮ = String.Empty
        loRow.納品場所名称 = String.Empty
        loRow.リスト表示用 = String.Empty
        ' Index 0 gets the blank row, so the first entry has an empty delivery place GLN.
        loTable.Rows.InsertAt(loRow, 0)

        Me.DisplayMember = "リスト表示用"
        Me.ValueMember = "納品場所ＧＬＮ"
        Me.DataSource = loTable
    End Sub

    ''' <summary>
    ''' 通知された企業で一覧を作り直す
    ''' </summary>
    Public Sub UpdateObserver(ByVal poSender As Object, ByVal poArg As OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable) Implements IObserver.UpdateObserver
        ' Only the company GLN of the first notification row is used.
        Me.CsUpdateLst(poArg(0).百貨店企業ＧＬＮ)
    End Sub

    ''' <summary>
    ''' 一覧を空にする
    ''' </summary>
    Public Sub initObserver(ByVal poSender As Object) Implements IObserver.initObserver
        ' An empty string takes the clearing branch of CsUpdateLst.
        Me.CsUpdateLst(String.Empty)
    End Sub
#End Region

#Region "プロパティー取得"
    ''' <summary>
    ''' 選択中の行の列の値を返す
    ''' </summary>
    Private Function PfGetSelectedProperty(ByVal psPName As String) As String
        If Me.DataSource Is Nothing OrElse Me.SelectedValue Is Nothing Then Return String.Empty
        ' The cast needs the 納品場所マスタ table that CsUpdateLst binds; the guard above stops it
        ' running on a cleared list.
        Return CType(Me.DataSource, dsDao.納品場所マスタDataTable).GetAttr(Me.SelectedValue, psPName)
    End Function
#End Region
End Class
