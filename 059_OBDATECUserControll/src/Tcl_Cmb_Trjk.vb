Imports System.Windows.Forms
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.Observers

''' <summary>
''' 取引条件コンボボックスセル。企業・店舗・品別番号の取引条件（取引条件マスタ）を一覧にする。
''' 品別番号セルのオブザーバーとして一覧を作り直し、サブジェクトとして選択した取引条件の
''' 仕入区分・原価入力区分・原価（原価率）をオブザーバーへ渡す。
''' </summary>
Public Class Tcl_Cmb_Trjk
    Inherits clsTclCmbSubject
    Implements IObserver

#Region "メンバー変数"
    ''' <summary>
    ''' 原価区分
    ''' </summary>
    Private mGenkaKbn As String = String.Empty
    ''' <summary>
    ''' 部門コード
    ''' </summary>
    Private mDeptCd As String = String.Empty
    ''' <summary>
    ''' 店コード
    ''' </summary>
    Private mTenpoCd As String = String.Empty
    ''' <summary>
    ''' 品別番号
    ''' </summary>
    Private mHinbetsuCd As String = String.Empty
#End Region

#Region "プロパティー"
    ''' <summary>
    ''' 原価区分プロパティー
    ''' </summary>
    Public Property GenkaKbn() As String
        Get
            Return mGenkaKbn
        End Get
        Set(ByVal value As String)
            mGenkaKbn = value
        End Set
    End Property

    ''' <summary>
    ''' 選択中の取引条件の原価入力区分
    ''' </summary>
    Public ReadOnly Property SelectedGenkaInputKbn() As String
        Get
            ' Read from the row whose 取引条件 equals the current Value. It is empty when no list is
            ' bound.
            Return PfGetSelectedProperty("原価入力区分")
        End Get
    End Property

    ''' <summary>
    ''' 選択中の取引条件の原価算出区分
    ''' </summary>
    Public ReadOnly Property SelectedGenkaSansyutsuKbn() As String
        Get
            Return PfGetSelectedProperty("原価算出区分")
        End Get
    End Property

    ''' <summary>
    ''' 選択中の取引条件の原価率（未選択・未設定は 0）
    ''' </summary>
    Public ReadOnly Property SelectedGenkaRitsu() As Decimal
        Get
            Dim ldRitsu As Decimal = 0D
            ' TryParse leaves ldRitsu at 0 when the text is empty or not numeric, so an unbound or
            ' blank selection gives 0. For example, "12.5" gives 12.5.
            Decimal.TryParse(PfGetSelectedProperty("原価率"), ldRitsu)
            Return ldRitsu
        End Get
    End Property
#End Region

#Region "基本操作"
    ''' <summary>
    ''' 企業・店舗・品別番号の取引条件を一覧にする（店舗がカンマ区切りの場合は全店舗に共通の取引条件）
    ''' </summary>
    ''' <param name="pstrDeptCd">百貨店企業ＧＬＮ</param>
    ''' <param name="pstrTenpoCd">百貨店店舗ＧＬＮ</param>
    ''' <param name="pstrHinbetsuCd">品別番号</param>
    Public Sub Init(ByVal pstrDeptCd As String, ByVal pstrTenpoCd As String, ByVal pstrHinbetsuCd As String)
        ' Nothing here means "no purchase class filter". An empty string would instead take the
        ' purchase class query in PsInit.
        PsInit(pstrDeptCd, pstrTenpoCd, pstrHinbetsuCd, Nothing)
    End Sub

    ''' <summary>
    ''' 企業・店舗・品別番号の取引条件のうち、仕入区分の一致するものを一覧にする
    ''' </summary>
    ''' <param name="pstrDeptCd">百貨店企業ＧＬＮ</param>
    ''' <param name="pstrTenpoCd">百貨店店舗ＧＬＮ</param>
    ''' <param name="pstrHinbetsuCd">品別番号</param>
    ''' <param name="pstrSirKbn">仕入区分</param>
    Public Sub InitBySirKbn(ByVal pstrDeptCd As String, ByVal pstrTenpoCd As String, ByVal pstrHinbetsuCd As String, ByVal pstrSirKbn As String)
        ' Any non-Nothing pstrSirKbn, even an empty string, makes PsInit use
        ' FillByDeptTenHinSirKbn.
        PsInit(pstrDeptCd, pstrTenpoCd, pstrHinbetsuCd, pstrSirKbn)
    End Sub

    ''' <summary>
    ''' 一覧を作る。企業・店舗・品別番号のいずれかが空なら一覧を空にする。
    ''' </summary>
    Private Sub PsInit(ByVal pstrDeptCd As String, ByVal pstrTenpoCd As String, ByVal pstrHinbetsuCd As String, ByVal pstrSirKbn As String)
        Dim ltblTrjk As dsDao.取引条件マスタDataTable = Nothing
        Dim ltblTrjkTA As dsDaoTableAdapters.取引条件マスタTableAdapter = Nothing

        Try
            ' The value is cleared first, so a code from the previous list is never left selected.
            ' This holds even when the method returns early with no list.
            Me.Value = DBNull.Value

            ' The key is stored even when it is incomplete. PfCreateArg sends these fields to
            ' observers, not values from the selected row.
            mDeptCd = pstrDeptCd
            mTenpoCd = pstrTenpoCd
            mHinbetsuCd = pstrHinbetsuCd

            ' If any part of the key is empty, DataSource stays Nothing. The selected-property
            ' getters then return empty, and PfCreateArg returns an empty table.
            If String.IsNullOrEmpty(pstrDeptCd) OrElse String.IsNullOrEmpty(pstrTenpoCd) OrElse String.IsNullOrEmpty(pstrHinbetsuCd) Then
                Me.DataSource = Nothing
                Return
            End If

            ' 取引条件マスタからデータを取得する
            ltblTrjk = New dsDao.取引条件マスタDataTable
            ltblTrjkTA = New dsDaoTableAdapters.取引条件マスタTableAdapter

            ' The purchase class check comes first. So a comma-separated store list with a
            ' purchase class still uses FillByDeptTenHinSirKbn.
            If pstrSirKbn IsNot Nothing Then
                ltblTrjkTA.FillByDeptTenHinSirKbn(ltblTrjk, pstrDeptCd, pstrTenpoCd, pstrHinbetsuCd, pstrSirKbn)
            ElseIf pstrTenpoCd.IndexOf(",") = -1 Then
                ltblTrjkTA.FillByDeptTenHin(ltblTrjk, pstrDeptCd, pstrTenpoCd, pstrHinbetsuCd)
            Else
                ltblTrjkTA.FillByComplexTenpoAll(ltblTrjk, pstrDeptCd, pstrTenpoCd, pstrHinbetsuCd)
            End If

            '未選択行を追加
            Dim lRow As dsDao.取引条件マスタRow = ltblTrjk.New取引条件マスタRow
            lRow.百貨店企業ＧＬＮ = String.Empty
            lRow.百貨店店舗ＧＬＮ = String.Empty
            lRow.品別番号 = String.Empty
            lRow.取引条件 = String.Empty
            lRow.取引条件名称 = String.Empty
            ' The blank row displays a single space, while its 取引条件 value is empty.
            lRow.リスト表示用 = " "
            ltblTrjk.Rows.InsertAt(lRow, 0)

            Me.DataSource = Nothing
            ' データソースにセット
            Me.DataSource = ltblTrjk

            ' 表示属性の設定
            Me.DisplayMember = "リスト表示用"
            Me.ValueMember = "取引条件"
            Call clsMultirowUtil.CsCmbSelectHissu(Me)

        Catch ex As Exception
            ' Any exception from loading or binding ends up here. The user sees a message, and the
            ' cell keeps its cleared Value and whatever DataSource it had reached.
            MessageBox.Show("取引条件セルの初期化に失敗しました。")
        End Try
    End Sub

    ''' <summary>
    ''' 取引条件がバリューメンバーに存在するかを返す
    ''' </summary>
    ''' <param name="psTrjk">取引条件</param>
    ''' <returns>存在すればTrue</returns>
    Public Function IsInValueMember(ByVal psTrjk As String) As Boolean
        If Me.DataSource Is Nothing Then Return False

        ' A copy's view is filtered, so the bound list is not narrowed.
        Dim loView As DataView = CType(Me.DataSource, dsDao.取引条件マスタDataTable).Copy.DefaultView
        ' The blank row has an empty 取引条件, so IsInValueMember("") is True whenever a list is
        ' bound. "05" builds the filter 取引条件 = '05'.
        loView.RowFilter = "取引条件 = '" & psTrjk & "'"

        Return loView.Count > 0
    End Function
