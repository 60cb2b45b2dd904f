''' <summary>
''' A dialog where the current player guesses the whole hidden word at once, typing it or using one
''' of two on-screen Russian keyboards. On confirmation it writes the guess into FrmHangman, scores
''' it against FrmHangman.WordGame1, updates that form's labels and counters, and closes with
''' DialogResult.OK. Load reads FrmHangman.cOptions to pick the form height and the active keyboard
''' page, and the two link labels write the user's choices back into cOptions. TextChanged disables
''' every letter button once the text box is full.
''' </summary>
Public Class FrmAllLetters

    Public cSounds As New ClassSounds

    Dim dpi As Graphics = Me.CreateGraphics()
    ''' <summary>
    ''' Scale factor from the screen DPI against 96; at 144 DPI it is 1.5. It is read when the form
    ''' is constructed, and Load then disposes the Graphics.
    ''' </summary>
    Dim dpiK As Double = dpi.DpiX / 96

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click

        With FrmHangman

            .AllWord = txtLetters.Text.ToUpper
            ' The loop reveals letters position by position. If the guess or the word has fewer
            ' than 11 letters, indexing past its end throws, and the empty Catch ends the reveal
            ' at that point. This comparison uses WordGame1 without ToUpper.
            Try
                Dim wrData As String() = {.WordLetter1, .WordLetter2, .WordLetter3, .WordLetter4, .WordLetter5, .WordLetter6, .WordLetter7, .WordLetter8, .WordLetter9, .WordLetter10, .WordLetter11}
                Dim lblData As Label() = {.lbl1, .lbl2, .lbl3, .lbl4, .lbl5, .lbl6, .lbl7, .lbl8, .lbl9, .lbl10, .lbl11}
                For i As Integer = 0 To 10
                    If .AllWord(i) = .WordGame1(i) Then lblData(i).Text = wrData(i)
                Next
            Catch ex As Exception
            End Try

            ' The win test ignores case on both sides. A 7-letter word scores 7 + 10 = 17 points.
            If .AllWord.ToUpper = .WordGame1.ToUpper Then
                .AllLettersMessage = "Вы назвали слово целиком и получили +" & (.AllWord.Length + 10).ToString & " баллов"
                ' WhoGamer 1 scores player one's counters. Any other value scores player two's.
                If .WhoGamer = 1 Then
                    .PointsCount += (.AllWord.Length + 10)
                    .AllWordCount1 += 1
                Else
                    .PointsCount2 += (.AllWord.Length + 10)
                    .AllWordCount2 += 1
                End If

                ' ResultRound runs before the score labels below are refreshed and before this
                ' dialog closes.
                FrmHangman.ResultRound() 'if all letters is right See Public Sub ResultRound()

            Else

                ' A wrong guess costs 100 points, wipes all 11 letter labels, disables the letter
                ' panel, stops the timer and leaves only Continue enabled.
                .AllLettersMessage = "Вы не смогли назвать слово целиком. Вычтено -100 баллов."
                .lblMessage.Text = "Вы не смогли назвать слово целиком. Вычтено -100 баллов."

                'Not all letters: Clean
                Dim lblWord As Label() = {.lbl1, .lbl2, .lbl3, .lbl4, .lbl5, .lbl6, .lbl7, .lbl8, .lbl9, .lbl10, .lbl11}
                For i As Integer = 0 To 10
                    lblWord(i).Text = ""
                Next

                If .WhoGamer = 1 Then
                    .PointsCount -= 100
                    .LooseCount += 1
                Else
                    .PointsCount2 -= 100
                    .LooseCount2 += 1
                End If

                .pLetters.Enabled = False
                .pbHangman.BackgroundImage = My.Resources.h11p
                .TimerTimeOF.Enabled = False
                .btnContinue.Enabled = True
                .btnContinue.Style = ButtonChrome.StyleButton.Blue
                'Call Sound Effects
                cSounds.SoundSelector = 9
                cSounds.SoundEffects()

            End If

            ' The score and loss labels are refreshed on both the win and the loss path.
            .lblPoints1.Text = .PointsCount.ToString
            .lblPoints2.Text = .PointsCount2.ToString
            .lblLoose1.Text = .LooseCount.ToString
            .lblLoose2.Text = .LooseCount2.ToString

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        End With

    End Sub

    Private Sub BtnOK_Click(sender As Object, e As EventArgs)
        ' Routes through OK_Button, so all scoring stays in one handler.
        OK_Button.PerformClick()
    End Sub

    Private Sub FrmAllLetters_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' dpiK has already been read from it.
        dpi.Dispose()

        With FrmHangman

            tcBoard.SizeMode = TabSizeMode.Fixed
            tcBoard.Appearance = TabAppearance.Buttons
            ' A fixed item size with height 1 hides the tab headers, so pages change only from
            ' code.
            tcBoard.ItemSize = New Size(0, 1) '0 - ShowTabsHeaders

            txtLetters.Text = ""
            'Text display
            If .cOptions.ShowScreenBoard = False Then
                ' The heights are 150 and 332 logical pixels, scaled by dpiK. At 120 DPI (dpiK
                ' 1.25) they come to 188 and 415.
                Me.Height = Math.Round(150 * dpiK, 0)
                llblBoardShowHide.Text = "▼ Показать экранную клавиатуру"
                llblBoardChange.Visible = False
            ElseIf .cOptions.ShowScreenBoard = True Then
                Me.Height = Math.Round(332 * dpiK, 0)
                llblBoardShowHide.Text = "▲ Скрыть экранную клавиатуру"
                llblBoardChange.Visible = True
            End If

            'Active board is default board
            If .cOptions.DefaultQwertyScreenBoard = True Then
                ' Page 1 holds the ЙЦУКЕН layout and page 0 the alphabetical one. The link always
                ' names the layout it will switch to.
                tcBoard.SelectedIndex = 1
                llblBoardChange.Text = "↑↓ АБВГДЕ"
            ElseIf .cOptions.DefaultQwertyScreenBoard = False Then
                tcBoard.SelectedIndex = 0
                llblBoardChange.Text = "↑↓ ЙЦУКЕН"
            End If

        End With

        'Перевести раскладку в рус
        Try
            ' LCID 1049 is Russian. Any exception is swallowed, so the form still opens on the
            ' current input language.
            InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(System.Globalization.CultureInfo.GetCultureInfo(1049))
        Catch
        End Try

    End Sub

    Private Sub FrmAllLetters_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus is set in Shown because the text box cannot take focus before the form is visible.
        txtLetters.Focus()
    End Sub

    Private Sub llblBoardChange_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llblBoardChange.LinkClicked
        If (tcBoard.SelectedIndex = 0) Then
            tcBoard.SelectedIndex = 1
            llblBoardChange.Text = "↑↓ АБВГДЕ"
            ' The chosen layout is saved to cOptions, so the next dialog opens on it.
            FrmHangman.cOptions.DefaultQwertyScreenBoard = True
        ElseIf (tcBoard.SelectedIndex = 1) Then
            tcBoard.SelectedIndex = 0
            llblBoardChange.Text = "↑↓ ЙЦУКЕН"
            FrmHangman.cOptions.DefaultQwertyScreenBoard = False
        End If
    End Sub

    Private Sub llblBoardShowHide_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llblBoardShowHide.LinkClicked
        ' The height is compared exactly with the two rounded values. If it matches neither,
        ' nothing changes.
        If Me.Height = Math.Round(332 * dpiK, 0) Then
            Me.Height = Math.Round(150 * dpiK, 0)
            llblBoardShowHide.Text = "▼ Показать экранную клавиатуру"
            llblBoardChange.Visible = False
            FrmHangman.cOptions.ShowScreenBoard = False
        ElseIf Me.Height = Math.Round(150 * dpiK, 0) Then
            Me.Height = Math.Round(332 * dpiK, 0)
            llblBoardShowHide.Text = "▲ Скрыть экранную клавиатуру"
            llblBoardChange.Visible = True
            FrmHangman.cOptions.ShowScreenBoard = True
        End If
    End Sub

    Private Sub btnEnterW_Click(sender As Object, e As EventArgs) Handles btnEnterW.Click
        OK_Button.PerformClick()
    End Sub

    Private Sub BtnLetters_Click(sender As Object, e As EventArgs) Handles btnQ7.Click, btnQ6.Click, btnQ27.Click, btnQ25.Click, btnQ26.Click, btnQ23.Click, btnQ21.Click, btnQ24.Click, btnQ29.Click, btnQ30.Click, btnQ28.Click, btnQ17.Click, btnQ16.Click, btnQ13.Click, btnQ15.Click, btnQ18.Click, btnQ12.Click, btnQ20.Click, btnQ31.Click, btnQ32.Click, btnQ4.Click, btnQ3.Click, btnQ5.Click, btnQ10.Click, btnQ8.Click, btnQ22.Click, btnQ33.Click, btnQ14.Click, btnQ19.Click, btnQ9.Click, btnQ11.Click, btnQ1.Click, btnQ2.Click, btnA16.Click, btnA17.Click, btnA18.Click, btnA19.Click, btnA20.Click, btnA21.Click, btnA22.Click, btnA23.Click, btnA24.Click, btnA25.Click, btnA26.Click, btnA27.Click, btnA28.Click, btnA29.Click, btnA30.Click, btnA31.Click, btnA32.Click, btnA33.Click, btnA1.Click, btnA2.Click, btnA3.Click, btnA4.Click, btnA5.Click, btnA6.Click, btnA7.Click, btnA8.Click, btnA9.Click, btnA10.Click, btnA11.Click, btnA12.Click, btnA13.Click, btnA14.Click, btnA15.Click
        ' The button caption is added in lowercase. OK uppercases the whole text anyway. At
        ' MaxLength, TextChanged has already disabled every button, so nothing more can be added
        ' here.
        If txtLetters.Text.Length <= txtLetters.MaxLength Then txtLetters.Text += sender.Text.ToString.ToLower
    End Sub

    Private Sub btnQbackspace_Click(sender As Object, e As EventArgs) Handles btnQbackspace.Click
        If txtLetters.Text = "" Then
            'nothing
        Else
            ' Mid keeps characters 1 to Len−1, which drops the last one.
            txtLetters.Text = Mid(txtLetters.Text, 1, Len(txtLetters.Text) - 1)
        End If
    End Sub

    Private Sub txtLetters_TextChanged(sender As Object, e As EventArgs) Handles txtLetters.TextChanged

        ' The array holds 66 buttons, the 33 letters of both layouts interleaved, so one loop
        ' covers both pages.
        Dim letters As ButtonChrome() = {btnA1, btnQ1, btnA2, btnQ2, btnA3, btnQ3, btnA4, btnQ4, btnA5, btnQ5, btnA6, btnQ6, btnA7, btnQ7, btnA8, btnQ8, btnA9, btnQ9, btnA10, btnQ10, btnA11, btnQ11, btnA12, btnQ12, btnA13, btnQ13, btnA14, btnQ14, btnA15, btnQ15, btnA16, btnQ16, btnA17, btnQ17, btnA18, btnQ18, btnA19, btnQ19, btnA20, btnQ20, btnA21, btnQ21, btnA22, btnQ22, btnA23, btnQ23, btnA24, btnQ24, btnA25, btnQ25, btnA26, btnQ26, btnA27, btnQ27, btnA28, btnQ28, btnA29, btnQ29, btnA30, btnQ30, btnA31, btnQ31, btnA32, btnQ32, btnA33, btnQ33}

        For i As Integer = 0 To 65
            ' MaxLength is 11, one character for each letter label on the main form.
            If txtLetters.Text.Length >= txtLetters.MaxLength Then letters(i).Enabled = False Else letters(i).Enabled = True
        Next

    End Sub

End Class
