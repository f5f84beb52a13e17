Imports OBDATEC.FW.Observers

''' <summary>
''' 販売場所コンボボックス。小売コンボボックスのオブザーバーとして、通知された企業の販売場所（販売場所マスタ）を一覧にする。
''' 先頭に空行を持ち、未選択にできる。
''' </summary>
Public Class Cmb_Hanbaibasyo
    Inherits System.Windows.Forms.ComboBox
    Implements IObserver

    Public Sub New()
        MyBase.New()
        Me.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

#Region "基本操作"
    ''' <summary>
    ''' 一覧を読み込む（企業が空なら一覧を空にする）
    ''' </summary>
    ''' <param name="psDeptCd">百貨店企業ＧＬＮ</param>
    Public Sub CsUpdateLst(ByVal psDeptCd As String)
        ' An empty company clears DataSource entirely, so the list has no entries at all, not even
        ' the blank row.
        If String.IsNullOrEmpty(psDeptCd) Then
            Me.DataSource = Nothing
            Return
        End If

        Dim loTable As New dsDao.販売場所マスタDataTable
        Dim loTA As New dsDaoTableAdapters.販売場所マスタTableAdapter
        ' Only the sales places of the given company GLN are loaded.
        loTA.FillByDept(loTable, psDeptCd)

        '未選択行を追加
        Dim loRow As dsDao.販売場所マスタRow = loTable.New販売場所マスタRow
        loRow.百貨店企業ＧＬＮ = String.Empty
        loRow.販売場所コード = String.Empty
        loRow.販売場所名称 = String.Empty
        loRow.リスト表示用 = String.Empty
        ' Blank row at index 0 gives an empty sales place code as the first, unselected entry.
        loTable.Rows.InsertAt(loRow, 0)

        Me.DisplayMember = "リスト表示用"
        Me.ValueMember = "販売場所コード"
        Me.DataSource = loTable
    End Sub

    ''' <summary>
    ''' 通知された企業で一覧を作り直す
    ''' </summary>
    Public Sub UpdateObserver(ByVal poSender As Object, ByVal poArg As OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable) Implements IObserver.UpdateObserver
        ' Takes the company GLN from the first row of the notification table and rebuilds the list
        ' for it.
        Me.CsUpdateLst(poArg(0).百貨店企業ＧＬＮ)
    End Sub

    ''' <summary>
    ''' 一覧を空にする
    ''' </summary>
    Public Sub initObserver(ByVal poSender As Object) Implements IObserver.initObserver
        ' Passing an empty string reuses the clearing branch of CsUpdateLst.
        Me.CsUpdateLst(String.Empty)
    End Sub
#End Region
End Class
