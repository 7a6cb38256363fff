' Stand-in for the outside ns1 control library: a line across the control, horizontal or vertical.
Public Class BunifuSeparator
    Inherits Control

    Public Property LineColor As Color = Color.DimGray
    Public Property LineThickness As Integer = 1
    Public Property Transparency As Integer = 255
    Public Property Vertical As Boolean

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using pen As New Pen(Color.FromArgb(Transparency, LineColor), LineThickness)
            If Vertical Then
                e.Graphics.DrawLine(pen, Width \ 2, 0, Width \ 2, Height)
            Else
                e.Graphics.DrawLine(pen, 0, Height \ 2, Width, Height \ 2)
            End If
        End Using
    End Sub
End Class