#End Region

#Region "オーバーライド"
    ''' <summary>
    ''' リストに無い値の場合、表示値を空にする
    ''' </summary>
    Protected Overrides Sub OnCellFormatting(ByVal e As GrapeCity.Win.MultiRow.CellFormattingEventArgs)
        ' A DBNull value is not Nothing, and its empty ToString matches the blank row.
        If Me.DataSource IsNot Nothing And e.Value IsNot Nothing Then
            Dim loView As DataView = CType(Me.DataSource, DataTable).Copy.DefaultView
            loView.RowFilter = String.Format("{0} = '{1}'", Me.ValueMember, e.Value.ToString)
            If loView.Count = 0 Then
                e.Value = String.Empty
            End If
            MyBase.OnCellFormatting(e)
        End If
    End Sub

    ''' <summary>
    ''' オブザーバーへ渡す引数（選択中の取引条件の仕入区分・原価入力区分・原価率）。未選択は空のテーブル。
    ''' </summary>
    Protected Overrides Function PfCreateArg() As OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable
        Dim loArg As New OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable
        Dim loRow As OBDATEC.FW.Observers.dsDao.ObserverArgsRow = Nothing

        ' With no list, or with the blank row selected, observers get a table with no rows.
        If Me.DataSource Is Nothing Then Return loArg
        If String.IsNullOrEmpty(PfGetSelectedProperty("取引条件")) Then Return loArg

        loRow = loArg.NewObserverArgsRow
        ' The key comes from the last PsInit call, while the remaining fields come from the
        ' selected row.
        loRow.百貨店企業ＧＬＮ = mDeptCd
        loRow.百貨店店舗ＧＬＮ = mTenpoCd
        loRow.品別番号 = mHinbetsuCd
        loRow.仕入区分 = PfGetSelectedProperty("仕入区分")
        loRow.原価入力区分 = PfGetSelectedProperty("原価入力区分")
        ' The 原価 column carries the 原価率 text of the selected condition.
        loRow.原価 = PfGetSelectedProperty("原価率")
        loArg.AddObserverArgsRow(loRow)

        Return loArg
    End Function

    ''' <summary>
    ''' 通知された企業・店舗・品別番号の取引条件で一覧を作り直す
    ''' </summary>
    Public Sub UpdateObserver(ByVal poSender As Object, ByVal poArg As OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable) Implements IObserver.UpdateObserver
        ' Only the first argument row is read. Rebuilding through Init clears the current value
        ' and drops any purchase class filter set by InitBySirKbn.
        Me.Init(poArg(0).百貨店企業ＧＬＮ, poArg(0).百貨店店舗ＧＬＮ, poArg(0).品別番号)
    End Sub

    ''' <summary>
    ''' 値と一覧を空にする
    ''' </summary>
    Public Sub initObserver(ByVal poSender As Object) Implements IObserver.initObserver
        Me.Value = DBNull.Value
        ' With DataSource Nothing, the getters return empty and SelectedGenkaRitsu returns 0.
        Me.DataSource = Nothing
    End Sub
