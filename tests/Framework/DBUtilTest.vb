Imports System.Data.Common
Imports System.Data.OleDb
Imports OBDATEC.FW.CustomException
Imports OBDATEC.FW.DataAccess
Imports OBDATEC.FW.DBUtil
Imports OBDATEC.FW.SystemInfo
Imports Xunit

''' <summary>
''' Each test starts from a reset database because xUnit builds a new instance of the class per
''' test, so the constructor's TestDb.Fresh runs before every Fact.
''' </summary>
Public Class DBUtilTest

    Public Sub New()
        TestDb.Fresh()
    End Sub

    ''' <summary>
    ''' A table adapter written the way the parts write theirs: its own connection, the update table
    ''' set by SetUpdateTarget, one SQL text per row (values as literals), the key count by a fill.
    ''' Rows hold 百貨店企業ＧＬＮ, a code, a name and 入力状態区分.
    ''' </summary>
    Private Class CodeAdapter
        Inherits BaseTableAdapter
        Implements IUpDelInsertable

        ''' <summary>
        ''' Target table and the two column names are pasted into every SQL text; the key column
        ''' 百貨店企業ＧＬＮ is fixed and not passed in.
        ''' </summary>
        Private ReadOnly mTable As String
        Private ReadOnly mCodeCol As String
        Private ReadOnly mNameCol As String
        ''' <summary>
        ''' Stays Nothing until SetUpdateTarget is called, so every SQL builder, GetInputJotaiKbn
        ''' and both count methods need that call first.
        ''' </summary>
        Private moTbl As DataTable
        ''' <summary>
        ''' The initializer gives each adapter instance its own connection, which stays closed until
        ''' OpenConnection.
        ''' </summary>
        Friend Property Connection As New OleDbConnection(clsAppConfig.GetDB接続文字列())
        ''' <summary>
        ''' Set by BeginTransaction and attached in GetCountByPk, because OleDb refuses a command on
        ''' a connection that has a pending transaction unless the command carries that transaction.
        ''' </summary>
        Friend Property Transaction As OleDbTransaction

        Public Sub New(ByVal psTable As String, ByVal psCodeCol As String, ByVal psNameCol As String)
            mTable = psTable
            mCodeCol = psCodeCol
            mNameCol = psNameCol
        End Sub

        ''' <summary>
        ''' The row columns are GLN, CODE and NAME whatever the database column names are, since
        ''' Quoted and GetCountByPk read these names; 入力状態区分 is only read by GetInputJotaiKbn and
        ''' never written to the database.
        ''' </summary>
        Public Shared Function NewTable() As DataTable
            Dim oTbl As New DataTable
            oTbl.Columns.Add("GLN", GetType(String))
            oTbl.Columns.Add("CODE", GetType(String))
            oTbl.Columns.Add("NAME", GetType(String))
            oTbl.Columns.Add("入力状態区分", GetType(Integer))
            Return oTbl
        End Function

        Public Sub SetUpdateTarget(ByVal poUpdateTbl As DataTable)
            moTbl = poUpdateTbl
        End Sub

        ''' <summary>
        ''' Wraps the cell's text in single quotes, e.g. a row holding "G" in GLN gives 'G'.
        ''' </summary>
        Private Function Quoted(ByVal i As Integer, ByVal psCol As String) As String
            Return "'" & moTbl.Rows(i)(psCol).ToString() & "'"
        End Function

        ''' <summary>
        ''' For 販売場所マスタ and the row ("G", "P1", "一階") this builds INSERT INTO 販売場所マスタ (百貨店企業ＧＬＮ,
        ''' 販売場所コード, 販売場所名称) VALUES ('G', 'P1', '一階').
        ''' </summary>
        Public Function CreateInsertSQL(ByVal pintRowNum As Integer) As String Implements IUpDelInsertable.CreateInsertSQL
            Return "INSERT INTO " & mTable & " (百貨店企業ＧＬＮ, " & mCodeCol & ", " & mNameCol & ") VALUES (" &
                   Quoted(pintRowNum, "GLN") & ", " & Quoted(pintRowNum, "CODE") & ", " & Quoted(pintRowNum, "NAME") & ")"
        End Function

        ''' <summary>
        ''' Only the name changes; GLN plus code is the key in the WHERE clause.
        ''' </summary>
        Public Function CreateUpdateSQL(ByVal pintRowNum As Integer) As String Implements IUpDelInsertable.CreateUpdateSQL
            Return "UPDATE " & mTable & " SET " & mNameCol & " = " & Quoted(pintRowNum, "NAME") &
                   " WHERE 百貨店企業ＧＬＮ = " & Quoted(pintRowNum, "GLN") & " AND " & mCodeCol & " = " & Quoted(pintRowNum, "CODE")
        End Function

        ''' <summary>
        ''' Deletes by the same GLN plus code key that CreateUpdateSQL and GetCountByPk use.
        ''' </summary>
        Public Function CreateDeleteSQL(ByVal pintRowNum As Integer) As String Implements IUpDelInsertable.CreateDeleteSQL
            Return "DELETE FROM " & mTable & " WHERE 百貨店企業ＧＬＮ = " & Quoted(pintRowNum, "GLN") & " AND " & mCodeCol & " = " & Quoted(pintRowNum, "CODE")
        End Function

        ''' <summary>
        ''' The DelUpsert test shows the meaning the updater gives these values: 2 deletes, 0
        ''' updates and 1 inserts.
        ''' </summary>
        Public Function GetInputJotaiKbn(ByVal pintRowNum As Integer) As Integer Implements IUpDelInsertable.GetInputJotaiKbn
            Return CInt(moTbl.Rows(pintRowNum)("入力状態区分"))
        End Function

        ''' <summary>
        ''' The result is the number of rows Fill adds, i.e. how many stored rows share this row's
        ''' GLN and code; the "?" parameters are positional, so GLN must be added before CODE.
        ''' </summary>
        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements ILoopControllable.GetCountByPk
            Dim oCmd As OleDbCommand = MyBase.GetCommand("SELECT * FROM " & mTable & " WHERE 百貨店企業ＧＬＮ = ? AND " & mCodeCol & " = ?")
            oCmd.Connection = Connection
            oCmd.Transaction = Transaction
            oCmd.Parameters.AddWithValue("?", moTbl.Rows(pintRowIndex)("GLN"))
            oCmd.Parameters.AddWithValue("?", moTbl.Rows(pintRowIndex)("CODE"))
            Dim oFound As New DataTable
            Return New OleDbDataAdapter(oCmd).Fill(oFound)
        End Function

        Public Function GetCountTargetRows() As Integer Implements ILoopControllable.GetCountTargetRows
            Return moTbl.Rows.Count
        End Function

        ''' <summary>
        ''' Shadows hides the base member of the same name, and the Implements clause binds the
        ''' interface to this version, so the updater opens this adapter's own Connection.
        ''' </summary>
        Public Shadows Sub OpenConnection() Implements ILoopControllable.OpenConnection
            Connection.Open()
        End Sub

        Public Shadows Sub CloseConnection() Implements ILoopControllable.CloseConnection
            Connection.Close()
        End Sub

        ''' <summary>
        ''' Keeps the transaction so that later GetCountByPk commands can be enlisted in it.
        ''' </summary>
        Public Shadows Function BeginTransaction() As DbTransaction Implements ILoopControllable.BeginTransaction
            Transaction = Connection.BeginTransaction()
            Return Transaction
        End Function

        Public Shadows Function GetCommand() As DbCommand Implements ILoopControllable.GetCommand
            Dim oCmd As OleDbCommand = MyBase.GetCommand()
            oCmd.Connection = Connection
            Return oCmd
        End Function
    End Class

    ''' <summary>
    ''' Counts through TestDb's own query rather than through an adapter's connection.
    ''' </summary>
    Private Shared Function Rows(ByVal psTable As String) As Integer
        Return TestDb.Query("SELECT * FROM " & psTable).Rows.Count
    End Function

    <Fact>
    Public Sub AFailingRowRollsBackEveryTableAndNamesItsRowAndAdapter()
        ' This already-stored ('G', 'N2') row is what makes oNouhin's second insert fail.
        TestDb.Execute("INSERT INTO 納品場所マスタ (百貨店企業ＧＬＮ, 納品場所ＧＬＮ, 納品場所名称) VALUES ('G', 'N2', '既存')")

        Dim oPlace As New CodeAdapter("販売場所マスタ", "販売場所コード", "販売場所名称")
        Dim oPlaceTbl As DataTable = CodeAdapter.NewTable()
        oPlaceTbl.Rows.Add("G", "P1", "一階", 1)
        oPlaceTbl.Rows.Add("G", "P2", "二階", 1)
        oPlace.SetUpdateTarget(oPlaceTbl)

        Dim oNouhin As New CodeAdapter("納品場所マスタ", "納品場所ＧＬＮ", "納品場所名称")
        Dim oNouhinTbl As DataTable = CodeAdapter.NewTable()
        oNouhinTbl.Rows.Add("G", "N1", "本館", 1)
        oNouhinTbl.Rows.Add("G", "N2", "新館", 1)
        oNouhin.SetUpdateTarget(oNouhinTbl)

        ' Inserts run in the order the lists are added: P1 and P2 are inserted first, then N1, and
        ' N2 fails.
        Dim oUpdater As New clsMultiTblUpdater
        oUpdater.CsAddInsertList(oPlace, AddressOf oPlace.CreateInsertSQL)
        oUpdater.CsAddInsertList(oNouhin, AddressOf oNouhin.CreateInsertSQL)
        Dim ex As clsDBOperateException = Assert.Throws(Of clsDBOperateException)(Sub() oUpdater.CsExecuteUpdate())

        ' The exception names the failing adapter and its row (index 1, the N2 row). Both tables
        ' are back to their start: 販売場所マスタ is empty again although its inserts had succeeded, and
        ' 納品場所マスタ holds only the seeded row.
        Assert.Same(oNouhin, ex.Adapter)
        Assert.Equal(1, ex.RowIndex)
        Assert.Equal(0, Rows("販売場所マスタ"))
        Assert.Equal(1, Rows("納品場所マスタ"))
    End Sub

    <Fact>
    Public Sub DelUpsertDeletesUpdatesAndInsertsByInputState()
        TestDb.Execute("INSERT INTO 販売場所マスタ (百貨店企業ＧＬＮ, 販売場所コード, 販売場所名称) VALUES ('G', 'P1', '一階')")
        TestDb.Execute("INSERT INTO 販売場所マスタ (百貨店企業ＧＬＮ, 販売場所コード, 販売場所名称) VALUES ('G', 'P2', '二階')")

        Dim oPlace As New CodeAdapter("販売場所マスタ", "販売場所コード", "販売場所名称")
        Dim oTbl As DataTable = CodeAdapter.NewTable()
        oTbl.Rows.Add("G", "P1", "一階", 2)
        oTbl.Rows.Add("G", "P2", "二階売場", 0)
        oTbl.Rows.Add("G", "P3", "三階", 1)
        oPlace.SetUpdateTarget(oTbl)
        ' Traced by 入力状態区分: P1 (2) is deleted, P2 (0) has its name updated to 二階売場, and P3 (1) is
        ' inserted.
        clsDBUtil.DelUpsert(oPlace, AddressOf oPlace.CreateUpdateSQL, AddressOf oPlace.CreateInsertSQL, AddressOf oPlace.CreateDeleteSQL)

        Dim oNow As DataTable = TestDb.Query("SELECT 販売場所コード, 販売場所名称 FROM 販売場所マスタ ORDER BY 販売場所コード")
        Assert.Equal({"P2:二階売場", "P3:三階"}, oNow.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString() & ":" & r(1).ToString()).ToArray())
    End Sub

End Class
