Imports OBDATEC.FW.Observers

''' <summary>
''' 小売（百貨店企業）コンボボックス。百貨店企業マスタを一覧にし、選択した企業ＧＬＮをオブザーバーへ通知する。
''' AddGrid で登録したグリッドの列は、選択した企業に合わせて切り替える。
''' </summary>
Public Class Cmb_Company
    Inherits clsCmbSubject

#Region "メンバー変数"
    ''' <summary>
    ''' 企業の変更に合わせて切り替えるグリッド
    ''' </summary>
    Private ReadOnly mlstGrid As New List(Of clsChangeGridByDept)
#End Region

    Public Sub New()
        MyBase.New()
        Me.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

#Region "プロパティー"
    ''' <summary>
    ''' 選択中の百貨店企業ＧＬＮ
    ''' </summary>
    Public ReadOnly Property SelectedDeptGLN() As String
        Get
            ' Each Selected* property reads one column of the currently selected master row
            ' through PfGetSelectedProperty; with nothing loaded or selected they return an empty
            ' string.
            Return PfGetSelectedProperty("百貨店企業ＧＬＮ")
        End Get
    End Property

    ''' <summary>
    ''' 選択中の百貨店企業コード
    ''' </summary>
    Public ReadOnly Property SelectedDeptCode() As String
        Get
            Return PfGetSelectedProperty("百貨店企業コード")
        End Get
    End Property

    ''' <summary>
    ''' 選択中の百貨店企業名
    ''' </summary>
    Public ReadOnly Property SelectedDeptMeisyo() As String
        Get
            Return PfGetSelectedProperty("百貨店企業名")
        End Get
    End Property

    ''' <summary>
    ''' 選択中の企業の伝票形式
    ''' </summary>
    Public ReadOnly Property SelectedDenpyoKeisiki() As String
        Get
            Return PfGetSelectedProperty("伝票形式")
        End Get
    End Property

    ''' <summary>
    ''' 選択中の企業の伝票最大行数（未選択は 0）
    ''' </summary>
    Public ReadOnly Property SelectedDenpyoMaxCnt() As Integer
        Get
            Dim liCnt As Integer = 0
            ' TryParse leaves liCnt at 0 when the text is not a number, so the blank row's empty
            ' string, or any value like "abc", gives 0.
            Integer.TryParse(PfGetSelectedProperty("伝票最大行数"), liCnt)
            Return liCnt
        End Get
    End Property
#End Region

#Region "基本操作"
    ''' <summary>
    ''' 企業の変更に合わせて列を切り替えるグリッドを登録する
    ''' </summary>
    ''' <param name="poGrid">グリッドの切替クラス</param>
    Public Sub AddGrid(ByVal poGrid As clsChangeGridByDept)
        mlstGrid.Add(poGrid)
        ' A grid registered after the list is loaded is switched to the current selection right
        ' away instead of waiting for the next selection change; grids whose ChangeFlg is off are
        ' only stored.
        If poGrid.ChangeFlg Then
            poGrid.ChangeControl(Me.SelectedDeptGLN, Me.DataSource)
        End If
    End Sub

    ''' <summary>
    ''' 百貨店企業マスタを読み込み、先頭に空行を持つ一覧にする
    ''' </summary>
    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        ' Returns early in the designer so the company master is read only at run time.
        If Me.DesignMode Then Return

        Dim loTable As New dsDao.百貨店企業マスタDataTable
        Dim loTA As New dsDaoTableAdapters.百貨店企業マスタTableAdapter
        loTA.Fill(loTable)

        '未選択行を追加
        Dim loRow As dsDao.百貨店企業マスタRow = loTable.New百貨店企業マスタRow
        loRow.百貨店企業ＧＬＮ = String.Empty
        loRow.百貨店企業コード = String.Empty
        loRow.百貨店企業名 = String.Empty
        loRow.リスト表示用 = String.Empty
        ' Index 0 holds the blank row, so the first entry has an empty GLN; SelectedDeptGLN then
        ' returns an empty string and PfCreateArg sends an empty argument table.
        loTable.Rows.InsertAt(loRow, 0)

        Me.DisplayMember = "リスト表示用"
        Me.ValueMember = "百貨店企業ＧＬＮ"
        Me.DataSource = loTable
    End Sub

    ''' <summary>
    ''' 選択が変わったら、登録されたグリッドの列を切り替える（オブザーバーへの通知は基底クラス）
    ''' </summary>
    Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
        ' Registered grids are switched before MyBase runs, so by the time the base handling and
        ' SelectedIndexChanged subscribers see the new company the grid columns already match it.
        For Each loGrid As clsChangeGridByDept In mlstGrid
            If loGrid.ChangeFlg Then
                loGrid.ChangeControl(Me.SelectedDeptGLN, Me.DataSource)
            End If
        Next
        MyBase.OnSelectedIndexChanged(e)
    End Sub

    ''' <summary>
    ''' オブザーバーへ渡す引数（選択中の百貨店企業ＧＬＮ）。未選択は空のテーブル。
    ''' </summary>
    Protected Overrides Function PfCreateArg() As OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable
        Dim loArg As New OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable
        Dim lsDeptCd As String = Me.SelectedDeptGLN

        ' No company chosen: the table goes back with no rows instead of a row holding an empty
        ' GLN.
        If String.IsNullOrEmpty(lsDeptCd) Then Return loArg

        Dim loRow As OBDATEC.FW.Observers.dsDao.ObserverArgsRow = loArg.NewObserverArgsRow
        loRow.百貨店企業ＧＬＮ = lsDeptCd
        loArg.AddObserverArgsRow(loRow)
        Return loArg
    End Function
#End Region

#Region "プロパティー取得"
    ''' <summary>
    ''' 選択中の行の列の値を返す
    ''' </summary>
    Private Function PfGetSelectedProperty(ByVal psPName As String) As String
        ' Guard before the cast: without a loaded table or a selected value there is nothing to
        ' look up, so an empty string is returned.
        If Me.DataSource Is Nothing OrElse Me.SelectedValue Is Nothing Then Return String.Empty
        Return CType(Me.DataSource, dsDao.百貨店企業マスタDataTable).GetAttr(Me.SelectedValue, psPName)
    End Function
#End Region
End Class
