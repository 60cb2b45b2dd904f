' Computes a selected player's level, status and achievements from the game-history rows in the
' main form's lvStat list, and writes the results straight into that form's controls.
' CheckAchievements first zeroes its running totals and marks all six achievement items as not
' earned. It then makes two passes over lvStat. The first pass sums guessed words over every row
' where the player sat in slot 1 or slot 2. The second pass uses that finished total to pick a
' status tier, level and thresholds, and accumulates per-row scores, times, word counts and errors
' to light achievement icons and rating stars. The totals live in public fields, so after a call
' they hold the last computed values.
Imports JollyHangman.FrmHangman

Public Class ClassAchievements

    ''' <summary>
    ''' Counts the lvStat rows in which the selected player appears; it is compared with
    ''' AchievementsCondition4.
    ''' </summary>
    Public GamesCounterStatByPlayer As Integer
    ''' <summary>
    ''' Sum of the player's own slot values from columns 25 and 26; it is compared with
    ''' AchievementsCondition3.
    ''' </summary>
    Public AllWordsStatByPlayer As Integer
    ''' <summary>
    ''' Minutes and seconds are summed separately from the time columns and only combined into total
    ''' seconds in AllTimeMinSec, so seconds above 59 still count in full.
    ''' </summary>
    Public AllTimeMin As Integer
    Public AllTimeSec As Integer
    Public AllTimeMinSec As Integer
    ''' <summary>
    ''' Holds errors for the current row only; it is reset after each row is checked.
    ''' </summary>
    Public ErrorsCounterStatByPlayer As Integer
    ''' <summary>
    ''' Total from columns 9 and 11 for the player's slot; it drives the level, status tier and
    ''' progress bar.
    ''' </summary>
    Public WordsCounterStatByPlayer As Integer
    ''' <summary>
    ''' Sum of per-game score-per-second ratios; GamesCountStat is its divisor for AverageScoreStat.
    ''' </summary>
    Public CountSumStat As Double
    Public GamesCountStat As Double
    Public AverageScoreStat As Double
    Public CurrentLevel As Integer
    ''' <summary>
    ''' Thresholds for achievement items 0 to 4, in that order, chosen by the status tier. They are
    ''' not reset at the start of a call; they are reassigned on each matching row before use.
    ''' </summary>
    Public AchievementsCondition1 As Integer
    Public AchievementsCondition2 As Integer
    Public AchievementsCondition3 As Integer
    Public AchievementsCondition4 As Integer
    Public AchievementsCondition5 As Integer
    Public AchievementsCondition6 As Integer
    ''' <summary>
    ''' Marks achievement item 0 (Success1) or item 1 (Success2) as already earned within the
    ''' current call, so later rows don't set it again. Both are cleared at the start of every call.
    ''' </summary>
    Public AchievementsSuccess1 As Boolean
    Public AchievementsSuccess2 As Boolean

    Public Sub CheckAchievements()
        ' Assigning Nothing gives these numeric fields zero. Without this reset the totals would
        ' keep growing across calls and mix different players.
        GamesCounterStatByPlayer = Nothing
        AllWordsStatByPlayer = Nothing
        AllTimeMin = Nothing
        AllTimeSec = Nothing
        AllTimeMinSec = Nothing
        ErrorsCounterStatByPlayer = Nothing
        WordsCounterStatByPlayer = Nothing
        CountSumStat = Nothing
        GamesCountStat = Nothing
        AverageScoreStat = Nothing

        With FrmHangman
            ' Image index 1 is used for a not-yet-earned item and 0 for an earned one. Every item
            ' starts as not earned, and only the row checks below can switch it.
            .lvAchievements.Items(0).ImageIndex = 1
            .lvAchievements.Items(1).ImageIndex = 1
            .lvAchievements.Items(2).ImageIndex = 1
            .lvAchievements.Items(3).ImageIndex = 1
            .lvAchievements.Items(4).ImageIndex = 1
            .lvAchievements.Items(5).ImageIndex = 1
            AchievementsSuccess1 = False
            AchievementsSuccess2 = False

            'SubItems(5) GamerName
            'SubItems(6) ScoreGamer1
            'SubItems(7) GamerName2
            'SubItems(8) ScoreGamer2
            'SubItems(9) WinsGamer1
            'SubItems(10) LooseGamer1
            'SubItems(11) WinsGamer2

            For i As Integer = 0 To .lvStat.Items.Count - 1

                ' SelectedItem.ToString needs a player selected in lbGamersList; with no
                ' selection, the call on Nothing throws. A row matches when the player sat in slot
                ' 1 (column 5) or slot 2 (column 7).
                If .lvStat.Items(i).SubItems(5).Text = .lbGamersList.SelectedItem.ToString Or .lvStat.Items(i).SubItems(7).Text = .lbGamersList.SelectedItem.ToString Then

                    If .lbGamersList.SelectedItem.ToString = .lvStat.Items(i).SubItems(5).Text Then
                        ' Val returns 0 for empty or non-numeric text, so such cells add nothing.
                        WordsCounterStatByPlayer += Val(.lvStat.Items(i).SubItems(9).Text)
                    End If

                    ' Slot 2 is empty in single-player rows, so the empty check skips those rows.
                    If .lvStat.Items(i).SubItems(11).Text <> "" And .lbGamersList.SelectedItem.ToString = .lvStat.Items(i).SubItems(7).Text Then
                        WordsCounterStatByPlayer += Val(.lvStat.Items(i).SubItems(11).Text)
                    End If

                    ' Rewritten on each matching row, so after the loop the label shows the full
                    ' total. If no row matches, the label keeps its earlier text.
                    .L10n_Interface()
                    .lblAchievementsCurrentCounter.Text = "Угадано " + WordsCounterStatByPlayer.ToString() + " " + .WordsCounterStatByPlayerL10n

                End If

            Next i

            ' This pass must follow the first: the level, tier and progress bar all read the
            ' finished WordsCounterStatByPlayer, which is therefore the same on every row here.
            For i As Integer = 0 To .lvStat.Items.Count - 1

                If .lvStat.Items(i).SubItems(5).Text = .lbGamersList.SelectedItem.ToString Or .lvStat.Items(i).SubItems(7).Text = .lbGamersList.SelectedItem.ToString Then
                    .lblAchievementsGamerName.Text = .lbGamersList.SelectedItem.ToString

                    'SubItems(18) ПолИгрок1
                    'SubItems(19) ПолИгрок2

                    If .lvStat.Items(i).SubItems(5).Text = .lbGamersList.SelectedItem.ToString Then
                        ' A value of "1" in column 18 (slot 1) or column 19 (slot 2) selects the
                        ' female picture, and anything else the male one. The last matching row
                        ' decides which picture stays.
                        If .lvStat.Items(i).SubItems(18).Text = "1" Then
                            .pboxAchievementsGamer.Image = My.Resources.female
                        Else
                            .pboxAchievementsGamer.Image = My.Resources.male
                        End If
                    End If

                    If .lvStat.Items(i).SubItems(7).Text = .lbGamersList.SelectedItem.ToString Then
                        If .lvStat.Items(i).SubItems(19).Text = "1" Then
                            .pboxAchievementsGamer.Image = My.Resources.female
                        Else
                            .pboxAchievementsGamer.Image = My.Resources.male
                        End If
                    End If

                    ' Integer division gives one level per 50 words: 49 gives level 1, 50 gives 2,
                    ' 137 gives 3. Any total up to 49, negatives included, is level 1.
                    If WordsCounterStatByPlayer <= 49 Then
                        CurrentLevel = 1
                    Else
                        CurrentLevel = (WordsCounterStatByPlayer \ 50) + 1 'Целочисленное деление
                    End If

                    .lblCurrentLevel.Text = CurrentLevel.ToString

                    ' The tier ranges cover every integer without gaps. For example, 350 words
                    ' falls in 300–599, giving "Специалист", a bar from 300 to 599 and thresholds
                    ' 900/8000/50/50/1.
                    Select Case WordsCounterStatByPlayer

                        Case Is <= 99
                            .lblAchievementsCurrentStatus.Text = "Начинающий"
                            .lblAchievementsPrevStatusProgress.Text = ""
                            .lblAchievementsNextStatusProgress.Text = "Опытный"
                            .pbarGameProgress.Minimum = 0
                            .pbarGameProgress.Maximum = 99

                            AchievementsCondition1 = 700
                            AchievementsCondition2 = 6000
                            AchievementsCondition3 = 10
                            AchievementsCondition4 = 5
                            AchievementsCondition5 = 1

                        Case 100 To 299
                            .lblAchievementsCurrentStatus.Text = "Опытный"
                            .lblAchievementsPrevStatusProgress.Text = "Начинающий"
                            .lblAchievementsNextStatusProgress.Text = "Специалист"
                            .pbarGameProgress.Minimum = 100
                            .pbarGameProgress.Maximum = 299

                            AchievementsCondition1 = 800
                            AchievementsCondition2 = 7000
                            AchievementsCondition3 = 25
                            AchievementsCondition4 = 25
                            AchievementsCondition5 = 1

                        Case 300 To 599
                            .lblAchievementsCurrentStatus.Text = "Специалист"
                            .lblAchievementsPrevStatusProgress.Text = "Опытный"
                            .lblAchievementsNextStatusProgress.Text = "Знаток"
                            .pbarGameProgress.Minimum = 300
                            .pbarGameProgress.Maximum = 599

                            AchievementsCondition1 = 900
                            AchievementsCondition2 = 8000
                            AchievementsCondition3 = 50
                            AchievementsCondition4 = 50
                            AchievementsCondition5 = 1

                        Case 600 To 999
                            .lblAchievementsCurrentStatus.Text = "Знаток"
                            .lblAchievementsPrevStatusProgress.Text = "Специалист"
                            .lblAchievementsNextStatusProgress.Text = "Профессионал"
                            .pbarGameProgress.Minimum = 600
                            .pbarGameProgress.Maximum = 999

                            AchievementsCondition1 = 1000
                            AchievementsCondition2 = 9000
                            AchievementsCondition3 = 100
                            AchievementsCondition4 = 100
                            AchievementsCondition5 = 2

                        Case 1000 To 1499
                            .lblAchievementsCurrentStatus.Text = "Профессионал"
                            .lblAchievementsPrevStatusProgress.Text = "Знаток"
                            .lblAchievementsNextStatusProgress.Text = "Эксперт"
                            .pbarGameProgress.Minimum = 1000
                            .pbarGameProgress.Maximum = 1499

                            AchievementsCondition1 = 1200
                            AchievementsCondition2 = 10000
                            AchievementsCondition3 = 150
                            AchievementsCondition4 = 150
                            AchievementsCondition5 = 3

                        Case 1500 To 2099
                            .lblAchievementsCurrentStatus.Text = "Эксперт"
                            .lblAchievementsPrevStatusProgress.Text = "Профессионал"
                            .lblAchievementsNextStatusProgress.Text = "Гений"
                            .pbarGameProgress.Minimum = 1500
                            .pbarGameProgress.Maximum = 2099

                            AchievementsCondition1 = 1400
                            AchievementsCondition2 = 12000
                            AchievementsCondition3 = 250
                            AchievementsCondition4 = 200
                            AchievementsCondition5 = 4

                        Case 2100 To 2799
                            .lblAchievementsCurrentStatus.Text = "Гений"
                            .lblAchievementsPrevStatusProgress.Text = "Эксперт"
                            .lblAchievementsNextStatusProgress.Text = "Мастер"
                            .pbarGameProgress.Minimum = 2100
                            .pbarGameProgress.Maximum = 2799

                            AchievementsCondition1 = 1600
                            AchievementsCondition2 = 14000
                            AchievementsCondition3 = 500
                            AchievementsCondition4 = 250
                            AchievementsCondition5 = 6

                        Case 2800 To 3599
                            .lblAchievementsCurrentStatus.Text = "Мастер"
                            .lblAchievementsPrevStatusProgress.Text = "Гений"
                            .lblAchievementsNextStatusProgress.Text = "Великий Мастер"
                            .pbarGameProgress.Minimum = 2800
                            .pbarGameProgress.Maximum = 3599

                            AchievementsCondition1 = 1800
                            AchievementsCondition2 = 15000
                            AchievementsCondition3 = 1000
                            AchievementsCondition4 = 300
                            AchievementsCondition5 = 7

                        Case 3600 To 4499
                            .lblAchievementsCurrentStatus.Text = "Великий Мастер"
                            .lblAchievementsPrevStatusProgress.Text = "Мастер"
                            .lblAchievementsNextStatusProgress.Text = "Мудрец"
                            .pbarGameProgress.Minimum = 3600
                            .pbarGameProgress.Maximum = 4499

                            AchievementsCondition1 = 2100
                            AchievementsCondition2 = 18000
                            AchievementsCondition3 = 1500
                            AchievementsCondition4 = 350
                            AchievementsCondition5 = 9

                        Case 4500 To 5499
                            .lblAchievementsCurrentStatus.Text = "Мудрец"
                            .lblAchievementsPrevStatusProgress.Text = "Великий Мастер"
                            .lblAchievementsNextStatusProgress.Text = "Великий Мудрец"
                            .pbarGameProgress.Minimum = 4500
                            .pbarGameProgress.Maximum = 5499

                            AchievementsCondition1 = 2400
                            AchievementsCondition2 = 21000
                            AchievementsCondition3 = 2000
                            AchievementsCondition4 = 450
                            AchievementsCondition5 = 12

                        Case 5500 To 6599
                            .lblAchievementsCurrentStatus.Text = "Великий Мудрец"
                            .lblAchievementsPrevStatusProgress.Text = "Мудрец"
                            .lblAchievementsNextStatusProgress.Text = "Гуру"
                            .pbarGameProgress.Minimum = 5500
                            .pbarGameProgress.Maximum = 6599

                            AchievementsCondition1 = 2700
                            AchievementsCondition2 = 23000
                            AchievementsCondition3 = 2500
                            AchievementsCondition4 = 550
                            AchievementsCondition5 = 15

                        Case 6600 To 7799
                            .lblAchievementsCurrentStatus.Text = "Гуру"
                            .lblAchievementsPrevStatusProgress.Text = "Великий Мудрец"
                            .lblAchievementsNextStatusProgress.Text = "Великий Гуру"
                            .pbarGameProgress.Minimum = 6600
                            .pbarGameProgress.Maximum = 7799

                            AchievementsCondition1 = 3000
                            AchievementsCondition2 = 26000
                            AchievementsCondition3 = 3000
                            AchievementsCondition4 = 700
                            AchievementsCondition5 = 18

                        Case 7800 To 9099
                            .lblAchievementsCurrentStatus.Text = "Великий Гуру"
                            .lblAchievementsPrevStatusProgress.Text = "Гуру"
                            .lblAchievementsNextStatusProgress.Text = "Чемпион"
                            .pbarGameProgress.Minimum = 7800
                            .pbarGameProgress.Maximum = 9099

                            AchievementsCondition1 = 3300
                            AchievementsCondition2 = 28000
                            AchievementsCondition3 = 3500
                            AchievementsCondition4 = 800
                            AchievementsCondition5 = 21

                        Case 9100 To 10499
                            .lblAchievementsCurrentStatus.Text = "Чемпион"
                            .lblAchievementsPrevStatusProgress.Text = "Великий Гуру"
                            .lblAchievementsNextStatusProgress.Text = "Легенда"
                            .pbarGameProgress.Minimum = 9100
                            .pbarGameProgress.Maximum = 10499

                            AchievementsCondition1 = 3600
                            AchievementsCondition2 = 31000
                            AchievementsCondition3 = 4000
                            AchievementsCondition4 = 900
                            AchievementsCondition5 = 23

                        Case Is >= 10500
                            .lblAchievementsCurrentStatus.Text = "Легенда"
                            .lblAchievementsPrevStatusProgress.Text = "Чемпион"
                            .lblAchievementsNextStatusProgress.Text = ""
                            .pbarGameProgress.Minimum = 10500
                            ' The top tier has no upper bound, so the maximum follows the total.
                            ' For example, 12000 words gives a bar from 10500 to 12001.
                            .pbarGameProgress.Maximum = WordsCounterStatByPlayer + 1

                            AchievementsCondition1 = 4000
                            AchievementsCondition2 = 34000
                            AchievementsCondition3 = 5000
                            AchievementsCondition4 = 1000
                            AchievementsCondition5 = 24

                    End Select

                    ' The value always lies inside the range just set, because each tier's range
                    ' contains the total that chose it.
                    .pbarGameProgress.Value = WordsCounterStatByPlayer

                    If .lvStat.Items(i).SubItems(5).Text = .lbGamersList.SelectedItem.ToString And .lvStat.Items(i).SubItems(5).Text <> "" Then
                        ' The time text is converted to Date using the current culture. Only its
                        ' minutes and seconds form the divisor, so hours are ignored. A zero
                        ' divisor makes the Double quotient Infinity, or NaN when the score is
                        ' also 0.
                        Dim ValueH1 As Date = .lvStat.Items(i).SubItems(15).Text
                        CountSumStat += (Val(.lvStat.Items(i).SubItems(6).Text) / ((ValueH1.Minute * 60) + ValueH1.Second))
                    End If

                    If .lvStat.Items(i).SubItems(7).Text = .lbGamersList.SelectedItem.ToString And .lvStat.Items(i).SubItems(7).Text <> "" Then
                        Dim ValueH2 As Date = .lvStat.Items(i).SubItems(16).Text
                        CountSumStat += (Val(.lvStat.Items(i).SubItems(8).Text) / ((ValueH2.Minute * 60) + ValueH2.Second))
                    End If

                    If .lvStat.Items(i).SubItems(5).Text = .lbGamersList.SelectedItem.ToString Or .lvStat.Items(i).SubItems(7).Text = .lbGamersList.SelectedItem.ToString Then
                        ' The enclosing If already requires this condition, so the count grows by
                        ' exactly one per matching row.
                        GamesCountStat += 1
                    End If

                    ' This is a running average, recomputed per row, and its final value comes
                    ' from the last matching row. For example, 700 points in 100 s and 1000 points
                    ' in 100 s give (7 + 10) / 2 = 8.5.
                    AverageScoreStat = CountSumStat / GamesCountStat

                    .pboxAchievementsStar1.Visible = False
                    .pboxAchievementsStar2.Visible = False
                    .pboxAchievementsStar3.Visible = False
                    .pboxAchievementsStar4.Visible = False
                    .pboxAchievementsStar5.Visible = False

                    ' Stars add up across the thresholds: 8.5 shows only star 1, and 14 shows
                    ' stars 1 to 4.
                    If AverageScoreStat > 7 Then .pboxAchievementsStar1.Visible = True
                    If AverageScoreStat > 9 Then .pboxAchievementsStar2.Visible = True
                    If AverageScoreStat > 11 Then .pboxAchievementsStar3.Visible = True
                    If AverageScoreStat > 13 Then .pboxAchievementsStar4.Visible = True
                    If AverageScoreStat > 15 Then .pboxAchievementsStar5.Visible = True

                    ' The descriptions use the tier's thresholds, so they change when the player
                    ' moves to another status.
                    .lvAchievements.Items(0).SubItems(1).Text = "Набрать " & AchievementsCondition1 & " баллов за 10 слов"
                    .lvAchievements.Items(1).SubItems(1).Text = "Набрать " & AchievementsCondition2 & " баллов за 100 слов"
                    .lvAchievements.Items(2).SubItems(1).Text = "Назвать " & AchievementsCondition3 & " слов целиком"
                    .lvAchievements.Items(3).SubItems(1).Text = "Сыграть " & AchievementsCondition4 & " раз в игру"
                    .lvAchievements.Items(4).SubItems(1).Text = "Провести " & AchievementsCondition5 & " ч. в игре"
                    .lvAchievements.Items(5).SubItems(1).Text = "Закончить 1 игру без ошибок"

                    'SubItems(2) Счетчик

                    If Val(.lvStat.Items(i).SubItems(2).Text) = 10 Then
                        ' Only 10-word games count here, and only the slot-1 score of a player who
                        ' sat in slot 1. For example, a "Начинающий" player scoring 700 or more
                        ' meets the threshold of 700.
                        If Val(.lvStat.Items(i).SubItems(6).Text) >= AchievementsCondition1 And .lvStat.Items(i).SubItems(5).Text = .lbGamersList.SelectedItem.ToString And Not AchievementsSuccess1 Then
                            .lvAchievements.Items(0).ImageIndex = 0
                            AchievementsSuccess1 = True
                        End If

                        ' Each slot's score counts only for the player who sat in it. The empty check
                        ' skips slot 2 in single-player games.
                        If Val(.lvStat.Items(i).SubItems(8).Text) >= AchievementsCondition1 And .lvStat.Items(i).SubItems(8).Text <> "" And .lvStat.Items(i).SubItems(7).Text = .lbGamersList.SelectedItem.ToString Then
                            If Not AchievementsSuccess1 Then
                                .lvAchievements.Items(0).ImageIndex = 0
                                AchievementsSuccess1 = True
                            End If
                        End If
                    End If

                    ' The same rule as item 0, applied to 100-word games and compared with
                    ' AchievementsCondition2.
                    If Val(.lvStat.Items(i).SubItems(2).Text) = 100 Then
                        If Val(.lvStat.Items(i).SubItems(6).Text) >= AchievementsCondition2 And .lvStat.Items(i).SubItems(5).Text = .lbGamersList.SelectedItem.ToString And Not AchievementsSuccess2 Then
                            .lvAchievements.Items(1).ImageIndex = 0
                            AchievementsSuccess2 = True
                        End If

                        If Val(.lvStat.Items(i).SubItems(8).Text) >= AchievementsCondition2 And .lvStat.Items(i).SubItems(8).Text <> "" And .lvStat.Items(i).SubItems(7).Text = .lbGamersList.SelectedItem.ToString Then
                            If Not AchievementsSuccess2 Then
                                .lvAchievements.Items(1).ImageIndex = 0
                                AchievementsSuccess2 = True
                            End If
                        End If
                    End If


                    'SubItems(25) СчетчикСловЯ1
                    'SubItems(26) СчетчикСловЯ2

                    If .lvStat.Items(i).SubItems(5).Text = .lbGamersList.SelectedItem.ToString Then AllWordsStatByPlayer += Val(.lvStat.Items(i).SubItems(25).Text)

                    ' Adds the whole-word count of the slot the player sat in; slot 2 is empty in
                    ' single-player games.
                    If .lvStat.Items(i).SubItems(26).Text <> "" And .lvStat.Items(i).SubItems(7).Text = .lbGamersList.SelectedItem.ToString Then
                        AllWordsStatByPlayer += Val(.lvStat.Items(i).SubItems(26).Text)
                    End If


                    ' This is checked on the running sum, so the icon reflects the rows seen so
                    ' far. The final state comes from the last matching row.
                    If AllWordsStatByPlayer >= AchievementsCondition3 Then
                        .lvAchievements.Items(2).ImageIndex = 0
                    Else
                        .lvAchievements.Items(2).ImageIndex = 1
                    End If


                    GamesCounterStatByPlayer += 1

                    ' For example, a "Начинающий" player earns this after appearing in 5 rows.
                    If GamesCounterStatByPlayer >= AchievementsCondition4 Then
                        .lvAchievements.Items(3).ImageIndex = 0
                    Else
                        .lvAchievements.Items(3).ImageIndex = 1
                    End If


                    ' After the date prefix is removed, the rest starts as "mm:ss". Characters 0–1
                    ' are the minutes and 3–4 the seconds: "01.01.0001 0:05:30" yields 5 and 30.
                    ' Only texts with this exact prefix, and so hour 0, are read.
                    If .lvStat.Items(i).SubItems(15).Text.Contains("01.01.0001 0:") = True Then

                        'SubItems(15) ВремяИгрок1
                        'SubItems(16) ВремяИгрок2


                        AllTimeMin += CInt(.lvStat.Items(i).SubItems(15).Text.Replace("01.01.0001 0:", "").Substring(0, 2))
                        AllTimeSec += CInt(.lvStat.Items(i).SubItems(15).Text.Replace("01.01.0001 0:", "").Substring(3, 2))

                        ' The slot-2 time is added whenever the column is non-empty, whichever
                        ' slot the player sat in.
                        If .lvStat.Items(i).SubItems(16).Text <> "" Then
                            AllTimeMin += CInt(.lvStat.Items(i).SubItems(16).Text.Replace("01.01.0001 0:", "").Substring(0, 2))
                            AllTimeSec += CInt(.lvStat.Items(i).SubItems(16).Text.Replace("01.01.0001 0:", "").Substring(3, 2))
                        End If
                    End If


                    ' This handles the other text form of the same time: "1/1/0001 12:05:30 AM"
                    ' becomes "05:30 AM", giving 5 and 30.
                    If .lvStat.Items(i).SubItems(15).Text.Contains("1/1/0001 12:") = True Then

                        AllTimeMin += CInt(.lvStat.Items(i).SubItems(15).Text.Replace("1/1/0001 12:", "").Substring(0, 2))
                        AllTimeSec += CInt(.lvStat.Items(i).SubItems(15).Text.Replace("1/1/0001 12:", "").Substring(3, 2))

                        If .lvStat.Items(i).SubItems(16).Text <> "" Then
                            AllTimeMin += CInt(.lvStat.Items(i).SubItems(16).Text.Replace("1/1/0001 12:", "").Substring(0, 2))
                            AllTimeSec += CInt(.lvStat.Items(i).SubItems(16).Text.Replace("1/1/0001 12:", "").Substring(3, 2))
                        End If
                    End If

                    ' For example, 58 minutes and 130 seconds give 3480 + 130 = 3610 seconds.
                    AllTimeMinSec = (AllTimeMin * 60) + AllTimeSec

                    ' The hours threshold is converted to seconds. With AchievementsCondition5 = 1
                    ' the target is 3600, so 3610 seconds earns the item.
                    If AllTimeMinSec >= 3600 * AchievementsCondition5 Then
                        .lvAchievements.Items(4).ImageIndex = 0
                    Else
                        .lvAchievements.Items(4).ImageIndex = 1
                    End If

                    'SubItems(13) ОшибкаИгрок1
                    'SubItems(14) ОшибкаИгрок2

                    ErrorsCounterStatByPlayer += Val(.lvStat.Items(i).SubItems(13).Text)

                    ' Both slots' errors are added whenever they are present, and an empty slot-1
                    ' cell counts as 0 through Val.
                    If .lvStat.Items(i).SubItems(14).Text <> "" Then
                        ErrorsCounterStatByPlayer += Val(.lvStat.Items(i).SubItems(14).Text)
                    End If

                    ' The item is earned by any single matching row with no errors. It is never
                    ' switched back within the call.
                    If ErrorsCounterStatByPlayer = 0 Then
                        .lvAchievements.Items(5).ImageIndex = 0
                    End If

                    ' Resetting here makes each row's error check independent of the rows before
                    ' it.
                    ErrorsCounterStatByPlayer = Nothing

                End If

            Next i
        End With
    End Sub

End Class
