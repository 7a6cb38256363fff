' Stand-in for the outside ns1 control library: a flat button that draws its BackgroundImage, then
' Normalcolor, or OnHovercolor while the mouse is over it, an icon where one is set, and ButtonText.
Public Class BunifuFlatButton
    Inherits HoverButton

    Public Property Activecolor As Color = Color.SeaGreen
    Public Property BorderRadius As Integer
    Public Property DisabledColor As Color = Color.Gray
    Public Property Iconcolor As Color = Color.Transparent
    Public Property Iconimage As Image
    Public Property Iconimage_right As Image
    Public Property Iconimage_right_Selected As Image
    Public Property Iconimage_Selected As Image
    Public Property IconMarginLeft As Integer
    Public Property IconMarginRight As Integer
    Public Property IconRightVisible As Boolean
    Public Property IconRightZoom As Double
    Public Property IconVisible As Boolean = True
    Public Property IconZoom As Double = 90
    Public Property IsTab As Boolean
    Public Property Normalcolor As Color = Color.SeaGreen
    Public Property OnHovercolor As Color = Color.MediumSeaGreen
    Public Property OnHoverTextColor As Color = Color.White
    Public Property selected As Boolean
    Public Property Textcolor As Color = Color.White
    Public Property TextFont As Font = DefaultFont

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using fill As New SolidBrush(If(Hovering, OnHovercolor, Normalcolor))
            e.Graphics.FillRectangle(fill, ClientRectangle)
        End Using
        Dim textLeft As Integer = IconMarginLeft
        If IconVisible AndAlso Iconimage IsNot Nothing Then
            Dim side As Integer = CInt(Height * IconZoom / 100)
            e.Graphics.DrawImage(Iconimage, IconMarginLeft, (Height - side) \ 2, side, side)
            textLeft += side
        End If
        DrawButtonText(e.Graphics, TextFont, If(Hovering, OnHoverTextColor, Textcolor),
                       New Rectangle(textLeft, 0, Width - textLeft - IconMarginRight, Height))
    End Sub
End Class
