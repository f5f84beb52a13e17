Imports System.IO
Imports Xunit
Imports lanrinia.jallator.agent.batch

''' <summary>
''' The agent's send and receive (TransferDocument) with the translator and the BizX client stand-in.
''' </summary>
<Collection("BizXClient")>
Public Class TransferDocumentTest

    Private Const StoreGLN As String = "4918711330001"

    <Fact>
    Public Sub ReceiveReportsTheClientExitCodeWhenTheServerCannotBeReached()
        ' The client ends with 110 (GET failure) when the server cannot be reached: the agent returns
        ' "B" + the exit code with the receive message for it and leaves the receive folder alone.
        BizXTestHome.Prepare()
        Directory.Delete(BizXTestHome.ServerDir("S0001"))
        Dim recv As String = BizXTestHome.WorkDir("recv")

        Dim result As ResultInfo = New TransferDocument().ReceiveRequest("", StoreGLN, recv)

        Assert.Equal("B110", result.ReturnCode)
        Assert.Equal("GET失敗（例外）", result.ErrorMessage)
        Assert.Empty(Directory.GetFiles(recv))
    End Sub

End Class
