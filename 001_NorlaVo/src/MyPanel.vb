' A panel that raises MouseLeave only once the cursor has actually left its client area, not when
' it merely moves onto a child control.
Imports System.ComponentModel

<ToolboxItem(True)> _
Public Class MyPanel
    Inherits Panel

    Public Sub New()
        MyBase.New()

        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.UserPaint, True)
        Size = New Size(100, 33)
        UpdateStyles()
    End Sub

    Protected Overrides Sub OnControlAdded(ByVal e As System.Windows.Forms.ControlEventArgs)
        Dim ctl As Control = e.Control
        ' Each added child's MouseLeave is routed through SubControlLeave, so leaving the panel by
        ' way of a child still raises the panel's event.
        AddHandler ctl.MouseLeave, New EventHandler(AddressOf SubControlLeave)
        MyBase.OnControlAdded(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
        ' The client rectangle is converted to screen coordinates because MousePosition is
        ' screen-based.
        If Not RectangleToScreen(ClientRectangle).Contains(Control.MousePosition) Then
            MyBase.OnMouseLeave(e)
        End If

    End Sub

    Public Sub SubControlLeave(ByVal sender As Object, ByVal e As EventArgs)
        If Not RectangleToScreen(ClientRectangle).Contains(Control.MousePosition) Then
            MyBase.OnMouseLeave(e)
        End If
    End Sub

End Class
