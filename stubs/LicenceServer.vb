' Stand-in for the licence web service, which cannot be had here. It listens on localhost, on the
' port of the program's appSetting ServerUrl, reads each status request and always refuses it: the
' answer's Message names the asking computer and never carries the registered form.
Imports System.Configuration
Imports System.IO
Imports System.Net
Imports System.Threading
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class LicenceServer
    Implements IDisposable

    Private ReadOnly _listener As New HttpListener()

    ''' <summary>
    ''' Starts listening on localhost, on the port of serverUrl.
    ''' </summary>
    Public Sub New(serverUrl As String)
        _listener.Prefixes.Add("http://localhost:" & New Uri(serverUrl).Port & "/")
        _listener.Start()
        Dim serving As New Thread(AddressOf Serve) With {.IsBackground = True}
        serving.Start()
    End Sub

    Public Shared Sub Main()
        Using New LicenceServer(ConfigurationManager.AppSettings("ServerUrl"))
            Thread.Sleep(Timeout.Infinite)
        End Using
    End Sub

    Private Sub Serve()
        While _listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = _listener.GetContext()
            Catch ex As HttpListenerException
                Return
            Catch ex As ObjectDisposedException
                Return
            End Try
            Refuse(context)
        End While
    End Sub

    Private Shared Sub Refuse(context As HttpListenerContext)
        Dim computer As String
        Using reader As New StreamReader(context.Request.InputStream)
            computer = CStr(JObject.Parse(reader.ReadToEnd())("ComputerName"))
        End Using
        Dim answer As String = JsonConvert.SerializeObject(New With {.Message = "No licence is registered for computer " & computer & "."})
        Dim body As Byte() = System.Text.Encoding.UTF8.GetBytes(answer)
        context.Response.ContentType = "application/json"
        context.Response.OutputStream.Write(body, 0, body.Length)
        context.Response.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _listener.Close()
    End Sub
End Class
