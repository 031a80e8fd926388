Imports System.Configuration
Imports Stubs

Public Class LicenceTests
    ''' <summary>
    ''' The address is read from the test's application settings and given to each LicenceServer
    ''' these tests start.
    ''' </summary>
    Private Shared ReadOnly ServerUrl As String = ConfigurationManager.AppSettings("ServerUrl")

    ''' <summary>
    ''' Resets the shared state so that a value left by an earlier test cannot satisfy the waits and
    ''' asserts below.
    ''' </summary>
    Public Sub New()
        AppState.StatusMessage = Nothing
        AppState.IsRegistered = False
    End Sub

    <Fact>
    Public Sub StartLeavesTheServersRefusalInTheStatus()
        ' The server is disposed only after the pump, so the status must arrive while it is still
        ' running.
        Using New LicenceServer(ServerUrl)
            StartForm()
            PumpUntil(Function() AppState.StatusMessage IsNot Nothing)
        End Using

        Assert.Contains(Environment.MachineName, AppState.StatusMessage)
        Assert.False(AppState.IsRegistered)
    End Sub

    <Fact>
    Public Sub AccountWaitsForTheStatusThenShowsIt()
        Using New LicenceServer(ServerUrl)
            Dim form As MainForm = StartForm()
            Using answer As New DialogAnswer(DialogResult.OK)
                ' The timer answers the modal form with OK, and Assert.Single then requires
                ' exactly one form to have been answered.
                form.AccountMenuItem.PerformClick()
                Assert.Contains(Environment.MachineName, Assert.Single(answer.Shown))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AccountWaitEndsWithNoServer()
        Dim form As MainForm = StartForm()
        Using answer As New DialogAnswer(DialogResult.OK)
            form.AccountMenuItem.PerformClick()
            ' Even with no server, exactly one dialog is answered, and the status stays unset.
            Assert.Equal(1, answer.Answered)
        End Using

        Assert.Null(AppState.StatusMessage)
        Assert.False(AppState.IsRegistered)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAccountAtOnce()
        Dim form As MainForm = StartForm()
        AppState.StatusMessage = "status"
        form.AboutMenuItem.PerformClick()
        ' The answerer starts only after the About click returns, so only forms shown from the
        ' account button are recorded.
        Using answer As New DialogAnswer(DialogResult.OK)
            form.AccountInfoButton.PerformClick()
            Assert.Contains("status", Assert.Single(answer.Shown))
        End Using
    End Sub
End Class
