Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 送受信状況。送受信ログを新しい順に一覧表示し、受信実行で選択した小売のデータを受信する (frmSub)。
''' </summary>
Public Class frmMain

    ''' <summary>送受信ログの一覧（小売名は百貨店企業マスタから）</summary>
    Private Const C_一覧SQL As String = _
        "SELECT L.日時, M.百貨店企業名, L.データ種別, L.件数, L.状況, L.エラー内容 " & _
        "FROM 送受信ログ AS L LEFT JOIN 百貨店企業マスタ AS M ON L.百貨店企業ＧＬＮ = M.百貨店企業ＧＬＮ " & _
        "ORDER BY L.日時 DESC, L.SeqNo DESC"

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A failure while loading is shown through CsShowExceptionMessage instead of escaping
            ' the Load event.
            Ps_一覧表示()
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 選択した小売から受信する。小売が選ばれていなければ受信しない。受信後に一覧を読み直す。
    ''' </summary>
    Private Sub Btn_受信実行_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_受信実行.Click
        Try
            WriteBtnPushLog(sender, False)
            If Cmb_Kouri.SelectedDeptGLN = String.Empty Then
                CsShowErrMessage(clsErrorMessage.rE1016, "Cmb_Kouri")
                Exit Sub
            End If
            ' Using disposes the dialog once ShowDialog returns. The list is reloaded whatever
            ' result the dialog closed with.
            Using frm As New frmSub
                frm.DeptMeisyo = Cmb_Kouri.SelectedDeptMeisyo
                frm.DeptGLN = Cmb_Kouri.SelectedDeptGLN
                frm.ShowDialog(Me)
            End Using
            Ps_一覧表示()
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 送受信ログを tmpSendState の一覧に表示する
    ''' </summary>
    Private Sub Ps_一覧表示()
        Dim dt As New DataTable
        Dim cn As New ADODB.Connection
        Dim rs As New ADODB.Recordset
        ' Opened before the Try, so a failed Open skips the Finally; once open, the connection is
        ' closed on every path.
        cn.Open(clsAppConfig.GetDB接続文字列)
        Try
            rs.Open(C_一覧SQL, cn, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockReadOnly)
            ' Columns are added in the same order as the values in each Rows.Add below. They are
            ' typed Object so a NULL, such as a company name missing from the LEFT JOIN, can be
            ' held.
            For Each f As String In New String() {"日時", "百貨店企業名", "データ種別", "件数", "状況", "エラー内容"}
                dt.Columns.Add(f, GetType(Object))
            Next
            While Not rs.EOF
                ' Rows keep the query's order: newest 日時 first, with SeqNo descending breaking
                ' ties within the same time.
                dt.Rows.Add(rs.Fields("日時").Value, rs.Fields("百貨店企業名").Value, rs.Fields("データ種別").Value, _
                            rs.Fields("件数").Value, rs.Fields("状況").Value, rs.Fields("エラー内容").Value)
                rs.MoveNext()
            End While
            rs.Close()
        Finally
            cn.Close()
        End Try
        ' The grid is rebound to a new table each time, replacing the previous list.
        Mrs_送受信状況.DataSource = dt
    End Sub

End Class
