Imports System.Configuration

''' <summary>
''' The program's settings (appSettings of App.config) and the licence status that the start sets.
''' </summary>
Public Module AppState
    ''' <summary>
    ''' Each property below is read once, when the module is first used. A key missing from
    ''' appSettings yields Nothing.
    ''' </summary>
    Public ReadOnly Property HelpUrl As String = ConfigurationManager.AppSettings("HelpUrl")
    Public ReadOnly Property ProductCode As String = ConfigurationManager.AppSettings("ProductCode")
    Public ReadOnly Property StatusAction As String = ConfigurationManager.AppSettings("StatusAction")
    Public ReadOnly Property MachineId As String = ConfigurationManager.AppSettings("MachineId")
    Public ReadOnly Property SerialNumber As String = ConfigurationManager.AppSettings("SerialNumber")
    Public ReadOnly Property ComputerName As String = Environment.MachineName
    ''' <summary>
    ''' Major part of this assembly's version. MainForm compares it with the third field of the
    ''' server's status message.
    ''' </summary>
    Public ReadOnly Property CurrentVersion As Integer = GetType(AppState).Assembly.GetName().Version.Major

    ''' <summary>
    ''' These three are written by the status thread in MainForm and read when the account dialog is
    ''' built.
    ''' </summary>
    Public Property IsRegistered As Boolean
    Public Property StatusMessage As String
    Public Property LicenseDetails As String
End Module
