''' <summary>
''' Shows the given form modally, blocking until it closes.
''' </summary>
Public Module SessionHelper
    Public Sub ShowForm(form As Form)
        form.ShowDialog()
    End Sub
End Module
