Imports System.Configuration
Imports System.Net
Imports Newtonsoft.Json

''' <summary>
''' Posts requests as JSON to the licence web service named by the appSetting ServerUrl.
''' </summary>
Public Module WebApi
    Public Class RequestPayload
        Public Property Action As String
        Public Property MachineId As String
        Public Property SerialNumber As String
        Public Property ComputerName As String
        Public Property ProductCode As String
    End Class

    Public Class ResponseModel
        Public Property Message As String
    End Class

    ''' <summary>
    ''' Returns the body of the answer, or the error's message when the request fails.
    ''' </summary>
    Public Function PostJson(url As String, payload As RequestPayload) As String
        Try
            Using client As New WebClient()
                client.Encoding = System.Text.Encoding.UTF8
                client.Headers(HttpRequestHeader.ContentType) = "application/json"
                Dim address As New Uri(New Uri(ConfigurationManager.AppSettings("ServerUrl")), url)
                Return client.UploadString(address, JsonConvert.SerializeObject(payload))
            End Using
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
End Module
