Imports GrapeCity.Win.MultiRow

''' <summary>
''' 部課（百貨店企業）によってグリッドのセルを切り替える。
''' 列ヘッダーのセルには企業の項目名（品別番号・百貨店商品コード・補助コード・取引条件）を表示し、
''' 行のセルの入力桁数を企業の桁数にする。補助コードを使わない企業（桁数 0）では補助コードのセルを隠す。
''' 対象のセルは名前のプロパティーで指定する（未指定のセルは変えない）。
''' </summary>
Public Class clsChangeGridByDept

#Region "定数"
    ''' <summary>
    ''' 品別番号の項目名マスクで、項目名に置き換える部分（$～$）
    ''' </summary>
    Private Const C_マスク置換 As String = "\$[^$]*\$"
#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' 対象のグリッド
    ''' </summary>
    Private ReadOnly moGrid As GcMultiRow
#End Region

    ''' <summary>
    ''' 対象のグリッドを指定して作成する
    ''' </summary>
    ''' <param name="poGrid">対象のグリッド</param>
    Public Sub New(ByVal poGrid As GcMultiRow)
        ' The grid is kept so that each ChangeControl call can edit its template and assign it
        ' back.
        moGrid = poGrid
    End Sub

#Region "プロパティー"
    ''' <summary>
    ''' 小売コンボボックスの変更に追従するか（既定は追従する）
    ''' </summary>
    Public Property ChangeFlg() As Boolean = True

    ''' <summary>品別番号の列ヘッダーセル名</summary>
    Public Property HinCellNm() As String = String.Empty
    ''' <summary>品別番号の行セル名</summary>
    Public Property HinRowCellNm() As String = String.Empty
    ''' <summary>品別番号の列ヘッダーの表示マスク（$～$ を項目名に置き換える。未指定なら項目名だけ）</summary>
    Public Property HinMsk() As String = String.Empty
    ''' <summary>百貨店商品コードの列ヘッダーセル名</summary>
    Public Property HsyoCellNm() As String = String.Empty
    ''' <summary>百貨店商品補助コードの列ヘッダーセル名</summary>
    Public Property HsyoSubHeadCellNm() As String = String.Empty
    ''' <summary>百貨店商品補助コードの行セル名</summary>
    Public Property HsyoSubRowCellNm() As String = String.Empty
    ''' <summary>取引条件の列ヘッダーセル名</summary>
    Public Property TrjkCellNm() As String = String.Empty
    ''' <summary>販売場所コードの行セル名</summary>
    Public Property HanbaiRowCellNm() As String = String.Empty
    ''' <summary>店出場所コードの行セル名</summary>
    Public Property MisedashiRowCellNm() As String = String.Empty
#End Region

