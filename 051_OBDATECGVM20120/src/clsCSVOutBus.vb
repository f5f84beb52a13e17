' Builds the export table for the CSV output. PsGetCsvData copies each row of the model's
' ProfileList into a new DataTable with sixteen columns in a fixed order and stores it in the
' model's CsvData. GetCSVData then hands that table to the C10130 ICSVOutput caller.
' CsSeveralAction resets the model messages before the build. ProfileList has to be filled before
' this runs, as clsGetProfileListBus does, and four of the column headers are looked up per
' CompanyCd from clsDeptInfo rather than fixed in code.
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.CommonProc

''' ------------------------------------------------------------------------
''' <summary>
''' CSVOutビジネスクラス
''' </summary>
''' <remarks>
''' <para>作成日:2012/08/21</para>
''' </remarks>
''' ------------------------------------------------------------------------
Public Class clsCSVOutBus
    Inherits clsBaseBus(Of clsMainModel)
    Implements OBDATEC.GV.C10130.ICSVOutput

    ''' <summary>CSV 出力データ（C10130 が保存する）</summary>
    Public Function GetCSVData() As DataTable Implements OBDATEC.GV.C10130.ICSVOutput.GetCSVData
        ' Returns the table PsGetCsvData last stored. CsvData has no initial value, so this is
        ' Nothing until CsSeveralAction has run at least once on this model.
        Return moModel.CsvData
    End Function

    ''' ------------------------------------------------------------------------
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">CSVOUTクラスを保持</param>
    ''' <remarks>
    ''' <para>作成日:2012/08/21</para>
    ''' </remarks>
    ''' ------------------------------------------------------------------------
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' ------------------------------------------------------------------------
    ''' <summary>
    ''' ＣＳＶ作成処理
    ''' </summary>
    ''' <remarks>
    ''' <para>作成日:2012/08/21</para>
    ''' </remarks>
    ''' ------------------------------------------------------------------------
    Protected Overrides Sub CsSeveralAction()
        ' The messages are reset through InitModelMsg before the table is built, so the run starts
        ' from a fresh message state.
        moModel.InitModelMsg()
        PsGetCsvData()
    End Sub

    ''' ------------------------------------------------------------------------
    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <remarks>
    ''' <para>作成日:2012/08/21</para>
    ''' </remarks>
    ''' ------------------------------------------------------------------------
    Private Sub PsGetCsvData()
        Dim dttCsvData As dsDao.プロファイル確認DataTable = New dsDao.プロファイル確認DataTable           'CSV出力のデータを保持変数
        ' The rows come from the ProfileList set by the list search. If ProfileList is Nothing,
        ' reading its Rows below throws, so the search must have run on this same model first.
        dttCsvData = moModel.ProfileList
        Dim dtbExportFileData As DataTable
        '■商品区分一覧項目の取得
        Dim strHinbetsu As String = String.Empty '品別番号
        Dim deptInfo As New OBDATEC.UserControll.clsDeptInfo
        ' LoadDeptInfo is called before the Get methods. Each Get reads a header text for the
        ' current CompanyCd, and the four strings become the column names at zero-based positions
        ' 7 to 10.
        deptInfo.LoadDeptInfo()
        strHinbetsu = deptInfo.GetHinbetsu(moModel.CompanyCd)           '品別番号の項目を取得
        Dim strHSyohin As String = String.Empty '百貨店商品コード
        strHSyohin = deptInfo.GetHSyohin(moModel.CompanyCd)             '百貨店商品コードの項目を取得
        Dim strHSyohinSub As String = String.Empty '百貨店補助コード
        strHSyohinSub = deptInfo.GetHSyohinSub(moModel.CompanyCd)       '百貨店補助コードの項目を取得
        Dim strTrjk As String = String.Empty '取引条件コードを保持
        strTrjk = deptInfo.GetTrjk(moModel.CompanyCd)                   '取引条件コードの項目を取得

        dtbExportFileData = New DataTable()


        ' The column order here is the contract with the loop below, which fills cells by
        ' position, not by name. Inserting or moving a column needs the same change to the
        ' assignment sequence. Columns.Add throws when a name is already present, so the four
        ' looked-up headers must differ from each other and from the fixed names.
        dtbExportFileData.Columns.Add("型番")
        dtbExportFileData.Columns.Add("レシート商品名")
        dtbExportFileData.Columns.Add("ＪＡＮ")
        ' Typed columns (Decimal, Date) convert the assigned value when a cell is set. A source
        ' value that cannot be converted raises an error while the row is being filled, and DBNull
        ' is stored as is.
        dtbExportFileData.Columns.Add("ＪＡＮ売価", GetType(Decimal))
        dtbExportFileData.Columns.Add("メーカーブランド")
        dtbExportFileData.Columns.Add("有効日", GetType(Date))
        dtbExportFileData.Columns.Add("店舗")
        dtbExportFileData.Columns.Add(strHinbetsu)
        dtbExportFileData.Columns.Add(strHSyohin)
        dtbExportFileData.Columns.Add(strHSyohinSub)
        dtbExportFileData.Columns.Add(strTrjk)
        dtbExportFileData.Columns.Add("仕入区分")
        dtbExportFileData.Columns.Add("原価入力区分")
        dtbExportFileData.Columns.Add("原価率", GetType(Decimal))
        dtbExportFileData.Columns.Add("原価", GetType(Decimal))
        dtbExportFileData.Columns.Add("登録日時", GetType(Date))


        ' Produces one output row per source row. An empty ProfileList yields a table that has the
        ' headers and no rows.
        For Each drProf As DataRow In dttCsvData.Rows
            Dim drw As DataRow = dtbExportFileData.NewRow
            Dim intIdx As Integer = 0

            ' intIdx steps from 0 to 15, so each source field lands in the column added at the
            ' same position. For example, 百貨店店舗ＧＬＮ goes to index 6, the 店舗 column, and 品別番号 goes
            ' to index 7, whose header is the text in strHinbetsu.
            drw.Item(intIdx) = drProf("取引先型番")
            intIdx = intIdx + 1
            drw.Item(intIdx) = drProf("レシート商品名")
            intIdx = intIdx + 1
            drw.Item(intIdx) = drProf("商品コード_ＧＴＩＮ")
            intIdx = intIdx + 1
            drw.Item(intIdx) = drProf("JAN売価")
            intIdx = intIdx + 1
            drw.Item(intIdx) = drProf("メーカーブランド")
            intIdx = intIdx + 1
            drw.Item(intIdx) = drProf("有効日")
            intIdx = intIdx + 1
            drw.Item(intIdx) = drProf("百貨店店舗ＧＬＮ")
            intIdx = intIdx + 1
            drw.Item(intIdx) = drProf("品別番号")
            intIdx = intIdx + 1
            drw.Item(intIdx) = drProf("百貨店商品コード")
            intIdx = intIdx + 1
            drw.Item(intIdx) = drProf("百貨店補助コード")
            intIdx = intIdx + 1
            drw.Item(intIdx) = drProf("取引条件コード")
            intIdx = intIdx + 1
            ' The 仕入区分 column is filled from 出力用_仕入区分, and the 原価率 and 原価 columns are filled from
            ' 表示原価率 and 表示原価.
            drw.Item(intIdx) = drProf("出力用_仕入区分")
            intIdx = intIdx + 1
            drw.Item(intIdx) = drProf("原価入力区分")
            intIdx = intIdx + 1
            drw.Item(intIdx) = drProf("表示原価率")
            intIdx = intIdx + 1
            drw.Item(intIdx) = drProf("表示原価")
            intIdx = intIdx + 1
            drw.Item(intIdx) = drProf("初回作成日")

            ' The row is added only after all sixteen cells are set, so a conversion error stops
            ' the build before a partial row enters the table.
            dtbExportFileData.Rows.Add(drw)
        Next drProf

        '出力用データテーブルのセット
        moModel.CsvData = dtbExportFileData
    End Sub

End Class
