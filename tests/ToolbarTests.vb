''' <summary>
''' Presses the toolbar and screen buttons around the game: new game, the log and its detail view,
''' achievements, clearing, sounds, options with backup and import, help and about. Log rows come
''' from Row and are loaded when the form starts. A button that opens a modal dialog returns only
''' after it closes, so WhenOpen is armed before the press; its timer then reads and closes the
''' dialog from inside the dialog's loop.
''' </summary>
Public Class ToolbarTests

    ''' <summary>
    ''' A 27-field log line, the count the loader indexes. Only the game number, the name and field
    ''' 9 vary, and field 9 is shown as the win count in the detail view.
    ''' </summary>
    Private Shared Function Row(number As String, name As String, wins As String) As String
        Return String.Join("|", {number, "01.01.2026 10:00:00", "10", "Спорт", "Низкая", name, "120", "", "", wins, "0", "", "",
                                 "2", "", "01.01.0001 0:02:00", "", "01.01.0001 0:02:00", "2", "", "0", "0", "", "10", "", "1", ""})
    End Function

    <Fact>
    Public Sub NewGameDuringAGameAsksFirst()
        Dim f = Program.Start()
        StartGame(f, "Анна")
        Dim asked As String = Nothing
        WhenOpen(Of frmConfirm)(Sub(d)
                                    asked = d.lblConfirm3.Text
                                    d.OK_Button.PerformClick()
                                End Sub)
        f.tsbNew.PerformClick()
        Assert.StartsWith("Вы уверены, что хотите начать новую игру?", asked)
        Assert.Equal(0, f.tcJHangman.SelectedIndex)
        Assert.False(f.TimerTimeOF.Enabled)
    End Sub

    <Fact>
    Public Sub TheLogShowsAGameInDetailAndMovesBetweenGames()
        Dim f = Program.Start(statLines:={Row("1", "Анна", "7"), Row("2", "Иван", "9")})
        f.tsbStat.PerformClick()
        Assert.Equal(2, f.tcJHangman.SelectedIndex)
        Assert.Equal(2, f.lvStat.Items.Count)
        ' The focused row is the one the detail command opens.
        f.lvStat.Items(0).Focused = True
        f.CtxStatMore.PerformClick()
        Dim more = Global.JollyHangman.My.MyProject.Forms.FrmMoreStat
        Assert.Equal("Игра № 1", more.lblNumber.Text)
        Assert.Equal("Анна", more.lblGamer1.Text)
        Assert.Equal("02:00", more.lblTime1.Text)
        Assert.False(more.btnPrev.Enabled)
        ' Game 2 is the last row, so moving to it enables Previous and disables Next.
        more.btnNext.PerformClick()
        Assert.Equal("Игра № 2", more.lblNumber.Text)
        Assert.Equal("9", more.lblWin1.Text)
        Assert.True(more.btnPrev.Enabled)
        Assert.False(more.btnNext.Enabled)
        more.Close()
    End Sub

    <Fact>
    Public Sub AchievementsAreComputedForTheChosenPlayer()
        ' Field 9 is summed per player: 60 + 50 gives 110 words and level 3, while 9 words stay at
        ' level 1.
        Dim f = Program.Start(statLines:={Row("1", "Анна", "60"), Row("2", "Иван", "9"), Row("3", "Анна", "50")})
        f.tsbAchievements.PerformClick()
        ' The achievements update runs through a background worker, so the test waits for it to
        ' select tab 3.
        WaitFor(Function() f.tcJHangman.SelectedIndex = 3)
        Assert.Equal({"Анна", "Иван"}, f.lbGamersList.Items.Cast(Of String)())
        Assert.Equal("Анна", f.lblAchievementsGamerName.Text)
        Assert.Equal("Угадано 110 слов", f.lblAchievementsCurrentCounter.Text)
        Assert.Equal("3", f.lblCurrentLevel.Text)
        Assert.Equal("Опытный", f.lblAchievementsCurrentStatus.Text)
        f.lbGamersList.SelectedIndex = 1
        Assert.Equal("Иван", f.lblAchievementsGamerName.Text)
        Assert.Equal("1", f.lblCurrentLevel.Text)
        ' In a two-player game each earns by their own score (700 for 10 words) and whole words (10)
        f = Program.Start(statLines:={"4|01.01.2026 10:00:00|10|Спорт|Низкая|Анна|800|Иван|100|5|0|5|0|0|2|01.01.0001 0:02:00|01.01.0001 0:02:00|01.01.0001 0:04:00|2|2|0|0|0|10|0|10|0"})
        f.tsbAchievements.PerformClick()
        WaitFor(Function() f.tcJHangman.SelectedIndex = 3)
        ' The two players get opposite images on items 0 and 2, so each item follows the chosen
        ' player's own numbers.
        Assert.Equal({0, 0}, {f.lvAchievements.Items(0).ImageIndex, f.lvAchievements.Items(2).ImageIndex})
        f.lbGamersList.SelectedItem = "Иван"
        Assert.Equal({1, 1}, {f.lvAchievements.Items(0).ImageIndex, f.lvAchievements.Items(2).ImageIndex})
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheLog()
        Dim f = Program.Start(statLines:={Row("1", "Анна", "7")})
        WhenOpen(Of frmConfirm)(Sub(d) d.OK_Button.PerformClick())
        f.btnClearStat.PerformClick()
        Assert.Equal(0, f.lvStat.Items.Count)
        ' The file is emptied as well as the list, and the log button hides as it does after
        ' loading an empty log.
        Assert.Equal("", File.ReadAllText(Path.Combine(DataFolder, "stat.txt")))
        Assert.False(f.tsbStat.Visible)
    End Sub

    <Fact>
    Public Sub TheSoundButtonTurnsSoundsOnAndOff()
        Dim f = Program.Start()
        ' Sounds start off because the default option lines of Program.Start turn them off.
        Assert.False(f.cOptions.bSounds)
        f.tsbSounds.PerformClick()
        Assert.True(f.cOptions.bSounds)
        f.tsbSounds.PerformClick()
        Assert.False(f.cOptions.bSounds)
    End Sub

    <Fact>
    Public Sub OptionsExportABackupAndImportItBack()
        Dim f = Program.Start(statLines:={Row("1", "Анна", "7")})
        ' A new folder for each run, so the lookup below finds exactly one archive.
        Dim backupFolder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(backupFolder)
        Dim restored As String = Nothing
        WhenOpen(Of FrmOptions)(Sub(d)
                                    d.sBackupPath = backupFolder
                                    d.cExportImport.ZipBackup()
                                    ' The log and the whole folder are removed, so the row can
                                    ' only come back from the archive.
                                    File.WriteAllText(Path.Combine(DataFolder, "stat.txt"), "")
                                    Directory.Delete(DataFolder, True)
                                    Directory.CreateDirectory(DataFolder)
                                    d.sRecoveryPath = Directory.GetFiles(backupFolder).Single()
                                    d.cExportImport.UnZipBackup()
                                    restored = File.ReadAllText(Path.Combine(DataFolder, "stat.txt"))
                                    d.Close()
                                End Sub)
        f.tsbOptions.PerformClick()
        Assert.Matches("^JollyHangman1_\d{4}-\d{1,2}-\d{1,2}\.zip$", Path.GetFileName(Directory.GetFiles(backupFolder).Single()))
        Assert.Contains("|Анна|", restored)
        ' A damaged archive picked in the import dialog is reported, and the data stays
        Dim damaged = Path.Combine(backupFolder, "JollyHangman1_damaged.zip")
        File.WriteAllText(damaged, "PK not a zip")
        Dim caption As String = Nothing
        WhenOpen(Of FrmOptions)(Sub(d)
                                    ' Nested WhenOpen calls follow the dialogs as they open: the
                                    ' options form, its file picker, then the message box, which
                                    ' the ready test tells apart from the picker.
                                    WhenOpen(Of Form)(Sub(picker)
                                                          WhenOpen(Of Form)(Sub(message)
                                                                                caption = message.Text
                                                                                message.Close()
                                                                            End Sub, Function(message) message IsNot picker)
                                                          picker.Controls.OfType(Of ComboBox)().Single(Function(c) c.Text = "OpenFileDialog1").Text = damaged
                                                          picker.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Open").PerformClick()
                                                      End Sub, Function(picker) picker.Text = d.ofdRecovery.Title)
                                    d.tcOptions.SelectedTab = d.tpInterface
                                    d.btnImport.PerformClick()
                                    d.Close()
                                End Sub)
        f.tsbOptions.PerformClick()
        Assert.Equal("Ошибка", caption)
        Assert.Contains("|Анна|", File.ReadAllText(Path.Combine(DataFolder, "stat.txt")))
    End Sub

    <Fact>
    Public Sub HelpOpensTheLocalDocumentOrTheWebPage()
        ' Each opened target is expected as a new line of this file under HOME; it is deleted
        ' first so the line counts start from nothing.
        Dim opened = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "xdg-open.log")
        File.Delete(opened)
        Dim f = Program.Start()
        ' Help is pressed from another working folder, so the document must be found beside the
        ' program.
        FromAnotherFolder(Sub()
                              f.tsbHelp.PerformClick()
                              WaitFor(Function() File.Exists(opened))
                              Assert.EndsWith("jollyhangman1-7-help.pdf", File.ReadAllLines(opened).Last())
                              Assert.True(File.Exists(File.ReadAllLines(opened).Last()))
                          End Sub)
        ' Option 1 sends help to the web page, so the second line is an address, not a file.
        f.cOptions.bHelpDocSource = 1
        f.btnRules.PerformClick()
        WaitFor(Function() File.ReadAllLines(opened).Length = 2)
        Assert.Equal("https://author-site.example/jollyhangman/help.html", File.ReadAllLines(opened).Last())
    End Sub

    <Fact>
    Public Sub AboutShowsTheLicenceTextShippedBesideTheProgram()
        Dim f = Program.Start()
        Dim licence As String = Nothing
        WhenOpen(Of AboutBox1)(Sub(d)
                                   licence = d.rtbLicense.Text
                                   d.Close()
                               End Sub)
        ' The licence text must come from the file beside the program, not be replaced by its file
        ' name.
        FromAnotherFolder(Sub() f.tsbAbout.PerformClick())
        Assert.Contains("https://author-site.example/jollyhangman/", licence)
        Assert.DoesNotContain("license.txt", licence)
    End Sub

End Class
