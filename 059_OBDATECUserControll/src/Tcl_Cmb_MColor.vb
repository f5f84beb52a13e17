' Combo cell listing the whole color master, keyed by メーカーカラーコード and showing リスト表示用, with a blank
' first row. The Selected properties read other columns of the row that matches the current Value.
' The shared CsSet helpers walk the data rows of a grid, take the color cell named by the caller,
' and copy one of those attributes into a column of each row's bound DataRow; the private enum
' chooses the attribute. OnCellFormatting shows values that are absent from the list as blank.
Imports OBDATEC.FW.CommonProc

Public Class Tcl_Cmb_MColor
    Inherits GrapeCity.Win.MultiRow.ComboBoxCell

#Region "メンバー変数"

#End Region
#Region "プロパティー"
    ''' <summary>
    ''' カラー名称プロパティー
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SelectedName() As String
        Get
            ' All three Selected properties need Initialize to have bound the list first.
            Return PfGetSelectedProperty("カラー名称")
        End Get
    End Property
    ''' <summary>
    ''' 標準カラーコードプロパティー
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SelectedHyojunCd() As String
        Get
            Return PfGetSelectedProperty("標準カラーコード")
        End Get
    End Property

    ''' <summary>
    ''' カラー名称半角カナプロパティー
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SelectedHalfKana() As String
        Get
            Return PfGetSelectedProperty("カラー名称半角カナ")
        End Get
    End Property
#End Region
#Region "基本操作"
    ''' <summary>
    ''' カラーマスタのデータをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Initialize()
        Dim ltblColorItem As New dsDao.カラーマスタDataTable
        Dim ltblColorItemTA As New dsDaoTableAdapters.カラーマスタTableAdapter
        Dim lrowColorRow As dsDao.カラーマスタRow = Nothing

        ' データの取得
        ltblColorItemTA.Fill(ltblColorItem)

        '未選択行を追加

        lrowColorRow = ltblColorItem.NewカラーマスタRow
        lrowColorRow.標準カラーコード = String.Empty
        lrowColorRow.メーカーカラーコード = String.Empty
        lrowColorRow.カラー名称 = String.Empty
        ' Blank row with empty codes, inserted first so that an empty value has a matching entry.
        lrowColorRow.リスト表示用 = ""

        ltblColorItem.Rows.InsertAt(lrowColorRow, 0)

        ' データソースにセット
        Me.DataSource = ltblColorItem

        ' 表示属性の設定
        Me.DisplayMember = "リスト表示用"
        ' The stored value is the maker's code, so SelectedHyojunCd is the way to reach the
        ' standard code.
        Me.ValueMember = "メーカーカラーコード"
    End Sub

    ''' <summary>
    ''' セル書式設定時処理
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnCellFormatting(ByVal e As GrapeCity.Win.MultiRow.CellFormattingEventArgs)
        If Me.DataSource IsNot Nothing And _
            e.Value IsNot Nothing Then

            Dim loView As DataView = _
                CType(Me.DataSource, DataTable).Copy.DefaultView
            ' Filtering a copy leaves the bound list intact; e.g. a value that is absent from
            ' メーカーカラーコード is formatted as blank.
            loView.RowFilter = _
                String.Format("{0} = '{1}'", Me.ValueMember, e.Value.ToString)
            If loView.Count = 0 Then
                e.Value = String.Empty
            End If

            MyBase.OnCellFormatting(e)
        End If
    End Sub
