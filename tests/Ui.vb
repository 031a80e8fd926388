''' <summary>
''' Drives the program as its user would: answers the modal dialogs that a job shows, and lets the
''' message loop run, as the program's own loop would, until a job is done.
''' </summary>
Friend Class DialogAnswer
    Implements IDisposable

    Private ReadOnly _timer As New Timer With {.Interval = 100}
    ''' <summary>The texts of the controls on each form answered.</summary>
    Public ReadOnly Shown As New List(Of String)

    Public ReadOnly Property Answered As Integer
        Get
            Return Shown.Count
        End Get
    End Property

    ''' <summary>
    ''' Answers each modal form with the result, after setting the file dialog's FileName (the program
    ''' reads FileName, not the dialog's result).
    ''' </summary>
    Public Sub New(result As DialogResult, Optional dialog As FileDialog = Nothing, Optional fileName As String = Nothing)
        AddHandler _timer.Tick, Sub()
                                    For Each dialogForm As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToArray()
                                        If dialog IsNot Nothing Then dialog.FileName = fileName
                                        Shown.Add(String.Join(" ", dialogForm.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                                        dialogForm.DialogResult = result
                                    Next
                                End Sub
        _timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub
End Class

Friend Module Ui
    Friend Sub PumpUntil(done As Func(Of Boolean), Optional seconds As Integer = 15)
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        While Not done() AndAlso Date.Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Creates and shows the main form as the start does, answering the dialog it shows first.
    ''' </summary>
    Friend Function StartForm() As MainForm
        Dim form As New MainForm()
        Using answer As New DialogAnswer(DialogResult.OK)
            form.Show()
            PumpUntil(Function() answer.Answered > 0)
        End Using
        Return form
    End Function
End Module
