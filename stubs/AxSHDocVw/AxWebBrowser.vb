' Stand-in for the interop wrapper of the WebBrowser ActiveX control, a renderer that cannot be
' had here (there is no COM). It renders no page: Navigate shows the address it was sent to as
' the control's text, painted inside it.
Public Class AxWebBrowser
    Inherits Control
    Implements System.ComponentModel.ISupportInitialize

    Public Property ContainingControl As ContainerControl
    Public Property OcxState As AxHost.State

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub

    Public Sub Navigate(ByVal URL As String)
        Text = URL
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.DrawString(Text, Font, SystemBrushes.ControlText, ClientRectangle)
    End Sub

End Class
