Imports System.IO
Imports System.Reflection
Imports Text

''' <summary>
''' Drives MainForm through its buttons, menus and panels, then checks the text boxes, status
''' labels, button states and written files.
''' </summary>
Public Class EditorJobTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test writes its files into its own random
    ''' directory under the temp path.
    ''' </summary>
    Private ReadOnly _folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    ''' <summary>
    ''' Control's OnMouseDown, OnMouseMove and OnMouseUp are protected, so they are found by
    ''' reflection and invoked on the panel to simulate a single-click mouse event at (x, y) with no
    ''' wheel delta.
    ''' </summary>
    Private Shared Sub Raise(panel As Panel, handlerName As String, button As MouseButtons, x As Integer, y As Integer)
        Dim args As New MouseEventArgs(button, 1, x, y, 0)
        GetType(Control).GetMethod(handlerName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(panel, {args})
    End Sub

    <Theory>
    <InlineData("in.txt")>
    <InlineData("in.774")>
    Public Sub OpenReplacesTheInputWithTheFilesText(name As String)
        Dim form As MainForm = StartForm()
        form.InputTextBox.Text = "old"
        Dim file As String = Path.Combine(_folder, name)
        ' A name ending with StringPool.PooledString774 gets RTF markup; any other name gets
        ' UTF-16 plain text.
        If name.EndsWith(StringPool.PooledString774) Then
            IO.File.WriteAllText(file, "{\rtf1 from {\b file}}")
        Else
            IO.File.WriteAllText(file, "from file", System.Text.Encoding.Unicode)
        End If

        ' Both clicks run inside the answer scope, so a file dialog shown along the way is
        ' answered with OK and this path.
        Using New DialogAnswer(DialogResult.OK, form.OpenFileDialog1, file)
            form.OpenMenuItem.PerformClick()
            Assert.True(form.OpenPanel.Visible)
            form.OpenOkButton.PerformClick()
        End Using

        ' Both variants expect the same plain text: the RTF "{\rtf1 from {\b file}}" loses its
        ' markup and bold group and reads as "from file", which replaces "old".
        Assert.Equal("from file", form.InputTextBox.Text)
        Assert.False(form.OpenPanel.Visible)
    End Sub

    <Fact>
    Public Sub OpenAppendsTheFilesTextToTheInput()
        Dim form As MainForm = StartForm()
        form.InputTextBox.Text = "first"
        Dim file As String = Path.Combine(_folder, "more.txt")
        IO.File.WriteAllText(file, "second", System.Text.Encoding.Unicode)

        Using New DialogAnswer(DialogResult.OK, form.OpenFileDialog1, file)
            form.ImportMenuItem.PerformClick()
            form.AppendRadioButton.Checked = True
            form.OpenOkButton.PerformClick()
        End Using

        ' Only the two ends are pinned, so any separator the append inserts between "first" and
        ' "second" is allowed.
        Assert.StartsWith("first", form.InputTextBox.Text)
        Assert.EndsWith("second", form.InputTextBox.Text.TrimEnd())

        Dim appended As String = form.InputTextBox.Text
        ' A cancelled dialog must leave the appended input exactly as it was.
        Using New DialogAnswer(DialogResult.Cancel)
            form.ImportMenuItem.PerformClick()
            form.OpenOkButton.PerformClick()
        End Using
        Assert.Equal(appended, form.InputTextBox.Text)
    End Sub

    <Theory>
    <InlineData("out.767")>
    <InlineData("out.rtf")>
    Public Sub SaveWritesTheOutput(name As String)
        Dim form As MainForm = StartForm()
        form.OutputTextBox.Text = "out"
        Dim file As String = Path.Combine(_folder, name)

        Using answer As New DialogAnswer(DialogResult.OK, form.SaveFileDialog1, file)
            ' The two parameter rows reach saving through different controls: the menu item for
            ' the PooledString767 name and the toolbar button for the RTF one.
            If name.EndsWith(StringPool.PooledString767) Then form.SaveMenuItem.PerformClick() Else form.SaveButton.PerformClick()
            ' The test expects two dialogs to be answered during one save click.
            Assert.Equal(2, answer.Answered)
        End Using

        Dim saved As New RichTextBox()
        If name.EndsWith(StringPool.PooledString767) Then
            ' The PooledString767 variant is read back as UTF-16 and must equal "out" followed by
            ' StringPool.PooledString287.
            Assert.Equal("out" & StringPool.PooledString287, IO.File.ReadAllText(file, System.Text.Encoding.Unicode))
        Else
            ' The RTF variant is checked by loading it into a fresh RichTextBox, and TrimEnd lets
            ' trailing whitespace from the load pass.
            saved.LoadFile(file, RichTextBoxStreamType.RichText)
            Assert.Equal("out", saved.Text.TrimEnd())
        End If
    End Sub

    <Fact>
    Public Sub TypingCountsTheInputAndEnablesTheButtons()
        Dim form As MainForm = StartForm()
        form.InputTextBox.Text = "ab" & StringPool.PooledString286 & "c"

        ' Label three must show its prefix followed by the input's full TextLength, while label
        ' four must show its prefix followed only by the length of the inserted PooledString286
        ' piece.
        Assert.Equal(StringPool.PooledString778 & form.InputTextBox.TextLength, form.StatusLabelThree.Text)
        Assert.Equal(StringPool.PooledString779 & StringPool.PooledString286.Length, form.StatusLabelFour.Text)
        Assert.True(form.ConvertButton.Enabled AndAlso form.ClearButton.Enabled)
        Assert.False(form.ExportButton.Enabled)

        ' Button states follow the two boxes: Convert needs input, Export needs output, and Clear
        ' needs either, so with input "" and output "out" only Convert is off.
        form.OutputTextBox.Text = "out"
        form.InputTextBox.Text = ""
        Assert.False(form.ConvertButton.Enabled)
        Assert.True(form.ClearButton.Enabled AndAlso form.ExportButton.Enabled)
    End Sub

    <Theory>
    <InlineData(True, True)>
    <InlineData(True, False)>
    <InlineData(False, True)>
    Public Sub ClearEmptiesTheCheckedBoxes(output As Boolean, input As Boolean)
        Dim form As MainForm = StartForm()
        form.InputTextBox.Text = "in"
        form.OutputTextBox.Text = "out"

        form.ClearButton.PerformClick()
        Assert.True(form.ClearPanel.Visible)
        form.ClearOutputCheckBox.Checked = output
        form.ClearInputCheckBox.Checked = input
        form.ClearOkButton.PerformClick()

        ' Only checked boxes are emptied; for output=True, input=False the input keeps "in", Clear
        ' stays enabled and Export turns off.
        Assert.Equal(If(input, "", "in"), form.InputTextBox.Text)
        Assert.Equal(If(output, "", "out"), form.OutputTextBox.Text)
        Assert.False(form.ClearPanel.Visible)
        Assert.Equal(Not output, form.ExportButton.Enabled)
        Assert.Equal(Not (input And output), form.ClearButton.Enabled)
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub ExportWritesTheOutputAsRtfOrHtml(rtf As Boolean)
        Dim form As MainForm = StartForm()
        form.OutputTextBox.Text = "a" & StringPool.PooledString454 & "b"

        form.ExportButton.PerformClick()
        Assert.True(form.ExportPanel.Visible)
        ' Both radio buttons are set explicitly so the chosen format does not depend on how the
        ' buttons are grouped.
        form.RtfRadioButton.Checked = rtf
        form.HtmlRadioButton.Checked = Not rtf
        form.ExportOkButton.PerformClick()

        Assert.False(form.ExportPanel.Visible)
        If rtf Then
            Dim written As New RichTextBox()
            ' RTF export is read back from a fixed name under the temp path, not from the test
            ' folder.
            written.LoadFile(Path.GetTempPath() & StringPool.PooledString780, RichTextBoxStreamType.RichText)
            Assert.Equal(form.OutputTextBox.Text, written.Text.TrimEnd())
        Else
            ' In HTML the output's middle piece must appear as PooledString784 between "a" and
            ' "b", wrapped in the PooledString782 and PooledString783 pieces.
            Assert.Equal(StringPool.PooledString782 & "a" & StringPool.PooledString784 & "b" & StringPool.PooledString783,
                         IO.File.ReadAllText(Path.GetTempPath() & StringPool.PooledString781))
        End If
    End Sub

    <Fact>
    Public Sub PopupPanelsShowAndClose()
        Dim form As MainForm = StartForm()
        form.OutputTextBox.Text = "out"
        ' Casting the first lambda to Action fixes the array's element type, so the remaining
        ' lambdas convert to Action as well.
        Dim jobs = {(Show:=CType(Sub() form.AboutMenuItem.PerformClick(), Action), Panel:=form.AboutPanel, Close:=form.AboutCloseButton),
                    (Show:=Sub() form.OpenMenuItem.PerformClick(), Panel:=form.OpenPanel, Close:=form.OpenCloseButton),
                    (Show:=Sub() form.ClearButton.PerformClick(), Panel:=form.ClearPanel, Close:=form.ClearCloseButton),
                    (Show:=Sub() form.ExportMenuItem.PerformClick(), Panel:=form.ExportPanel, Close:=form.ExportCloseButton)}

        For Each job In jobs
            job.Show()
            Assert.True(job.Panel.Visible)
            job.Close.PerformClick()
            Assert.False(job.Panel.Visible)
        Next
        ' Closing each panel through its close button, including the clear panel, must leave the
        ' output untouched.
        Assert.Equal("out", form.OutputTextBox.Text)
    End Sub

    <Fact>
    Public Sub EditMenuActsOnTheFocusedBox()
        Dim form As MainForm = StartForm()
        form.InputTextBox.Text = "abc def"
        ' Select All, Copy, Paste, Cut and Undo go to whichever box has focus, carrying the copied
        ' text from the input box to the output box.
        form.InputTextBox.Focus()
        form.SelectAllMenuItem.PerformClick()
        Assert.Equal("abc def", form.InputTextBox.SelectedText)
        form.CopyMenuItem.PerformClick()

        form.OutputTextBox.Focus()
        form.PasteMenuItem.PerformClick()
        Assert.Equal("abc def", form.OutputTextBox.Text.TrimEnd())
        form.SelectAllMenuItem.PerformClick()
        form.CutMenuItem.PerformClick()
        Assert.Equal("", form.OutputTextBox.Text)
        form.UndoMenuItem.PerformClick()
        Assert.Equal("abc def", form.OutputTextBox.Text.TrimEnd())
        ' The cut and undo in the output box must not touch the input box.
        Assert.Equal("abc def", form.InputTextBox.Text)
    End Sub

    <Fact>
    Public Sub DraggingMovesAPanelWithTheMouse()
        Dim form As MainForm = StartForm()
        form.AboutMenuItem.PerformClick()
        Dim panel As Panel = form.AboutPanel
        ' The cursor is placed at the same panel-relative point (10, 10) that the mouse-down event
        ' reports, so the drag starts from a consistent position.
        Cursor.Position = form.PointToScreen(New Point(panel.Left + 10, panel.Top + 10))
        Raise(panel, "OnMouseDown", MouseButtons.Left, 10, 10)
        Dim start As Point = panel.Location

        ' The cursor and the event coordinates both move by (30, 20), so the panel is expected to
        ' move by exactly that offset.
        Cursor.Position += New Size(30, 20)
        Raise(panel, "OnMouseMove", MouseButtons.Left, 40, 30)
        Assert.Equal(start + New Size(30, 20), panel.Location)

        Raise(panel, "OnMouseUp", MouseButtons.Left, 40, 30)
        ' After mouse-up, a further move with no button held must leave the panel where it was.
        Cursor.Position += New Size(30, 20)
        Raise(panel, "OnMouseMove", MouseButtons.None, 40, 30)
        Assert.Equal(start + New Size(30, 20), panel.Location)
    End Sub

    <Fact>
    Public Sub ClosingAsksFirstAndTheSizeStaysFixed()
        Dim form As MainForm = StartForm()
        Using answer As New DialogAnswer(DialogResult.Cancel)
            ' A cancelled close is expected to answer exactly one prompt.
            form.Close()
            Assert.Equal(1, answer.Answered)
        End Using
        Using answer As New DialogAnswer(DialogResult.OK)
            form.Close()
            Assert.Equal(2, answer.Answered)
        End Using
        ' After both close attempts the form must still be visible.
        Assert.True(form.Visible)

        ' Setting a narrower width must leave the form at 840 by 546.
        form.Width = 500
        Assert.Equal(New Size(840, 546), form.Size)
    End Sub
End Class
