Imports OBDATEC.FW.Observers

''' <summary>
''' 品別番号コンボボックス。店舗コンボボックスのオブザーバーとして、通知された企業・店舗の品別番号（品別番号マスタ）を一覧にする。
''' 先頭に空行を持ち、未選択にできる。
''' </summary>
Public Class Cmb_Hinbetsu
    Inherits System.Windows.Forms.ComboBox
    Implements IObserver

    Public Sub New()
        MyBase.New()
        Me.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

#Region "プロパティー"
    ''' <summary>
    ''' 選択中の品別番号
    ''' </summary>
    Public ReadOnly Property SelectedHinCd() As String
        Get
            ' Reads the 品別番号 column of the selected row via PfGetSelectedProperty; with no list
            ' loaded or nothing selected it returns an empty string.
            Return PfGetSelectedProperty("品別番号")
        End Get
    End Property

    ''' <summary>
    ''' 選択中の売場名称
    ''' </summary>
    Public ReadOnly Property SelectedHinName() As String
        Get
            Return PfGetSelectedProperty("売場名称")
        End Get
    End Property
#End Region

#Region "基本操作"
    ''' <summary>
    ''' 一覧を読み込む（企業・店舗が空なら一覧を空にする）
    ''' </summary>
    ''' <param name="psDeptCd">百貨店企業ＧＬＮ</param>
    ''' <param name="psTenpoCd">百貨店店舗ＧＬＮ</param>
    Public Sub CsUpdateLst(ByVal psDeptCd As String, ByVal psTenpoCd As String)
        ' Both the company and the store are required; if either is empty the list is cleared
        ' without a blank row, so a half-filled notification shows nothing.
        If String.IsNullOrEmpty(psDeptCd) Then
            Me.DataSource = Nothing
            Return
        End If

        If String.IsNullOrEmpty(psTenpoCd) Then
            Me.DataSource = Nothing
            Return
        End If

        Dim loTable As New dsDao.品別番号マスタDataTable
        Dim loTA As New dsDaoTableAdapters.品別番号マスタTableAdapter
        ' Loads only the numbers matching this company and store pair.
        loTA.FillByDeptTen(loTable, psDeptCd, psTenpoCd)

        '未選択行を追加
        Dim loRow As dsDao.品別番号マスタRow = loTable.New品別番号マスタRow
        loRow.百貨店企業ＧＬＮ = String.Empty
        loRow.百貨店店舗ＧＬＮ = String.Empty
        loRow.品別番号 = String.Empty
        loRow.売場名称 = String.Empty
        loRow.リスト表示用 = String.Empty
        ' Blank row at index 0 makes an empty number the first entry, meaning none is chosen.
        loTable.Rows.InsertAt(loRow, 0)

        Me.DisplayMember = "リスト表示用"
        Me.ValueMember = "品別番号"
        Me.DataSource = loTable
    End Sub

    ''' <summary>
    ''' 通知された店舗で一覧を作り直す
    ''' </summary>
    Public Sub UpdateObserver(ByVal poSender As Object, ByVal poArg As OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable) Implements IObserver.UpdateObserver
        ' Both GLNs come from the first row of the notification table.
        Me.CsUpdateLst(poArg(0).百貨店企業ＧＬＮ, poArg(0).百貨店店舗ＧＬＮ)
    End Sub

    ''' <summary>
    ''' 一覧を空にする
    ''' </summary>
    Public Sub initObserver(ByVal poSender As Object) Implements IObserver.initObserver
        ' Two empty strings take the first clearing branch in CsUpdateLst.
        Me.CsUpdateLst(String.Empty, String.Empty)
    End Sub
#End Region

#Region "プロパティー取得"
    ''' <summary>
    ''' 選択中の行の列の値を返す
    ''' </summary>
    Private Function PfGetSelectedProperty(ByVal psPName As String) As String
        ' Checked before the cast, since a cleared list has no table to look the selected value up
        ' in.
        If Me.DataSource Is Nothing OrElse Me.SelectedValue Is Nothing Then Return String.Empty
        Return CType(Me.DataSource, dsDao.品別番号マスタDataTable).GetAttr(Me.SelectedValue, psPName)
    End Function
#End Region
End Class
