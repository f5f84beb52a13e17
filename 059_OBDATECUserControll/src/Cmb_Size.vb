''' <summary>
''' サイズコンボボックス。サイズマスタ全件を一覧にする（先頭は空行）。
''' 同じメーカーサイズコードが細分類ごとにあるため、値は細分類コードとメーカーサイズコードの組。
''' </summary>
Public Class Cmb_Size
    Inherits System.Windows.Forms.ComboBox

    Public Sub New()
        MyBase.New()
        Me.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    ''' <summary>
    ''' 選択中のメーカーサイズコード
    ''' </summary>
    Public ReadOnly Property SelectedMkCode() As String
        Get
            ' Both properties read from the selected row itself, so they work for the blank row
            ' too and give empty strings there.
            Return PfGetSelectedProperty("メーカーサイズコード")
        End Get
    End Property

    ''' <summary>
    ''' 選択中の細分類コード
    ''' </summary>
    Public ReadOnly Property SelectedSaibunruiCd() As String
        Get
            Return PfGetSelectedProperty("細分類コード")
        End Get
    End Property

    ''' <summary>
    ''' サイズマスタを読み込む
    ''' </summary>
    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        ' Returns early in the designer so the size master is read only at run time.
        If Me.DesignMode Then Return

        Dim loTable As New dsDao.サイズマスタDataTable
        Dim loTA As New dsDaoTableAdapters.サイズマスタTableAdapter
        loTA.Fill(loTable)

        '未選択行を追加
        Dim loRow As dsDao.サイズマスタRow = loTable.NewサイズマスタRow
        loRow.細分類コード = String.Empty
        loRow.メーカーサイズコード = String.Empty
        loRow.細分類メーカーサイズコード = String.Empty
        loRow.サイズ名称 = String.Empty
        loRow.リスト表示用 = String.Empty
        loTable.Rows.InsertAt(loRow, 0)

        Me.DisplayMember = "リスト表示用"
        ' The combined column is the value, so two entries sharing a maker size code under
        ' different sub-categories stay distinct.
        Me.ValueMember = "細分類メーカーサイズコード"
        Me.DataSource = loTable
    End Sub

    ''' <summary>
    ''' 選択中の行の列の値を返す
    ''' </summary>
    Private Function PfGetSelectedProperty(ByVal psPName As String) As String
        ' Uses SelectedItem as a DataRowView rather than a cast of DataSource; with no selection
        ' TryCast gives Nothing and an empty string is returned.
        Dim loRow As DataRowView = TryCast(Me.SelectedItem, DataRowView)
        If loRow Is Nothing Then Return String.Empty
        Return loRow(psPName).ToString
    End Function
End Class
