''' <summary>
''' Closes itself when BunifuImageButton1 is clicked, and its Load handler runs no setup.
''' </summary>
Public Class OpenFile
    Private Sub BunifuImageButton1_Click(sender As Object, e As EventArgs) Handles BunifuImageButton1.Click
        Me.Close()
    End Sub

    Private Sub OpenFile_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
