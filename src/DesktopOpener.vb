''' <summary>
''' Opens a web page or a document with the desktop's opener. Mono's Process.Start finds xdg-open
''' for them but then gives up without starting it, so there the opener is started by name.
''' </summary>
Module DesktopOpener

    Sub OpenWithDesktop(Target As String)
        Try
            Process.Start(Target)
        Catch ex As System.ComponentModel.Win32Exception When Environment.OSVersion.Platform = PlatformID.Unix
            Process.Start("xdg-open", """" & Target & """")
        End Try
    End Sub

End Module
