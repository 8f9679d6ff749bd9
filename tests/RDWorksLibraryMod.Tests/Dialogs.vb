Imports System.Reflection

''' <summary>
''' Answers the modal dialogs that the program opens, one answer each, in the order they open.
''' A Windows Forms timer looks for the newest visible modal form and posts the next answer to
''' it, so a dialog that an answer opens is answered in turn. Past the last answer, a message box
''' is recorded and closed, and an answer that fails closes its dialog, so no test waits forever.
''' </summary>
Friend NotInheritable Class Dialogs
    Implements IDisposable

    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private ReadOnly timer As New Timer With {.Interval = 50}
    Private answered As Form

    ''' <summary>Caption and text of each message box answered, and each answer that failed.</summary>
    Public ReadOnly Messages As New List(Of String)

    Public Sub New(ParamArray answers() As Action(Of Form))
        For Each answer In answers
            Me.answers.Enqueue(answer)
        Next
        AddHandler timer.Tick, AddressOf Tick
        timer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog Is Nothing OrElse dialog Is answered Then Return
        answered = dialog
        Dim answer = If(answers.Count > 0, answers.Dequeue(), MessageBox)
        If answer Is MessageBox Then answer = AddressOf Ok
        dialog.BeginInvoke(Sub()
                               Try
                                   answer(dialog)
                               Catch ex As Exception
                                   Messages.Add("answer failed: " & ex.Message)
                                   dialog.Close()
                               End Try
                           End Sub)
    End Sub

    ''' <summary>The answer that records a message box and presses its first button.</summary>
    Public Shared ReadOnly MessageBox As Action(Of Form) = Nothing

    Private Sub Ok(box As Form)
        Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
        Messages.Add(box.Text & ": " & CStr(text))
        box.Controls.OfType(Of Button)().First().PerformClick()
    End Sub

    ''' <summary>Types a path into a file dialog's file-name box and presses Open or Save.</summary>
    Public Shared Function Choose(path As String) As Action(Of Form)
        Return Sub(dialog)
                   dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
               End Sub
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
