Public NotInheritable Class AboutBox1
    Private Sub LlblEmail_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llblEmail.LinkClicked
        OpenWithDesktop("mailto:author@author-site.example")
    End Sub

    Private Sub LlblOfficial_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llblOfficial.LinkClicked
        OpenWithDesktop("https://author-site.example/jollyhangman/review.html")
    End Sub

    Private Sub RtbLicense_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles rtbLicense.LinkClicked
        OpenWithDesktop(e.LinkText)
    End Sub

    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelVersion.Text = "Версия " & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build
        LabelCopyright.Text = My.Application.Info.Copyright.ToString
        Try
            ' The relative path resolves against the current working directory, not necessarily
            ' the executable's folder.
            Dim sr As New IO.StreamReader("license.txt")
            rtbLicense.Text = sr.ReadToEnd()
            sr.Close()
        Catch ex As IO.FileNotFoundException
            rtbLicense.Text = "Error: File license.txt not found / Файл license.txt не найден."
        Catch
            ' Any other read failure shows the same "not found" text.
            rtbLicense.Text = "Error: File license.txt not found / Файл license.txt не найден."
        End Try
    End Sub
End Class
