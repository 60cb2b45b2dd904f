' Shows a detail card for one row of FrmHangman.lvStat by reading fixed subitem columns into
' labels, avatar images and star icons. Load stores the focused row's index in the shared
' FrmHangman.StMore, and the previous/next buttons step that index and call StatMore again.
' StatMore fills player 1, rates each player with up to five stars from points per second, and
' shows the player 2 panel only for two-player games. The prev/next enabling at its end always
' runs, even when reading the row throws.
Imports System.Drawing.Drawing2D

Public Class FrmMoreStat

    Private Sub PanelStatMore_Paint(sender As Object, e As PaintEventArgs) Handles panelStatMore1.Paint, panelStatMore2.Paint, panelStatMore3.Paint, panelStatMore4.Paint
        ' One handler paints all four panels. It fills the background first, then draws a gray
        ' outer border and a white inner line inset by one pixel. Width and height are reached
        ' late-bound through the Object sender, and the border uses width-1 because DrawRectangle
        ' covers one pixel beyond the given size.
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        'блокируем закраску клиентской области в черный цвет
        e.Graphics.FillRectangle(Brushes.WhiteSmoke, New Rectangle(0, 0, sender.width, sender.height))
        'рисуем обычную серую рамку
        e.Graphics.DrawRectangle(Pens.Gainsboro, New Rectangle(0, 0, sender.width - 1, sender.height - 1))
        'рисуем фоновую 3D рамку
        e.Graphics.DrawRectangle(Pens.White, New Rectangle(1, 1, sender.width - 3, sender.height - 3))
    End Sub

    Private Sub FrmMoreStat_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Requires a focused item in lvStat, and this line is outside StatMore's Try.
        FrmHangman.StMore = FrmHangman.lvStat.FocusedItem.Index
        StatMore()
    End Sub

    Private Sub BtnPrevNext_Click(sender As Object, e As EventArgs) Handles btnPrev.Click, btnNext.Click
        ' StatMore only ever makes stars visible, so all ten are hidden first; otherwise stars
        ' from the previously shown row would stay on.
        Dim pbMasterAll As PictureBox() = {pbStarA1, pbStarA2, pbStarA3, pbStarA4, pbStarA5, pbStarB1, pbStarB2, pbStarB3, pbStarB4, pbStarB5}
        For i As Integer = 0 To 9
            pbMasterAll(i).Visible = False
        Next
        ' The direction is chosen by control name, so any sender other than btnPrev moves forward.
        If sender.Name = btnPrev.Name Then
            FrmHangman.StMore -= 1
        Else
            FrmHangman.StMore += 1
        End If
        StatMore()
    End Sub

    Public Sub StatMore()
        ' Row A holds player 1's stars and row B holds player 2's, five each and indexed 0 to 4.
        Dim pbMaster1 As PictureBox() = {pbStarA1, pbStarA2, pbStarA3, pbStarA4, pbStarA5}
        Dim pbMaster2 As PictureBox() = {pbStarB1, pbStarB2, pbStarB3, pbStarB4, pbStarB5}
        Dim sVal As String
        ' Any exception while reading the row stops filling at that point, so labels set before it
        ' show the new row and later ones keep the old values.
        Try
            With FrmHangman.lvStat
                Dim tspAll As Date
                ' Column 17 holds the total time as a date string, and only its minutes and
                ' seconds are displayed.
                tspAll = CDate(.Items(FrmHangman.StMore).SubItems(17).Text)
                lblNumber.Text = "Игра № " & .Items(FrmHangman.StMore).SubItems(0).Text
                lblRounds.Text = .Items(FrmHangman.StMore).SubItems(2).Text
                lblAllTime.Text = Format(tspAll, "mm:ss")
                lblDateTime.Text = .Items(FrmHangman.StMore).SubItems(1).Text
                lblCategory.Text = .Items(FrmHangman.StMore).SubItems(3).Text
                lblDifficult.Text = .Items(FrmHangman.StMore).SubItems(4).Text
                Dim tsp1 As Date = CDate(.Items(FrmHangman.StMore).SubItems(15).Text)
                lblGamer1.Text = .Items(FrmHangman.StMore).SubItems(5).Text
                lblPoints1.Text = .Items(FrmHangman.StMore).SubItems(6).Text
                lblErrors1.Text = .Items(FrmHangman.StMore).SubItems(13).Text
                lblWin1.Text = .Items(FrmHangman.StMore).SubItems(9).Text
                lblLoose1.Text = .Items(FrmHangman.StMore).SubItems(10).Text
                lblWordCount1.Text = .Items(FrmHangman.StMore).SubItems(23).Text
                lblSkip1.Text = .Items(FrmHangman.StMore).SubItems(21).Text
                lblAllWord1.Text = .Items(FrmHangman.StMore).SubItems(25).Text
                lblTime1.Text = Format(tsp1, "mm:ss")
                ' Column 18 equal to "1" selects the female picture; any other value selects the
                ' male one.
                If .Items(FrmHangman.StMore).SubItems(18).Text = "1" Then  'Картинка игрока
                    pbGamer1.Image = My.Resources.female
                Else
                    pbGamer1.Image = My.Resources.male
                End If

                ' Star i appears when points divided by seconds exceeds i plus an offset, from 5
                ' for the lowest difficulty down to 1 for the highest. For example, at Средняя
                ' with 300 points in 01:00 the rate is 5, the thresholds are 3, 4, 5, 6 and 7, and
                ' only stars 0 and 1 show. Val yields a Double, so a zero time gives NaN (no
                ' stars) or Infinity (all five stars) instead of an error.
                For i As Integer = 0 To 4
                sVal = .Items(FrmHangman.StMore).SubItems(4).Text
                Select Case sVal
                    Case "Очень низкая"
                        If Val(.Items(FrmHangman.StMore).SubItems(6).Text) / (tsp1.Minute * 60 + tsp1.Second) > i + 5 Then
                            pbMaster1(i).Visible = True
                        End If
                    Case "Низкая"
                        If Val(.Items(FrmHangman.StMore).SubItems(6).Text) / (tsp1.Minute * 60 + tsp1.Second) > i + 4 Then
                            pbMaster1(i).Visible = True
                        End If
                    Case "Средняя"
                        If Val(.Items(FrmHangman.StMore).SubItems(6).Text) / (tsp1.Minute * 60 + tsp1.Second) > i + 3 Then
                            pbMaster1(i).Visible = True
                        End If
                    Case "Высокая"
                        If Val(.Items(FrmHangman.StMore).SubItems(6).Text) / (tsp1.Minute * 60 + tsp1.Second) > i + 2 Then
                            pbMaster1(i).Visible = True
                        End If
                    Case "Очень высокая"
                        If Val(.Items(FrmHangman.StMore).SubItems(6).Text) / (tsp1.Minute * 60 + tsp1.Second) > i + 1 Then
                            pbMaster1(i).Visible = True
                        End If
                End Select
                Next

                ' Column 20 holds the mode. Values other than "0" or "1" leave lblMode and
                ' panelStatMore4 as they were.
                sVal = .Items(FrmHangman.StMore).SubItems(20).Text
                Select Case sVal
                    Case "0"
                        lblMode.Text = "1 игрок"
                        panelStatMore4.Visible = False
                    Case "1"
                        lblMode.Text = "2 игрока"
                        panelStatMore4.Visible = True
                        '2 игрок
                        Dim tsp2 As Date = CDate(.Items(FrmHangman.StMore).SubItems(16).Text)
                        lblGamer2.Text = .Items(FrmHangman.StMore).SubItems(7).Text
                        lblPoints2.Text = .Items(FrmHangman.StMore).SubItems(8).Text
                        lblErrors2.Text = .Items(FrmHangman.StMore).SubItems(14).Text
                        lblWin2.Text = .Items(FrmHangman.StMore).SubItems(11).Text
                        lblLoose2.Text = .Items(FrmHangman.StMore).SubItems(12).Text
                        lblWordCount2.Text = .Items(FrmHangman.StMore).SubItems(24).Text
                        lblSkip2.Text = .Items(FrmHangman.StMore).SubItems(22).Text
                        lblAllWord2.Text = .Items(FrmHangman.StMore).SubItems(26).Text
                        lblTime2.Text = Format(tsp2, "mm:ss")
                        If .Items(FrmHangman.StMore).SubItems(19).Text = "1" Then  'Картинка игрока
                            pbGamer2.Image = My.Resources.female
                        Else
                            pbGamer2.Image = My.Resources.male
                        End If

                        ' This is the same star rule as player 1, using column 8 points and tsp2.
                        For i As Integer = 0 To 4
                sVal = .Items(FrmHangman.StMore).SubItems(4).Text
                Select Case sVal
                    Case "Очень низкая"
                        If Val(.Items(FrmHangman.StMore).SubItems(8).Text) / (tsp2.Minute * 60 + tsp2.Second) > i + 5 Then
                            pbMaster2(i).Visible = True
                        End If
                    Case "Низкая"
                        If Val(.Items(FrmHangman.StMore).SubItems(8).Text) / (tsp2.Minute * 60 + tsp2.Second) > i + 4 Then
                            pbMaster2(i).Visible = True
                        End If
                    Case "Средняя"
                        If Val(.Items(FrmHangman.StMore).SubItems(8).Text) / (tsp2.Minute * 60 + tsp2.Second) > i + 3 Then
                            pbMaster2(i).Visible = True
                        End If
                    Case "Высокая"
                        If Val(.Items(FrmHangman.StMore).SubItems(8).Text) / (tsp2.Minute * 60 + tsp2.Second) > i + 2 Then
                            pbMaster2(i).Visible = True
                        End If
                    Case "Очень высокая"
                        If Val(.Items(FrmHangman.StMore).SubItems(8).Text) / (tsp2.Minute * 60 + tsp2.Second) > i + 1 Then
                            pbMaster2(i).Visible = True
                        End If
                End Select
                Next

                End Select

            End With
        Catch
        End Try
        ' Runs after the Try, so the buttons match the index even when the row failed to load.
        ' They are disabled at the first and last rows, which keeps StMore within the list bounds.
        btnPrev.Enabled = (FrmHangman.StMore <> 0)
        btnNext.Enabled = Not(FrmHangman.lvStat.Items.Count - 1 = FrmHangman.StMore)
    End Sub

End Class
