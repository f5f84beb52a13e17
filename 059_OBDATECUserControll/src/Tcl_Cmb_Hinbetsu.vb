' Combo cell listing 品別番号 entries for a department and one or more stores, acting as the subject
' whose selection feeds dependent cells. Each Init overload records the department and store
' codes, builds a list of 品別番号 rows with a blank first row, and binds it showing リスト表示用 and
' storing 品別番号. One overload queries the database; the other filters a table the caller already
' holds. PfCreateArg then packs the stored codes, the selected 品別番号 and GenkaInputKbn into one
' argument row.
Imports System.Windows.Forms
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.Observers

Public Class Tcl_Cmb_Hinbetsu
    Inherits clsTclCmbSubject

#Region "定数"
#End Region
#Region "メンバー変数"
    ''' <summary>
    ''' 原価入力区分
    ''' </summary>
    ''' <remarks></remarks>
    Private mGenkaInputKbn As String = String.Empty
    ''' <summary>
    ''' 部門コード
    ''' </summary>
    ''' <remarks></remarks>
    Private mDeptCd As String = String.Empty
    ''' <summary>
    ''' 店コード
    ''' </summary>
    ''' <remarks></remarks>
    Private mTenpoCd As String = String.Empty
#End Region
#Region "プロパティー"
    ''' <summary>
    ''' 売場名称プロパティー
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SelectedHinName() As String
        Get
            ' Requires a bound list, because PfGetSelectedProperty casts DataSource and calls
            ' GetAttr on it.
            Return PfGetSelectedProperty("売場名称")
        End Get
    End Property
    ''' <summary>
    ''' 原価入力区分プロパティー
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property GenkaInputKbn() As String
        Get
            Return mGenkaInputKbn
        End Get
        Set(ByVal value As String)
            mGenkaInputKbn = value
        End Set
    End Property
