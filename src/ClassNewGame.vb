''' <summary>
''' Collects new-game choices from the Hangman form, shows a four-part description of them, and
''' starts a game from them. SelectNewGameParameters and SelectCategory each fill some of strDesc1
''' to strDesc4 and then call NewGameDescription, which joins the four parts into the form's
''' description label. StartNewGame reads the chosen mode, limit and difficulty from the form's
''' cOptions, sets the avatars and greeting, checks the names, loads words from the selected
''' categories and resets the game counters. When auto difficulty is on, it calls
''' AverageScoreGamersAnalize, which can replace the button-chosen difficulty with one derived from
''' the players' past results in the statistics list. All shared state lives in this object's public
''' fields and on the form itself.
''' </summary>
Public Class ClassNewGame

    Public cStat As New ClassStat

    ''' <summary>
    ''' Id of the clicked setup button. Ids 0–1 choose the mode, 2–6 the difficulty from hardest to
    ''' easiest, and 7–10 the round limit, where 10 means the custom count from numCountGameRounds.
    ''' </summary>
    Public SelectedButtonId_NewGame As Byte
    ''' <summary>
    ''' Upper-cased, trimmed copies of the typed names; in this class they are used only for the
    ''' gender lookup in NameFemale and NameMale.
    ''' </summary>
    Public UName1 As String
    Public UName2 As String
    ''' <summary>
    ''' Name lists searched by case-insensitive substring; this class only reads them.
    ''' </summary>
    Public NameFemale As String
    Public NameMale As String
    ''' <summary>
    ''' Greeting prefix chosen in StartNewGame from the hour and the weekday.
    ''' </summary>
    Public WelcomeIntro As String
    ''' <summary>
    ''' 0 when neither list matched, 1 for a match in NameFemale, 2 for a match in NameMale; the
    ''' avatar image follows the same result.
    ''' </summary>
    Public GenderUser1 As Byte
    Public GenderUser2 As Byte
    ''' <summary>
    ''' Four parts of the setup description: mode, difficulty, category and round count, in the
    ''' order NewGameDescription prints them.
    ''' </summary>
    Public strDesc1 As String
    Public strDesc2 As String
    Public strDesc3 As String
    Public strDesc4 As String
    ''' <summary>
    ''' Working values for AverageScoreGamersAnalize: per player, the sum of per-game rates, the
    ''' number of games, and their quotient. Each call resets them first.
    ''' </summary>
    Public CountSumGamer1 As Double
    Public CountSumGamer2 As Double
    Public GamesCountGamer1 As Double
    Public GamesCountGamer2 As Double
    Public AverageScoreGamer1 As Double
    Public AverageScoreGamer2 As Double

    ''' <summary>
    ''' Joins the four parts with line breaks. A part not yet set is Nothing, which VB concatenation
    ''' treats as an empty string, so it leaves an empty line.
    ''' </summary>
    Sub NewGameDescription()
        FrmHangman.lblDescriptionGame.Text = strDesc1 & vbCrLf & strDesc2 & vbCrLf & strDesc3 & vbCrLf & strDesc4
    End Sub

    ''' <summary>
    ''' Applies one button click. The first Select stores the choice and its text, the second
    ''' repaints only the group the click belongs to, then the round-count text is rebuilt and the
    ''' description refreshed.
    ''' </summary>
    Sub SelectNewGameParameters()

        With FrmHangman

            ' The arrays follow the id order: ids 0–1 map to btnMode 0–1, ids 2–6 to btnDifficult
            ' 0–4, and ids 7–10 to btnLimits 0–3. Reordering either side breaks the highlight.
            Dim btnMode As Button() = {.btn1Player, .btn2Players}
            Dim btnDifficult As Button() = {.btnDifficultVeryHigh, .btnDifficultHigh, .btnDifficultNormal, .btnDifficultLow, .btnDifficultVeryLow}
            Dim btnLimits As Button() = {.btnLimit1, .btnLimit2, .btnLimit3, .btnLimit4}

            Select Case SelectedButtonId_NewGame
                Case 0
                    .cOptions.bSelectedMode = 0
                    strDesc1 = "Вы играете в одиночку. Ведется счет, сохраняется статистика, осуществляется контроль времени на игру."
                    .lblGamer2.Visible = False : .txtGamer2.Visible = False
                Case 1
                    .cOptions.bSelectedMode = 1
                    strDesc1 = "Вы играете вдвоем. Ведется счет, сохраняется статистика, осуществляется контроль времени на игру."
                    .lblGamer2.Visible = True : .txtGamer2.Visible = True
                Case 2
                    .cOptions.bSelectedDifficult = 0
                    strDesc2 = "Можно допустить 6 ошибок до проигрыша, подсказок нет."
                Case 3
                    .cOptions.bSelectedDifficult = 1
                    strDesc2 = "Можно допустить 6 ошибок до проигрыша, дается 1 подсказка в слове."
                Case 4
                    .cOptions.bSelectedDifficult = 2
                    strDesc2 = "Можно допустить 6 ошибок до проигрыша, дается 2 подсказки в слове."
                Case 5
                    .cOptions.bSelectedDifficult = 3
                    strDesc2 = "Можно допустить 7 ошибок до проигрыша, дается от 1 до 3-х подсказок в слове."
                Case 6
                    .cOptions.bSelectedDifficult = 4
                    strDesc2 = "Можно допустить 8 ошибок до проигрыша, дается от 2 до 3-х подсказок в слове."
                ' Limit clicks store only the index; their text is built further down from the
                ' form's current values.
                Case 7 : .cOptions.bSelectedLimit = 0
                Case 8 : .cOptions.bSelectedLimit = 1
                Case 9 : .cOptions.bSelectedLimit = 2
                Case 10 : .cOptions.bSelectedLimit = 3
            End Select

            ' Repaints the clicked group so the stored index shows white on blue-grey and the rest
            ' dim grey on WhiteSmoke; the other groups keep their look.
            Select Case SelectedButtonId_NewGame
                Case 0, 1
                    For i = 0 To 1
                        If i = .cOptions.bSelectedMode Then
                            btnMode(i).ForeColor = Color.White : btnMode(i).BackColor = Color.FromArgb(134, 159, 195) : btnMode(i).FlatAppearance.MouseOverBackColor = Color.FromArgb(120, 143, 175)
                        Else
                            btnMode(i).ForeColor = Color.DimGray : btnMode(i).BackColor = Color.WhiteSmoke : btnMode(i).FlatAppearance.MouseOverBackColor = Color.FromArgb(220, 220, 220)
                        End If
                    Next
                Case 2, 3, 4, 5, 6
                    For i = 0 To 4
                        If i = .cOptions.bSelectedDifficult Then
                            btnDifficult(i).ForeColor = Color.White : btnDifficult(i).BackColor = Color.FromArgb(134, 159, 195) : btnDifficult(i).FlatAppearance.MouseOverBackColor = Color.FromArgb(120, 143, 175)
                        Else
                            btnDifficult(i).ForeColor = Color.DimGray : btnDifficult(i).BackColor = Color.WhiteSmoke : btnDifficult(i).FlatAppearance.MouseOverBackColor = Color.FromArgb(220, 220, 220)
                        End If
                    Next
                Case 7, 8, 9, 10
                    For i = 0 To 3
                        If i = .cOptions.bSelectedLimit Then
                            btnLimits(i).ForeColor = Color.White : btnLimits(i).BackColor = Color.FromArgb(134, 159, 195) : btnLimits(i).FlatAppearance.MouseOverBackColor = Color.FromArgb(120, 143, 175)
                        Else
                            btnLimits(i).ForeColor = Color.DimGray : btnLimits(i).BackColor = Color.WhiteSmoke : btnLimits(i).FlatAppearance.MouseOverBackColor = Color.FromArgb(220, 220, 220)
                        End If
                        ' This runs on every pass, so the numeric box ends with the colors of the
                        ' last button, btnLimit4. It therefore looks selected only when the custom
                        ' limit is chosen.
                        .numCountGameRounds.ForeColor = btnLimits(i).ForeColor : .numCountGameRounds.BackColor = btnLimits(i).BackColor
                    Next
            End Select

            ' The text depends on iTypeMode, which StartNewGame copies from bSelectedMode, not on
            ' bSelectedMode itself. The fixed two-player counts are half the one-player totals,
            ' giving each player's share.
            Select Case .iTypeMode
                Case 0 '1 player
                    Select Case .cOptions.bSelectedLimit
                        Case 0 : strDesc4 = "В этой игре вы угадаете 10 слов."
                        Case 1 : strDesc4 = "В этой игре вы угадаете 20 слов."
                        Case 2 : strDesc4 = "В этой игре вы угадаете 50 слов."
                        Case 3 : strDesc4 = "В этой игре вы угадаете " & .CountGameRounds.ToString & " " & .NumCountGameRoundsL10n & "."
                    End Select
                Case 1 '2 players
                    Select Case .cOptions.bSelectedLimit
                        Case 0 : strDesc4 = "В этой игре вы угадаете по 5 слов."
                        Case 1 : strDesc4 = "В этой игре вы угадаете по 10 слов."
                        Case 2 : strDesc4 = "В этой игре вы угадаете по 25 слов."
                        ' A custom count is split between the two players: 30 rounds shows 15.
                        Case 3 : strDesc4 = "В этой игре вы угадаете по " & (.CountGameRounds / 2).ToString & " " & .NumCountGameRoundsL10n & "."
                    End Select
            End Select

            NewGameDescription()

        End With

    End Sub

    ''' <summary>
    ''' Returns at the first problem: an empty first name, then an empty second name in two-player
    ''' mode. When the names are equal, ' 2' is added to the second box and the method returns.
    ''' </summary>
    Sub CheckGamersName()
        With FrmHangman
            ' Clears earlier marks first, so a field that is now filled loses its error icon.
            .ErrorProvider1.Clear()
            If .txtGamer1.Text = "" Then
                .ErrorProvider1.SetError(.txtGamer1, "Пожалуйста, укажите имя для игрока 1.")
                Exit Sub
            ElseIf .iTypeMode = 1 And .txtGamer2.Text = "" Then
                .ErrorProvider1.SetError(.txtGamer2, "Пожалуйста, укажите имя для игрока 2.")
                Exit Sub
            ElseIf .txtGamer1.Text = .txtGamer2.Text Then
                .txtGamer2.Text = .txtGamer2.Text & " 2"
                Exit Sub
            End If
        End With
    End Sub

    ''' <summary>
    ''' Sets strDesc3 for the current category selection, then refreshes the description.
    ''' </summary>
    Sub SelectCategory()

        With FrmHangman

            ' Matches only the first selected item. A name not in this list leaves strDesc3
            ' unchanged.
            Select Case .lbWords.SelectedItem
                Case "Нетематические"
                    strDesc3 = "Общеупотребительные слова, не относящиеся к какой-либо определенной теме."
                Case "География"
                    strDesc3 = "Угадывайте названия стран и их столиц, крупные города, крупнейшие реки мира."
                Case "Животные"
                    strDesc3 = "Угадывайте млекопитающих, птиц, насекомых, рептилий, рыб. Общеизвестные виды."
                Case "Искусство"
                    strDesc3 = "Термины из живописи, скульптуры, кинематографа, театра и цирка."
                Case "Компьютеры и интернет"
                    strDesc3 = "Слова связаны с компьютерным железом и софтом, интернетом, программированием и дизайном."
                Case "Кулинария"
                    strDesc3 = "Названия кухонных принадлежностей, посуды, известных блюд и продуктов."
                Case "Музыка"
                    strDesc3 = "Угадывайте названия музыкальных инструментов, стилей и направлений."
                Case "Одежда и обувь"
                    strDesc3 = "Современная и историческая одежда, обувь, головные уборы и аксессуары."
                Case "Растения"
                    strDesc3 = "Угадывайте названия фруктов, ягод, овощей, деревьев, полевых и комнатных растений."
                Case "Спорт"
                    strDesc3 = "Угадывайте виды спорта, в том числе популярные в отдельных странах. Спортивные термины."
                Case "Строительство и ремонт"
                    strDesc3 = "Угадывайте названия инструментов, строительных материалов и профессий."
                Case "Техника и транспорт"
                    strDesc3 = "Названия бытовой, строительной, дорожной техники. Электроника, транспорт и связь."
            End Select

            ' Later checks override earlier ones: several selected beats the single-category text,
            ' and all selected beats both. With 12 items, 3 selected gives the 'several' text and
            ' 12 gives the 'all' text.
            If .lbWords.SelectedItems.Count > 1 Then
                strDesc3 = "Слова из нескольких выбранных категорий."
            End If

            If .lbWords.SelectedItems.Count = .lbWords.Items.Count Then
                strDesc3 = "Слова из всех доступных категорий, а также нетематические."
            End If

        End With

        NewGameDescription()

    End Sub

    ''' <summary>
    ''' Setup runs in this order: names and avatars, greeting, labels, round count, difficulty, then
    ''' validation. A failed check exits after the labels, round count and difficulty have changed,
    ''' but before words are loaded or counters reset.
    ''' </summary>
    Sub StartNewGame()

        With FrmHangman
            ' The chosen mode takes effect here. Later checks in this method and in
            ' AverageScoreGamersAnalize read iTypeMode.
            .iTypeMode = .cOptions.bSelectedMode

            ' Upper-cases the text, strips the listed punctuation and spaces from both ends only,
            ' and folds Ё into Е before the lookup: ' анна! ' becomes 'АННА'. Inner characters
            ' stay.
            UName1 = .txtGamer1.Text.ToUpper.Trim(" ", ".", ",", "-", "!", "?", "%", "№", "(", ")", ":", ";", "^", "&", "*", "_", "+", "=", "/", "\", "<", ">", "[", "]", "{", "}", "$").Replace("Ё", "Е")
            UName2 = .txtGamer2.Text.ToUpper.Trim(" ", ".", ",", "-", "!", "?", "%", "№", "(", ")", ":", ";", "^", "&", "*", "_", "+", "=", "/", "\", "<", ">", "[", "]", "{", "}", "$").Replace("Ё", "Е")

            ' Both avatars start male with GenderUser 0, so a name found in neither list shows the
            ' male image.
            .pb1Avatar.BackgroundImage = My.Resources.male : .pb1AvatarRes.BackgroundImage = My.Resources.male : GenderUser1 = 0
            .pb2Avatar.BackgroundImage = My.Resources.male : .pb2AvatarRes.BackgroundImage = My.Resources.male : GenderUser2 = 0

            ' InStr returns the 1-based position or 0, and a nonzero result counts as True. The
            ' search is a case-insensitive substring match over the whole list text.
            If InStr(NameFemale, UName1, CompareMethod.Text) Then
                .pb1Avatar.BackgroundImage = My.Resources.female : .pb1AvatarRes.BackgroundImage = My.Resources.female : GenderUser1 = 1
            End If
            If InStr(NameFemale, UName2, CompareMethod.Text) Then
                .pb2Avatar.BackgroundImage = My.Resources.female : .pb2AvatarRes.BackgroundImage = My.Resources.female : GenderUser2 = 1
            End If
            ' The male check runs after the female one, so a name found in both lists ends up male
            ' with GenderUser 2. When neither list matches, GenderUser stays 0 from the reset above.
            If InStr(NameMale, UName1, CompareMethod.Text) Then
                .pb1Avatar.BackgroundImage = My.Resources.male : .pb1AvatarRes.BackgroundImage = My.Resources.male : GenderUser1 = 2
            End If
            If InStr(NameMale, UName2, CompareMethod.Text) Then
                .pb2Avatar.BackgroundImage = My.Resources.male : .pb2AvatarRes.BackgroundImage = My.Resources.male : GenderUser2 = 2
            End If

            ' Greeting by local hour: 14:00 falls in 12 To 17 and gives the afternoon text.
            Select Case Now.Hour
                Case 0 To 5 : WelcomeIntro = "Доброй ночи, "
                Case 6 To 11 : WelcomeIntro = "Доброе утро, "
                Case 12 To 17 : WelcomeIntro = "Добрый день, "
                Case 18 To 23 : WelcomeIntro = "Добрый вечер, "
            End Select

            ' On Saturday and Sunday the weekend greeting replaces the hour-based one.
            If Now.DayOfWeek = DayOfWeek.Saturday Or Now.DayOfWeek = DayOfWeek.Sunday Then
                WelcomeIntro = "Удачных выходных, "
            End If

            ' Display labels and GamerName take the text as typed, not the trimmed UName.
            If .txtGamer1.Text <> "" Then
                .lblGamer1.Text = .txtGamer1.Text : .lblGamer1Res.Text = .txtGamer1.Text : .GamerName1 = .txtGamer1.Text : .panel2GamersNames.BackColor = Color.WhiteSmoke
                .lblMessage.Text = WelcomeIntro & .lblGamer1.Text & "! Давайте сыграем..." : .panelGamer1.Visible = True : .panelGamer2.Visible = False
            End If

            ' In two-player mode this replaces the one-player greeting and shows both panels.
            If .txtGamer2.Text <> "" And .iTypeMode = 1 Then
                .lblGamer2.Text = .txtGamer2.Text : .lblGamer2Res.Text = .txtGamer2.Text : .GamerName2 = .txtGamer2.Text
                .lblMessage.Text = WelcomeIntro & .lblGamer1.Text & " и " & .lblGamer2.Text & "! Давайте сыграем..." : .panelGamer1.Visible = True : .panelGamer2.Visible = True
            End If

            ' Preset limits are total rounds; the custom limit takes the numeric box value.
            Select Case .cOptions.bSelectedLimit
                Case 0 : .CountGameRounds = 10
                Case 1 : .CountGameRounds = 20
                Case 2 : .CountGameRounds = 50
                Case 3 : .CountGameRounds = .numCountGameRounds.Value
            End Select

            ' Buttons run hardest first, so index 0 maps to DifficultLevel 5 and index 4 to 1.
            Select Case .cOptions.bSelectedDifficult
                Case 0 : .DifficultLevel = 5
                Case 1 : .DifficultLevel = 4
                Case 2 : .DifficultLevel = 3
                Case 3 : .DifficultLevel = 2
                Case 4 : .DifficultLevel = 1
            End Select

            ' Runs after the button mapping, so any level it picks overrides that one.
            If .cOptions.bAutoDifficult Then
                AverageScoreGamersAnalize()
            End If

            ' The same checks as CheckGamersName, run here so a start with bad names stops before
            ' words are loaded.
            .ErrorProvider1.Clear()
            If .txtGamer1.Text = "" Then
                .ErrorProvider1.SetError(.txtGamer1, "Пожалуйста, укажите имя для игрока 1.")
                Exit Sub
            ElseIf .iTypeMode = 1 And .txtGamer2.Text = "" Then
                .ErrorProvider1.SetError(.txtGamer2, "Пожалуйста, укажите имя для игрока 2.")
                Exit Sub
            ElseIf .txtGamer1.Text = .txtGamer2.Text Then
                ' Equal names get ' 2' added and the start stops; the next start attempt then
                ' passes this check.
                .txtGamer2.Text = .txtGamer2.Text & " 2"
                Exit Sub
            End If

            .pWords.Visible = True

            ' Cleared first so words from the previous game do not carry over.
            .loaded_words_list.Clear()

            ' Any exception while loading is caught and dropped, and the game continues with the
            ' words added up to that point.
            Try
                With FrmHangman
                    Dim ValueList As New List(Of String)
                    ' Copies the selected item texts, then appends the comma-split text of each
                    ' chosen category's box. Each selected category adds its words once.
                    For i As Integer = 0 To .lbWords.SelectedItems.Count - 1 ' Заполняем список значениями
                        ValueList.Add(.lbWords.SelectedItems(i))
                    Next
                    For i As Integer = 0 To ValueList.Count - 1
                        If ValueList(i) = "Нетематические" Then .loaded_words_list.AddRange(.CategoryBox0.Text.Split(","))
                        If ValueList(i) = "География" Then .loaded_words_list.AddRange(.CategoryBox1.Text.Split(","))
                        If ValueList(i) = "Животные" Then .loaded_words_list.AddRange(.CategoryBox2.Text.Split(","))
                        If ValueList(i) = "Искусство" Then .loaded_words_list.AddRange(.CategoryBox3.Text.Split(","))
                        If ValueList(i) = "Компьютеры и интернет" Then .loaded_words_list.AddRange(.CategoryBox4.Text.Split(","))
                        If ValueList(i) = "Кулинария" Then .loaded_words_list.AddRange(.CategoryBox5.Text.Split(","))
                        If ValueList(i) = "Музыка" Then .loaded_words_list.AddRange(.CategoryBox6.Text.Split(","))
                        If ValueList(i) = "Одежда и обувь" Then .loaded_words_list.AddRange(.CategoryBox7.Text.Split(","))
                        If ValueList(i) = "Растения" Then .loaded_words_list.AddRange(.CategoryBox8.Text.Split(","))
                        If ValueList(i) = "Спорт" Then .loaded_words_list.AddRange(.CategoryBox9.Text.Split(","))
                        If ValueList(i) = "Строительство и ремонт" Then .loaded_words_list.AddRange(.CategoryBox10.Text.Split(","))
                        If ValueList(i) = "Техника и транспорт" Then .loaded_words_list.AddRange(.CategoryBox11.Text.Split(","))
                    Next
                End With
            Catch ex As Exception
            End Try

            ' If the first pick leaves lbl1 blank, one more pick is made; a second blank result
            ' gets no further pick.
            .SelectRandomWord()
            If .lbl1.Text = "" Then .SelectRandomWord()

            ' Player 1 moves first, marked by the steel-blue name.
            .WhoGamer = 1
            .lblGamer1.ForeColor = Color.SteelBlue : .lblGamer2.ForeColor = Color.Black
            ' Resets the per-game counters for both players. StepsNum is set to 0 here and to 1
            ' below, where the round label also starts at '1 из N'.
            .ErrorsCount = 0 : .ErrorsCount2 = 0 : .ErrorsCountFull = 0 : .ErrorsCountFull2 = 0 : .StepsNum = 0
            .PointsCount = 0 : .PointsCount2 = 0 : .WinsCount = 0 : .WinsCount2 = 0 : .LooseCount = 0 : .LooseCount2 = 0
            .SkippedCount1 = 0 : .SkippedCount2 = 0 : .AllWordCount1 = 0 : .AllWordCount2 = 0
            .lblPoints1.Text = "0" : .lblPoints2.Text = "0" : .lblErrors1.Text = "0" : .lblErrors2.Text = "0" : .lblWins1.Text = "0" : .lblWins2.Text = "0" : .lblLoose1.Text = "0" : .lblLoose2.Text = "0"
            .StepsNum = 1 : .lblRoundOf.Text = "1 из " & .CountGameRounds.ToString : .btnContinue.Text = "Продолжить"
            ' The game timers restart from zero through CDate of '00:00'.
            .lblTimeOf.Text = "00:00" : .TimeFull = CDate("00:00") : .TimeFull1 = CDate("00:00") : .TimeFull2 = CDate("00:00")

            ' Enables and shows the play controls and hides the result panel.
            .lblMessage.Enabled = True : .pbHangman.Enabled = True : .pLetters.Enabled = True : .pWords.Enabled = True : .panelGamer1.Enabled = True : .panelGamer2.Enabled = True
            .tlpUnion2.Enabled = True : .tlpUnion2.Visible = True : .btnSkip.Enabled = True : .btnSkip.Style = ButtonChrome.StyleButton.Blue
            .pResult.Visible = False

            .btnSkip.Enabled = True : .btnSkip.Style = ButtonChrome.StyleButton.Blue
            ' Restores the starting hangman image and hides all ten result stars.
            .pbHangman.BackgroundImage = My.Resources.h3p
            .pb1Star1.Visible = False : .pb1Star2.Visible = False : .pb1Star3.Visible = False : .pb1Star4.Visible = False : .pb1Star5.Visible = False
            .pb2Star1.Visible = False : .pb2Star2.Visible = False : .pb2Star3.Visible = False : .pb2Star4.Visible = False : .pb2Star5.Visible = False

            ' Switches to the game tab and shows the new-game tool button.
            .tcJHangman.SelectedIndex = 1 : .tsbNew.Visible = True : .toolsJH.Enabled = True

        End With

    End Sub

    ''' <summary>
    ''' Rates each player from the statistics list as the average, over their games, of a column
    ''' value divided by the game's seconds, then maps that rate to DifficultLevel 1–5. Name columns
    ''' 5 and 7 pair with value columns 6 and 8 and with time columns 15 and 16.
    ''' </summary>
    Sub AverageScoreGamersAnalize()

        ' Reset so repeated calls do not accumulate.
        CountSumGamer1 = 0 : CountSumGamer2 = 0 : GamesCountGamer1 = 0 : GamesCountGamer2 = 0 : AverageScoreGamer1 = 0 : AverageScoreGamer2 = 0
        Dim ds1 As Date : Dim ds2 As Date
        Dim ds3 As Date : Dim ds4 As Date

        With FrmHangman

            ' With an empty list all averages stay 0, which maps to level 1.
            If .lvStat.Items.Count <> 0 Then
                For i = 0 To .lvStat.Items.Count - 1
                    ' Blank names add nothing to the rate. Only the minutes and seconds of the
                    ' time are used: a value of 300 over 02:30 adds 300 / 150 = 2.
                    If .lvStat.Items(i).SubItems(5).Text = .GamerName1 And .lvStat.Items(i).SubItems(5).Text <> "" Then
                        ds1 = CDate(.lvStat.Items(i).SubItems(15).Text)
                        CountSumGamer1 += (Val(.lvStat.Items(i).SubItems(6).Text)) / (ds1.Minute * 60 + ds1.Second)
                    End If
                    If .lvStat.Items(i).SubItems(7).Text = .GamerName1 And .lvStat.Items(i).SubItems(7).Text <> "" Then
                        ds2 = CDate(.lvStat.Items(i).SubItems(16).Text)
                        CountSumGamer1 += (Val(.lvStat.Items(i).SubItems(8).Text)) / (ds2.Minute * 60 + ds2.Second)
                    End If
                    ' A row counts once for a player, whether the name is in one slot or both.
                    If .lvStat.Items(i).SubItems(5).Text = .GamerName1 Or .lvStat.Items(i).SubItems(7).Text = .GamerName1 Then
                        GamesCountGamer1 += 1
                    End If

                    If .lvStat.Items(i).SubItems(5).Text = .GamerName2 And .lvStat.Items(i).SubItems(5).Text <> "" Then
                        ds3 = CDate(.lvStat.Items(i).SubItems(15).Text)
                        CountSumGamer2 += (Val(.lvStat.Items(i).SubItems(6).Text)) / (ds3.Minute * 60 + ds3.Second)
                    End If
                    If .lvStat.Items(i).SubItems(7).Text = .GamerName2 And .lvStat.Items(i).SubItems(7).Text <> "" Then
                        ds4 = CDate(.lvStat.Items(i).SubItems(16).Text)
                        CountSumGamer2 += (Val(.lvStat.Items(i).SubItems(8).Text)) / (ds4.Minute * 60 + ds4.Second)
                    End If
                    If .lvStat.Items(i).SubItems(5).Text = .GamerName2 Or .lvStat.Items(i).SubItems(7).Text = .GamerName2 Then
                        GamesCountGamer2 += 1
                    End If
                Next i
                ' The sum of rates over the game count: rates 2 and 4 across 2 games give 3, which
                ' maps to level 1. A name with no games gives 0/0, a Double NaN that matches no
                ' Case below, so DifficultLevel keeps its earlier value.
                AverageScoreGamer1 = (CountSumGamer1 / GamesCountGamer1)
                AverageScoreGamer2 = (CountSumGamer2 / GamesCountGamer2)
            End If
            ' One-player mode uses only player 1's average.
            If .iTypeMode = 0 Then
                Select Case AverageScoreGamer1
                    ' Higher averages give higher levels. This matches StartNewGame, where the
                    ' hardest button maps to DifficultLevel 5. Each range starts where the one
                    ' before ends, and the first match wins: 5 gives 1 and 5.5 gives 2.
                    Case 0 To 5 : .DifficultLevel = 1
                    Case 5 To 10 : .DifficultLevel = 2
                    Case 10 To 15 : .DifficultLevel = 3
                    Case 15 To 20 : .DifficultLevel = 4
                    Case Is > 20 : .DifficultLevel = 5
                End Select
            End If
            ' Two players are rated by the higher of the two averages. If either one is NaN, both
            ' comparisons are False and the level is left unchanged.
            If .iTypeMode = 1 Then
                If AverageScoreGamer1 >= AverageScoreGamer2 Then
                    Select Case AverageScoreGamer1
                        Case 0 To 5 : .DifficultLevel = 1
                        Case 5 To 10 : .DifficultLevel = 2
                        Case 10 To 15 : .DifficultLevel = 3
                        Case 15 To 20 : .DifficultLevel = 4
                        Case Is > 20 : .DifficultLevel = 5
                    End Select
                End If
                If AverageScoreGamer1 < AverageScoreGamer2 Then
                    Select Case AverageScoreGamer2
                        Case 0 To 5 : .DifficultLevel = 1
                        Case 5 To 10 : .DifficultLevel = 2
                        Case 10 To 15 : .DifficultLevel = 3
                        Case 15 To 20 : .DifficultLevel = 4
                        Case Is > 20 : .DifficultLevel = 5
                    End Select
                End If
            End If
        End With

    End Sub

End Class
