Partial Class Makini
    ' Under Mono, Form.WindowState keeps reading Normal once the window manager has maximized the
    ' window, and setting it to Normal then changes nothing, so the maximize button could not
    ' restore. The window reads back the state that it last set wherever the platform reports
    ' Normal, and restores itself by being hidden and shown again: a window manager drops a hidden
    ' window's maximized state.
    Private lastState As FormWindowState

    Public Shadows Property WindowState As FormWindowState
        Get
            Return If(MyBase.WindowState = FormWindowState.Normal, lastState, MyBase.WindowState)
        End Get
        Set(value As FormWindowState)
            If value = FormWindowState.Normal AndAlso lastState = FormWindowState.Maximized AndAlso MyBase.WindowState = FormWindowState.Normal Then
                Hide()
                Show()
            End If
            lastState = value
            MyBase.WindowState = value
        End Set
    End Property
End Class