#End Region

#Region "共有関数"
    ''' <summary>
    ''' 各行の取引条件セルで選択中の取引条件の原価算出区分を、行のデータの列に書き込む（新規行は除く）
    ''' </summary>
    ''' <param name="poGrid">処理対象のグリッド</param>
    ''' <param name="poColumn">設定する対象の列</param>
    ''' <param name="psCellNm">取引条件セルの名前</param>
    Public Shared Sub CsSetSansyutu(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, _
                                    ByVal poColumn As DataColumn, _
                                    ByVal psCellNm As String)
        Dim loRow As DataRow = Nothing
        Dim loCell As Tcl_Cmb_Trjk = Nothing

        For Each loMRow As GrapeCity.Win.MultiRow.Row In poGrid.Rows
            ' The new row is skipped. Every other row's DataBoundItem is cast to DataRowView to
            ' reach the bound DataRow.
            If loMRow.IsNewRow = False Then
                loRow = TryCast(loMRow.DataBoundItem, DataRowView).Row
                ' The named cell is assigned to a Tcl_Cmb_Trjk variable, so it must be that cell
                ' type.
                loCell = loMRow.Cells(psCellNm)
                ' The value is written straight into the bound data column, and an unselected cell
                ' writes an empty string.
                loRow.Item(poColumn) = loCell.SelectedGenkaSansyutsuKbn
            End If
        Next loMRow
    End Sub
#End Region

#Region "プロパティー取得"
    ''' <summary>
    ''' 選択中の取引条件の列の値を返す
    ''' </summary>
    Private Function PfGetSelectedProperty(ByVal pstrPName As String) As String
        ' With no list, every property is empty.
        If Me.DataSource Is Nothing Then Return String.Empty
        ' The row is found by the current Value, which is a 取引条件 code because PsInit sets that
        ' column as ValueMember.
        Return CType(Me.DataSource, dsDao.取引条件マスタDataTable).GetAttr(Me.Value, pstrPName)
    End Function
#End Region
End Class
