''' <summary>
''' Plays games through the main form's buttons and checks the round counter, the result panel, the
''' scores and the saved log row. Each test takes a new form from Program.Start on a reset data
''' folder. StartGame and GuessWord press the keys, and some tests set counters such as StepsNum,
''' PointsCount or TimeOf directly before the Continue press that reads them.
''' </summary>
Public Class GameTests

    ''' <summary>
    ''' Reads stat.txt from the folder Program.Start prepared; a test calls cStat.SaveStat first so
    ''' the file holds the game just played.
    ''' </summary>
    Private Shared Function LogRows() As String()
        Return File.ReadAllLines(Path.Combine(DataFolder, "stat.txt"))
    End Function

    <Fact>
    Public Sub ATenWordGameIsPlayedToTheEndAndLogged()
        Dim f = Program.Start()
        StartGame(f, "Анна")
        ' One wrong key in the first word
        f.pLetters.Controls.OfType(Of Button)().First(Function(b) Not f.WordGame1.Contains(b.Text) AndAlso b.Enabled).PerformClick()
        Assert.Equal("1", f.lblErrors1.Text)
        ' Program.Start's default options give a ten-round game, and the counter is checked before
        ' each guess, so pass 3 expects "3 из 10".
        For round = 1 To 10
            Assert.Equal(round & " из 10", f.lblRoundOf.Text)
            GuessWord(f)
        Next
        Assert.True(f.pResult.Visible)
        Assert.Equal("Новая игра", f.btnContinue.Text)
        Assert.False(f.btnSkip.Enabled)
        Assert.Equal(f.PointsCount.ToString, f.lblResPoint1.Text)
        Assert.True(f.tsbStat.Visible)
        Assert.Equal(1, f.lvStat.Items.Count)
        f.cStat.SaveStat()
        Dim row = LogRows().Single().Split("|"c)
        ' 27 fields, the indexes 0 to 26 that the background load reads back from each line.
        Assert.Equal(27, row.Length)
        ' With one player, fields 7 and 8 stay empty, and field 6 must match the points the form
        ' shows.
        Assert.Equal({"1", "10", "Нетематические", "Средняя", "Анна", f.PointsCount.ToString, "", "", "10", "0"}, {row(0), row(2), row(3), row(4), row(5), row(6), row(7), row(8), row(9), row(10)})
        Assert.Equal({"1", "0", "10"}, {row(13), row(20), row(23)})
        ' "Новая игра" takes the player back to the New Game screen
        f.btnContinue.PerformClick()
        Assert.Equal(0, f.tcJHangman.SelectedIndex)
    End Sub

    <Fact>
    Public Sub TwoPlayersTakeTurns()
        Dim f = Program.Start()
        f.btn2Players.PerformClick()
        StartGame(f, "Анна", "Иван")
        Assert.Equal("1", f.WhoGamer)
        GuessWord(f)
        ' Each guessed word passes the turn, and the round counter moves on after every turn.
        Assert.Equal("2", f.WhoGamer)
        Assert.Equal("2 из 10", f.lblRoundOf.Text)
        Assert.Equal(Color.SteelBlue, f.lblGamer2.ForeColor)
        Assert.Equal(Color.Black, f.lblGamer1.ForeColor)
        GuessWord(f)
        Assert.Equal("1", f.WhoGamer)
        Assert.Equal(1, f.WinsCount)
        Assert.Equal(1, f.WinsCount2)
    End Sub

    <Fact>
    Public Sub SkipDrawsANewWordInTheSameRound()
        Dim f = Program.Start()
        StartGame(f, "Анна")
        ' Skipping counts against player 1 and draws another word within round 1; Continue stays
        ' off until that word is finished.
        f.btnSkip.PerformClick()
        Assert.Equal(1, f.SkippedCount1)
        Assert.Equal("1 из 10", f.lblRoundOf.Text)
        Assert.NotEqual("", f.lbl1.Text)
        Assert.True(f.btnAllWord.Enabled)
        Assert.False(f.btnContinue.Enabled)
    End Sub

    <Fact>
    Public Sub StarsFollowThePointsPerSecondAndTheDifficulty()
        Dim f = Program.Start()
        StartGame(f, "Анна")
        f.StepsNum = 10
        ' Continue is held back so the points and time can be set before it reads them; 330 points
        ' over one minute is 5.5 points a second.
        GuessWord(f, pressContinue:=False)
        ' Средняя: star i needs more than i + 3 points a second; 330 points in 60 seconds give 5.5
        f.PointsCount = 330
        f.TimeOf = CDate("00:01:00")
        f.btnContinue.PerformClick()
        Assert.Equal({True, True, True, False, False}, {f.pb1Star1.Visible, f.pb1Star2.Visible, f.pb1Star3.Visible, f.pb1Star4.Visible, f.pb1Star5.Visible})
    End Sub

    <Fact>
    Public Sub PassingFortyNineGuessedWordsShowsTheNewLevel()
        ' Анна has guessed 49 words (column 9) in an earlier game
        Dim row = String.Join("|", {"1", "01.01.2026 10:00:00", "50", "Нетематические", "Средняя", "Анна", "100", "", "", "49", "1", "", "",
                                    "0", "", "01.01.0001 0:05:00", "", "01.01.0001 0:05:00", "1", "", "0", "1", "", "50", "", "0", ""})
        Dim f = Program.Start(statLines:={row})
        StartGame(f, "Анна")
        f.StepsNum = 10
        Dim level As String = Nothing, rank As String = Nothing
        ' The level dialog is modal and opens inside GuessWord, so WhenOpen is armed first; its
        ' timer reads the labels and closes the dialog so GuessWord can return.
        WhenOpen(Of frmLevelUp)(Sub(d)
                                    level = d.lblLevelUp3.Text : rank = d.lblLevelUp5.Text
                                    d.Close()
                                End Sub)
        GuessWord(f)
        Assert.Equal("2", level)
        Assert.Equal("Начинающий", rank)
        Assert.Equal(1, f.CheckLevelUp)
    End Sub

End Class
