''' <summary>
''' Answers the modal windows that the code under test opens, in order: a message box by pressing the
''' button with the given text, a file dialog by typing the given path and pressing Save or Open.
''' The text of each message box answered is kept in Messages.
''' </summary>
Friend Class ModalAnswer
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As Queue(Of String)
    Private unexpected As String
    Private WithEvents timer As New Timer With {.Interval = 50}

    Public Sub New(ParamArray answers As String())
        Me.answers = New Queue(Of String)(answers)
        timer.Start()
    End Sub

    Private Sub timer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
        Dim dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog Is Nothing Then Return
        If answers.Count = 0 Then
            unexpected = dialog.Text
            dialog.Close()
            Return
        End If
        Dim answer As String = answers.Dequeue()
        Dim buttons As List(Of Button) = dialog.Controls.OfType(Of Button).ToList()
        Dim message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If message IsNot Nothing Then
            Messages.Add(CStr(message.GetValue(dialog)))
        Else
            dialog.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = answer
            answer = If(buttons.Any(Function(b) b.Text = "Save"), "Save", "Open")
        End If
        buttons.First(Function(b) b.Text.Replace("&", "") = answer).PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
        Assert.That(answers, [Is].Empty, "modal windows left unanswered")
        Assert.That(unexpected, [Is].Null, "a modal window that no answer was given for")
    End Sub
End Class
