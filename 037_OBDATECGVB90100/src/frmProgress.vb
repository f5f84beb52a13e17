''' <summary>
''' Dialog that shows a progress label and bar while the confirmation and send runs (the form of
''' B10120's import). The work handed to the constructor runs once the dialog is shown; it closes the
''' dialog itself when it ends.
''' </summary>
Public Class frmProgress

    ''' <summary>表示されたときに実行する処理</summary>
    Private mWork As MethodInvoker

    Public Sub New(ByVal pWork As MethodInvoker)
        InitializeComponent()
        mWork = pWork
    End Sub

    ''' <summary>
    ''' 表示時処理
    ''' 概要：画面を描画してから処理を実行する
    ''' </summary>
    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        Me.Refresh()
        mWork()
    End Sub

End Class
