' Stand-in for the outside ns1 control library: a rounded button with a thin border, drawn in the
' idle colours, and in the active ones while the mouse is over it.
Public Class BunifuThinButton2
    Inherits HoverButton

    Public Property ActiveBorderThickness As Integer = 1
    Public Property ActiveCornerRadius As Integer = 20
    Public Property ActiveFillColor As Color = Color.SeaGreen
    Public Property ActiveForecolor As Color = Color.White
    Public Property ActiveLineColor As Color = Color.SeaGreen
    Public Property IdleBorderThickness As Integer = 1
    Public Property IdleCornerRadius As Integer = 20
    Public Property IdleFillColor As Color = Color.White
    Public Property IdleForecolor As Color = Color.SeaGreen
    Public Property IdleLineColor As Color = Color.SeaGreen

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim thickness As Integer = If(Hovering, ActiveBorderThickness, IdleBorderThickness)
        Dim diameter As Integer = Math.Max(1, 2 * If(Hovering, ActiveCornerRadius, IdleCornerRadius))
        Dim box As New Rectangle(thickness, thickness, Width - 2 * thickness - 1, Height - 2 * thickness - 1)
        diameter = Math.Min(diameter, Math.Min(box.Width, box.Height))
        Using outline As New GraphicsPath(),
              fill As New SolidBrush(If(Hovering, ActiveFillColor, IdleFillColor)),
              line As New Pen(If(Hovering, ActiveLineColor, IdleLineColor), thickness)
            outline.AddArc(box.Left, box.Top, diameter, diameter, 180, 90)
            outline.AddArc(box.Right - diameter, box.Top, diameter, diameter, 270, 90)
            outline.AddArc(box.Right - diameter, box.Bottom - diameter, diameter, diameter, 0, 90)
            outline.AddArc(box.Left, box.Bottom - diameter, diameter, diameter, 90, 90)
            outline.CloseFigure()
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            e.Graphics.FillPath(fill, outline)
            e.Graphics.DrawPath(line, outline)
        End Using
        DrawButtonText(e.Graphics, Font, If(Hovering, ActiveForecolor, IdleForecolor), ClientRectangle)
    End Sub
End Class
