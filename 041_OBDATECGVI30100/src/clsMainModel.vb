Imports OBDATEC.FW.MVCCommon

''' <summary>
''' MainModel
''' </summary>
''' <remarks>単品別日別売上照会の検索条件と、日別売上の一覧・CSV出力データ</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>照会の単位</summary>
    Public Enum menFunctionType
        ''' <summary>単品（商品コード・ＪＡＮごと）</summary>
        Tanpin = 1
        ''' <summary>ダラー（百貨店商品コード・取引条件コードごと）</summary>
        Dollar = 2
    End Enum

    ''' <summary>一覧の左端の見出し</summary>
    Public Enum menGridType
        ''' <summary>型番／カラー／サイズ</summary>
        Kataban = 1
        ''' <summary>百貨店商品コード／取引条件コード</summary>
        HSyohin = 2
    End Enum

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property DeptGLN As String = String.Empty
    ''' <summary>選択した計上店舗ＧＬＮ</summary>
    Public Property TenpoList As List(Of String) = New List(Of String)
    ''' <summary>品別番号</summary>
    Public Property HinbetsuNo As String = String.Empty
    ''' <summary>売上日（開始 yyyy/MM/dd）</summary>
    Public Property TermDate1 As String = String.Empty
    ''' <summary>売上日（終了 yyyy/MM/dd）</summary>
    Public Property TermDate2 As String = String.Empty
    ''' <summary>照会の単位</summary>
    Public Property FunctionType As menFunctionType = menFunctionType.Tanpin
    ''' <summary>単品で照会するか</summary>
    Public ReadOnly Property IsTanpin As Boolean
        Get
            ' Only Tanpin makes this True; Dollar or any other value counts as not Tanpin.
            Return FunctionType = menFunctionType.Tanpin
        End Get
    End Property
    ''' <summary>一覧の左端の見出し</summary>
    Public ReadOnly Property GridType As menGridType
        Get
            ' GridType is derived from FunctionType and never set directly, so the heading type
            ' always agrees with the search unit. Tanpin gives Kataban, and every other value
            ' gives HSyohin; for example, Dollar gives HSyohin, which the form uses to relabel the
            ' leftmost heading.
            Return If(IsTanpin, menGridType.Kataban, menGridType.HSyohin)
        End Get
    End Property
    ''' <summary>商品ごとの売上（検索結果）</summary>
    Public Property TanpinData As dsDao2.日別売上レシート集計_単品DataTable = Nothing
    ''' <summary>商品・売上日ごとの売上（検索結果）</summary>
    Public Property DailyData As dsDao2.日別売上レシート集計_日別DataTable = Nothing
    ''' <summary>一覧（日ごとの列を持つ）</summary>
    Public Property ListData As DataTable = Nothing
    ''' <summary>CSV出力データ</summary>
    Public Property CsvData As DataTable = Nothing

End Class
