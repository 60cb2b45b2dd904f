Imports System.Drawing.Drawing2D
Imports System.IO.Compression
Imports System.Text

Partial Public Class FrmHangman
    Inherits Form

    ' Основные глобальные объявления
    Public sPath As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "")
    ''' <summary>
    ''' The path is joined by string concatenation, so it needs the leading backslash.
    ''' </summary>
    Public sPathStat As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "") + "\JollyHangman\stat.txt"
    Public sPathHelpOffline As String = IO.Path.Combine(Application.StartupPath, "jollyhangman1-7-help.pdf")
    Public sPathUpdateExe As String = IO.Path.GetTempPath + "JollyHangman-update.exe"
    Public cStat As New ClassStat
    Public cSounds As New ClassSounds
    Public cNewGame As New ClassNewGame
    Public cAchievements As New ClassAchievements
    Public cOptions As New ClassOptions
    Friend loaded_words_list As New List(Of String)

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FrmHangman_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Если папка в APPDATA (пользовательский каталог) не создана - создаём её
        If (Not IO.Directory.Exists(sPath + "\JollyHangman")) Then
            Dim newDir As IO.DirectoryInfo = New IO.DirectoryInfo(sPath)
            newDir.CreateSubdirectory("JollyHangman")
            ' И так как директория новая, то и статистика и конфиг должны быть новыми и созданными соответствующим образом
            IO.File.WriteAllText(sPathStat, "", Encoding.UTF8)
            ' Fourteen default option lines are written only when the folder was just created.
            IO.File.WriteAllLines(cOptions.sPathOptions, {"True", "", "", "0", "False", "False", "True", "False", "True", "0", "2", "0", "100", "0"}, Encoding.UTF8) ' Записываем новые параметры
        End If
        ' Если файл статистики отсутствует, то перезаписываем его с пустым заполнением - это НЕ папка АппДата
        If IO.File.Exists(sPathStat) = False Then
            ' A missing statistics file is recreated empty even when the folder already exists.
            IO.File.WriteAllText(sPathStat, "", Encoding.UTF8)
        End If

        ' Загружаем конфиг (настройки ПО и предыдущую сессию)
        cOptions.LoadOptions()
        ' Применяем загруженные настройки к интерфейсу
        cOptions.ApplyOptions()
        ' Фоновая загрузка статистики и подгрузка пользовательских наборов слов
        BgwLoadStatAndWords.RunWorkerAsync()
        ' Некоторые настройки TabControl
        tcJHangman.SizeMode = TabSizeMode.Fixed
        tcJHangman.Appearance = TabAppearance.Buttons
        tcJHangman.ItemSize = New Size(0, 1) ' Кнопки по подкладке делаем невидимыми: удалять таб контрол со страницами нельзя, мы его лист за лист обновляем.. Размер кнопок делаем минимальным, но не нулевым, иначе ошибка
        ' Пункты меню"новая игра" и "статистика" отключаем заведомо, т.к. они нам не нужны на форме, где ещё нет начала игры
        tsbNew.Visible = False
        tsbStat.Visible = False
        tsbAchievements.Visible = False
        tsSep1.Visible = False
        tsSep2.Visible = False
        ' Первоначальная процедура - выбора нового игрового процесса, отображение кнопок клавиатуры
        cNewGame.SelectNewGameParameters()
        ' Переводом слов образований от единицы и до десяти миллионов из строки в число даём слово по смыслу на статистику
        L10n_Interface()
        ' Выбираем первый элемент в списке со словами - для примера
        lbWords.SelectedIndex = 0
        ' Указываем в глобальных просто имена мужские и женские
        cNewGame.NameFemale = My.Resources.nfemale
        cNewGame.NameMale = My.Resources.nmale
        ' Выбирать содержимое tcJHangman.TabPages даём ему шаг нуля, соответствует обнулению - сразу первой вкладке
        AnimStep = 0
        ' === Высчитываем правильный масштаб и делаем авто масштаб для колонок lvStat
        Dim dpiScale As Double
        With lvStat.Columns
            ' 96 DPI is the 100% baseline. At 144 DPI the factor is 1.5, so a 140-pixel column
            ' becomes 210.
            Using g As Graphics = CreateGraphics()
                dpiScale = g.DpiX / 96
            End Using
            .Item(0).Width = Math.Round(45 * dpiScale, 0)
            .Item(1).Width = Math.Round(140 * dpiScale, 0)
            .Item(2).Width = Math.Round(65 * dpiScale, 0)
            .Item(3).Width = Math.Round(180 * dpiScale, 0)
            .Item(4).Width = Math.Round(120 * dpiScale, 0)
            .Item(5).Width = Math.Round(90 * dpiScale, 0)
            .Item(6).Width = Math.Round(60 * dpiScale, 0)
            .Item(7).Width = Math.Round(90 * dpiScale, 0)
            .Item(8).Width = Math.Round(60 * dpiScale, 0)
        End With
        ' Тоже с lvAchievements
        lvAchievements.Columns.Item(0).Width = Math.Round(700 * dpiScale, 0)
        lvAchievements.Columns.Item(1).Width = Math.Round(150 * dpiScale, 0)
        lvAchievements.TileSize = New Size(Math.Round(350 * dpiScale, 0), Math.Round(55 * dpiScale, 0))
    End Sub
    Private Sub FrmHangman_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Включаем обновление таймера на основное окно только после того, как оно полностью открылось
        TimerUpd.Enabled = True
    End Sub
    Private Sub FrmHangman_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Сохраняем настройки и статистику
        cOptions.SaveOptions()
        ' Options and statistics are saved only when the form closes.
        cStat.SaveStat()
    End Sub
    Private Sub Panel1Mode_Paint(sender As Object, e As PaintEventArgs) Handles _
        panel5Rounds.Paint, panel5Description.Paint, panel1Mode.Paint,
        panel2GamersNames.Paint, panel3Words.Paint, panel4Difficult.Paint
        ' Красиво рисуем только одним событием в паре с обработкой, чтобы не дублировать код из множества СОБЫТИЙ И ПРОЦЕДУР
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        ' sender is late-bound, so any of the six handled panels works here. The fill covers the
        ' whole panel.
        e.Graphics.FillRectangle(Brushes.WhiteSmoke, New Rectangle(0, 0, sender.width, sender.height))
        ' DrawRectangle draws one pixel wider and taller than its size, so 1 is subtracted to keep
        ' the outer border inside the panel.
        e.Graphics.DrawRectangle(Pens.Gainsboro, New Rectangle(0, 0, sender.width - 1, sender.height - 1))
        ' This inner highlight is inset by one pixel on each side, so 3 is subtracted.
        e.Graphics.DrawRectangle(Pens.White, New Rectangle(1, 1, sender.width - 3, sender.height - 3))
    End Sub
    ''' <summary>
    ''' All 33 letter buttons share this handler. The keyboard is switched off while the guess is
    ''' checked. TimerTimeOF_Tick turns it back on, so input pauses until the next tick.
    ''' </summary>
    Private Sub SelectionLetter(sender As Object, e As EventArgs) Handles cmd1.Click, cmd2.Click, cmd3.Click, cmd4.Click,
                cmd5.Click, cmd6.Click, cmd7.Click, cmd8.Click, cmd9.Click, cmd10.Click, cmd11.Click, cmd12.Click, cmd13.Click,
                cmd14.Click, cmd15.Click, cmd16.Click, cmd17.Click, cmd18.Click, cmd19.Click, cmd20.Click, cmd21.Click,
                cmd22.Click, cmd23.Click, cmd24.Click, cmd25.Click, cmd26.Click, cmd27.Click, cmd28.Click, cmd29.Click,
                cmd30.Click, cmd31.Click, cmd32.Click, cmd33.Click
        ' Отключаем на время проверки всю клавиатуру
        pLetters.Enabled = False
        ' Массив со всеми буквами
        Dim arrWLettersToForeach() As String = {WordLetter1, WordLetter2, WordLetter3, WordLetter4, WordLetter5, WordLetter6, WordLetter7, WordLetter8, WordLetter9, WordLetter10, WordLetter11}
        Dim arrLabelsToForeach() As Label = {lbl1, lbl2, lbl3, lbl4, lbl5, lbl6, lbl7, lbl8, lbl9, lbl10, lbl11}
        ' Every slot holding the letter is revealed. A repeated letter opens all its positions
        ' with one press and earns one point.
        For i As Integer = 0 To 10
            If arrWLettersToForeach(i) = sender.Text Then arrLabelsToForeach(i).Text = sender.Text
        Next
        ' It is a miss only when none of the eleven slots holds the pressed letter.
        If WordLetter1 <> sender.Text And WordLetter2 <> sender.Text And WordLetter3 <> sender.Text And WordLetter4 <> sender.Text And
            WordLetter5 <> sender.Text And WordLetter6 <> sender.Text And WordLetter7 <> sender.Text And WordLetter8 <> sender.Text And WordLetter9 <> sender.Text And
            WordLetter10 <> sender.Text And WordLetter11 <> sender.Text Then
            sender.BackColor = Color.Tomato
            lblMessage.Text = "Упс, такой буквы нет..."
            ' Ошибка: звук ошибки и добавление одной ошибки для конкретного текущего игрока
            cSounds.SoundSelector = 5
            cSounds.SoundEffects()
            If WhoGamer = 1 Then
                ' ErrorsCount counts errors in the current word and drives the gallows. The
                ' timeout resets it. ErrorsCountFull is the running total shown to the player.
                ErrorsCount += 1
                ErrorsCountFull += 1
                lblErrors1.Text = ErrorsCountFull
            Else
                ErrorsCount2 += 1
                ErrorsCountFull2 += 1
                lblErrors2.Text = ErrorsCountFull2
            End If
        Else
            sender.BackColor = Color.LightGreen
            lblMessage.Text = "Отлично, такая буква есть!"
            If WhoGamer = 1 Then
                PointsCount += 1
                lblPoints1.Text = PointsCount
            Else
                PointsCount2 += 1
                lblPoints2.Text = PointsCount2
            End If
        End If
        ' Выключаем кнопку с буквой после нажатия
        sender.Enabled = False

        ' Every guess, hit or miss, is checked for a win or loss.
        ResultRound()
    End Sub
    ' Процедура определяет победу, проигрыш или продолжение раунда со сменой этапов изображения
    Sub ResultRound()
        Dim arrLabelsToForeach() As Label = {lbl1, lbl2, lbl3, lbl4, lbl5, lbl6, lbl7, lbl8, lbl9, lbl10, lbl11}
        WinOrLoose = False
        ' В цикле проходим по слову с лейблами, узнаём сколько букв угаданы, а сколько нет
        WordCompleteStep = 0
        ' Unguessed letters show "_". Only the first WordGame1.Length labels are counted, and a
        ' word longer than 11 letters would index past the label array.
        For i As Integer = 0 To WordGame1.Length - 1
            If arrLabelsToForeach(i).Text <> "_" Then WordCompleteStep += 1
        Next
        If WordCompleteStep = WordGame1.Length Then
            ' Слово угадано целиком, это победа!
            TimerTimeOF.Enabled = False
            pLetters.Enabled = False
            btnContinue.Enabled = True
            btnContinue.Style = ButtonChrome.StyleButton.Blue
            btnSkip.Enabled = False
            btnSkip.Style = ButtonChrome.StyleButton.Gray
            btnAllWord.Enabled = False
            btnAllWord.Style = ButtonChrome.StyleButton.Gray
            WinOrLoose = True
            pbHangman.BackgroundImage = My.Resources.winp
            If WhoGamer = 1 Then
                lblMessage.Text = "Правильно, " + GamerName1 + "! " + AllLettersMessage
                Try
                    ' Score for a solved word is the old score plus 5, plus 1000 divided by the
                    ' seconds spent, minus the square of this word's errors, rounded. For example,
                    ' 50 seconds and 2 errors give 5 + 20 - 4 = 21 extra points.
                    PointsCount = Math.Round(PointsCount + 5 + (1000 / (TimeOf.Minute * 60 + TimeOf.Second)) - (ErrorsCount ^ 2), 0)
                Catch exceptF As OverflowException
                    ' If the sum cannot be stored, for example when no whole second has passed and
                    ' 1000/0 gives infinity, the OverflowException is caught and the score stays
                    ' as it was.
                    PointsCount = PointsCount
                End Try
                lblPoints1.Text = PointsCount.ToString()
                WinsCount += 1
                lblWins1.Text = WinsCount.ToString()
            Else
                lblMessage.Text = "Правильно, " + GamerName2 + "! " + AllLettersMessage
                Try
                    PointsCount2 = Math.Round(PointsCount2 + 5 + (1000 / (TimeOf.Minute * 60 + TimeOf.Second)) - (ErrorsCount2 ^ 2), 0)
                Catch exceptF As OverflowException
                    PointsCount2 = PointsCount2
                End Try
                lblPoints2.Text = PointsCount2.ToString()
                WinsCount2 += 1
                lblWins2.Text = WinsCount2.ToString()
            End If
            cSounds.SoundSelector = 8
            cSounds.SoundEffects()
            ' Угаданные буквы подсвечиваем, а лишние лейблы очищаем
            For i As Integer = 0 To 10
                ' Labels past the end of the word are blanked, so leftovers from a longer earlier
                ' word are not shown.
                If i <= WordGame1.Length - 1 Then arrLabelsToForeach(i).BackColor = Color.LightGreen Else arrLabelsToForeach(i).Text = ""
            Next
        End If
        ' Здесь два варианта поведения в зависимости от DifficultLevel
        Dim aPbHangmanLevel() As Bitmap = {My.Resources.h3p, My.Resources.h4p, My.Resources.h5p, My.Resources.h6p, My.Resources.h7p, My.Resources.h8p, My.Resources.h9p, My.Resources.h10p, My.Resources.h11p}
        ' A win leaves before the gallows is updated, so the win picture set above stays on
        ' screen.
        If WinOrLoose Then Exit Sub  ' Не меняем рисунки, т.к. был выигрыш, а если проигрыш то продолжаем
        Dim pbHangmanLevelStepNumber As Integer
        ' The picture step is the error count for the word. It is forced to 0 when the current
        ' player has no errors yet, so the first frame is shown.
        If ErrorsCount > 0 Then pbHangmanLevelStepNumber = ErrorsCount
        If ErrorsCount2 > 0 Then pbHangmanLevelStepNumber = ErrorsCount2
        If WhoGamer = 1 Then
            If ErrorsCount = 0 Then pbHangmanLevelStepNumber = 0
        ElseIf ErrorsCount2 = 0 Then
            pbHangmanLevelStepNumber = 0
        End If
        pbHangman.BackgroundImage = aPbHangmanLevel(pbHangmanLevelStepNumber)
        ' ниже для усложнённых уровней сдвигаем рисунок на одну или на две ступени вперёд
        If DifficultLevel = 2 Then
            ' On level 2 the gallows jumps one frame ahead and on higher levels two frames, but
            ' only after the first error. For example, on level 3, 6 errors reach index 8, which
            ' is a loss.
            If pbHangmanLevelStepNumber <> 0 Then pbHangman.BackgroundImage = aPbHangmanLevel(pbHangmanLevelStepNumber + 1)
        ElseIf DifficultLevel > 2 Then
            If pbHangmanLevelStepNumber <> 0 Then pbHangman.BackgroundImage = aPbHangmanLevel(pbHangmanLevelStepNumber + 2)
        End If
        ' Сравниваем с картинкой, говорящей о последующем проигрыше
        If pbHangman.BackgroundImage Is aPbHangmanLevel(7) Then
            ' Index 7 is the frame just before the last. The Is checks here and below compare
            ' references, so they match only because BackgroundImage was just set from this same
            ' array.
            lblMessage.Text = "Остался один шанс избежать виселицы"
        End If
        ' Если сравнение равно, то проигрыш
        If pbHangman.BackgroundImage Is aPbHangmanLevel(8) Then
            ' Index 8 means the game is lost. The keyboard is disabled, so no later guess can push
            ' the index past the end of the array.
            pLetters.Enabled = False
            TimerTimeOF.Enabled = False
            btnContinue.Enabled = True
            btnContinue.Style = ButtonChrome.StyleButton.Blue
            btnSkip.Enabled = False
            btnSkip.Style = ButtonChrome.StyleButton.Gray
            btnAllWord.Enabled = False
            btnAllWord.Style = ButtonChrome.StyleButton.Gray
            pbHangman.BackgroundImage = My.Resources.h11p
            ' Mode 0 charges the loss to player 1 only. Mode 1 charges it to whoever is playing.
            Select Case iTypeMode
                Case = 0
                    lblMessage.Text = "Вы проиграли, " + GamerName1 + "!"
                    LooseCount += 1
                    lblLoose1.Text = LooseCount.ToString()
                Case = 1
                    If WhoGamer = 1 Then
                        ' The values 1 and 2 pick the feminine or masculine verb ending. Any other
                        ' value leaves the earlier message in place.
                        If cNewGame.GenderUser1 = 1 Then lblMessage.Text = GamerName1 + " проиграла!"
                        If cNewGame.GenderUser1 = 2 Then lblMessage.Text = GamerName1 + " проиграл!"
                        LooseCount += 1
                        lblLoose1.Text = LooseCount.ToString()
                    Else
                        If cNewGame.GenderUser2 = 1 Then lblMessage.Text = GamerName2 + " проиграла!"
                        If cNewGame.GenderUser2 = 2 Then lblMessage.Text = GamerName2 + " проиграл!"
                        LooseCount2 += 1
                        lblLoose2.Text = LooseCount2.ToString()
                    End If
            End Select
            cSounds.SoundSelector = 6
            cSounds.SoundEffects()
        End If
    End Sub
    ''' <summary>
    ''' Each tick adds one second to the round time shown as mm:ss. It also turns the keyboard back
    ''' on after SelectionLetter disabled it.
    ''' </summary>
    Private Sub TimerTimeOF_Tick(sender As Object, e As EventArgs) Handles TimerTimeOF.Tick
        TimeOf = TimeOf.AddSeconds(1)
        lblTimeOf.Text = Format(TimeOf, "mm:ss")
        ' Включаем клавиатуру - на тот случий, если пользователь не смог нажать кнопку и смотрим на время от начала раунда
        pLetters.Enabled = True

        ' When the round reaches 59:59, the word is skipped as timed out.
        If TimeOf.Minute = 59 And TimeOf.Second = 59 Then
            ' Пропуск по времени, выбираем другое слово
            SelectRandomWord()
            ' If the first pick leaves lbl1 empty, a second word is picked.
            If lbl1.Text = "" Then SelectRandomWord()
            cSounds.SoundSelector = 4
            cSounds.SoundEffects()
            If WhoGamer = 1 Then
                SkippedCount1 += 1
                ErrorsCount = 0
                lblErrors1.Text = "0"
                ' The penalty can drive the score below zero. The error count is reset because a
                ' new word begins.
                PointsCount -= 500 ' После истечения времени на угадывание слова вычитаем 500 очков
                lblPoints1.Text = PointsCount.ToString()
            End If
            If WhoGamer = 2 Then
                SkippedCount2 += 1
                ErrorsCount2 = 0
                lblErrors2.Text = "0"
                PointsCount2 -= 500 ' После истечения времени на угадывание слова вычитаем 500 очков
                lblPoints2.Text = PointsCount2.ToString()
            End If
            lblMessage.Text = "За превышение лимита времени на угадывание одного слова вычтено -500 баллов"
        End If
    End Sub
    Private Sub BtnAllWord_Click(sender As Object, e As EventArgs) Handles btnAllWord.Click
        ' Наше слово
        btnAllWord.Enabled = False
        btnAllWord.Style = ButtonChrome.StyleButton.Gray
        btnSkip.Enabled = False
        btnSkip.Style = ButtonChrome.StyleButton.Gray
        ' ShowDialog blocks until the word window is closed. Skip and full-word are disabled first
        ' so neither can be pressed again for this word.
        FrmAllLetters.ShowDialog()
    End Sub
    ''' <summary>
    ''' Russian plural forms: a number ending in 1 but not 11 takes the singular, one ending in 2-4
    ''' but not 12-14 takes the second form, and all others take the plural. For example, 21 балл,
    ''' 111 баллов, 23 балла, 13 баллов, 0 баллов.
    ''' </summary>
    Sub L10n_Interface()
        ' Переводом слов образований от единицы и до десяти миллионов из строки в число даём слово по смыслу на статистику и на экран
        If PointsCount.ToString().EndsWith(1) Then
            If Not PointsCount.ToString().EndsWith(11) Then
                CountL10n = "балл"
            Else
                CountL10n = "баллов"
            End If
        ElseIf PointsCount.ToString().EndsWith(2) Or PointsCount.ToString().EndsWith(3) Or PointsCount.ToString().EndsWith(4) Then
            ' This catches the teens 12-14, which end in 2-4 but still take the plural.
            If Not PointsCount.ToString().EndsWith(12) And Not PointsCount.ToString().EndsWith(13) And Not PointsCount.ToString().EndsWith(14) Then
                CountL10n = "балла"
            Else
                CountL10n = "баллов"
            End If
        Else
            CountL10n = "баллов"
        End If
        If numCountGameRounds.Value.ToString().EndsWith(1) Then
            If Not numCountGameRounds.Value.ToString().EndsWith(11) Then
                NumCountGameRoundsL10n = "слово"
            Else
                NumCountGameRoundsL10n = "слов"
            End If
        ElseIf numCountGameRounds.Value.ToString().EndsWith(2) Or numCountGameRounds.Value.ToString().EndsWith(3) Or numCountGameRounds.Value.ToString().EndsWith(4) Then
            If Not numCountGameRounds.Value.ToString().EndsWith(12) And Not numCountGameRounds.Value.ToString().EndsWith(13) And Not numCountGameRounds.Value.ToString().EndsWith(14) Then
                NumCountGameRoundsL10n = "слова"
            Else
                NumCountGameRoundsL10n = "слов"
            End If
        Else
            NumCountGameRoundsL10n = "слов"
        End If
        ' Тоже самое, но для достижений
        If cAchievements.WordsCounterStatByPlayer.ToString().EndsWith(1) Then
            If Not cAchievements.WordsCounterStatByPlayer.ToString().EndsWith(11) Then
                WordsCounterStatByPlayerL10n = "слово"
            Else
                WordsCounterStatByPlayerL10n = "слов"
            End If
        ElseIf cAchievements.WordsCounterStatByPlayer.ToString().EndsWith(2) Or cAchievements.WordsCounterStatByPlayer.ToString().EndsWith(3) Or cAchievements.WordsCounterStatByPlayer.ToString().EndsWith(4) Then
            If Not cAchievements.WordsCounterStatByPlayer.ToString().EndsWith(12) And Not cAchievements.WordsCounterStatByPlayer.ToString().EndsWith(13) And Not cAchievements.WordsCounterStatByPlayer.ToString().EndsWith(14) Then
                WordsCounterStatByPlayerL10n = "слова"
            Else
                WordsCounterStatByPlayerL10n = "слов"
            End If
        Else
            WordsCounterStatByPlayerL10n = "слов"
        End If
    End Sub

    ''' <summary>
    ''' Draws a random entry of loaded_words_list and sets up its cells, the keyboard and the
    ''' buttons. An empty entry leaves lbl1 empty, and the caller draws again. Hints open letters
    ''' by DifficultLevel: 5 none, 4 one, 3 two, 2 one to three, 1 two to three.
    ''' </summary>
    Sub SelectRandomWord()
        Dim arrLabelsToForeach() As Label = {lbl1, lbl2, lbl3, lbl4, lbl5, lbl6, lbl7, lbl8, lbl9, lbl10, lbl11}
        Dim arrKeys() As Button = {cmd1, cmd2, cmd3, cmd4, cmd5, cmd6, cmd7, cmd8, cmd9, cmd10, cmd11, cmd12, cmd13, cmd14, cmd15, cmd16, cmd17,
            cmd18, cmd19, cmd20, cmd21, cmd22, cmd23, cmd24, cmd25, cmd26, cmd27, cmd28, cmd29, cmd30, cmd31, cmd32, cmd33}
        WordGame1 = ""
        If loaded_words_list.Count > 0 Then WordGame1 = loaded_words_list(RandomWord.Next(loaded_words_list.Count)).Trim()
        Dim chars(10) As Char
        For i As Integer = 0 To 10
            If i < WordGame1.Length Then chars(i) = WordGame1(i)
            arrLabelsToForeach(i).Text = If(i < WordGame1.Length, "_", "")
            arrLabelsToForeach(i).BackColor = Color.Snow
        Next
        WordLetter1 = chars(0) : WordLetter2 = chars(1) : WordLetter3 = chars(2) : WordLetter4 = chars(3) : WordLetter5 = chars(4) : WordLetter6 = chars(5)
        WordLetter7 = chars(6) : WordLetter8 = chars(7) : WordLetter9 = chars(8) : WordLetter10 = chars(9) : WordLetter11 = chars(10)
        For Each key As Button In arrKeys
            key.Enabled = True : key.BackColor = Color.LavenderBlush
        Next
        ' Подсказки: открываем случайные буквы слова во всех их клетках
        Dim HintsCount As Integer
        Select Case DifficultLevel
            Case 4 : HintsCount = 1
            Case 3 : HintsCount = 2
            Case 2 : HintsCount = RandomWord.Next(1, 4)
            Case 1 : HintsCount = RandomWord.Next(2, 4)
        End Select
        Dim Letters As List(Of Char) = WordGame1.Distinct().ToList()
        HintsCount = Math.Min(HintsCount, Letters.Count - 1)
        For h As Integer = 1 To HintsCount
            Dim Hint As Char = Letters(RandomWord.Next(Letters.Count))
            Letters.Remove(Hint)
            For i As Integer = 0 To WordGame1.Length - 1
                If WordGame1(i) = Hint Then arrLabelsToForeach(i).Text = Hint
            Next
            For Each key As Button In arrKeys
                If key.Text = Hint Then key.Enabled = False
            Next
        Next
        pLetters.Enabled = True
        pbHangman.BackgroundImage = My.Resources.h3p
        btnContinue.Enabled = False : btnContinue.Style = ButtonChrome.StyleButton.Gray
        btnSkip.Enabled = True : btnSkip.Style = ButtonChrome.StyleButton.Blue
        btnAllWord.Enabled = True : btnAllWord.Style = ButtonChrome.StyleButton.Blue
        AllLettersMessage = ""
        TimeOf = CDate("00:00") : lblTimeOf.Text = "00:00"
        TimerTimeOF.Enabled = True
    End Sub

    ' === Экран новой игры
    Private Sub NewGameParameters_Click(sender As Object, e As EventArgs) Handles btn1Player.Click, btn2Players.Click,
                btnDifficultVeryHigh.Click, btnDifficultHigh.Click, btnDifficultNormal.Click, btnDifficultLow.Click, btnDifficultVeryLow.Click,
                btnLimit1.Click, btnLimit2.Click, btnLimit3.Click, btnLimit4.Click, numCountGameRounds.Click
        ' Ids as SelectNewGameParameters reads them: 0–1 mode, 2–6 difficulty, 7–10 word count
        Dim arrButtons() As Control = {btn1Player, btn2Players, btnDifficultVeryHigh, btnDifficultHigh, btnDifficultNormal, btnDifficultLow,
            btnDifficultVeryLow, btnLimit1, btnLimit2, btnLimit3, btnLimit4}
        cNewGame.SelectedButtonId_NewGame = If(sender Is numCountGameRounds, 10, Array.IndexOf(arrButtons, sender))
        If sender Is btn1Player Then iTypeMode = 0
        If sender Is btn2Players Then iTypeMode = 1
        If cNewGame.SelectedButtonId_NewGame = 10 Then CountGameRounds = numCountGameRounds.Value
        cNewGame.SelectNewGameParameters()
        cSounds.SoundSelector = 2
        cSounds.SoundEffects()
    End Sub
    Private Sub BtnLimit4_MouseHover(sender As Object, e As EventArgs) Handles btnLimit4.MouseHover
        numCountGameRounds.BackColor = btnLimit4.FlatAppearance.MouseOverBackColor
    End Sub
    Private Sub BtnLimit4_MouseLeave(sender As Object, e As EventArgs) Handles btnLimit4.MouseLeave
        numCountGameRounds.BackColor = btnLimit4.BackColor
    End Sub
    Private Sub TimerStrName_Tick(sender As Object, e As EventArgs) Handles TimerStrName.Tick
        L10n_Interface()
        btnLimit4.Text = NumCountGameRoundsL10n & " "
    End Sub
    Private Sub LbWords_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbWords.SelectedIndexChanged
        cNewGame.SelectCategory()
    End Sub
    Private Sub TxtGamer_TextChanged(sender As Object, e As EventArgs) Handles txtGamer1.TextChanged, txtGamer2.TextChanged
        cNewGame.CheckGamersName()
    End Sub
    Private Sub BtnStartGame_Click(sender As Object, e As EventArgs) Handles btnStartGame.Click
        cNewGame.StartNewGame()
        cSounds.SoundSelector = 1
        cSounds.SoundEffects()
    End Sub

    ' === Ход игры
    Private Sub BtnSkip_Click(sender As Object, e As EventArgs) Handles btnSkip.Click
        ' Пропуск слова: номер раунда не меняется, AddStat считает пропуски как лишние слова
        If WhoGamer = 1 Then
            SkippedCount1 += 1
            ErrorsCount = 0
        Else
            SkippedCount2 += 1
            ErrorsCount2 = 0
        End If
        cSounds.SoundSelector = 7
        cSounds.SoundEffects()
        SelectRandomWord()
        If lbl1.Text = "" Then SelectRandomWord()
    End Sub
    Private Sub BtnContinue_Click(sender As Object, e As EventArgs) Handles btnContinue.Click
        If btnContinue.Text = "Новая игра" Then
            StopAnimWin()
            tcJHangman.SelectedIndex = 0
            tsbNew.Visible = False
            Exit Sub
        End If
        If WhoGamer = 1 Then TimeFull1 = TimeFull1.Add(TimeOf.TimeOfDay) Else TimeFull2 = TimeFull2.Add(TimeOf.TimeOfDay)
        TimeFull = TimeFull.Add(TimeOf.TimeOfDay)
        If StepsNum >= CountGameRounds Then
            EndGame()
            Exit Sub
        End If
        StepsNum += 1
        lblRoundOf.Text = StepsNum.ToString & " из " & CountGameRounds.ToString
        If iTypeMode = 1 Then
            WhoGamer = If(WhoGamer = 1, 2, 1)
            lblGamer1.ForeColor = If(WhoGamer = 1, Color.SteelBlue, Color.Black)
            lblGamer2.ForeColor = If(WhoGamer = 2, Color.SteelBlue, Color.Black)
        End If
        ErrorsCount = 0 : ErrorsCount2 = 0
        SelectRandomWord()
        If lbl1.Text = "" Then SelectRandomWord()
    End Sub
    ''' <summary>
    ''' Ends the game after its last round: the results with stars, the log row, level-up and the
    ''' win animation.
    ''' </summary>
    Sub EndGame()
        pLetters.Enabled = False
        btnSkip.Enabled = False : btnSkip.Style = ButtonChrome.StyleButton.Gray
        btnAllWord.Enabled = False : btnAllWord.Style = ButtonChrome.StyleButton.Gray
        lblResPoint1.Text = PointsCount.ToString : lblResPoint2.Text = PointsCount2.ToString
        lblGamer2Res.Visible = iTypeMode = 1 : lblResPoint2.Visible = iTypeMode = 1 : pb2AvatarRes.Visible = iTypeMode = 1
        Dim arrStars1() As PictureBox = {pb1Star1, pb1Star2, pb1Star3, pb1Star4, pb1Star5}
        Dim arrStars2() As PictureBox = {pb2Star1, pb2Star2, pb2Star3, pb2Star4, pb2Star5}
        For i As Integer = 0 To 4
            arrStars1(i).Visible = StarEarned(PointsCount, TimeFull1, i)
            arrStars2(i).Visible = iTypeMode = 1 AndAlso StarEarned(PointsCount2, TimeFull2, i)
        Next
        pResult.Visible = True
        Dim Names() As String = If(iTypeMode = 1, {GamerName1, GamerName2}, {GamerName1})
        Dim LevelsBefore() As Integer = Names.Select(Function(n) GamerLevel(n)).ToArray()
        cStat.AddStat()
        tsbStat.Visible = True : tsbAchievements.Visible = True : tsSep1.Visible = True
        btnContinue.Text = "Новая игра"
        If cOptions.bAnimation Then
            AnimStep = 0
            TimerAnimWin.Enabled = True
        End If
        For p As Integer = 0 To Names.Length - 1
            CheckLevelUp = LevelsBefore(p)
            If GamerLevel(Names(p)) > CheckLevelUp Then
                frmLevelUp.lblLevelUp3.Text = cAchievements.CurrentLevel.ToString
                frmLevelUp.lblLevelUp5.Text = lblAchievementsCurrentStatus.Text
                frmLevelUp.ShowDialog()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Star i (0–4) by FrmMoreStat's rule: points per second above i + 6 − DifficultLevel.
    ''' </summary>
    Function StarEarned(Points As Integer, Time As Date, i As Integer) As Boolean
        Return Points / (Time.Minute * 60 + Time.Second) > i + 6 - DifficultLevel
    End Function
    ''' <summary>
    ''' A player's level from the log, as ClassAchievements counts it for the chosen player; 1 for a
    ''' player who is not in the log yet.
    ''' </summary>
    Function GamerLevel(Name As String) As Integer
        If Not lvStat.Items.Cast(Of ListViewItem).Any(Function(r) r.SubItems(5).Text = Name Or r.SubItems(7).Text = Name) Then Return 1
        If Not lbGamersList.Items.Contains(Name) Then lbGamersList.Items.Add(Name)
        If Name.Equals(lbGamersList.SelectedItem) Then
            cAchievements.CheckAchievements()
        Else
            ' The change of selection runs CheckAchievements (LbGamersList_SelectedIndexChanged)
            lbGamersList.SelectedItem = Name
        End If
        Return cAchievements.CurrentLevel
    End Function
    Private Sub TimerAnimWin_Tick(sender As Object, e As EventArgs) Handles TimerAnimWin.Tick
        AnimStep += 1
        If AnimStep > 100 Then
            StopAnimWin()
        Else
            pbHangman.Location = New Point(0, YLoc + If(AnimStep Mod 2 = 0, 1, -1) * (AnimStep Mod 10))
        End If
    End Sub
    Private Sub PbHangman_Click(sender As Object, e As EventArgs) Handles pbHangman.Click
        StopAnimWin()
    End Sub
    Sub StopAnimWin()
        TimerAnimWin.Enabled = False
        AnimStep = 0
        pbHangman.Location = New Point(0, YLoc)
    End Sub

    ' === Панель инструментов и меню "Справка"
    Private Sub ToolbarConfirm_Click(sender As Object, e As EventArgs) Handles tsbNew.Click, tsbStat.Click, tsbAchievements.Click
        ' 1 новая игра, 2 журнал, 3 достижения: во время незавершённой игры сначала спрашиваем
        ConfirmNum = If(sender Is tsbNew, 1, If(sender Is tsbStat, 2, 3))
        If tcJHangman.SelectedIndex = 1 AndAlso btnContinue.Text <> "Новая игра" Then
            frmConfirm.ShowDialog()
        Else
            frmConfirm.ConfirmAction()
        End If
    End Sub
    Private Sub LbGamersList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbGamersList.SelectedIndexChanged
        If lbGamersList.SelectedItem IsNot Nothing Then cAchievements.CheckAchievements()
    End Sub
    Private Sub BtnClearStat_Click(sender As Object, e As EventArgs) Handles btnClearStat.Click
        ConfirmNum = 0
        frmConfirm.ShowDialog()
    End Sub
    Private Sub TsbSounds_Click(sender As Object, e As EventArgs) Handles tsbSounds.Click
        cOptions.bSounds = tsbSounds.Checked
    End Sub
    Private Sub TsbOptions_Click(sender As Object, e As EventArgs) Handles tsbOptions.Click
        FrmOptions.ShowDialog()
    End Sub
    Private Sub TsbAbout_Click(sender As Object, e As EventArgs) Handles tsbAbout.Click
        AboutBox1.ShowDialog()
    End Sub
    Private Sub TsbCheckUpdate_Click(sender As Object, e As EventArgs) Handles tsbCheckUpdate.Click
        frmCheckUpdate.ShowDialog()
    End Sub
    Private Sub Help_Click(sender As Object, e As EventArgs) Handles tsbHelp.Click, btnRules.Click
        ' 0 - локальная копия руководства, 1 - веб-версия на сайте автора
        If cOptions.bHelpDocSource = 0 Then
            OpenWithDesktop(sPathHelpOffline)
        Else
            OpenWithDesktop("https://author-site.example/jollyhangman/help.html")
        End If
    End Sub
    Private Sub TsbDonate_Click(sender As Object, e As EventArgs) Handles tsbDonate.Click
        OpenWithDesktop("https://author-site.example/jollyhangman/donate.html")
    End Sub
    Private Sub TsbBugreport_Click(sender As Object, e As EventArgs) Handles tsbBugreport.Click
        OpenWithDesktop("https://author-site.example/jollyhangman/bugreport.html")
    End Sub
    Private Sub TsbFeedback_Click(sender As Object, e As EventArgs) Handles tsbFeedback.Click
        OpenWithDesktop("https://author-site.example/jollyhangman/feedback.html")
    End Sub

    Dim RandomWord As New Random
    ' Вертикальное положение картинки виселицы (pbHangman) на основном экране
    Friend YLoc As Integer = 77
    ' Поля с текстом со вкладки "Слова в наборе"
    Friend CategoryBox0 As New TextBox
    Friend CategoryBox1 As New TextBox
    Friend CategoryBox2 As New TextBox
    Friend CategoryBox3 As New TextBox
    Friend CategoryBox4 As New TextBox
    Friend CategoryBox5 As New TextBox
    Friend CategoryBox6 As New TextBox
    Friend CategoryBox7 As New TextBox
    Friend CategoryBox8 As New TextBox
    Friend CategoryBox9 As New TextBox
    Friend CategoryBox10 As New TextBox
    Friend CategoryBox11 As New TextBox
End Class
