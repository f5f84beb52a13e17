' Loads data into a shared clsMainModel for one of two searches, picked by the integer type given
' to the constructor. CsSeveralAction, overriding the base class, runs either the header search or
' the detail search. The header search fills the model's product-type, delivery-place and
' store-out tables filtered by Dept. The detail search turns the model's selected items into
' detail rows with one cost column per store. The detail search reads HeadSource for the store
' count and store GLNs, so HeadSource must be set before that type runs.
Option Explicit On
Option Strict On

Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 検索処理クラス
''' </summary>
Public Class clsSearchBus
    Inherits clsBaseBus(Of clsMainModel)
#Region "メンバー変数"
    ''' <summary>検索タイプ</summary>
    Private miSearchType As Integer = 0
#End Region

#Region "メソッド"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">使用するModel</param>
    ''' <param name="piType">検索タイプ</param>
    Public Sub New(ByVal poModel As clsMainModel, _
                   ByVal piType As Integer)
        MyBase.New(poModel)
        ' The type is stored unchecked; an invalid value is only rejected when CsSeveralAction
        ' runs.
        miSearchType = piType
    End Sub

#End Region

#Region "Enum"
    ''' <summary>検索タイプ</summary>
    Public Enum menSearchType As Integer
        ''' <summary>ヘッダ部</summary>
        HeadSearch = 1
        ''' <summary>明細部</summary>
        RowSearch = 2
    End Enum

#End Region

