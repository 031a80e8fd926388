''' <summary>
''' Lets a panel be dragged with the mouse: one shared offset records where the panel was grabbed,
''' and each move places the panel so that point stays under the cursor.
''' </summary>
Friend Class PanelDragger
    Public Shared MouseOffset As New Drawing.Point

    'PANEL MOVEEE
    Public Shared Sub MovePanel(e As MouseEventArgs, ByRef pnl As Panel, ByVal f As Form)
        pnl.Left = f.PointToClient(Control.MousePosition).X - MouseOffset.X
        pnl.Top = f.PointToClient(Control.MousePosition).Y - MouseOffset.Y
    End Sub
    Public Shared Sub SetMouseOffset(e As MouseEventArgs, ByRef pnl As Panel)
        ' The event's X and Y are relative to the control that raised it, so the offset is only
        ' the grab point inside the panel when the panel's own mouse event supplies them.
        MouseOffset.X = e.X
        MouseOffset.Y = e.Y
    End Sub
    Public Shared Sub ClearMouseOffset(e As MouseEventArgs, ByRef pnl As Panel)
        MouseOffset.X = 0
        MouseOffset.Y = 0
    End Sub
End Class