#Region "基本操作"
    ''' <summary>
    ''' 企業に合わせてグリッドのセルを切り替える
    ''' </summary>
    ''' <param name="psDeptGln">百貨店企業ＧＬＮ</param>
    ''' <param name="poDataSource">小売コンボボックスの一覧（百貨店企業マスタ）。無ければ読み込む。</param>
    Public Sub ChangeControl(ByVal psDeptGln As String, ByVal poDataSource As Object)
        ' Any poDataSource that is not a 百貨店企業マスタDataTable, including Nothing, makes PfGetDeptInfo
        ' load the whole master from the database.
        Dim loDept As clsDeptInfo = PfGetDeptInfo(poDataSource)
        ' The template is edited in place through this reference and assigned back at the end.
        Dim loTemp As Template = moGrid.Template
        Dim lsHinNm As String = loDept.GetHinbetsu(psDeptGln)
        ' The sub code length is read once and used for both the header visibility and the row
        ' cell. A length of 0 hides both.
        Dim liSubLen As Integer = loDept.GetLen(psDeptGln, "百貨店商品補助コード桁数")

        ' With no template nothing changes, although company data has already been read.
        If loTemp Is Nothing Then Return

        '列ヘッダーの項目名
        If String.IsNullOrEmpty(HinMsk) = False Then
            ' Each $…$ segment of the mask is replaced by the item name. $ in the name is doubled
            ' so Regex.Replace takes it literally. For example, mask "($名$)" with name "品番" gives
            ' "(品番)".
            lsHinNm = System.Text.RegularExpressions.Regex.Replace(HinMsk, C_マスク置換, lsHinNm.Replace("$", "$$"))
        End If
        PsSetHeader(loTemp, HinCellNm, lsHinNm, True)
        PsSetHeader(loTemp, HsyoCellNm, loDept.GetHSyohin(psDeptGln), True)
        ' The sub code header is hidden when the company's sub code length is 0 or unset.
        PsSetHeader(loTemp, HsyoSubHeadCellNm, loDept.GetHSyohinSub(psDeptGln), liSubLen > 0)
        PsSetHeader(loTemp, TrjkCellNm, loDept.GetTrjk(psDeptGln), True)

        '行セルの桁数
        PsSetRowCell(loTemp, HinRowCellNm, loDept.GetLen(psDeptGln, "品別番号桁数"), True)
        PsSetRowCell(loTemp, HsyoSubRowCellNm, liSubLen, liSubLen > 0)
        PsSetRowCell(loTemp, HanbaiRowCellNm, loDept.GetLen(psDeptGln, "販売場所コード桁数"), True)
        PsSetRowCell(loTemp, MisedashiRowCellNm, loDept.GetLen(psDeptGln, "店出場所コード桁数"), True)

        'テンプレートを反映
        moGrid.Template = loTemp
    End Sub

    ''' <summary>
    ''' 企業が販売場所を使うか（販売場所コード桁数が 1 以上）
    ''' </summary>
    ''' <param name="psDeptGln">百貨店企業ＧＬＮ</param>
    Public Function IsHanbaibasyoEnabled(ByVal psDeptGln As String) As Boolean
        ' Each call goes through PfGetLen, which reads the company master from the database again.
        Return PfGetLen(psDeptGln, "販売場所コード桁数") > 0
    End Function

    ''' <summary>
    ''' 企業が店出場所を使うか（店出場所コード桁数が 1 以上）
    ''' </summary>
    ''' <param name="psDeptGln">百貨店企業ＧＬＮ</param>
    Public Function IsMisedashiEnabled(ByVal psDeptGln As String) As Boolean
        Return PfGetLen(psDeptGln, "店出場所コード桁数") > 0
    End Function

    ''' <summary>
    ''' 企業の品別番号の桁数（未設定は -1：制限なし）
    ''' </summary>
    ''' <param name="psDeptGln">百貨店企業ＧＬＮ</param>
    Public Function SelectedHinbetsuLen(ByVal psDeptGln As String) As Integer
        ' A length of 8 gives 8, and an unset or 0 length gives -1.
        Return PfMaxLength(PfGetLen(psDeptGln, "品別番号桁数"))
    End Function

    ''' <summary>
    ''' 企業の販売場所コードの桁数（未設定は -1：制限なし）
    ''' </summary>
    ''' <param name="psDeptGln">百貨店企業ＧＬＮ</param>
    Public Function SelectedHanbaiLen(ByVal psDeptGln As String) As Integer
        Return PfMaxLength(PfGetLen(psDeptGln, "販売場所コード桁数"))
    End Function

    ''' <summary>
    ''' 企業の店出場所コードの桁数（未設定は -1：制限なし）
    ''' </summary>
    ''' <param name="psDeptGln">百貨店企業ＧＬＮ</param>
    Public Function SelectedMiseDashiLen(ByVal psDeptGln As String) As Integer
        Return PfMaxLength(PfGetLen(psDeptGln, "店出場所コード桁数"))
    End Function
#End Region

#Region "内部処理"
    ''' <summary>
    ''' 小売コンボボックスの一覧から企業情報を作る（一覧でなければ百貨店企業マスタを読み込む）
    ''' </summary>
    Private Function PfGetDeptInfo(ByVal poDataSource As Object) As clsDeptInfo
        ' TryCast gives Nothing for any other type, which leads to a fresh load below.
        Dim ldtDept As dsDao.百貨店企業マスタDataTable = TryCast(poDataSource, dsDao.百貨店企業マスタDataTable)
        Dim loDept As clsDeptInfo = Nothing

        If ldtDept IsNot Nothing Then
            Return New clsDeptInfo(ldtDept)
        End If
        ' LoadDeptInfo must run before the lookups. Without it, names fall back to defaults and
        ' lengths read 0.
        loDept = New clsDeptInfo
        loDept.LoadDeptInfo()
        Return loDept
    End Function

    ''' <summary>
    ''' 百貨店企業マスタの企業の桁数
    ''' </summary>
    Private Function PfGetLen(ByVal psDeptGln As String, ByVal psAttNm As String) As Integer
        ' Passing Nothing forces a fresh master load on every call.
        Return PfGetDeptInfo(Nothing).GetLen(psDeptGln, psAttNm)
    End Function

    ''' <summary>
    ''' 桁数を DataColumn.MaxLength の値にする（0 以下は制限なしの -1）
    ''' </summary>
    Private Function PfMaxLength(ByVal piLen As Integer) As Integer
        ' For example, 5 stays 5, while 0 or -3 becomes -1.
        If piLen > 0 Then Return piLen
        Return -1
    End Function

    ''' <summary>
    ''' 名前のセルを探す（無ければ Nothing）
    ''' </summary>
    Private Function PfFindCell(ByVal poSection As Section, ByVal psCellNm As String) As Cell
        For Each loCell As Cell In poSection.Cells
            ' The first cell with a matching name is returned.
            If loCell.Name = psCellNm Then Return loCell
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' 列ヘッダーのセルに項目名を表示し、表示・非表示を切り替える
    ''' </summary>
    Private Sub PsSetHeader(ByVal poTemp As Template, ByVal psCellNm As String, ByVal psValue As String, ByVal pbVisible As Boolean)
        If String.IsNullOrEmpty(psCellNm) Then Return

        ' Every column header section is searched, so each section's cell with that name is
        ' updated.
        For Each loSection As ColumnHeaderSection In poTemp.ColumnHeaders
            Dim loCell As Cell = PfFindCell(loSection, psCellNm)
            If loCell IsNot Nothing Then
                loCell.Value = psValue
                loCell.Visible = pbVisible
            End If
        Next
    End Sub

    ''' <summary>
    ''' 行のセルの入力桁数（1 以上のとき）と表示・非表示を切り替える
    ''' </summary>
    Private Sub PsSetRowCell(ByVal poTemp As Template, ByVal psCellNm As String, ByVal piLen As Integer, ByVal pbVisible As Boolean)
        If String.IsNullOrEmpty(psCellNm) Then Return

        ' Only the template's Row section is searched.
        Dim loCell As Cell = PfFindCell(poTemp.Row, psCellNm)
        If loCell Is Nothing Then Return

        ' Cells that are not TextBoxCell keep their length but still take the visibility setting.
        If piLen > 0 AndAlso TypeOf loCell Is TextBoxCell Then
            DirectCast(loCell, TextBoxCell).MaxLength = piLen
        End If
        loCell.Visible = pbVisible
    End Sub
#End Region

End Class
