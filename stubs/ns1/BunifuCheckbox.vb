' Stand-in for the outside ns1 control library: a box that a click checks and unchecks, drawn in
' the colour of its state, with a tick in ForeColor while checked.
Public Class BunifuCheckbox
    Inherits Control

    Private isChecked As Boolean

    Public Property CheckedOnColor As Color = Color.SeaGreen
    Public Property ChechedOffColor As Color = Color.Gray

    Public Property Checked As Boolean
        Get
            Return isChecked
        End Get
        Set(value As Boolean)
            isChecked = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnClick(e As EventArgs)
        Checked = Not Checked
        MyBase.OnClick(e)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using fill As New SolidBrush(If(Checked, CheckedOnColor, ChechedOffColor))
            e.Graphics.FillRectangle(fill, ClientRectangle)
        End Using
        If Checked Then
            Using tick As New Pen(ForeColor, 2)
                e.Graphics.DrawLines(tick, {New Point(Width \ 5, Height \ 2), New Point(Width * 2 \ 5, Height * 3 \ 4),
                                            New Point(Width * 4 \ 5, Height \ 4)})
            End Using
        End If
    End Sub
End Class
