Imports System.Data.Common
Imports System.IO
Imports Xunit

' Tests share the AppDomain's DataDirectory (one fresh database folder at a time), so they run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A fresh database per test: TestDb.Fresh() sets |DataDirectory| to a new temporary folder, so the
''' program's connection string (tests/App.config, the same as the menu's) opens
''' &lt;folder&gt;/Data/BMS.mdb, created from bin/Data/*.sql on first open.
''' </summary>
Public NotInheritable Class TestDb

    Private Sub New()
    End Sub

    Private Shared mLast As String

    ''' <summary>Points |DataDirectory| at a new empty temporary folder and returns that folder (the previous one is removed).</summary>
    Public Shared Function Fresh() As String
        If mLast IsNot Nothing Then
            Try
                Directory.Delete(mLast, True)
            Catch ex As IOException
            End Try
        End If
        Dim dir As String = Path.Combine(Path.GetTempPath(), "obdatec-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        mLast = dir
        Return dir
    End Function

    ''' <summary>Runs Access SQL (? markers take the values in order) on the test database; returns the rows changed.</summary>
    Public Shared Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Dim cn As DbConnection = Jet.JetEngine.OpenConnection(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())
        Try
            Using cmd As DbCommand = Jet.JetEngine.CreateCommand(cn, Nothing, sql, values)
                Return cmd.ExecuteNonQuery()
            End Using
        Finally
            Jet.JetEngine.ReleaseConnection(cn)
        End Try
    End Function

    ''' <summary>Runs an Access SELECT (? markers take the values in order) on the test database.</summary>
    Public Shared Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim cn As DbConnection = Jet.JetEngine.OpenConnection(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())
        Try
            Using cmd As DbCommand = Jet.JetEngine.CreateCommand(cn, Nothing, sql, values)
                Dim t As New DataTable
                t.Load(Jet.JetEngine.ExecuteReader(cmd))
                Return t
            End Using
        Finally
            Jet.JetEngine.ReleaseConnection(cn)
        End Try
    End Function

End Class
