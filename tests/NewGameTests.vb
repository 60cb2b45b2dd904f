''' <summary>
''' Drives the New Game screen: its mode, difficulty, limit and category choices, the name boxes and
''' the Play button. It then checks the stored options, the description and the first word's cells.
''' Changes go through the controls, so the form's own handlers update cOptions and the labels.
''' </summary>
Public Class NewGameTests

    <Fact>
    Public Sub ChoosingAGameChangesTheOptionsAndTheDescription()
        Dim f = Program.Start()
        f.btn2Players.PerformClick()
        f.btnDifficultVeryHigh.PerformClick()
        f.btnLimit2.PerformClick()
        ' Clearing first makes setting SelectedIndex to 1 a real change, even if item 1 was
        ' already selected.
        f.lbWords.ClearSelected()
        f.lbWords.SelectedIndex = 1
        ' Each button group is stored as an index that does not follow the button's name; for
        ' example, the very high difficulty is 0.
        Assert.Equal(1, f.cOptions.bSelectedMode)
        Assert.Equal(0, f.cOptions.bSelectedDifficult)
        Assert.Equal(1, f.cOptions.bSelectedLimit)
        ' Colours are compared by ToArgb because Color equality also compares names, so WhiteSmoke
        ' would not equal the same ARGB built with FromArgb; the values are ButtonChrome's Blue
        ' and Gray backgrounds.
        Assert.Equal(Color.FromArgb(134, 159, 195).ToArgb(), f.btn2Players.BackColor.ToArgb())
        Assert.Equal(Color.WhiteSmoke.ToArgb(), f.btn1Player.BackColor.ToArgb())
        Assert.True(f.txtGamer2.Visible)
        Dim text = f.lblDescriptionGame.Text
        Assert.Contains("Вы играете вдвоем.", text)
        Assert.Contains("подсказок нет", text)
        Assert.Contains("Угадывайте названия стран", text)
        Assert.Contains("по 10 слов", text)
        ' The custom count: two players share it
        f.numCountGameRounds.Value = 30
        f.btnLimit4.PerformClick()
        Assert.Equal(3, f.cOptions.bSelectedLimit)
        Assert.Contains("по 15 слов", f.lblDescriptionGame.Text)
    End Sub

    <Fact>
    Public Sub PlayRequiresANameAndThenOpensTheFirstWord()
        Dim f = Program.Start()
        ' An empty name sets an error on the first name box and keeps tab 0, so the same form is
        ' reused below.
        StartGame(f, "")
        Assert.Equal("Пожалуйста, укажите имя для игрока 1.", f.ErrorProvider1.GetError(f.txtGamer1))
        Assert.Equal(0, f.tcJHangman.SelectedIndex)

        StartGame(f, "Анна")
        Assert.Equal(1, f.tcJHangman.SelectedIndex)
        Assert.Equal("1 из 10", f.lblRoundOf.Text)
        Assert.Contains("Анна! Давайте сыграем...", f.lblMessage.Text)
        Assert.False(String.IsNullOrEmpty(f.WordGame1))
        Dim cells() As Label = {f.lbl1, f.lbl2, f.lbl3, f.lbl4, f.lbl5, f.lbl6, f.lbl7, f.lbl8, f.lbl9, f.lbl10, f.lbl11}
        For i = 0 To 10
            If i < f.WordGame1.Length Then
                Assert.True(cells(i).Text = "_" OrElse cells(i).Text = f.WordGame1(i))
            Else
                Assert.Equal("", cells(i).Text)
            End If
        Next
        ' Средняя: two letters are hinted, and their keys are off
        Dim hinted = cells.Take(f.WordGame1.Length).Where(Function(c) c.Text <> "_").Select(Function(c) c.Text).Distinct().ToList()
        ' Distinct letters are counted, so a hinted letter that occurs twice in the word still
        ' counts once.
        Assert.Equal(2, hinted.Count)
        Assert.All(hinted, Sub(h) Assert.False(f.pLetters.Controls.OfType(Of Button)().First(Function(b) b.Text = h).Enabled))
        Assert.False(f.btnContinue.Enabled)
        Assert.True(f.TimerTimeOF.Enabled)
    End Sub

    <Fact>
    Public Sub EqualNamesGetASuffix()
        Dim f = Program.Start()
        f.btn2Players.PerformClick()
        ' Player 2 is typed first; giving player 1 the same name then renames player 2, not player
        ' 1.
        f.txtGamer2.Text = "Анна"
        f.txtGamer1.Text = "Анна"
        Assert.Equal("Анна 2", f.txtGamer2.Text)
    End Sub

    <Fact>
    Public Sub WordFormsFollowTheNumber()
        Dim f = Program.Start()
        Dim forms As New List(Of String)
        ' 12 ends in 2 like 22 yet takes the same form as 100, while 22 takes its own; with 1,
        ' these cover each form.
        For Each n In {1, 12, 22, 100}
            f.PointsCount = n
            f.cAchievements.WordsCounterStatByPlayer = n
            f.L10n_Interface()
            forms.Add(f.CountL10n & " " & f.WordsCounterStatByPlayerL10n)
        Next
        Assert.Equal({"балл слово", "баллов слов", "балла слова", "баллов слов"}, forms)
    End Sub

    <Fact>
    Public Sub SavedFiftyWordsAndANewTwoPlayerGameStartClean()
        Dim f = Program.Start(optionLines:={"False", "Анна", "Иван", "0", "False", "False", "False", "False", "True", "1", "2", "2", "100", "0"})
        Assert.Contains("по 25 слов", f.lblDescriptionGame.Text)
        Assert.Equal(50, f.CountGameRounds)
        ' A leftover loss count must be reset to 0 by starting the new game.
        f.lblLoose2.Text = "3"
        f.btnStartGame.PerformClick()
        Assert.Equal("1 из 50", f.lblRoundOf.Text)
        Assert.Equal("0", f.lblLoose2.Text)
    End Sub

End Class
