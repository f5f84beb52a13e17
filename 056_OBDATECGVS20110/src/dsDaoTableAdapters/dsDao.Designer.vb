Option Strict Off
Option Explicit On

Namespace dsDaoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class 品別番号マスタ全店TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.IUpDelInsertable
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        Private moUpdateTbl As dsDao.品別番号マスタ全店DataTable = Nothing
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "品別番号マスタ全店"
            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("百貨店店舗ＧＬＮ", "百貨店店舗ＧＬＮ")
            tableMapping.ColumnMappings.Add("品別番号", "品別番号")
            tableMapping.ColumnMappings.Add("売場名称", "売場名称")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.OBDATEC.GV.S20110.My.MySettings.Default.BMSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = " SELECT   HJM.百貨店企業ＧＬＮ          "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&",HJM.百貨店店舗ＧＬＮ          "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&",HJM.百貨店店舗コード        "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&",HJM.百貨店店舗略称名         "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&",HM.品別番号          "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&",HM.売場名称  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     百貨店情報マスタ HJM  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"LEFT JOIN  品別番号マスタ HM  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ON       HM.百貨店企業ＧＬＮ = HJM.百貨店企業ＧＬＮ       "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND HM.百貨店店舗ＧＬＮ = HJM.百貨店店舗ＧＬＮ  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT          百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            品別番号マスタ"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE           (百貨店企業ＧＬＮ = ?) AND (百"& _ 
                "貨店店舗ＧＬＮ = ?) AND (品別番号 = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "百貨店企業ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "百貨店店舗ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("品別番号", Global.System.Data.OleDb.OleDbType.WChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "品別番号", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.品別番号マスタ全店DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsDao.品別番号マスタ全店DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsDao.品別番号マスタ全店DataTable = New dsDao.品別番号マスタ全店DataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDeptTenHin(ByVal dataTable As dsDao.品別番号マスタ全店DataTable, ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String, ByVal 品別番号 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            If (百貨店店舗ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(百貨店店舗ＧＬＮ,String)
            End If
            If (品別番号 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(品別番号,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByDeptTenHin(ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String, ByVal 品別番号 As String) As dsDao.品別番号マスタ全店DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            If (百貨店店舗ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(百貨店店舗ＧＬＮ,String)
            End If
            If (品別番号 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(品別番号,String)
            End If
            Dim dataTable As dsDao.品別番号マスタ全店DataTable = New dsDao.品別番号マスタ全店DataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        '''<summary>
        '''百貨店全店用別テーブル作成メソッド
        '''</summary>
        Public Sub CsFillByDeptTenpoAll(ByRef pdsDataSet As dsDao, ByVal psDeptCd As String, ByVal psTenpoList As String)
            Dim LSQLBuf As New System.Text.StringBuilder
            Dim LDsDataSet As New dsDao
            Dim LOleDbAdapter As OleDb.OleDbDataAdapter

            '実行SQLの記述
            With LSQLBuf
                .Append(" SELECT   HJM.百貨店企業ＧＬＮ ")
                .Append("         ,HJM.百貨店店舗ＧＬＮ")
                .Append("         ,HM.品別番号 ")
                .Append("         ,HM.売場名称 ")
                .Append(" FROM     百貨店情報マスタ HJM ")
                .Append(" LEFT JOIN  品別番号マスタ HM ")
                .Append(" ON       HM.百貨店企業ＧＬＮ = HJM.百貨店企業ＧＬＮ ")
                .Append("      AND HM.百貨店店舗ＧＬＮ = HJM.百貨店店舗ＧＬＮ ")
                .Append(" WHERE    HJM.百貨店企業ＧＬＮ = ? ")

                Dim LTenpoValues As System.Collections.Generic.List(Of String) = SplitTenpoList(psTenpoList)
                Dim LPlaceholders As New System.Collections.Generic.List(Of String)
                For Each LTenpo As String In LTenpoValues
                    LPlaceholders.Add("?")
                Next
                If LPlaceholders.Count > 0 Then
                    .Append("      AND HJM.百貨店店舗ＧＬＮ IN (" + String.Join(",", LPlaceholders) + ")")
                End If

            End With


            LOleDbAdapter = New OleDb.OleDbDataAdapter(LSQLBuf.ToString(), Me.Connection)
            LOleDbAdapter.SelectCommand.Parameters.AddWithValue("百貨店企業ＧＬＮ", If(psDeptCd, String.Empty))
            Dim LIdx As Integer = 0
            For Each LTenpo As String In SplitTenpoList(psTenpoList)
                LOleDbAdapter.SelectCommand.Parameters.AddWithValue("百貨店店舗ＧＬＮ" & LIdx.ToString(), LTenpo)
                LIdx += 1
            Next
            LOleDbAdapter.Fill(LDsDataSet, "品別番号マスタ全店")

            pdsDataSet = LDsDataSet

        End Sub
        
        Private Shared Function SplitTenpoList(ByVal psTenpoList As String) As System.Collections.Generic.List(Of String)
            Dim LList As New System.Collections.Generic.List(Of String)
            If String.IsNullOrEmpty(psTenpoList) Then
                Return LList
            End If
            For Each LItem As String In psTenpoList.Split(","c)
                Dim LVal As String = LItem.Trim()
                If LVal.Length = 0 Then
                    Continue For
                End If
                If LVal.Length >= 2 AndAlso LVal.StartsWith("'") AndAlso LVal.EndsWith("'") Then
                    LVal = LVal.Substring(1, LVal.Length - 2).Replace("''", "'")
                End If
                LList.Add(LVal)
            Next
            Return LList
        End Function
        
        Public Function CfGetDataByDeptTenpoAll(ByVal psDeptCd As String, ByVal psTenpoList As String) As dsDao.品別番号マスタ全店DataTable
            Dim LDsData As New dsDao
            CsFillByDeptTenpoAll(LDsData, psDeptCd, psTenpoList)
            Return LDsData.品別番号マスタ全店

        End Function
        
        Public Sub DelUpsert(ByVal poUpdateTbl As dsDao.品別番号マスタ全店DataTable)

            moUpdateTbl = poUpdateTbl
            OBDATEC.FW.DBUtil.clsDBUtil.DelUpsert(Me, AddressOf CreateUpdateSQL, AddressOf CreateInsertSQL, AddressOf CreateDeleteSQL)
            moUpdateTbl = Nothing

        End Sub
        
        Public Function CreateUpdateSQL(ByVal pintRowNum As Integer) As String Implements OBDATEC.FW.DBUtil.IUpDelInsertable.CreateUpdateSQL

            Dim LRow As dsDao.品別番号マスタ全店Row = moUpdateTbl.Item(pintRowNum)
            Dim LSQLBuf As New System.Text.StringBuilder

            With LSQLBuf
                .Append("UPDATE  品別番号マスタ ")
                .Append(" SET   ")

                .AppendFormat(" 売場名称 = {0} ", OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(LRow, moUpdateTbl.売場名称Column))

                .Append(" WHERE   百貨店企業ＧＬＮ = '" & LRow.百貨店企業ＧＬＮ.Replace("'", "''") & "' AND")
                .Append("         百貨店店舗ＧＬＮ = '" & LRow.百貨店店舗ＧＬＮ.Replace("'", "''") & "' AND")
                .Append("         品別番号 = '" & LRow.品別番号.Replace("'", "''") & "' ")

            End With

            Return LSQLBuf.ToString()

        End Function
        
        Public Function CreateDeleteSQL(ByVal pintRowNum As Integer) As String Implements OBDATEC.FW.DBUtil.IUpDelInsertable.CreateDeleteSQL

            Dim LRow As dsDao.品別番号マスタ全店Row = moUpdateTbl.Item(pintRowNum)
            Dim LSQLBuf As New System.Text.StringBuilder

            With LSQLBuf
                .Append("DELETE FROM 品別番号マスタ ")
                .Append(" WHERE   百貨店企業ＧＬＮ = '" & LRow.百貨店企業ＧＬＮ.Replace("'", "''") & "' AND ")
                .Append("         百貨店店舗ＧＬＮ = '" & LRow.百貨店店舗ＧＬＮ.Replace("'", "''") & "' AND ")
                .Append("         品別番号 = '" & LRow.品別番号.Replace("'", "''") & "' ")
            End With

            Return LSQLBuf.ToString()

        End Function
        
        Public Function CreateInsertSQL(ByVal pintRowNum As Integer) As String Implements OBDATEC.FW.DBUtil.IUpDelInsertable.CreateInsertSQL

            'Insert文を生成後返却
            Dim LRow As dsDao.品別番号マスタ全店Row = moUpdateTbl.Item(pintRowNum)
            Dim LSQLBuf As New System.Text.StringBuilder

            With LSQLBuf
                .Append("INSERT INTO 品別番号マスタ( ")
                .Append("            百貨店企業ＧＬＮ ")
                .Append("           ,百貨店店舗ＧＬＮ ")
                .Append("           ,品別番号  ")
                .Append("           ,売場名称  ")

                .Append(" ) VALUES ")

                .Append(" ( ")
                .Append("         " & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(LRow, moUpdateTbl.百貨店企業ＧＬＮColumn) & " ")
                .Append(",        " & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(LRow, moUpdateTbl.百貨店店舗ＧＬＮColumn) & " ")
                .Append(",        " & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(LRow, moUpdateTbl.品別番号Column) & " ")
                .Append(",        " & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(LRow, moUpdateTbl.売場名称Column) & " ")

                .Append(" ) ")

            End With

            Return LSQLBuf.ToString()

        End Function
        
        Public Shadows Function BeginTransaction() As System.Data.Common.DbTransaction Implements OBDATEC.FW.DBUtil.IUpDelInsertable.BeginTransaction
            Me.Transaction = Me.Connection.BeginTransaction
            Return Me.Transaction
        End Function
        
        Public Shadows Sub CloseConnection() Implements OBDATEC.FW.DBUtil.IUpDelInsertable.CloseConnection
            Me.Connection.Close()
        End Sub
        
        Public Shadows Sub OpenConnection() Implements OBDATEC.FW.DBUtil.IUpDelInsertable.OpenConnection
            Me.Connection.Open()
        End Sub
        
        Public Overloads Function GetCommand() As System.Data.Common.DbCommand Implements OBDATEC.FW.DBUtil.IUpDelInsertable.GetCommand
            Dim cmd As OleDb.OleDbCommand = MyBase.GetCommand
            cmd.Connection = Me.Connection
            Return cmd
        End Function
        
        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements OBDATEC.FW.DBUtil.IUpDelInsertable.GetCountByPk

            Dim LRow As dsDao.品別番号マスタ全店Row = moUpdateTbl.Item(pintRowIndex)
            Dim Ldt As dsDao.品別番号マスタ全店DataTable = GetDataByDeptTenHin(LRow.百貨店企業ＧＬＮ, LRow.百貨店店舗ＧＬＮ, LRow.品別番号)
            Return Ldt.Rows.Count

        End Function
        
        Public Function GetCountTargetRows() As Integer Implements OBDATEC.FW.DBUtil.IUpDelInsertable.GetCountTargetRows

            Return moUpdateTbl.Rows.Count

        End Function
        
        Public Function GetInputJotaiKbn(ByVal pintRowNum As Integer) As Integer Implements OBDATEC.FW.DBUtil.IUpDelInsertable.GetInputJotaiKbn

            Return moUpdateTbl.Item(pintRowNum).入力状態区分

        End Function
        
        Public Sub SetUpdateTarget(ByVal poUpdateTbl As dsDao.品別番号マスタ全店DataTable)

            moUpdateTbl = poUpdateTbl

        End Sub
        
    End Class
    
End Namespace
