Imports System
Imports System.IO
Imports System.Diagnostics
Imports System.Threading
Imports Newtonsoft.Json
Imports Microsoft.Win32
Imports System.Management
Imports Text

Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Writes box to filePath. When filePath equals StringPool.PooledString144 it first asks for a
    ''' file name. Any exception is shown in a message box rather than thrown.
    ''' </summary>
    Public Sub SaveDocument(ByVal box As RichTextBox, ByVal filePath As String)

        Try

            If filePath = StringPool.PooledString144 Then
                SaveFileDialog1.Filter = StringPool.PooledString765
                SaveFileDialog1.Title = StringPool.PooledString766
                SaveFileDialog1.FileName = Nothing
                ' The dialog's result is ignored; whether a file was picked is judged from
                ' FileName alone.
                SaveFileDialog1.ShowDialog()
                If Not SaveFileDialog1.FileName = StringPool.PooledString36 Then

                    filePath = SaveFileDialog1.FileName
                    Dim FI As New FileInfo(filePath)
                    ' For the extension StringPool.PooledString767, the box gets
                    ' StringPool.PooledString287 appended and is saved as Unicode plain text. Any
                    ' other extension is saved in the RichTextBox's default RTF format.
                    If FI.Extension = StringPool.PooledString767 Then

                        ' This changes the box the user sees, not only the file written.
                        box.Text = box.Text + StringPool.PooledString287
                        box.SaveFile(filePath, RichTextBoxStreamType.UnicodePlainText)

                    Else
                        box.SaveFile(filePath)
                    End If

                    MessageBox.Show(StringPool.PooledString768, StringPool.PooledString769, MessageBoxButtons.OK)

                End If

            Else
                ' Known path: saved as RTF, with no extension check and no appended text.
                box.SaveFile(filePath)
                MessageBox.Show(StringPool.PooledString768, StringPool.PooledString769, MessageBoxButtons.OK)

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' filePath is passed by value, so a name picked in the dialog is not stored back into
    ''' _savePath.
    ''' </summary>
    Private Sub HandleSaveDocumentClick(ByVal s As Object, ByVal e As EventArgs) Handles SaveMenuItem.Click, SaveButton.Click
        SaveDocument(OutputTextBox, _savePath)
    End Sub

    ''' <summary>
    ''' Without BringToFront the panel would stay behind TableLayoutPanel1, which comes before it in
    ''' the form's Controls.
    ''' </summary>
    Public Sub ShowOpenPanel()

        OpenPanel.Left = 200
        OpenPanel.Top = 200
        OpenPanel.Visible = True
        OpenPanel.BringToFront()

    End Sub
    ''' <summary>
    ''' Lets the user pick a file and loads it into box, with RTF files reduced to plain text. The
    ''' loading panel is shown meanwhile, and the caret ends after the text. Callers pass a call
    ''' result for the ByRef filePath, so the chosen path stays local.
    ''' </summary>
    Public Sub OpenDocument(ByRef box As RichTextBox, ByRef filePath As String)
        ' Saved so that the panel can be restored after it is shrunk below.
        Dim oldHeight As Integer = LoadingPanel.Height
        OpenFileDialog1.Filter = StringPool.PooledString770
        OpenFileDialog1.Title = StringPool.PooledString771
        OpenFileDialog1.FileName = Nothing
        OpenFileDialog1.ShowDialog()

        LoadingPanel.BringToFront()
        ExportCloseButton.Visible = False
        LoadingPanel.Height = 38 'This is set for hide other commands
        PositionStatusLabel.Text = StringPool.PooledString772
        TitleLabel.Text = StringPool.PooledString773
        LoadingPanel.Visible = True
        ' Processes pending messages so that the loading panel paints before the blocking load
        ' starts.
        Application.DoEvents()
        ' A file counts as chosen when FileName differs from StringPool.PooledString36. Otherwise
        ' the box is left untouched, but the panel is still hidden.
        If Not OpenFileDialog1.FileName = StringPool.PooledString36 Then

            filePath = OpenFileDialog1.FileName

            Try
                ' Check for RTF file
                If Path.GetExtension(filePath).ToLower = StringPool.PooledString774 Then
                    box.LoadFile(filePath, RichTextBoxStreamType.RichText)
                    box.SelectAll()
                    ' Selecting, copying and pasting back as UnicodeText replaces the loaded
                    ' formatting with plain text. This goes through the system clipboard and
                    ' overwrites it.
                    box.Copy()
                    box.Paste(DataFormats.GetFormat(DataFormats.UnicodeText))
                Else
                    box.LoadFile(filePath, RichTextBoxStreamType.UnicodePlainText)
                End If

                box.SelectionStart = box.Text.Length
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        PositionStatusLabel.Text = StringPool.PooledString775
        TitleLabel.Text = StringPool.PooledString776
        LoadingPanel.Visible = False
        ' Restores the height saved on entry; otherwise the panel would keep the 38-pixel height
        ' the next time it is shown.
        LoadingPanel.Height = oldHeight 'reset the height


        ExportCloseButton.Visible = True

    End Sub

    ''' <summary>
    ''' Append loads the file into BufferTextBox and moves it through the clipboard to the end of
    ''' InputTextBox. Replace loads the file straight into InputTextBox.
    ''' </summary>
    Private Sub HandleOpenClick(ByVal s As Object, ByVal e As EventArgs) Handles OpenOkButton.Click
        OpenPanel.Visible = False

        If AppendRadioButton.Checked Then

            BufferTextBox.Clear()
            OpenDocument(BufferTextBox, StringPool.PooledString36)
            ' Nothing was loaded, for example after a cancelled dialog, so InputTextBox stays as
            ' it was.
            If BufferTextBox.TextLength = 0 Then Return

            BufferTextBox.Focus()
            BufferTextBox.SelectAll()
            BufferTextBox.Copy()

            InputTextBox.SelectionStart = InputTextBox.Text.Length

            ' Inserts StringPool.PooledString777 at the end, ahead of the appended text.
            InputTextBox.SelectedText = StringPool.PooledString777


            ' Selects the last character of the text, so Paste replaces it with the copied file
            ' text instead of inserting after it.
            InputTextBox.Select(InputTextBox.Text.Length - 1, 1)
            InputTextBox.Paste()

        ElseIf ReplaceRadioButton.Checked Then

            OpenDocument(InputTextBox, StringPool.PooledString36)

        End If

    End Sub

    Private Sub HandleOpenPanelClick(ByVal s As Object, ByVal e As EventArgs) Handles OpenMenuItem.Click, ImportMenuItem.Click
        ShowOpenPanel()


    End Sub

    Private Sub HandleExitClick(ByVal s As Object, ByVal e As EventArgs) Handles ExitMenuItem.Click

        End

    End Sub

    Private Sub HandleOpenPanelCloseClick(ByVal s As Object, ByVal e As EventArgs) Handles OpenCloseButton.Click


        OpenPanel.Visible = False


    End Sub

    Private Sub HandleAboutCloseClick(ByVal s As Object, ByVal e As EventArgs) Handles AboutCloseButton.Click


        AboutPanel.Visible = False


    End Sub

    Private Sub HandleAboutClick(ByVal s As Object, ByVal e As EventArgs) Handles AboutMenuItem.Click

        AboutPanel.Left = 175
        AboutPanel.Top = 200
        AboutPanel.BringToFront()
        AboutPanel.Visible = True


    End Sub

    ''' <summary>
    ''' Each click creates a new options dialog and shows it modally.
    ''' </summary>
    Private Sub HandleOptionsClick(ByVal s As Object, ByVal e As EventArgs) Handles OptionsMenuItem.Click, SettingsMenuItem.Click

        j.ChildForms.OptionsForm().ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the configured HelpUrl with the shell's default handler; a missing key passes Nothing
    ''' here.
    ''' </summary>
    Private Sub HandleHelpLinkClick(ByVal s As Object, ByVal e As EventArgs) Handles HelpMenuItem.Click

        Diagnostics.Process.Start(AppState.HelpUrl)

    End Sub

    Private Sub HandleClearPanelClick(ByVal s As Object, ByVal e As EventArgs) Handles ClearButton.Click

        ClearPanel.Left = 200
        ClearPanel.Top = 200
        ClearPanel.Visible = True
        ClearPanel.BringToFront()

    End Sub
    ''' <summary>
    ''' Clears the boxes ticked in the clear panel, then disables Convert and Export when both boxes
    ''' end up equal to StringPool.PooledString36. With neither box ticked nothing is cleared, but
    ''' the panel still closes.
    ''' </summary>
    Private Sub HandleClearClick(ByVal s As Object, ByVal e As EventArgs) Handles ClearOkButton.Click

        If ClearOutputCheckBox.Checked And ClearInputCheckBox.Checked Then

            OutputTextBox.Text = StringPool.PooledString36
            InputTextBox.Text = StringPool.PooledString36

        ElseIf ClearOutputCheckBox.Checked Then

            OutputTextBox.Text = StringPool.PooledString36
            ' Setting Text above has already raised TextChanged, which sets Export by length; this
            ' assignment runs after those handlers and wins.
            ExportButton.Enabled = False

        ElseIf ClearInputCheckBox.Checked Then

            InputTextBox.Text = StringPool.PooledString36

        End If

        If OutputTextBox.Text = StringPool.PooledString36 And InputTextBox.Text = StringPool.PooledString36 Then

            ConvertButton.Enabled = False
            ExportButton.Enabled = False

        End If

        ClearPanel.Visible = False

    End Sub
    ''' <summary>
    ''' Status counts for the input. StatusLabelThree gets the full length, StatusLabelFour the
    ''' number of characters the two Replace calls strip: 120 characters with 7 stripped shows 120
    ''' and 7. Convert is enabled only while the input is not empty.
    ''' </summary>
    Private Sub HandleTextChanged(s As Object, e As EventArgs) Handles InputTextBox.TextChanged

        ' Any error in this handler is skipped, and the next line runs.
        On Error Resume Next

        Dim Words As Integer
        Dim Chars As Integer

        Dim str_con As String = Replace(InputTextBox.Text, StringPool.PooledString286, StringPool.PooledString36, 1, -1, CompareMethod.Binary)
        str_con = Replace(str_con, StringPool.PooledString454, StringPool.PooledString36, 1, -1, CompareMethod.Binary)

        Chars = str_con.Length
        Words = InputTextBox.Text.Length

        StatusLabelThree.Text = StringPool.PooledString778 & Words
        StatusLabelFour.Text = StringPool.PooledString779 & (Words - Chars)

        If InputTextBox.Text.Length > 0 Then

            ConvertButton.Enabled = True

        Else

            ConvertButton.Enabled = False

        End If

    End Sub
    ''' <summary>
    ''' Runs for both boxes. InputTextBox.TextChanged also reaches HandleTextChanged, and the two
    ''' handlers set different buttons.
    ''' </summary>
    Private Sub HandleBoxTextChanged(s As Object, e As EventArgs) Handles InputTextBox.TextChanged, OutputTextBox.TextChanged
        ClearButton.Enabled = InputTextBox.TextLength > 0 Or OutputTextBox.TextLength > 0
        ExportButton.Enabled = OutputTextBox.TextLength > 0
    End Sub
    ''' <summary>
    ''' Writes the output to a fixed temp file, as RTF or wrapped into HTML, and opens that file
    ''' with Process.Start.
    ''' </summary>
    Private Sub HandlePreviewClick(ByVal s As Object, ByVal e As EventArgs) Handles ExportOkButton.Click


        ' Under Resume Next, a failed delete, save or write does not stop the handler; Err.Number
        ' decides whether the file is opened.
        On Error Resume Next

        ExportPanel.Visible = False

        Dim tempFolder As String = Path.GetTempPath

        If RtfRadioButton.Checked Then


            ' The file has a fixed name under the user's temp folder and is replaced on every
            ' export.
            If File.Exists(tempFolder + StringPool.PooledString780) Then
                File.Delete(tempFolder + StringPool.PooledString780)
            End If

            OutputTextBox.SaveFile(tempFolder + StringPool.PooledString780, RichTextBoxStreamType.RichText)

            ' Opened only if no statement since the start of the handler raised an error.
            If Err.Number = 0 Then Process.Start(tempFolder + StringPool.PooledString780)

        Else

            ' Deleting first matters here: OpenOrCreate keeps the existing file, so shorter new
            ' content would leave old bytes at its end.
            If File.Exists(tempFolder + StringPool.PooledString781) Then
                File.Delete(tempFolder + StringPool.PooledString781)
            End If

            ' The markup is built in BufferTextBox: the output text between
            ' StringPool.PooledString782 and PooledString783, then each PooledString454 replaced
            ' by PooledString784.
            BufferTextBox.Text = StringPool.PooledString782 & OutputTextBox.Text & StringPool.PooledString783

            _fileStream = New FileStream(tempFolder + StringPool.PooledString781, FileMode.OpenOrCreate, FileAccess.Write)

            Dim sw As StreamWriter = New StreamWriter(_fileStream)

            BufferTextBox.Text = BufferTextBox.Text.Replace(StringPool.PooledString454, StringPool.PooledString784)

            sw.Write(BufferTextBox.Text)

            ' Closing the writer flushes it before the stream itself is closed.
            sw.Close()
            _fileStream.Close()

            If Err.Number = 0 Then Process.Start(tempFolder + StringPool.PooledString781)

        End If

    End Sub
    ''' <summary>
    ''' Focus moves to OutputTextBox as the panel opens.
    ''' </summary>
    Private Sub HandleExportPanelClick(ByVal s As Object, ByVal e As EventArgs) Handles ExportButton.Click, ExportMenuItem.Click


        ExportPanel.Left = 177
        ExportPanel.Top = 249
        OutputTextBox.Focus()
        ExportPanel.Visible = True
        ExportPanel.BringToFront()


    End Sub

    ''' <summary>
    ''' Pins the form's size on every resize, including resizes made by code. The nested Resize
    ''' events stop once both values already match.
    ''' </summary>
    Private Sub HandleResize(ByVal s As Object, ByVal e As EventArgs) Handles Me.Resize

        Me.Width = 840
        Me.Height = 546

    End Sub

    ''' <summary>
    ''' Edit menu commands go to OutputTextBox only while it has focus. In every other case,
    ''' including focus on neither box, they go to InputTextBox.
    ''' </summary>
    Private Function FocusedTextBox() As RichTextBox
        Return If(OutputTextBox.Focused, OutputTextBox, InputTextBox)
    End Function
    Private Sub HandleUndoClick(s As Object, e As EventArgs) Handles UndoMenuItem.Click
        FocusedTextBox().Undo()
    End Sub
    Private Sub HandleCopyClick(s As Object, e As EventArgs) Handles CopyMenuItem.Click
        FocusedTextBox().Copy()
    End Sub
    Private Sub HandleCutClick(s As Object, e As EventArgs) Handles CutMenuItem.Click
        FocusedTextBox().Cut()
    End Sub
    Private Sub HandlePasteClick(s As Object, e As EventArgs) Handles PasteMenuItem.Click
        FocusedTextBox().Paste()
    End Sub
    Private Sub HandleSelectAllClick(s As Object, e As EventArgs) Handles SelectAllMenuItem.Click
        FocusedTextBox().SelectAll()
    End Sub

    ''' <summary>
    ''' Mouse down, move and up on the five floating panels go to PanelDragger, with the sender
    ''' passed as the panel. Moves are passed on only while the left button is held.
    ''' </summary>
    Private Sub HandlePanelMouseDown(s As Object, e As MouseEventArgs) Handles OpenPanel.MouseDown, AboutPanel.MouseDown, ClearPanel.MouseDown, ExportPanel.MouseDown, LoadingPanel.MouseDown
        PanelDragger.SetMouseOffset(e, CType(s, Panel))
    End Sub
    Private Sub HandlePanelMouseMove(s As Object, e As MouseEventArgs) Handles OpenPanel.MouseMove, AboutPanel.MouseMove, ClearPanel.MouseMove, ExportPanel.MouseMove, LoadingPanel.MouseMove
        If e.Button = MouseButtons.Left Then PanelDragger.MovePanel(e, CType(s, Panel), Me)
    End Sub
    Private Sub HandlePanelMouseUp(s As Object, e As MouseEventArgs) Handles OpenPanel.MouseUp, AboutPanel.MouseUp, ClearPanel.MouseUp, ExportPanel.MouseUp, LoadingPanel.MouseUp
        PanelDragger.ClearMouseOffset(e, CType(s, Panel))
    End Sub

    Private Sub HandleExportPanelCloseClick(s As Object, e As EventArgs) Handles ExportCloseButton.Click
        ExportPanel.Visible = False
    End Sub

    Private Sub HandleClearPanelCloseClick(s As Object, e As EventArgs) Handles ClearCloseButton.Click
        ClearPanel.Visible = False
    End Sub

    ''' <summary>
    ''' OK lets the close continue; any other answer cancels it. ConfirmExit, which also handles
    ''' FormClosing, respects a cancel set here.
    ''' </summary>
    Private Sub ConfirmClose(s As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If MessageBox.Show(StringPool.PooledString785, StringPool.PooledString786, MessageBoxButtons.OKCancel, MessageBoxIcon.Question) <> DialogResult.OK Then
            e.Cancel = True
        Else

            e.Cancel = False


        End If
    End Sub
    ''' <summary>
    ''' The menu path waits for the status reply before showing the account dialog. The About
    ''' panel's AccountInfoButton shows it without waiting.
    ''' </summary>
    Private Sub HandleAccountClick(s As Object, e As EventArgs) Handles AccountMenuItem.Click
        ShowLoadingAndWait()
    End Sub
    Private Sub HandleAccountInfoClick(s As Object, e As EventArgs) Handles AccountInfoButton.Click
        ShowAccountInfo()
    End Sub

    ''' <summary>
    ''' If no status answer has arrived yet, shows WaitPanel and pumps messages until the status
    ''' thread replaces _lastError. The call does not return before that happens.
    ''' </summary>
    Private Sub ShowLoadingAndWait()
        If _lastError.Equals(StringPool.PooledString36) Then
            WaitLabel.Text = StringPool.PooledString787
            WaitPanel.BringToFront()
            WaitPanel.Show()
            ' DoEvents keeps the UI painting and handling input, so other handlers can run while
            ' this loop waits.
            While _lastError = StringPool.PooledString36
                System.Windows.Forms.Application.DoEvents()
            End While
        End If
        WaitPanel.Hide()
        SessionHelper.ShowForm(j.ChildForms.AccountForm())
    End Sub
    Private Sub ShowAccountInfo()
        SessionHelper.ShowForm(j.ChildForms.AccountForm())
    End Sub
    ''' <summary>
    ''' Builds the request from the configured identifiers and the machine name. It posts it through
    ''' WebApi.PostJson to StringPool.PooledString788 and returns the raw reply string.
    ''' </summary>
    Private Function PostRequest(ByVal requestType As String) As String
        Dim xx As New WebApi.RequestPayload

        xx.Action = requestType
        xx.MachineId = AppState.MachineId
        xx.SerialNumber = AppState.SerialNumber
        xx.ComputerName = AppState.ComputerName
        xx.ProductCode = AppState.ProductCode

        Dim payload As WebApi.RequestPayload = xx

        Dim str As String = WebApi.PostJson(StringPool.PooledString788, payload)
        Return str
    End Function


    ''' <summary>
    ''' Runs when the form is first shown. The ConversionEngine dialog blocks first, and the licence
    ''' status is fetched on a new thread only after that dialog closes.
    ''' </summary>
    Private Sub HandleFormLoad(ByVal s As Object, ByVal e As EventArgs) Handles Me.Shown
        Me._engine = New ConversionEngine()
        _engine.ShowDialog()

        Dim ts As New ThreadStart(Sub()

                                      Dim answer As String = PostRequest(AppState.StatusAction)
                                      ' Replies containing StringPool.PooledString791 are
                                      ' deserialised. A message containing PooledString792 counts
                                      ' as registered and is split on '|' into status, details and
                                      ' a version number.
                                      If answer.Contains(StringPool.PooledString791) Then
                                          Try
                                              Dim x As New WebApi.ResponseModel

                                              x = JsonConvert.DeserializeObject(Of WebApi.ResponseModel)(answer)
                                              If x.Message.Contains(StringPool.PooledString792) Then
                                                  AppState.IsRegistered = True
                                                  ' A message with fewer than two fields fails at
                                                  ' arr(1) and reaches the outer Catch, which shows
                                                  ' the exception.
                                                  Dim arr() As String = x.Message.Split("|"c)
                                                  AppState.StatusMessage = arr(0)
                                                  AppState.LicenseDetails = arr(1)
                                                  Try
                                                      ' The third field is parsed as a 16-bit number, and
                                                      ' a missing or non-numeric field is ignored by the
                                                      ' empty Catch. For the fields a|b|3 with assembly
                                                      ' major version 2, 3 > 2 shows the notice.
                                                      Dim vcur As Integer = Convert.ToInt16(arr(2))
                                                      If vcur > AppState.CurrentVersion Then
                                                          MessageBox.Show(StringPool.PooledString793)
                                                      End If
                                                  Catch
                                                  End Try

                                              Else
                                                  AppState.StatusMessage = x.Message
                                                  AppState.IsRegistered = False
                                              End If

                                          Catch ex As Exception

                                              MessageBox.Show(ex.ToString)

                                          End Try
                                      Else
                                          ' Other replies: if the message deserialises it becomes
                                          ' the status, and the program counts as unregistered.
                                          ' Parse errors are swallowed.
                                          Try
                                              Dim x As New WebApi.ResponseModel
                                              x = JsonConvert.DeserializeObject(Of WebApi.ResponseModel)(answer)
                                              AppState.StatusMessage = x.Message
                                              AppState.IsRegistered = False
                                          Catch
                                          End Try
                                      End If
                                      ' Set last, so that the wait in ShowLoadingAndWait ends with the status read.
                                      _lastError = answer

                                  End Sub)
        Dim MainThread As New Thread(ts)
        ' A background thread, so it does not keep the process alive when the form closes.
        MainThread.IsBackground = True
        MainThread.Start()
    End Sub


    ''' <summary>
    ''' Asks a second question after ConfirmClose. Yes ends the process through Environment.Exit
    ''' with exit code 1, skipping the rest of the normal close.
    ''' </summary>
    Private Sub ConfirmExit(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A close already cancelled by another FormClosing handler is left alone.
        If e.Cancel Then Return
        If (MessageBox.Show(StringPool.PooledString789, StringPool.PooledString790, MessageBoxButtons.YesNo) = DialogResult.Yes) Then
            Environment.Exit(1)
        Else
            e.Cancel = True
        End If
    End Sub


End Class
