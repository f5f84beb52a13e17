''' <summary>
''' DB更新例外
''' 説明      ：複数テーブル一括更新（clsMultiTblUpdater）で行の更新に失敗したときに投げる例外
''' </summary>
''' <remarks>失敗した行の位置と、その行を更新していたテーブルアダプタを持つ</remarks>
Public Class clsDBOperateException
    Inherits Exception

    ''' <summary>失敗した行の位置（アダプタに設定した更新対象テーブル内の行番号）</summary>
    Private ReadOnly mRowIndex As Integer
    ''' <summary>失敗した行を更新していたテーブルアダプタ</summary>
    Private ReadOnly mAdapter As Object

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="psMsg">メッセージ</param>
    ''' <param name="pintRowIndex">失敗した行の位置</param>
    ''' <param name="poAdapter">失敗した行を更新していたテーブルアダプタ</param>
    ''' <param name="poInner">元の例外</param>
    Public Sub New(ByVal psMsg As String, ByVal pintRowIndex As Integer, ByVal poAdapter As Object, ByVal poInner As Exception)
        ' The inner exception keeps the original database error; clsMultiTblUpdater passes that
        ' error's message as psMsg.
        MyBase.New(psMsg, poInner)
        ' Zero-based, as clsMultiTblUpdater counts rows from 0 within one adapter's target rows.
        mRowIndex = pintRowIndex
        ' Held as Object, so the caller must cast it to the adapter type to use it.
        mAdapter = poAdapter
    End Sub

    ''' <summary>失敗した行の位置</summary>
    Public ReadOnly Property RowIndex As Integer
        Get
            Return mRowIndex
        End Get
    End Property

    ''' <summary>失敗した行を更新していたテーブルアダプタ</summary>
    Public ReadOnly Property Adapter As Object
        Get
            Return mAdapter
        End Get
    End Property

End Class