#Region "実装"
    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     一括処理の実行</summary>
    ''' <para>
    '''     [タイプに応じた検索を発行]</para>
    '''--------------------------------------------------------------------------------
    Protected Overrides Sub CsSeveralAction()
        ' The stored integer is matched against menSearchType, so only 1 and 2 are accepted; the
        ' field's default of 0 would throw.
        Select Case miSearchType
            Case menSearchType.HeadSearch
                Call SearchHead()
            Case menSearchType.RowSearch
                Call SearchRow()
            Case Else
                Throw New ArgumentException("タイプの指定が不正です。【" & miSearchType.ToString & "】")
        End Select
    End Sub


    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     検索処理（ヘッダ情報）</summary>
    '''--------------------------------------------------------------------------------
    Private Sub SearchHead()
        Dim dtAdp As New OBDATEC.UserControll.dsDaoTableAdapters.品別番号マスタTableAdapter
        Dim nouAdp As New OBDATEC.UserControll.dsDaoTableAdapters.納品場所マスタTableAdapter
        Dim miseAdp As New OBDATEC.UserControll.dsDaoTableAdapters.店出場所マスタTableAdapter
        Dim nouRow As OBDATEC.UserControll.dsDao.納品場所マスタRow = Nothing

        '品別番号マスタより
        moModel.HinTbl = New OBDATEC.UserControll.dsDao.品別番号マスタDataTable
        dtAdp.FillByDept(moModel.HinTbl, moModel.Dept)

        '納品場所マスタより
        moModel.NouTbl = New OBDATEC.UserControll.dsDao.納品場所マスタDataTable
        '空行
        nouRow = moModel.NouTbl.New納品場所マスタRow
        nouRow.百貨店企業ＧＬＮ = String.Empty
        nouRow.納品場所ＧＬＮ = String.Empty
        nouRow.納品場所名称 = String.Empty
        moModel.NouTbl.Add納品場所マスタRow(nouRow)
        '店舗直納
        nouRow = moModel.NouTbl.New納品場所マスタRow
        nouRow.百貨店企業ＧＬＮ = String.Empty
        nouRow.納品場所ＧＬＮ = "0"
        nouRow.リスト表示用 = "店舗直納"
        ' Keeps the blank row added above; with clearing on, the fill would wipe it before loading
        ' the Dept's delivery places.
        nouAdp.ClearBeforeFill = False
        nouAdp.FillByNmOrGln(moModel.NouTbl, _
                             moModel.Dept)
        ' The direct-delivery row is built before the fill but added after it, so the list runs
        ' blank row, master rows, then this row with GLN 0.
        moModel.NouTbl.Add納品場所マスタRow(nouRow)

        '店出場所マスタより
        moModel.MiseTbl = New OBDATEC.UserControll.dsDao.店出場所マスタDataTable
        miseAdp.FillByNmOrGln(moModel.MiseTbl, _
                              moModel.Dept)
    End Sub


    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     検索処理（明細情報）</summary>
    '''--------------------------------------------------------------------------------
    Private Sub SearchRow()
        Dim dvTmp As DataTable = Nothing
        Dim astrColumn() As String = Nothing
        Dim oRow As dsDao.dt明細Row = Nothing
        '入数用一時格納（未入力用に0）
        Dim intIrisu As Integer = 0
        Dim decUTanka As Decimal = 0

        ' A separate copy is filtered below, so changing its RowFilter never alters the default
        ' view of SelectedItems used for the distinct step.
        Dim oView As DataView = Nothing

        '原単価の詰め込みのため
        oView = CType(moModel.SelectedItems, DataTable).Copy.DefaultView

        '組み込み用選択中選択項目
        ReDim astrColumn(5)
        ' The loop reads fields by these positions, so the index order matters. The distinct table
        ' keeps one row per combination of these six columns and leaves out store GLN and 原単価, so
        ' an item chosen for three stores yields one detail row.
        astrColumn(0) = moModel.SelectedItems.取引先型番Column.ColumnName
        astrColumn(1) = moModel.SelectedItems.カラー_サイズColumn.ColumnName
        astrColumn(2) = moModel.SelectedItems.発注単位入数Column.ColumnName
        astrColumn(3) = moModel.SelectedItems.売単価Column.ColumnName
        astrColumn(4) = moModel.SelectedItems.商品名称Column.ColumnName
        '商品コード_ＧＴＩＮ（JANコード）
        astrColumn(5) = moModel.SelectedItems.商品コード_ＧＴＩＮColumn.ColumnName

        'distinctをかける
        dvTmp = CType(moModel.SelectedItems, DataTable).DefaultView.ToTable("dtDist", _
                                                    True, _
                                                    astrColumn)

        '明細が作られていないようなら作成
        If moModel.RowSource Is Nothing Then
            ' The table is built once with one cost column per store; an existing RowSource is
            ' kept and new rows are appended to it.
            moModel.RowSource = New dsDao.dt明細DataTable
            '店舗名分列を入れる
            For i As Integer = 0 To moModel.HeadSource.TenpoCount - 1
                moModel.RowSource.AddColumn(i)
            Next
        End If

        For Each dr As DataRow In dvTmp.Rows
            oRow = moModel.RowSource.Newdt明細Row
            '選択リストから取得
            oRow.型番 = dr(astrColumn(0)).ToString
            oRow.カラー_サイズ = dr(astrColumn(1)).ToString
            ' TryParse writes 0 on failure, so a blank or non-numeric pack quantity becomes 0; the
            ' price parse below works the same way.
            Integer.TryParse(dr(astrColumn(2)).ToString, _
                             intIrisu)
            oRow.入数 = intIrisu

            Decimal.TryParse(dr(astrColumn(3)).ToString, _
                             decUTanka)
            oRow.売単価 = decUTanka
            oRow.商品名称 = dr(astrColumn(4)).ToString
            oRow.JANコード = dr(astrColumn(5)).ToString

            moModel.RowSource.Adddt明細Row(oRow)
            '店舗ごとに名称をつけて入れる
            For i As Integer = 0 To moModel.HeadSource.TenpoCount - 1
                ' For store i, finds the copied selection rows with this JAN code and store GLN i
                ' and takes the first match's 原単価; with TenpoCount 2, each detail row gets two
                ' cost lookups.
                oView.RowFilter = String.Format("{0} = '{1}' AND {2} = '{3}'", _
                                                moModel.SelectedItems.商品コード_ＧＴＩＮColumn.ColumnName, _
                                                CType(oRow.JANコード, String), _
                                                moModel.SelectedItems.百貨店店舗ＧＬＮColumn.ColumnName, _
                                                moModel.HeadSource.TenpoVal(i))

                oRow.Item(moModel.RowSource.GentankaCol(i)) = oView.Item(0).Item(CType(moModel.SelectedItems.原単価Column.ColumnName, String))
            Next
        Next
    End Sub

#End Region

End Class
