' Stand-in for the outside ns1 control library: pressing the left button on TargetControl and
' moving drags the window that holds it, along the axes that Horizontal and Vertical allow.
Public Class BunifuDragControl
    Inherits Component

    Private target As Control
    Private dragStart As Point
    Private windowStart As Point

    Public Property Fixed As Boolean
    Public Property Horizontal As Boolean = True
    Public Property Vertical As Boolean = True

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    Public Property TargetControl As Control
        Get
            Return target
        End Get
        Set(value As Control)
            target = value
            AddHandler target.MouseDown, AddressOf StartDrag
            AddHandler target.MouseMove, AddressOf Drag
        End Set
    End Property

    Private Sub StartDrag(sender As Object, e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            dragStart = Control.MousePosition
            windowStart = target.FindForm().Location
        End If
    End Sub

    Private Sub Drag(sender As Object, e As MouseEventArgs)
        If e.Button <> MouseButtons.Left Then Return
        Dim window As Form = target.FindForm()
        Dim mouse As Point = Control.MousePosition
        window.Location = New Point(If(Horizontal, windowStart.X + mouse.X - dragStart.X, window.Left),
                                    If(Vertical, windowStart.Y + mouse.Y - dragStart.Y, window.Top))
    End Sub
End Class
