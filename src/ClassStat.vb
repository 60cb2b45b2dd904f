''' <summary>
''' Statistics are kept in lvStat, one row per finished game with 27 columns. SaveStat writes rows
''' in this same column order.
''' </summary>
Public Class ClassStat
    Sub SaveStat()
        'собираем в одну строку статистику из списка lvStat и сохраняем в файл
        Dim sBuffer As String = ""
        With FrmHangman.lvStat.Items
            Try
                Dim lviBuffer As ListViewItem
                For j = 0 To (.Count - 1)
                    lviBuffer = .Item(j)
                    ' Each row becomes one line of columns 0–26 joined by "|". A row with fewer
                    ' subitems throws.
                    sBuffer = sBuffer.Insert(sBuffer.Length, lviBuffer.Text & "|" & lviBuffer.SubItems(1).Text & "|" & lviBuffer.SubItems(2).Text & "|" & lviBuffer.SubItems(3).Text & "|" & lviBuffer.SubItems(4).Text & "|" & lviBuffer.SubItems(5).Text & "|" & lviBuffer.SubItems(6).Text & "|" & lviBuffer.SubItems(7).Text & "|" & lviBuffer.SubItems(8).Text & "|" & lviBuffer.SubItems(9).Text & "|" & lviBuffer.SubItems(10).Text & "|" & lviBuffer.SubItems(11).Text & "|" & lviBuffer.SubItems(12).Text & "|" & lviBuffer.SubItems(13).Text & "|" & lviBuffer.SubItems(14).Text & "|" & lviBuffer.SubItems(15).Text & "|" & lviBuffer.SubItems(16).Text & "|" & lviBuffer.SubItems(17).Text & "|" & lviBuffer.SubItems(18).Text & "|" & lviBuffer.SubItems(19).Text & "|" & lviBuffer.SubItems(20).Text & "|" & lviBuffer.SubItems(21).Text & "|" & lviBuffer.SubItems(22).Text & "|" & lviBuffer.SubItems(23).Text & "|" & lviBuffer.SubItems(24).Text & "|" & lviBuffer.SubItems(25).Text & "|" & lviBuffer.SubItems(26).Text & vbNewLine)
                Next
            Catch
                ' An error on any row drops the whole buffer, so the file below is written empty.
                sBuffer = ""
            End Try

            ' This runs even after an error and always replaces the whole file.
            IO.File.WriteAllText(FrmHangman.sPathStat, sBuffer, System.Text.Encoding.UTF8)
        End With
    End Sub
    Sub AddStat()
        'добавляем статистику по оконченной игре в таблицу (Listview)
        With FrmHangman
            Dim lvi As ListViewItem
            Dim sBuffer As String
            Dim iBuffer As Integer
            ' Row numbers start at 1 and follow the current number of rows.
            iBuffer = .lvStat.Items.Count + 1
            lvi = New ListViewItem(iBuffer.ToString(), 0)
            lvi.SubItems.Add(Now.ToString())
            lvi.SubItems.Add(.CountGameRounds.ToString)
            iBuffer = .lbWords.SelectedItems.Count - 1
            For i = 0 To iBuffer
                sBuffer = sBuffer & .lbWords.SelectedItems.Item(i).ToString() & ", "
            Next
            sBuffer = sBuffer.TrimEnd(","c, " "c)
            lvi.SubItems.Add(sBuffer)

            ' Each branch adds exactly one column. A DifficultLevel outside 1–5 adds none and
            ' shifts every later column left.
            Select Case .DifficultLevel
                Case 1
                    lvi.SubItems.Add("Очень низкая")
                Case 2
                    lvi.SubItems.Add("Низкая")
                Case 3
                    lvi.SubItems.Add("Средняя")
                Case 4
                    lvi.SubItems.Add("Высокая")
                Case 5
                    lvi.SubItems.Add("Очень высокая")
            End Select

            ' Single-player rows add "" in the second-player columns, so both modes give the same
            ' 27 columns.
            Select Case .iTypeMode
                Case 0 'в одном игроке
                    lvi.SubItems.Add(.GamerName1)
                    lvi.SubItems.Add(.PointsCount.ToString())
                    lvi.SubItems.Add("")
                    lvi.SubItems.Add("")
                    lvi.SubItems.Add(.WinsCount.ToString())
                    lvi.SubItems.Add(.LooseCount.ToString())
                    lvi.SubItems.Add("")
                    lvi.SubItems.Add("")
                    lvi.SubItems.Add(.ErrorsCountFull.ToString())
                    lvi.SubItems.Add("")
                    lvi.SubItems.Add(.TimeFull1.ToString())
                    lvi.SubItems.Add("")
                    lvi.SubItems.Add(.TimeFull.ToString())
                    lvi.SubItems.Add(.cNewGame.GenderUser1.ToString())
                    lvi.SubItems.Add("")
                    lvi.SubItems.Add(.iTypeMode.ToString())
                    lvi.SubItems.Add(.SkippedCount1.ToString())
                    lvi.SubItems.Add("")
                    ' Rounds played include skips; 10 rounds with 2 skipped gives 12.
                    lvi.SubItems.Add((.CountGameRounds + .SkippedCount1).ToString())
                    lvi.SubItems.Add("")
                    lvi.SubItems.Add(.AllWordCount1.ToString())
                    lvi.SubItems.Add("")
                Case 1 'в двух игроках
                    lvi.SubItems.Add(.GamerName1) 'имя первого игрока
                    lvi.SubItems.Add(.PointsCount.ToString()) 'очки первого игрока
                    lvi.SubItems.Add(.GamerName2) 'имя второго игрока   
                    lvi.SubItems.Add(.PointsCount2.ToString()) 'очки второго игрока
                    lvi.SubItems.Add(.WinsCount.ToString()) 'победы первого игрока
                    lvi.SubItems.Add(.LooseCount.ToString()) 'проигрыши первого игрока
                    lvi.SubItems.Add(.WinsCount2.ToString()) 'победы второго игрока
                    lvi.SubItems.Add(.LooseCount2.ToString()) 'проигрыши второго игрока
                    lvi.SubItems.Add(.ErrorsCountFull.ToString()) 'ошибки первого игрока
                    lvi.SubItems.Add(.ErrorsCountFull2.ToString()) 'ошибки второго игрока
                    lvi.SubItems.Add(.TimeFull1.ToString()) 'время на отгадывание для первого игрока
                    lvi.SubItems.Add(.TimeFull2.ToString()) 'время на отгадывание для второго игрока
                    lvi.SubItems.Add(.TimeFull.ToString()) 'общее время на игру
                    lvi.SubItems.Add(.cNewGame.GenderUser1.ToString()) 'пол первого игрока (1 - женский, 2 - мужской; для картинки)
                    lvi.SubItems.Add(.cNewGame.GenderUser2.ToString()) 'пол второго игрока (1 - женский, 2 - мужской; для картинки)
                    lvi.SubItems.Add(.iTypeMode.ToString()) 'режим игры (0-однопользовательская/1-двухпользовательская)
                    lvi.SubItems.Add(.SkippedCount1.ToString()) 'количество пропущенных раундов для первого игрока
                    lvi.SubItems.Add(.SkippedCount2.ToString()) 'количество пропущенных раундов для второго игрока
                    ' Each player plays half the rounds plus their skips. For example, 20 rounds
                    ' with 3 skipped gives 13. An odd round count gives a fraction such as 7.5.
                    If .iTypeMode = 1 Then lvi.SubItems.Add((.CountGameRounds / 2 + .SkippedCount1).ToString()) 'количество угаданных раундов для первого игрока
                    If .iTypeMode = 1 Then lvi.SubItems.Add((.CountGameRounds / 2 + .SkippedCount2).ToString()) 'количество угаданных раундов для второго игрока
                    lvi.SubItems.Add(.AllWordCount1.ToString())
                    lvi.SubItems.Add(.AllWordCount2.ToString())
            End Select
            .lvStat.Items.AddRange(New ListViewItem() {lvi})
        End With
    End Sub
    Sub ClearStat()
        'очищаем статистику для обоих игроков, вместе с бейджами
        FrmHangman.lvStat.Items.Clear()
        Try
            ' The first 15 badges are reset to empty text and image 1. If there are fewer rows,
            ' the exception ends the loop without an error.
            For i = 0 To 14
                FrmHangman.lvAchievements.Items.Item(i).SubItems(1).Text = ""
                FrmHangman.lvAchievements.Items.Item(i).ImageIndex = 1
            Next
        Catch
        End Try
    End Sub
End Class
