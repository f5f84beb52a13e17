Imports System.Reflection

''' <summary>
''' Test helper: answers the message boxes whose caption is the given title, without a timer.
''' A message box runs its own modal loop, which raises Application.Idle once it waits for input;
''' the handler then records the box's text and closes it with the next answer.
''' The text is read from Mono's message box form (field msgbox_text).
''' </summary>
Friend NotInheritable Class MessageBoxAnswerer
    Implements IDisposable

    Private ReadOnly mCaption As String
    Private ReadOnly mAnswers As Queue(Of DialogResult)
    Private ReadOnly mHandler As EventHandler

    ''' <summary>Texts of the boxes answered, in order.</summary>
    Public ReadOnly Texts As New List(Of String)

    Public Sub New(ByVal psCaption As String, ByVal ParamArray poAnswers() As DialogResult)
        mCaption = psCaption
        mAnswers = New Queue(Of DialogResult)(poAnswers)
        mHandler = AddressOf OnIdle
        AddHandler Application.Idle, mHandler
    End Sub

    Private Sub OnIdle(ByVal sender As Object, ByVal e As EventArgs)
        For Each oForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If oForm.Modal AndAlso oForm.Text = mCaption AndAlso oForm.GetType().Name = "MessageBoxForm" Then
                Dim oField As FieldInfo = oForm.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                Texts.Add(CStr(oField.GetValue(oForm)))
                oForm.DialogResult = If(mAnswers.Count > 0, mAnswers.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveHandler Application.Idle, mHandler
    End Sub

End Class
