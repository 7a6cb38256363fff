' Stand-in for the outside ns1 control library: what its two text buttons share. They are drawn
' one way while idle and another while the mouse is over them, and click as any control.
Public MustInherit Class HoverButton
    Inherits Control

    Protected Hovering As Boolean

    Public Property ButtonText As String = ""
    Public Property TextAlign As ContentAlignment = ContentAlignment.MiddleCenter

    Protected Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                 ControlStyles.OptimizedDoubleBuffer, True)
    End Sub

    Protected Overrides Sub OnMouseEnter(e As EventArgs)
        MyBase.OnMouseEnter(e)
        Hovering = True
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        MyBase.OnMouseLeave(e)
        Hovering = False
        Invalidate()
    End Sub

    ''' <summary>Draws ButtonText in the bounds, placed as TextAlign says.</summary>
    Protected Sub DrawButtonText(g As Graphics, textFont As Font, colour As Color, bounds As Rectangle)
        Dim align As Integer = TextAlign
        Dim format As New StringFormat With {
            .Alignment = If((align And &H111) <> 0, StringAlignment.Near, If((align And &H222) <> 0, StringAlignment.Center, StringAlignment.Far)),
            .LineAlignment = If(align < &H10, StringAlignment.Near, If(align < &H100, StringAlignment.Center, StringAlignment.Far))}
        Using brush As New SolidBrush(colour)
            g.DrawString(ButtonText, textFont, brush, bounds, format)
        End Using
    End Sub
End Class
