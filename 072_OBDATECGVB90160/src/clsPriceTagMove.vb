Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 返送データの受信ファイルを、取込まずに送受信のコピー先フォルダへ移送する。
''' </summary>
Public Class clsPriceTagMove

    ''' <summary>
    ''' 受信ファイルをコピー先ファイルへ写す。受信ファイルはそのまま残り、X000 の後に呼出し元が bkup へ移す。
    ''' コピー先のフォルダが無ければ作る。ExecCount はファイルの行数。例外は X999 で返す。
    ''' </summary>
    ''' <param name="処理ファイル名">受信ファイル</param>
    ''' <param name="移送先ファイル名">コピー先ファイル</param>
    Public Shared Function PriceTagMove(ByVal 処理ファイル名 As String, ByVal 移送先ファイル名 As String) As clsSystemStructure.処理結果
        Dim RET As clsSystemStructure.処理結果
        RET.ExecCount = 0
        RET.ReturnCode = ""
        RET.ErrorMessage = ""
        Try
            ' CreateDirectory has no effect when the folder is already there.
            System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(移送先ファイル名))
            ' Copy does not overwrite: an existing destination file makes it throw, which returns
            ' X999 and leaves that file untouched.
            System.IO.File.Copy(処理ファイル名, 移送先ファイル名)
            ' ExecCount is the line count of the copy, read with the system default code page; an
            ' empty file yields 0.
            RET.ExecCount = System.IO.File.ReadAllLines(移送先ファイル名, System.Text.Encoding.Default).Length
            RET.ReturnCode = "X000"
            RET.ErrorMessage = "正常終了"
        Catch ex As Exception
            ' A failure after a successful copy still reports 0, and the copied file is not
            ' removed.
            RET.ExecCount = 0
            RET.ReturnCode = "X999"
            RET.ErrorMessage = "例外発生:" & ex.Message
        End Try
        Return RET
    End Function

End Class
