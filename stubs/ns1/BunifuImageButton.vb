' Stand-in for the outside ns1 control library: a picture that acts as a button.
' It shows Image, and ImageActive instead while the mouse is over it, where one is set.
Public Class BunifuImageButton
    Inherits PictureBox

    Private idleImage As Image

    Public Property ImageActive As Image
    Public Property Zoom As Integer

    Protected Overrides Sub OnMouseEnter(e As EventArgs)
        MyBase.OnMouseEnter(e)
        If ImageActive IsNot Nothing Then
            idleImage = Image
            Image = ImageActive
        End If
    End Sub

    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        MyBase.OnMouseLeave(e)
        If ImageActive IsNot Nothing Then Image = idleImage
    End Sub
End Class
