Option Explicit On

Imports OBDATEC.FW.MVCCommon

''' <summary>
''' クラス名:clsSearchBus
''' 説明    ：商品登録の初期表示。登録済みの JAN メーカーコード（ＪＡＮメーカーコードマスタ）を取得する
''' </summary>
Public Class clsSearchBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>JAN メーカーコードの一覧</summary>
    Private mlstJanMakerCd As New List(Of String)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>JAN メーカーコードの一覧</summary>
    Public ReadOnly Property JanMakerCdList As List(Of String)
        Get
            ' Returns the same list instance that CsSeveralAction clears and refills. frmMain
            ' binds it directly as the combo's DataSource after calling CsActionBus.
            Return mlstJanMakerCd
        End Get
    End Property

    ''' <summary>
    ''' JAN メーカーコードの取得
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        ' A new connection is built from the configured connection string on each run. Fill opens
        ' and closes it.
        Dim oCon As New System.Data.OleDb.OleDbConnection(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())
        ' ORDER BY keeps the combo's items in ascending code order.
        Dim oDat As New System.Data.OleDb.OleDbDataAdapter("SELECT ＪＡＮメーカーコード FROM ＪＡＮメーカーコードマスタ ORDER BY ＪＡＮメーカーコード", oCon)
        Dim oTbl As New DataTable

        oDat.Fill(oTbl)
        ' The list is cleared before adding, so running the action again replaces the codes
        ' instead of appending duplicates.
        mlstJanMakerCd.Clear()
        For Each oRow As DataRow In oTbl.Rows
            ' Only the first column is read. A DBNull value becomes an empty string through
            ' ToString.
            mlstJanMakerCd.Add(oRow(0).ToString)
        Next
    End Sub

End Class
