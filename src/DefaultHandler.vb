''' <summary>
''' Hands a document or a link to the desktop's default handler. Windows does it through
''' Process.Start; Debian's Mono no longer does (it refuses to shell-execute anything that is not a
''' program), so there the address goes to xdg-open, the desktop's own opener.
''' </summary>
Module DefaultHandler
    Sub Open(target As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", """" & target & """")
        Else
            Process.Start(New ProcessStartInfo(target) With {.UseShellExecute = True})
        End If
    End Sub
End Module