#End Region
#Region "共有関数"
    ''' <summary>
    ''' 選択中のカラーの標準カラーコードをセットする
    ''' </summary>
    ''' <param name="poGrid">処理対象のグリッド</param>
    ''' <param name="poColumn">設定する対象の列</param>
    ''' <param name="pstrCellNm">カラーをセットするコントロールKey</param>
    ''' <remarks></remarks>
    Public Shared Sub CsSetHyojunCd(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, _
                                    ByVal poColumn As DataColumn, _
                                    ByVal pstrCellNm As String)
        ' The three public helpers differ only in the enum value they pass to CsSetAttr.
        CsSetAttr(poGrid, poColumn, pstrCellNm, menAttrSetType.HYOJUN_CD)
    End Sub

    ''' <summary>
    ''' 選択中のカラーのカラー名称をセットする
    ''' </summary>
    ''' <param name="poGrid">処理対象のグリッド</param>
    ''' <param name="poColumn">設定する対象の列</param>
    ''' <param name="pstrCellNm">カラーをセットするコントロールKey</param>
    ''' <remarks></remarks>
    Public Shared Sub CsSetName(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, _
                                ByVal poColumn As DataColumn, _
                                ByVal pstrCellNm As String)
        CsSetAttr(poGrid, poColumn, pstrCellNm, menAttrSetType.NAME)
    End Sub

    ''' <summary>
    ''' 選択中のカラーのカラー名称半角カナをセットする
    ''' </summary>
    ''' <param name="poGrid">処理対象のグリッド</param>
    ''' <param name="poColumn">設定する対象の列</param>
    ''' <param name="pstrCellNm">カラーをセットするコントロールKey</param>
    ''' <remarks></remarks>
    Public Shared Sub CsSetHalfKana(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, _
                                    ByVal poColumn As DataColumn, _
                                    ByVal pstrCellNm As String)

        CsSetAttr(poGrid, poColumn, pstrCellNm, menAttrSetType.HALF_KANA)

    End Sub

    ''' <summary>
    ''' 選択中のカラーの属性をセットする
    ''' </summary>
    ''' <param name="poGrid">処理対象のグリッド</param>
    ''' <param name="poColumn">処理対象グリッドの列</param>
    ''' <param name="psCellNm">設定値のコントロールNameFiled</param>
    ''' <param name="piSetType">設定値のタイプ</param>
    ''' <remarks></remarks>
    Private Shared Sub CsSetAttr(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, _
                                 ByVal poColumn As DataColumn, _
                                 ByVal psCellNm As String, _
                                 ByVal piSetType As menAttrSetType)

        Dim loRow As DataRow = Nothing
        Dim loCell As Tcl_Cmb_MColor = Nothing

        For Each loMRow As GrapeCity.Win.MultiRow.Row In poGrid.Rows
            ' The new-row placeholder has no bound DataRow, so it is skipped.
            If loMRow.IsNewRow = False Then
                ' Each other row must be bound to a DataRowView; the attribute is written straight
                ' into the underlying DataRow.
                loRow = TryCast(loMRow.DataBoundItem, DataRowView).Row
                ' The cell found under psCellNm must be a Tcl_Cmb_MColor so that its Selected
                ' properties can be read.
                loCell = loMRow.Cells(psCellNm)

                ' Example: with HYOJUN_CD, a row whose cell holds maker code "M1" gets the
                ' 標準カラーコード of the "M1" color row in poColumn.
                Select Case piSetType
                    Case menAttrSetType.HALF_KANA
                        loRow.Item(poColumn) = loCell.SelectedHalfKana
                    Case menAttrSetType.HYOJUN_CD
                        loRow.Item(poColumn) = loCell.SelectedHyojunCd
                    Case menAttrSetType.NAME
                        loRow.Item(poColumn) = loCell.SelectedName
                End Select

            End If
        Next loMRow
    End Sub
#End Region
#Region "プロパティー取得"
    ''' <summary>
    ''' 選択中のプロパティーを返す
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfGetSelectedProperty(ByVal pstrPName As String) As String
        Dim lsResult As String = String.Empty

        ' Looks up by Value, that is the maker color code, not by the displayed text.
        Return CType(Me.DataSource, dsDao.カラーマスタDataTable).GetAttr(Me.Value, pstrPName)
    End Function
#End Region
#Region "入力補完した時の設定型"
    ''' <summary>
    ''' 入力補完した時の設定型
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum menAttrSetType
        ''' <summary>
        ''' 標準カラーコード
        ''' </summary>
        HYOJUN_CD

        ''' <summary>
        ''' カラー名称
        ''' </summary>
        NAME

        ''' <summary>
        ''' Selects SelectedHalfKana in CsSetAttr.
        ''' </summary>
        HALF_KANA
    End Enum
#End Region
End Class
