Option Strict Off
Option Explicit On

Imports OBDATEC.FW.CommonProc

Namespace dsDaoTableAdapters
    
    Partial Public Class 実績ヘダーTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.ILoopControllable

        Private moTbl As dsDao.実績ヘダーDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update( _
                    ByVal 百貨店企業コード As String, _
                    ByVal 百貨店企業名 As String, _
                    ByVal 仕入企業コード As String, _
                    ByVal 仕入企業名 As String, _
                    ByVal 送受信ステータス As Global.System.Nullable(Of Short), _
                    ByVal ダラー単品区分 As String, _
                    ByVal 発注伝票番号 As String, _
                    ByVal 納品提案番号 As String, _
                    ByVal 発注集約管理番号 As String, _
                    ByVal 出荷伝票番号 As String, _
                    ByVal 販売場所コード As String, _
                    ByVal 品別番号 As String, _
                    ByVal 仕入区分 As String, _
                    ByVal 仕入区分名称 As String, _
                    ByVal 納入指定日 As Global.System.Nullable(Of Date), _
                    ByVal 納入提案日 As Global.System.Nullable(Of Date), _
                    ByVal 発注希望日 As Global.System.Nullable(Of Date), _
                    ByVal 店出予定日 As Global.System.Nullable(Of Date), _
                    ByVal 出荷予定日 As Global.System.Nullable(Of Date), _
                    ByVal 納品予定日 As Global.System.Nullable(Of Date), _
                    ByVal 発注日 As Global.System.Nullable(Of Date), _
                    ByVal 納品検品日 As Global.System.Nullable(Of Date), _
                    ByVal 発注形態 As String, _
                    ByVal 発注メモ As String, _
                    ByVal 仕入企業事業所ＧＬＮ As String, _
                    ByVal 仕入企業事業所コード As String, _
                    ByVal 販売場所区分 As String, _
                    ByVal 店出場所コード As String, _
                    ByVal 店出場所名 As String, _
                    ByVal 売場名 As String, _
                    ByVal 代行ＡＳＮ As String, _
                    ByVal ＡＳＮ作成者指示 As String, _
                    ByVal 納入形態 As String, _
                    ByVal 値札発行区分 As String, _
                    ByVal 値札方法 As String, _
                    ByVal 直接納品先ＧＬＮ As String, _
                    ByVal 直接納品場所名 As String, _
                    ByVal 納入先ＧＬＮ As String, _
                    ByVal 納入先名称 As String, _
                    ByVal 商品出荷元ＧＬＮ As String, _
                    ByVal 発注担当者コード As String, _
                    ByVal 発注担当者名 As String, _
                    ByVal 発注担当電話番号 As String, _
                    ByVal 発注承認者コード As String, _
                    ByVal 税区分 As String, _
                    ByVal 税率 As Global.System.Nullable(Of Decimal), _
                    ByVal 検品条件 As String, _
                    ByVal 納品提案売価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal 納品提案原価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal 納品提案原価消費税金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal 納品提案発注数量合計 As Global.System.Nullable(Of Decimal), _
                    ByVal 発注伝票売価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal 発注伝票原価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal 発注伝票原価消費税金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal 発注伝票発注数量合計 As Global.System.Nullable(Of Decimal), _
                    ByVal 出荷伝票売価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal 出荷伝票原価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal 出荷伝票原価消費税金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal 出荷伝票発注数量合計 As Global.System.Nullable(Of Decimal), _
                    ByVal 検品受領伝票売価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal 検品受領伝票原価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal 検品受領伝票原価消費税金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal 納品実検品数量 As Global.System.Nullable(Of Decimal), _
                    ByVal 納品受入確定数量 As Global.System.Nullable(Of Decimal), _
                    ByVal 初回作成日 As Global.System.Nullable(Of Date), _
                    ByVal 最終更新日 As Global.System.Nullable(Of Date), _
                    ByVal Original_百貨店企業ＧＬＮ As String, _
                    ByVal Original_百貨店企業コード As String, _
                    ByVal Original_百貨店企業名 As String, _
                    ByVal Original_仕入企業ＧＬＮ As String, _
                    ByVal Original_仕入企業コード As String, _
                    ByVal Original_仕入企業名 As String, _
                    ByVal Original_送受信ステータス As Global.System.Nullable(Of Short), _
                    ByVal Original_ダラー単品区分 As String, _
                    ByVal Original_伝票番号 As String, _
                    ByVal Original_発注伝票番号 As String, _
                    ByVal Original_納品提案番号 As String, _
                    ByVal Original_発注集約管理番号 As String, _
                    ByVal Original_出荷伝票番号 As String, _
                    ByVal Original_販売場所コード As String, _
                    ByVal Original_品別番号 As String, _
                    ByVal Original_仕入区分 As String, _
                    ByVal Original_仕入区分名称 As String, _
                    ByVal Original_納入指定日 As Global.System.Nullable(Of Date), _
                    ByVal Original_納入提案日 As Global.System.Nullable(Of Date), _
                    ByVal Original_発注希望日 As Global.System.Nullable(Of Date), _
                    ByVal Original_店出予定日 As Global.System.Nullable(Of Date), _
                    ByVal Original_出荷予定日 As Global.System.Nullable(Of Date), _
                    ByVal Original_納品予定日 As Global.System.Nullable(Of Date), _
                    ByVal Original_発注日 As Global.System.Nullable(Of Date), _
                    ByVal Original_納品検品日 As Global.System.Nullable(Of Date), _
                    ByVal Original_発注形態 As String, _
                    ByVal Original_発注メモ As String, _
                    ByVal Original_仕入企業事業所ＧＬＮ As String, _
                    ByVal Original_仕入企業事業所コード As String, _
                    ByVal Original_販売場所区分 As String, _
                    ByVal Original_店出場所コード As String, _
                    ByVal Original_店出場所名 As String, _
                    ByVal Original_売場名 As String, _
                    ByVal Original_代行ＡＳＮ As String, _
                    ByVal Original_ＡＳＮ作成者指示 As String, _
                    ByVal Original_納入形態 As String, _
                    ByVal Original_値札発行区分 As String, _
                    ByVal Original_値札方法 As String, _
                    ByVal Original_直接納品先ＧＬＮ As String, _
                    ByVal Original_直接納品場所名 As String, _
                    ByVal Original_納入先ＧＬＮ As String, _
                    ByVal Original_納入先名称 As String, _
                    ByVal Original_商品出荷元ＧＬＮ As String, _
                    ByVal Original_発注担当者コード As String, _
                    ByVal Original_発注担当者名 As String, _
                    ByVal Original_発注担当電話番号 As String, _
                    ByVal Original_発注承認者コード As String, _
                    ByVal Original_税区分 As String, _
                    ByVal Original_税率 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_検品条件 As String, _
                    ByVal Original_納品提案売価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_納品提案原価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_納品提案原価消費税金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_納品提案発注数量合計 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_発注伝票売価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_発注伝票原価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_発注伝票原価消費税金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_発注伝票発注数量合計 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_出荷伝票売価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_出荷伝票原価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_出荷伝票原価消費税金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_出荷伝票発注数量合計 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_検品受領伝票売価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_検品受領伝票原価金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_検品受領伝票原価消費税金額合計 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_納品実検品数量 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_納品受入確定数量 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_初回作成日 As Global.System.Nullable(Of Date), _
                    ByVal Original_最終更新日 As Global.System.Nullable(Of Date)) As Integer

            Return Me.Update( _
                    Original_百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, Original_仕入企業ＧＬＮ, 仕入企業コード, 仕入企業名, 送受信ステータス, ダラー単品区分, Original_伝票番号, 発注伝票番号,
                    納品提案番号, 発注集約管理番号, 出荷伝票番号, 販売場所コード, 品別番号, 仕入区分, 仕入区分名称, 納入指定日, 納入提案日, 発注希望日, 店出予定日, 出荷予定日, 納品予定日, 発注日, 納品検品日, 発注形態, 発注メモ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード, 販売場所区分, 店出場所コード, 店出場所名, 売場名, 代行ＡＳＮ, ＡＳＮ作成者指示, 納入形態, 値札発行区分, 値札方法,
                    直接納品先ＧＬＮ, 直接納品場所名, 納入先ＧＬＮ, 納入先名称, 商品出荷元ＧＬＮ, 発注担当者コード, 発注担当者名, 発注担当電話番号, 発注承認者コード, 税区分, 税率, 検品条件, 納品提案売価金額合計, 納品提案原価金額合計, 納品提案原価消費税金額合計, 納品提案発注数量合計, 発注伝票売価金額合計, 発注伝票原価金額合計, 発注伝票原価消費税金額合計, 発注伝票発注数量合計, 出荷伝票売価金額合計, 出荷伝票原価金額合計, 出荷伝票原価消費税金額合計, 出荷伝票発注数量合計, 検品受領伝票売価金額合計, 検品受領伝票原価金額合計, 検品受領伝票原価消費税金額合計, 納品実検品数量, 納品受入確定数量, 初回作成日, 最終更新日,
                    Original_百貨店企業ＧＬＮ, Original_百貨店企業コード, Original_百貨店企業名, Original_仕入企業ＧＬＮ, Original_仕入企業コード, Original_仕入企業名, Original_送受信ステータス, Original_ダラー単品区分, Original_伝票番号, Original_発注伝票番号,
                    Original_納品提案番号, Original_発注集約管理番号, Original_出荷伝票番号, Original_販売場所コード, Original_品別番号, Original_仕入区分, Original_仕入区分名称, Original_納入指定日, Original_納入提案日, Original_発注希望日, Original_店出予定日, Original_出荷予定日, Original_納品予定日, Original_発注日, Original_納品検品日, Original_発注形態, Original_発注メモ, Original_仕入企業事業所ＧＬＮ, Original_仕入企業事業所コード, Original_販売場所区分, Original_店出場所コード, Original_店出場所名, Original_売場名, Original_代行ＡＳＮ, Original_ＡＳＮ作成者指示, Original_納入形態, Original_値札発行区分, Original_値札方法,
                    Original_直接納品先ＧＬＮ, Original_直接納品場所名, Original_納入先ＧＬＮ, Original_納入先名称, Original_商品出荷元ＧＬＮ, Original_発注担当者コード, Original_発注担当者名, Original_発注担当電話番号, Original_発注承認者コード, Original_税区分, Original_税率, Original_検品条件, Original_納品提案売価金額合計, Original_納品提案原価金額合計, Original_納品提案原価消費税金額合計, Original_納品提案発注数量合計, Original_発注伝票売価金額合計, Original_発注伝票原価金額合計, Original_発注伝票原価消費税金額合計, Original_発注伝票発注数量合計, Original_出荷伝票売価金額合計, Original_出荷伝票原価金額合計, Original_出荷伝票原価消費税金額合計, Original_出荷伝票発注数量合計, Original_検品受領伝票売価金額合計, Original_検品受領伝票原価金額合計, Original_検品受領伝票原価消費税金額合計, Original_納品実検品数量, Original_納品受入確定数量, Original_初回作成日, Original_最終更新日)
        End Function

        Public Sub SetUpdateTarget(ByVal poUpdateTbl As dsDao.実績ヘダーDataTable)
            Me.moTbl = poUpdateTbl
        End Sub

        Public Function GetInsertSQL(ByVal pintRowIndex As Integer) As String
            Dim oRow As dsDao.実績ヘダーRow = Me.moTbl(pintRowIndex)
            Dim dtmNow As String = FormatDateTime(Now(), DateFormat.GeneralDate)

            Dim osbBuffer As New System.Text.StringBuilder

            osbBuffer.AppendLine(" insert into 実績ヘダー( ")
            osbBuffer.AppendLine(" 百貨店企業ＧＬＮ, ")
            osbBuffer.AppendLine(" 百貨店企業コード, ")
            osbBuffer.AppendLine(" 百貨店企業名, ")
            osbBuffer.AppendLine(" 仕入企業ＧＬＮ, ")
            osbBuffer.AppendLine(" 仕入企業コード, ")
            osbBuffer.AppendLine(" 仕入企業名, ")
            osbBuffer.AppendLine(" 送受信ステータス, ")
            osbBuffer.AppendLine(" ダラー単品区分, ")
            osbBuffer.AppendLine(" 伝票番号, ")
            osbBuffer.AppendLine(" 納品提案番号, ")
            osbBuffer.AppendLine(" 発注集約管理番号, ")
            osbBuffer.AppendLine(" 販売場所コード, ")
            osbBuffer.AppendLine(" 品別番号, ")
            osbBuffer.AppendLine(" 仕入区分, ")
            osbBuffer.AppendLine(" 仕入区分名称, ")
            osbBuffer.AppendLine(" 納入提案日, ")
            osbBuffer.AppendLine(" 発注希望日, ")
            osbBuffer.AppendLine(" 発注形態, ")
            osbBuffer.AppendLine(" 発注メモ, ")
            osbBuffer.AppendLine(" 仕入企業事業所ＧＬＮ, ")
            osbBuffer.AppendLine(" 仕入企業事業所コード, ")
            osbBuffer.AppendLine(" 販売場所区分, ")
            osbBuffer.AppendLine(" 店出場所コード, ")
            osbBuffer.AppendLine(" 店出場所名, ")
            osbBuffer.AppendLine(" 売場名, ")
            osbBuffer.AppendLine(" 直接納品先ＧＬＮ, ")
            osbBuffer.AppendLine(" 直接納品場所名, ")
            osbBuffer.AppendLine(" 納入先ＧＬＮ, ")
            osbBuffer.AppendLine(" 納入先名称, ")
            osbBuffer.AppendLine(" 商品出荷元ＧＬＮ, ")
            osbBuffer.AppendLine(" 税区分, ")
            osbBuffer.AppendLine(" 税率, ")
            osbBuffer.AppendLine(" 納品提案売価金額合計, ")
            osbBuffer.AppendLine(" 納品提案原価金額合計, ")
            osbBuffer.AppendLine(" 納品提案原価消費税金額合計, ")
            osbBuffer.AppendLine(" 納品提案発注数量合計, ")
            osbBuffer.AppendLine(" 初回作成日, ")
            osbBuffer.AppendLine(" 最終更新日 ")
            osbBuffer.AppendLine(" ) ")
            osbBuffer.AppendLine(" values( ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.百貨店企業ＧＬＮColumn) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.百貨店企業コードColumn) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.百貨店企業名Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.仕入企業ＧＬＮColumn) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.仕入企業コードColumn) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.仕入企業名Column) & " , ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.送受信ステータスColumn) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.ダラー単品区分Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.伝票番号Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.納品提案番号Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.発注集約管理番号Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.販売場所コードColumn) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.品別番号Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.仕入区分Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.仕入区分名称Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.納入提案日Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.発注希望日Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.発注形態Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.発注メモColumn) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.仕入企業事業所ＧＬＮColumn) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.仕入企業事業所コードColumn) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.販売場所区分Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.店出場所コードColumn) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.店出場所名Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.売場名Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.直接納品先ＧＬＮColumn) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.直接納品場所名Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.納入先ＧＬＮColumn) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.納入先名称Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.商品出荷元ＧＬＮColumn) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.税区分Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.税率Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.納品提案売価金額合計Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.納品提案原価金額合計Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.納品提案原価消費税金額合計Column) & ", ")
            osbBuffer.AppendLine(" " & clsCommonUtil.C_StrDataGet(oRow, Me.moTbl.納品提案発注数量合計Column) & ", ")
            osbBuffer.AppendLine("'" & dtmNow & "', ")
            osbBuffer.AppendLine("'" & dtmNow & "' ")
            osbBuffer.AppendLine(" ) ")

            Return osbBuffer.ToString

        End Function

        Public Shadows Function BeginTransaction() As System.Data.Common.DbTransaction Implements OBDATEC.FW.DBUtil.ILoopControllable.BeginTransaction
            Me.Transaction = Me.Connection.BeginTransaction
            Return Me.Transaction
        End Function

        Public Shadows Sub CloseConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.CloseConnection
            Me.Connection.Close()
        End Sub

        Public Shadows Function GetCommand() As System.Data.Common.DbCommand Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCommand
            Dim oCommand As System.Data.OleDb.OleDbCommand = MyBase.GetCommand
            oCommand.Connection = Me.Connection
            Return oCommand
        End Function

        Public Shadows Sub OpenConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.OpenConnection
            Me.Connection.Open()
        End Sub

        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountByPk
            Dim oRow As dsDao.実績ヘダーRow = Me.moTbl(pintRowIndex)
            Return Me.GetDataByGln(oRow.百貨店企業ＧＬＮ, oRow.仕入企業ＧＬＮ, oRow.伝票番号).Rows.Count
        End Function

        Public Function GetCountTargetRows() As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountTargetRows
            Return Me.moTbl.Rows.Count
        End Function

    End Class
    
End Namespace
