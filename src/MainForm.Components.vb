Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Variables "
    Dim _bannerText As String = Global.Text.StringPool.PooledString36()

    Dim _lastClickPoint As New Point

    ''' <summary>
    ''' Starts equal to StringPool.PooledString144, the value SaveDocument compares against to
    ''' decide whether to ask for a file name.
    ''' </summary>
    Dim _savePath As String = Global.Text.StringPool.PooledString144()

    Dim _clipboardText As String = Global.Text.StringPool.PooledString36()

#End Region

    Friend WithEvents ConvertMenu As ToolStripMenuItem

#Region "Tables & Panel"
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel

    Friend WithEvents Panel8 As Panel

    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel

    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel

    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel

    Private WithEvents WaitPanel As Panel

    Private WithEvents WaitLabel As Label

    Private WithEvents label8 As Label

#End Region

#Region "Initializations"

    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList

#Region "Dialogs"
    Friend WithEvents SaveFileDialog1 As SaveFileDialog

    Friend WithEvents OpenFileDialog1 As OpenFileDialog

#Region "Timers"
    ''' <summary>
    ''' Timer1 and Timer3 are enabled in InitializeComponent, at 7500 ms and 1000 ms. Timer2 has a
    ''' 10000 ms interval and starts disabled.
    ''' </summary>
    Friend WithEvents Timer1 As Timer

    Friend WithEvents Timer2 As Timer

    Friend WithEvents Timer3 As Timer

#End Region
    Friend WithEvents PrintDialog1 As PrintDialog

    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument

    Friend WithEvents HelpProvider1 As HelpProvider

    Friend WithEvents FontDialog1 As FontDialog

#End Region

    ''' <summary>
    ''' Holds StringPool.PooledString36 until the status thread stores the server's answer here.
    ''' ShowLoadingAndWait keeps pumping messages while it still equals that value.
    ''' </summary>
    Dim _lastError As String = Global.Text.StringPool.PooledString36()

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

#End Region

    ''' <summary>
    ''' _components owns the items created with it in InitializeComponent (context menu, image list,
    ''' timers), so disposing it releases them with the form.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
