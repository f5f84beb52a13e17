''' <summary>
''' 部課（百貨店企業）情報。百貨店企業マスタから、企業ごとの項目名（品別番号・百貨店商品コード・補助コード・取引条件）と
''' 伝票の形式・最大行数・行集約方法を返す。項目名が未設定の企業は標準の項目名を返す。
''' </summary>
Public Class clsDeptInfo

#Region "定数"
    ''' <summary>
    ''' These are the default item names, returned by PfGetName when the company row leaves a name
    ''' column empty.
    ''' </summary>
    Private Const C_品別番号 As String = "品別番号"
    Private Const C_百貨店商品コード As String = "百貨店商品コード"
    Private Const C_百貨店商品補助コード As String = "百貨店商品補助コード"
    Private Const C_取引条件コード As String = "取引条件コード"
#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' 百貨店企業マスタ
    ''' </summary>
    Private mdtDept As dsDao.百貨店企業マスタDataTable = Nothing
#End Region

    ''' <summary>
    ''' Until LoadDeptInfo runs, every name is a default and every length or count is 0.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' 読み込み済みの百貨店企業マスタで作成する
    ''' </summary>
    ''' <param name="pdtDept">百貨店企業マスタ</param>
    Friend Sub New(ByVal pdtDept As dsDao.百貨店企業マスタDataTable)
        ' The given table is used for lookups without querying the database.
        mdtDept = pdtDept
    End Sub

#Region "基本操作"
    ''' <summary>
    ''' 百貨店企業マスタを読み込む
    ''' </summary>
    Public Sub LoadDeptInfo()
        Dim loTA As New dsDaoTableAdapters.百貨店企業マスタTableAdapter
        mdtDept = New dsDao.百貨店企業マスタDataTable
        ' Each call replaces the held table with a freshly loaded one.
        loTA.Fill(mdtDept)
    End Sub

    ''' <summary>
    ''' 品別番号の項目名
    ''' </summary>
    ''' <param name="psDeptGln">百貨店企業ＧＬＮ</param>
    Public Function GetHinbetsu(ByVal psDeptGln As String) As String
        ' For example, a company whose 品別番号百貨店名 is empty gets "品別番号".
        Return PfGetName(psDeptGln, "品別番号百貨店名", C_品別番号)
    End Function

    ''' <summary>
    ''' 百貨店商品コードの項目名
    ''' </summary>
    ''' <param name="psDeptGln">百貨店企業ＧＬＮ</param>
    Public Function GetHSyohin(ByVal psDeptGln As String) As String
        Return PfGetName(psDeptGln, "百貨店商品コード百貨店名", C_百貨店商品コード)
    End Function

    ''' <summary>
    ''' 百貨店商品補助コードの項目名
    ''' </summary>
    ''' <param name="psDeptGln">百貨店企業ＧＬＮ</param>
    Public Function GetHSyohinSub(ByVal psDeptGln As String) As String
        Return PfGetName(psDeptGln, "百貨店商品補助コード百貨店名", C_百貨店商品補助コード)
    End Function

    ''' <summary>
    ''' 取引条件コードの項目名
    ''' </summary>
    ''' <param name="psDeptGln">百貨店企業ＧＬＮ</param>
    Public Function GetTrjk(ByVal psDeptGln As String) As String
        Return PfGetName(psDeptGln, "取引条件コード百貨店名", C_取引条件コード)
    End Function

    ''' <summary>
    ''' 伝票形式
    ''' </summary>
    ''' <param name="psDeptGln">百貨店企業ＧＬＮ</param>
    Public Function GetDenpyoKeisiki(ByVal psDeptGln As String) As String
        Return PfGetAttr(psDeptGln, "伝票形式")
    End Function

    ''' <summary>
    ''' 伝票最大行数（未設定は 0）
    ''' </summary>
    ''' <param name="psDeptGln">百貨店企業ＧＬＮ</param>
    Public Function GetDenpyoMaxCnt(ByVal psDeptGln As String) As Integer
        Dim liCnt As Integer = 0
        ' Text that is not an integer, including an empty string, leaves 0. "30" gives 30.
        Integer.TryParse(PfGetAttr(psDeptGln, "伝票最大行数"), liCnt)
        Return liCnt
    End Function

    ''' <summary>
    ''' 伝票行集約方法
    ''' </summary>
    ''' <param name="psDeptGln">百貨店企業ＧＬＮ</param>
    Public Function GetDenpyoSyuyakuHouhou(ByVal psDeptGln As String) As String
        Return PfGetAttr(psDeptGln, "伝票行集約方法")
    End Function
#End Region

#Region "内部処理"
    ''' <summary>
    ''' 企業の桁数の列の値（未設定は 0）
    ''' </summary>
    ''' <param name="psDeptGln">百貨店企業ＧＬＮ</param>
    ''' <param name="psAttNm">桁数の列名</param>
    Friend Function GetLen(ByVal psDeptGln As String, ByVal psAttNm As String) As Integer
        Dim liLen As Integer = 0
        ' "8" gives 8, while "" or "abc" gives 0, which callers treat as "not used".
        Integer.TryParse(PfGetAttr(psDeptGln, psAttNm), liLen)
        Return liLen
    End Function

    ''' <summary>
    ''' 企業の項目名。未設定なら標準の項目名。
    ''' </summary>
    Private Function PfGetName(ByVal psDeptGln As String, ByVal psAttNm As String, ByVal psDefault As String) As String
        Dim lsName As String = PfGetAttr(psDeptGln, psAttNm)
        ' Only null or empty falls back to the default. A name of a single space is returned as it
        ' is.
        If String.IsNullOrEmpty(lsName) Then
            Return psDefault
        End If
        Return lsName
    End Function

    ''' <summary>
    ''' 企業の行の列の値（LoadDeptInfo 前、または企業が無ければ空文字）
    ''' </summary>
    Private Function PfGetAttr(ByVal psDeptGln As String, ByVal psAttNm As String) As String
        ' With no table loaded the value is empty, which callers turn into default names or 0.
        If mdtDept Is Nothing Then Return String.Empty
        Return mdtDept.GetAttr(psDeptGln, psAttNm)
    End Function
#End Region

End Class
