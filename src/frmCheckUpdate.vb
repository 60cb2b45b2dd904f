Imports System.Net
Imports System.Xml
Imports System.ComponentModel

Public Class frmCheckUpdate
    Public sAppName As String
    Public sAppDate As String
    Public bMajor, bMinor, bRev As Byte

    Private Sub frmCheckUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tcCheckUpdate.SizeMode = TabSizeMode.Fixed
        tcCheckUpdate.Appearance = TabAppearance.Buttons
        ' With fixed sizing, button appearance and a one-pixel item height, the tab headers all
        ' but disappear, so the tab control acts as a stack of pages switched only by code: page 0
        ' shows progress and errors, and page 1 shows the check result.
        tcCheckUpdate.ItemSize = New Size(0, 1)
        ' Built as Major.Minor.Build, so for version 1.2.5 the label reads "1.2.5"; the worker
        ' compares the same three parts with the server's major, minor and revision values.
        lblYourVersion.Text = My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build
        pbarProgress.Visible = False
    End Sub

    ''' <summary>
    ''' Runs on the background worker's thread, so every control change is sent through Me.Invoke to
    ''' the UI thread. The outer Catch handles a failed ping; the inner Catch handles a failed
    ''' download or parse of the XML.
    ''' </summary>
    Private Sub bgwCheckUpdate_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwCheckUpdate.DoWork
        Try
            Me.Invoke(New MethodInvoker(Sub()
                                            tcCheckUpdate.SelectedIndex = 0
                                            lblProgress.Text = "Соединение с сервером обновлений..."
                                        End Sub))
            ' The Boolean result is ignored, so only an exception from Ping leads to the outer
            ' Catch.
            My.Computer.Network.Ping("updates.example")
            Try
                Me.Invoke(New MethodInvoker(Sub()
                                                tcCheckUpdate.SelectedIndex = 0
                                                lblProgress.Text = "Получение информации об обновлениях..."
                                            End Sub))
                Dim myXml As New XmlDocument
                myXml.Load("https://updates.example/updates/jollyhangman/update.xml")
                ' The absolute path matches only a root element named current. If several match,
                ' the last one's values remain. If none match, the fields keep their earlier
                ' values, which start at 0.
                Dim myNodeList As XmlNodeList = myXml.DocumentElement.SelectNodes("/current")
                For Each myNode As XmlNode In myNodeList
                    sAppDate = myNode.SelectSingleNode("date").InnerText
                    ' CByte throws on text that is not a number in 0–255, and the inner Catch
                    ' turns that into the unavailable message.
                    bMajor = CByte(myNode.SelectSingleNode("major").InnerText)
                    bMinor = CByte(myNode.SelectSingleNode("minor").InnerText)
                    bRev = CByte(myNode.SelectSingleNode("revision").InnerText)
                Next
                ' All three parts must be equal; the build number of the running app is compared
                ' with the server's revision value.
                If bMajor = My.Application.Info.Version.Major And bMinor = My.Application.Info.Version.Minor And bRev = My.Application.Info.Version.Build Then
                    Me.Invoke(New MethodInvoker(Sub()
                                                    lblStatusCheckUpdate.Text = "Нет доступных обновлений"
                                                    lblLastVersion.Text = lblYourVersion.Text
                                                    btnUpdate.Visible = False
                                                    btnLater.Visible = False
                                                    OK_Button.Visible = False
                                                    Cancel_Button.Visible = False
                                                    pboxChUpd2.Visible = False
                                                    llblNotes.Visible = False
                                                    llblChangelog.Visible = False
                                                    tcCheckUpdate.SelectedIndex = 1
                                                End Sub))
                ElseIf Not bMajor = Nothing Then
                    Me.Invoke(New MethodInvoker(Sub()
                                                    lblStatusCheckUpdate.Text = "Доступна новая версия от " & sAppDate
                                                    lblLastVersion.Text = bMajor & "." & bMinor & "." & bRev
                                                    btnUpdate.Visible = True
                                                    btnLater.Visible = True
                                                    OK_Button.Visible = True
                                                    Cancel_Button.Visible = True
                                                    pboxChUpd2.Visible = True
                                                    llblNotes.Visible = True
                                                    llblChangelog.Visible = True
                                                    tcCheckUpdate.SelectedIndex = 1
                                                End Sub))
                Else
                    Me.Invoke(New MethodInvoker(Sub()
                                                    tcCheckUpdate.SelectedIndex = 0
                                                    lblProgress.Text = "Неизвестная ошибка."
                                                End Sub))
                End If
            Catch ex As Exception
                Me.Invoke(New MethodInvoker(Sub()
                                                tcCheckUpdate.SelectedIndex = 0
                                                lblProgress.Text = "Информация об обновлениях временно недоступна."
                                            End Sub))
            End Try
        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub()
                                            tcCheckUpdate.SelectedIndex = 0
                                            lblProgress.Text = "Нет соединения с сервером обновлений."
                                        End Sub))
        End Try
    End Sub

    Private Sub frmCheckUpdate_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Started from Shown rather than Load, so the form is already on screen while the check
        ' runs.
        bgwCheckUpdate.RunWorkerAsync()
    End Sub

    Private Sub llblNotes_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llblNotes.LinkClicked
        OpenWithDesktop("https://updates.example/news/jollyhangman")
    End Sub

    Private Sub llblChangelog_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llblChangelog.LinkClicked
        OpenWithDesktop("https://updates.example/jollyhangman/changelog.html")
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Try
            pbarProgress.Visible = True
            tcCheckUpdate.SelectedIndex = 0
            ' Returns at once. Progress and the outcome arrive through the WcExe events below, and
            ' the Catch here only sees errors raised when the download starts.
            WcExe.DownloadFileAsync(New Uri("https://updates.example/updates/jollyhangman/JollyHangman-update.exe"), FrmHangman.sPathUpdateExe)
        Catch ex As Exception
            tcCheckUpdate.SelectedIndex = 0
            lblProgress.Text = ex.Message
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        ' Shares the download path with OK_Button, so both buttons behave the same.
        OK_Button.PerformClick()
    End Sub

    ''' <summary>
    ''' WithEvents lets the Handles clauses below receive this client's progress and completion
    ''' events.
    ''' </summary>
    Private WithEvents WcExe As New WebClient

    Private Sub WcExe_DownloadProgressChanged(sender As Object, e As DownloadProgressChangedEventArgs) Handles WcExe.DownloadProgressChanged
        lblProgress.Text = "Загружается обновление... " & e.ProgressPercentage & "%"
        ' ProgressPercentage runs from 0 to 100, which matches the progress bar's default range;
        ' at 40 the label ends in "40%".
        pbarProgress.Value = e.ProgressPercentage
    End Sub

    Private Sub WcExe_DownloadFileCompleted(sender As Object, e As AsyncCompletedEventArgs) Handles WcExe.DownloadFileCompleted
        ' A cancelled or failed download stops here, so the file is never started.
        If e.Cancelled OrElse e.Error IsNot Nothing Then
            lblProgress.Text = "Обновление не установлено."
            Return
        End If
        lblProgress.Text = "Обновление загружено."
        Try
            ' Starts the file saved at the same path used for the download. The application exits
            ' only if the start succeeds; if it throws, the app stays open with the failure
            ' message.
            Process.Start(FrmHangman.sPathUpdateExe)
            Application.Exit()
        Catch ex As Exception
            lblProgress.Text = "Обновление не установлено."
        End Try
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnLater_Click(sender As Object, e As EventArgs) Handles btnLater.Click
        ' Clicks whichever button is set as the form's CancelButton property, not Cancel_Button
        ' directly.
        CancelButton.PerformClick()
    End Sub
End Class
