Namespace j
    ''' <summary>
    ''' The options and account dialogs.
    ''' </summary>
    Public Module ChildForms
        ''' <summary>
        ''' Shared base for both dialogs: a fixed border, centred on the owner.
        ''' </summary>
        Private Function PlainDialog() As Form
            Return New Form() With {.FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterParent}
        End Function

        Public Function OptionsForm() As Form
            Return PlainDialog()
        End Function

        Public Function AccountForm() As Form
            Dim form As Form = PlainDialog()
            ' The text is read from AppState when the form is built, so it shows the licence
            ' status as it stood then. The menu path in MainForm first waits for the status reply.
            Dim status As New Label() With {.Dock = DockStyle.Fill, .Text = AppState.StatusMessage & Environment.NewLine & AppState.LicenseDetails}
            form.Controls.Add(status)
            Return form
        End Function
    End Module
End Namespace
