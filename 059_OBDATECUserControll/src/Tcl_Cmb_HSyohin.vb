' Combo cell listing department-store product codes from 百貨店商品コードマスタ for one department, store and
' 品別番号. Init and InitForGyoumu both clear the value and bind nothing if a key is missing;
' otherwise they fill the table, prepend a blank row and bind it, showing リスト表示用 and storing
' 百貨店商品コード. InitForGyoumu also filters by a tax argument. As an observer, UpdateObserver re-runs
' Init with the keys from the first argument row, and initObserver clears both the value and the
' list.
Imports System.Windows.Forms
Imports OBDATEC.FW.Observers
Imports OBDATEC.FW.CommonProc

Public Class Tcl_Cmb_HSyohin
    Inherits GrapeCity.Win.MultiRow.ComboBoxCell
    Implements IObserver


#Region "メンバー変数"
    ''' <summary>
    ''' 税区分
    ''' </summary>
    ''' <remarks></remarks>
    Private mZeiKbn As String = String.Empty
#End Region
#Region "プロパティー"
    ''' <summary>
    ''' 税区分プロパティー
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZeiKbn() As String
        Get
            Return mZeiKbn
        End Get
        Set(ByVal value As String)
            mZeiKbn = value
        End Set
    End Property
#End Region
#Region "初期化処理"
    ''' <summary>
    ''' Me.DataSourceを設定する。
    ''' </summary>
    ''' <param name="pstrDeptCd"></param>
    ''' <param name="pstrTenpoCd"></param>
    ''' <param name="pstrHinbetsuCd"></param>
    ''' <remarks></remarks>
    Public Sub Init(ByVal pstrDeptCd As String, ByVal pstrTenpoCd As String, ByVal pstrHinbetsuCd As String)
        Dim ltblHSyohinCode As dsDao.百貨店商品コードマスタDataTable = Nothing
        Dim ltblHSyohinCodeTA As dsDaoTableAdapters.百貨店商品コードマスタTableAdapter = Nothing

        Try

            ' Cleared first so a value from the previous list never survives a reload, including
            ' the early returns below.
            Me.Value = DBNull.Value

            ' パラメータのチェック
            ' 部門コードのチェック
            If String.IsNullOrEmpty(pstrDeptCd) Then
                Me.DataSource = Nothing
                Return
            End If

            ' 店舗コードのチェック
            If String.IsNullOrEmpty(pstrTenpoCd) Then
                Me.DataSource = Nothing
                Return
            End If

            ' シテム番号のチェック
            If String.IsNullOrEmpty(pstrHinbetsuCd) Then
                Me.DataSource = Nothing
                Return
            End If

            ' 百貨店商品コードマスタからデータを取得する
            ltblHSyohinCode = New dsDao.百貨店商品コードマスタDataTable
            ltblHSyohinCodeTA = New dsDaoTableAdapters.百貨店商品コードマスタTableAdapter

            ' A comma in the store code, e.g. "A,B", sends it to the combined-store query; a
            ' single code uses the single-store query.
            If pstrTenpoCd.IndexOf(",") = -1 Then
                ltblHSyohinCodeTA.FillByDeptTenHin(ltblHSyohinCode, pstrDeptCd, pstrTenpoCd, pstrHinbetsuCd)
            Else
                ltblHSyohinCodeTA.FillByComplexTenpoAll(ltblHSyohinCode, pstrDeptCd, pstrTenpoCd, pstrHinbetsuCd)
            End If

            Dim lRow As dsDao.百貨店商品コードマスタRow = ltblHSyohinCode.New百貨店商品コードマスタRow
            lRow.百貨店企業ＧＬＮ = String.Empty
            lRow.百貨店店舗ＧＬＮ = String.Empty
            lRow.品別番号 = String.Empty
            lRow.百貨店商品コード = String.Empty
            lRow.百貨店商品コード名称 = String.Empty
            ' The blank row shows a single space and stores an empty code.
            lRow.リスト表示用 = " "

            ' Inserted at 0 so the blank entry stays first.
            ltblHSyohinCode.Rows.InsertAt(lRow, 0)

            Me.DataSource = Nothing
            ' データソースにセット
            Me.DataSource = ltblHSyohinCode

            ' 表示属性の設定
            Me.DisplayMember = "リスト表示用"
            Me.ValueMember = "百貨店商品コード"
            Call clsMultirowUtil.CsCmbSelectHissu(Me)

        Catch ex As Exception
            ' Errors are shown to the user and not rethrown, so the caller sees no failure and the
            ' list may stay as it was before the error.
            MessageBox.Show("百貨店商品コードセルの初期化に失敗しました。")
        End Try

    End Sub

    ''' <summary>
    ''' 業務用。登録済みの百貨店商品コードをコンボボックスに表示できるようにする対応
    ''' </summary>
    ''' <param name="pstrDeptCd"></param>
    ''' <param name="pstrTenpoCd"></param>
    ''' <param name="pstrHinbetsuCd"></param>
    ''' <param name="pstrTax"></param>
    ''' <remarks></remarks>
    Public Sub InitForGyoumu(ByVal pstrDeptCd As String, ByVal pstrTenpoCd As String, ByVal pstrHinbetsuCd As String, ByVal pstrTax As String)
        ' Same flow as Init, except that the fill also passes pstrTax and there is no comma
        ' branch, so the store code goes to one query as given.
        Dim ltblHSyohinCode As dsDao.百貨店商品コードマスタDataTable = Nothing
        Dim ltblHSyohinCodeTA As dsDaoTableAdapters.百貨店商品コードマスタTableAdapter = Nothing

        Try

            Me.Value = DBNull.Value

            ' パラメータのチェック
            ' 部門コードのチェック
            If String.IsNullOrEmpty(pstrDeptCd) Then
                Me.DataSource = Nothing
                Return
            End If

            ' 店舗コードのチェック
            If String.IsNullOrEmpty(pstrTenpoCd) Then
                Me.DataSource = Nothing
                Return
            End If

            ' シテム番号のチェック
            If String.IsNullOrEmpty(pstrHinbetsuCd) Then
                Me.DataSource = Nothing
                Return
            End If

            ' 百貨店商品コードマスタからデータを取得する
            ltblHSyohinCode = New dsDao.百貨店商品コードマスタDataTable
            ltblHSyohinCodeTA = New dsDaoTableAdapters.百貨店商品コードマスタTableAdapter

            ltblHSyohinCodeTA.FillByDeptTenHinTax(ltblHSyohinCode, pstrDeptCd, pstrTenpoCd, pstrHinbetsuCd, pstrTax)

            Dim lRow As dsDao.百貨店商品コードマスタRow = ltblHSyohinCode.New百貨店商品コードマスタRow
            lRow.百貨店企業ＧＬＮ = String.Empty
            lRow.百貨店店舗ＧＬＮ = String.Empty
            lRow.品別番号 = String.Empty
            lRow.百貨店商品コード = String.Empty
            lRow.百貨店商品コード名称 = String.Empty
            lRow.リスト表示用 = " "

            ltblHSyohinCode.Rows.InsertAt(lRow, 0)

            Me.DataSource = Nothing
            ' データソースにセット
            Me.DataSource = ltblHSyohinCode

            ' 表示属性の設定
            Me.DisplayMember = "リスト表示用"
            Me.ValueMember = "百貨店商品コード"
            Call clsMultirowUtil.CsCmbSelectHissu(Me)

        Catch ex As Exception
            MessageBox.Show("百貨店商品コードセルの初期化に失敗しました。")
        End Try

    End Sub

#End Region
#Region "基本操作"
    ''' <summary>
    ''' 百貨店商品コードがバリューメンバーに存在するかを返す
    ''' </summary>
    ''' <param name="psHSyohin">商品コード</param>
    ''' <returns>存在すればTrue</returns>
    ''' <remarks></remarks>
    Public Function IsInValueMember(ByVal psHSyohin As String) As Boolean
        ' With no list bound, no code can match.
        If Me.DataSource Is Nothing Then Return False

        ' Filters a copy so the bound list keeps its full view; e.g. an empty psHSyohin matches
        ' the blank row and returns True once Init has run.
        Dim loView As DataView = CType(Me.DataSource, dsDao.百貨店商品コードマスタDataTable).Copy.DefaultView
        loView.RowFilter = "百貨店商品コード = '" & psHSyohin & "'"

        If loView.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
#End Region
#Region "オーバーライド"
    ''' <summary>
    ''' セル書式設定時処理
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnCellFormatting(ByVal e As GrapeCity.Win.MultiRow.CellFormattingEventArgs)
        ' Values not found under ValueMember are formatted as empty; when the list or the value is
        ' Nothing, the base formatting is not called.
        If Me.DataSource IsNot Nothing And _
            e.Value IsNot Nothing Then

            Dim loView As DataView = _
                CType(Me.DataSource, DataTable).Copy.DefaultView
            loView.RowFilter = _
                String.Format("{0} = '{1}'", Me.ValueMember, e.Value.ToString)
            If loView.Count = 0 Then
                e.Value = String.Empty
            End If

            MyBase.OnCellFormatting(e)
        End If
    End Sub

    Public Overloads Sub UpdateObserver(ByVal poSender As Object, ByVal poArg As OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable) Implements OBDATEC.FW.Observers.IObserver.UpdateObserver
        ' Clears the value before reloading, so the cell is blank even if Init returns early.
        Me.Value = DBNull.Value
        ' Expects poArg to have a row; Tcl_Cmb_Hinbetsu.PfCreateArg fills these fields with its
        ' department code, store code and selected 品別番号.
        Me.Init(poArg(0).百貨店企業ＧＬＮ, poArg(0).百貨店店舗ＧＬＮ, poArg(0).品別番号)
    End Sub

    Public Overloads Sub initObserver(ByVal poSender As Object) Implements OBDATEC.FW.Observers.IObserver.initObserver
        ' Resets to an empty cell with no list, the same state Init leaves when a key is missing.
        Me.Value = DBNull.Value
        Me.DataSource = Nothing
    End Sub
#End Region

End Class
