''' <summary>
''' "Проверить обновление..." against the stand-in update server. The tests with the trait
''' Needs=UpdateServer run while stubs/update-server serves the folder UPDATE_SERVER_ROOT; the other
''' one runs without it, when updates.example does not resolve.
''' </summary>
Public Class UpdateTests

    ''' <summary>
    ''' The dialog's tab, progress, status, versions and whether "Обновить" shows, when the check ends;
    ''' use then works on the dialog before it closes.
    ''' </summary>
    Private Shared Function Check(Optional use As Action(Of frmCheckUpdate) = Nothing) As String()
        Dim f = Program.Start()
        Dim result As String() = Nothing
        WhenOpen(Of frmCheckUpdate)(Sub(d)
                                        result = {d.tcCheckUpdate.SelectedIndex.ToString, d.lblProgress.Text, d.lblStatusCheckUpdate.Text,
                                                  d.lblYourVersion.Text, d.lblLastVersion.Text, d.btnUpdate.Visible.ToString}
                                        use?.Invoke(d)
                                        d.Close()
                                    End Sub,
                                    Function(d) d.tcCheckUpdate.SelectedIndex = 1 OrElse d.lblProgress.Text = "Нет соединения с сервером обновлений.")
        f.tsbCheckUpdate.PerformClick()
        Return result
    End Function

    Private Shared Sub Serve(major As Integer, minor As Integer, revision As Integer)
        Dim folder = Path.Combine(Environment.GetEnvironmentVariable("UPDATE_SERVER_ROOT"), "updates", "jollyhangman")
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "update.xml"),
            $"<current><date>01.03.2027</date><major>{major}</major><minor>{minor}</minor><revision>{revision}</revision></current>")
    End Sub

    <Fact, Trait("Needs", "UpdateServer")>
    Public Sub TheSameVersionHasNoUpdate()
        Serve(1, 7, 0)
        Dim d = Check()
        Assert.Equal({"1", "Нет доступных обновлений", "1.7.0", "1.7.0", "False"}, {d(0), d(2), d(3), d(4), d(5)})
    End Sub

    <Fact, Trait("Needs", "UpdateServer")>
    Public Sub ANewerVersionIsOfferedWithItsNotesAndChangelog()
        Serve(1, 8, 0)
        Dim opened = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "xdg-open.log")
        File.Delete(opened)
        Dim stillOpen As Boolean
        Dim d = Check(Sub(dialog)
                          ' Raised as a click on each link raises it
                          For Each link In {dialog.llblNotes, dialog.llblChangelog}
                              GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                  Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
                              WaitFor(Function() File.Exists(opened) AndAlso File.ReadAllLines(opened).Length = If(link Is dialog.llblNotes, 1, 2))
                          Next
                          stillOpen = dialog.Visible AndAlso Not Program.Form.IsDisposed
                      End Sub)
        Assert.Equal({"1", "Доступна новая версия от 01.03.2027", "1.7.0", "1.8.0", "True"}, {d(0), d(2), d(3), d(4), d(5)})
        Assert.Equal({"https://updates.example/news/jollyhangman", "https://updates.example/jollyhangman/changelog.html"}, File.ReadAllLines(opened))
        Assert.True(stillOpen)
    End Sub

    <Fact, Trait("Needs", "NoUpdateServer")>
    Public Sub WithoutTheServerThereIsNoConnection()
        Dim d = Check()
        Assert.Equal({"0", "Нет соединения с сервером обновлений."}, d.Take(2))
    End Sub

End Class