#End Region
#Region "基本操作"
    ''' <summary>
    ''' 初期化処理のオーバーライド
    ''' </summary>
    ''' <param name="pstrDeptCd"></param>
    ''' <param name="pstrTenpoCd"></param>
    ''' <remarks></remarks>
    Public Sub Init(ByVal pstrDeptCd As String, ByVal pstrTenpoCd As String)
        Dim ltblHinbetuNumber As dsDao.品別番号マスタDataTable = Nothing
        Dim ltblHinbetuNumberTA As dsDaoTableAdapters.品別番号マスタTableAdapter = Nothing

        Try
            ' Empty codes return without touching DataSource or the stored codes, so any earlier
            ' list stays bound.
            If String.IsNullOrEmpty(pstrDeptCd) = True Then Return
            If String.IsNullOrEmpty(pstrTenpoCd) = True Then Return

            mDeptCd = pstrDeptCd
            mTenpoCd = pstrTenpoCd

            ' 品別番号マスタからデータを取得する
            ltblHinbetuNumber = New dsDao.品別番号マスタDataTable
            ltblHinbetuNumberTA = New dsDaoTableAdapters.品別番号マスタTableAdapter

            ' A comma marks a multi-store code such as "A,B", which goes to the combined-store
            ' fill instead of the single-store one.
            If pstrTenpoCd.IndexOf(",") = -1 Then
                ltblHinbetuNumberTA.FillByDeptTen(ltblHinbetuNumber, pstrDeptCd, pstrTenpoCd)
            Else
                Call ltblHinbetuNumberTA.CsFillByDeptComTenpoAll(ltblHinbetuNumber, pstrDeptCd, pstrTenpoCd)
            End If

            '未選択行を追加

            Dim lRow As dsDao.品別番号マスタRow = ltblHinbetuNumber.New品別番号マスタRow
            lRow.百貨店企業ＧＬＮ = String.Empty
            lRow.百貨店店舗ＧＬＮ = String.Empty
            lRow.品別番号 = String.Empty
            lRow.売場名称 = String.Empty
            ' The blank row stores an empty 品別番号, which PfCreateArg treats as no selection.
            lRow.リスト表示用 = ""
            ltblHinbetuNumber.Rows.InsertAt(lRow, 0)

            ' データソースにセット
            Me.DataSource = ltblHinbetuNumber

            ' 表示属性の設定
            Me.DisplayMember = "リスト表示用"
            Me.ValueMember = "品別番号"
            Call clsMultirowUtil.CsCmbSelectHissu(Me)

        Catch ex As Exception
            ' The error is shown and then rethrown, so callers must still handle it.
            MessageBox.Show("品番コンボボックスセルの初期化中にエラーが発生しました。")
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' 初期化処理のオーバーロード
    ''' </summary>
    ''' <param name="pdsSource"></param>
    ''' <param name="pstrDeptCd"></param>
    ''' <param name="pstrTenpoCd"></param>
    ''' <remarks></remarks>
    Public Sub Init(ByVal pdsSource As dsDao.品別番号マスタDataTable, ByVal pstrDeptCd As String, ByVal pstrTenpoCd As String)
        Dim ltblResult As New dsDao.品別番号マスタDataTable
        Dim lRow As dsDao.品別番号マスタRow = Nothing
        Dim ltblHinNumber As DataTable = Nothing

        Try
            ' Without a caller-supplied table, falls back to the database overload.
            If pdsSource Is Nothing Then
                Init(pstrDeptCd, pstrTenpoCd)
                Return
            End If

            ' 引数の値が有効かを判定する
            If IsDBNull(pstrDeptCd) Then
                Me.DataSource = Nothing
                Return
            End If
            If IsDBNull(pstrTenpoCd) Then
                Me.DataSource = Nothing
                Return
            End If

            mDeptCd = pstrDeptCd
            mTenpoCd = pstrTenpoCd

            '品別番号の絞込み
            Dim loHin As DataView = pdsSource.Copy.DefaultView

            mDeptCd = pstrDeptCd
            ' Quotes are stripped so that the store list can be requoted below; mTenpoCd therefore
            ' keeps the unquoted form for PfCreateArg.
            mTenpoCd = pstrTenpoCd.Replace("'", "")

            ' Sorting and filtering act on a copy, so the caller's table is left as it was; the
            ' sort orders the list by 品別番号.
            loHin.Sort = "品別番号"

            ' Example: store codes "'A','B'" become "A,B" and then the filter 百貨店店舗ＧＬＮ IN(
            ' 'A','B') ; a single code "A" gives IN( 'A').
            loHin.RowFilter = "百貨店店舗ＧＬＮ IN( '" & mTenpoCd.Replace(",", "','") & "') "

            ltblHinNumber = loHin.ToTable
            ' Rows are imported into a fresh typed table so that the typed row members used below
            ' and in PfCreateArg are available.
            For Each loHinRow As DataRow In ltblHinNumber.Rows
                ltblResult.ImportRow(loHinRow)
            Next
            '未選択行を追加
            lRow = ltblResult.New品別番号マスタRow
            lRow.百貨店企業ＧＬＮ = String.Empty
            lRow.百貨店店舗ＧＬＮ = String.Empty
            lRow.品別番号 = String.Empty
            lRow.売場名称 = String.Empty
            lRow.リスト表示用 = ""

            ltblResult.Rows.InsertAt(lRow, 0)

            ' データソースにセット
            Me.DataSource = ltblResult

            ' 表示属性の設定
            Me.DisplayMember = "リスト表示用"
            Me.ValueMember = "品別番号"
            Call clsMultirowUtil.CsCmbSelectHissu(Me)

        Catch ex As Exception
            MessageBox.Show("品番コンボボックスセルの初期化中にエラーが発生しました。")
            Throw
        End Try
    End Sub
#End Region
#Region "オーバーライド"
    ''' <summary>
    ''' セル書式設定時処理のオーバーライド
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnCellFormatting(ByVal e As GrapeCity.Win.MultiRow.CellFormattingEventArgs)
        ' Same blanking rule as the other combo cells; the base formatting runs only when both the
        ' list and the value are present.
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

    ''' <summary>
    ''' 品番がValueメンバーに含まれているか
    ''' </summary>
    ''' <param name="psHinbetsu">品番</param>
    ''' <returns>存在すればTrue</returns>
    ''' <remarks></remarks>
    Public Function IsInValueMember(ByVal psHinbetsu As String) As Boolean

        If Me.DataSource Is Nothing Then Return False

        ' Works on the bound table's own DefaultView, so the filter is cleared right after
        ' counting to restore the full view.
        Dim loView As DataView = DirectCast(Me.DataSource, DataTable).DefaultView
        Dim lsRowFilter As String = _
            "品別番号 = '" & psHinbetsu & "'"
        loView.RowFilter = lsRowFilter

        Dim liCount As Integer = loView.Count
        loView.RowFilter = String.Empty

        If liCount > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    Protected Overrides Function PfCreateArg() As OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable
        Dim loArg As New OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable
        Dim loRow As OBDATEC.FW.Observers.dsDao.ObserverArgsRow = Nothing
        Dim lsDeptCd As String = String.Empty
        Dim lsTenpoCd As String = String.Empty
        Dim lsHinbetsuCd As String = String.Empty
        Dim lsGenkaInputKbn As String = String.Empty

        ' No list means no selection, so observers get an empty table.
        If Me.DataSource Is Nothing Then Return loArg

        With CType(Me.DataSource, dsDao.品別番号マスタDataTable)
            lsDeptCd = mDeptCd
            lsTenpoCd = mTenpoCd
            lsHinbetsuCd = .GetAttr(Me.Value, "品別番号")
            lsGenkaInputKbn = mGenkaInputKbn
        End With

        ' Any missing code yields an empty table; e.g. choosing the blank first row gives an empty
        ' 品別番号 and so no argument row.
        If String.IsNullOrEmpty(lsDeptCd) Then Return loArg
        If String.IsNullOrEmpty(lsTenpoCd) Then Return loArg
        If String.IsNullOrEmpty(lsHinbetsuCd) Then Return loArg

        loRow = loArg.NewObserverArgsRow
        ' The department and store codes travel in the GLN fields, which
        ' Tcl_Cmb_HSyohin.UpdateObserver passes on to its Init.
        loRow.百貨店企業ＧＬＮ = lsDeptCd
        loRow.百貨店店舗ＧＬＮ = lsTenpoCd
        loRow.品別番号 = lsHinbetsuCd
        loRow.原価入力区分 = lsGenkaInputKbn
        loArg.AddObserverArgsRow(loRow)

        Return loArg
    End Function
#End Region
#Region "プロパティー取得"
    ''' <summary>
    ''' 選択された行のプロパティーを返す
    ''' </summary>
    ''' <value></value>
    ''' <returns>プロパティー値</returns>
    ''' <remarks></remarks>
    Private Function PfGetSelectedProperty(ByVal pstrPName As String) As String
        Dim lsResult As String = String.Empty

        ' Looks up by the shown text rather than by Value, unlike Tcl_Cmb_MColor, which uses
        ' Value.
        Return CType(Me.DataSource, dsDao.品別番号マスタDataTable).GetAttr(Me.DisplayText, pstrPName)
    End Function
#End Region
End Class
