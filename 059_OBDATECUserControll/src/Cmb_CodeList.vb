''' <summary>
''' コードリストの一項目を一覧にするコンボボックス。先頭に空行を持ち、未選択にできる。
''' 一覧はコントロールの作成時に読み込む。
''' </summary>
Public Class Cmb_CodeList
    Inherits System.Windows.Forms.ComboBox

    ''' <summary>
    ''' 一覧にするコードリストの項目名
    ''' </summary>
    Private ReadOnly msKoumokuNm As String = String.Empty

    Public Sub New()
        MyBase.New()
        ' DropDownList stops free typing, so the value is always one of the loaded codes or the
        ' blank first row.
        Me.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    ''' <summary>
    ''' 項目名を指定して作成する
    ''' </summary>
    ''' <param name="psKoumokuNm">コードリストの項目名</param>
    Protected Sub New(ByVal psKoumokuNm As String)
        ' Runs the public constructor first so the drop-down style is set, then keeps the item
        ' name for OnCreateControl; the public constructor alone leaves the name empty and no list
        ' is loaded.
        Me.New()
        msKoumokuNm = psKoumokuNm
    End Sub

    ''' <summary>
    ''' 選択中のコードの内容
    ''' </summary>
    Public ReadOnly Property SelectedName() As String
        Get
            If Me.DataSource Is Nothing Then Return String.Empty
            Return CType(Me.DataSource, dsDao.コードリストDataTable).GetAttr(Me.SelectedValue, "内容")
        End Get
    End Property

    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        ' Skipped in the designer so no database call is made there, and skipped when no item name
        ' was given.
        If Me.DesignMode = False AndAlso String.IsNullOrEmpty(msKoumokuNm) = False Then
            PsSetListItem(msKoumokuNm)
        End If
    End Sub

    ''' <summary>
    ''' コードリストの値を設定する
    ''' </summary>
    ''' <param name="psKoumokuNm">設定する項目名</param>
    Protected Sub PsSetListItem(ByVal psKoumokuNm As String)
        Dim loTable As New dsDao.コードリストDataTable
        Dim loTA As New dsDaoTableAdapters.コードリストTableAdapter
        loTA.FillByKoumokuNm(loTable, psKoumokuNm)

        '未選択行を追加
        Dim loRow As dsDao.コードリストRow = loTable.NewコードリストRow
        loRow.コード = String.Empty
        loRow.区分 = 0
        loRow.番号 = 0
        loRow.内容 = String.Empty
        loRow.リスト表示用 = String.Empty
        ' The blank row goes to index 0, so an empty code is the first entry and picking it means
        ' no selection.
        loTable.Rows.InsertAt(loRow, 0)

        Me.DisplayMember = "リスト表示用"
        Me.ValueMember = "コード"
        Me.DataSource = loTable
    End Sub
End Class
