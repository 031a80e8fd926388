''' <summary>
''' Starts the main form through StartForm, which answers its first dialog, and then checks the
''' editor's visible boxes, its menu, status and image counts, and that every panel is hidden.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsTheEditorAfterItsFirstDialog()
        Dim form As MainForm = StartForm()

        Assert.True(form.Visible)
        Assert.True(form.InputTextBox.Visible)
        Assert.True(form.OutputTextBox.Visible)
        ' The item counts are compared in menu order: the first two top menus each have six items
        ' and the third has four.
        Assert.Equal({6, 6, 4}, form.MainMenuBar.Items.Cast(Of ToolStripMenuItem).Select(Function(m) m.DropDownItems.Count))
        Assert.Equal(5, form.MainStatusStrip.Items.Count)
        Assert.Equal(35, form.ImageList1.Images.Count)
        Assert.False(form.OpenPanel.Visible OrElse form.ClearPanel.Visible OrElse form.ExportPanel.Visible OrElse form.AboutPanel.Visible)
    End Sub
End Class
