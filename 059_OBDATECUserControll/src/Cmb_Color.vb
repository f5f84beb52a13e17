''' <summary>
''' カラーコンボボックス。カラーマスタ全件を一覧にする（先頭は空行）。値はメーカーカラーコード。
''' </summary>
Public Class Cmb_Color
    Inherits System.Windows.Forms.ComboBox

    Public Sub New()
        MyBase.New()
        Me.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    ''' <summary>
    ''' カラーマスタを読み込む
    ''' </summary>
    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        ' Returns early in the designer so the master table is only read at run time.
        If Me.DesignMode Then Return

        Dim loTable As New dsDao.カラーマスタDataTable
        Dim loTA As New dsDaoTableAdapters.カラーマスタTableAdapter
        loTA.Fill(loTable)

        '未選択行を追加
        Dim loRow As dsDao.カラーマスタRow = loTable.NewカラーマスタRow
        loRow.メーカーカラーコード = String.Empty
        loRow.標準カラーコード = String.Empty
        loRow.カラー名称 = String.Empty
        loRow.リスト表示用 = String.Empty
        ' Placed at index 0 so the first entry carries an empty maker color code, meaning no color
        ' is chosen.
        loTable.Rows.InsertAt(loRow, 0)

        Me.DisplayMember = "リスト表示用"
        Me.ValueMember = "メーカーカラーコード"
        Me.DataSource = loTable
    End Sub
End Class
