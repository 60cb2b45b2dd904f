Public NotInheritable Class AboutBox1
    Private Sub LlblEmail_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llblEmail.LinkClicked
        OpenWithDesktop("mailto:author@author-site.example")
    End Sub

    Private Sub LlblOfficial_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llblOfficial.LinkClicked
        OpenWithDesktop("https://author-site.example/jollyhangman/review.html")
    End Sub

    Private Sub RtbLicense_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles rtbLicense.LinkClicked
        ' The link text is whatever link the rich text box detected in the loaded license text.
        OpenWithDesktop(e.LinkText)
    End Sub

    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelVersion.Text = "Версия " & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build
        LabelCopyright.Text = My.Application.Info.Copyright
        Try
            ' The file is read from the executable's folder, whatever the working directory.
            Dim sr As New IO.StreamReader(IO.Path.Combine(Application.StartupPath, "license.txt"))
            rtbLicense.Text = sr.ReadToEnd()
            sr.Close()
        Catch ex As IO.FileNotFoundException
            rtbLicense.Text = "Error: File license.txt not found / Файл license.txt не найден."
        Catch ex As Exception
            ' Any other read failure shows its own text.
            rtbLicense.Text = "Error: File license.txt could not be read / Файл license.txt не удалось прочитать: " & ex.Message
        End Try
    End Sub
End Class
