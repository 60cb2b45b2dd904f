' Loads the game statistics from a pipe-separated text file and the word base from an embedded
' resource on a background worker, pushing each control change back to the UI thread through
' Invoke. While loading, the toolbar is disabled and tab 4 shows a progress bar; afterwards tab 0
' is selected and the statistics buttons appear only if rows were loaded. A second worker rebuilds
' the player list from two statistics columns, and a timer waits for tab 0 before playing a sound
' and optionally offering the update check.
Imports System.ComponentModel
Imports System.IO
Imports System.Text

Partial Public Class FrmHangman
    Inherits System.Windows.Forms.Form

#Region "Update and Achievement section"

    Private Sub BgwLoadStatAndWords_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BgwLoadStatAndWords.DoWork

        'Загрузка

        With Me
            ' DoWork runs off the UI thread, so controls are touched only inside Invoke, which
            ' blocks until the UI thread has run the lambda.
            Invoke(Sub()
                       toolsJH.Enabled = False
                       .tcJHangman.SelectedIndex = 4
                       .pbLoadingStatus.Style = ProgressBarStyle.Continuous
                   End Sub)

            ' Each line of the statistics file becomes one list row; a missing or unreadable file
            ' throws inside DoWork and stops the rest of the loading.
            Dim StatLines As String() = System.IO.File.ReadAllLines(.sPathStat, Encoding.UTF8)
            Dim SplitItems As String()
            Dim StatItem As ListViewItem

            Invoke(Sub() .lvStat.Items.Clear())

            'Заполнение
            For El = 0 To StatLines.Count - 1
                ' Every line needs at least 27 fields (indices 0 to 26), or the indexing below
                ' throws; extra fields are ignored. Field 0 is the row text and fields 1 to 26
                ' become subitems.
                SplitItems = StatLines(El).Split("|")
                StatItem = New ListViewItem(SplitItems(0))
                StatItem.SubItems.Add(SplitItems(1))
                StatItem.SubItems.Add(SplitItems(2))
                StatItem.SubItems.Add(SplitItems(3))
                StatItem.SubItems.Add(SplitItems(4))
                StatItem.SubItems.Add(SplitItems(5))
                StatItem.SubItems.Add(SplitItems(6))
                StatItem.SubItems.Add(SplitItems(7))
                StatItem.SubItems.Add(SplitItems(8))
                StatItem.SubItems.Add(SplitItems(9))
                StatItem.SubItems.Add(SplitItems(10))
                StatItem.SubItems.Add(SplitItems(11))
                StatItem.SubItems.Add(SplitItems(12))
                StatItem.SubItems.Add(SplitItems(13))
                StatItem.SubItems.Add(SplitItems(14))
                StatItem.SubItems.Add(SplitItems(15))
                StatItem.SubItems.Add(SplitItems(16))
                StatItem.SubItems.Add(SplitItems(17))
                StatItem.SubItems.Add(SplitItems(18))
                StatItem.SubItems.Add(SplitItems(19))
                StatItem.SubItems.Add(SplitItems(20))
                StatItem.SubItems.Add(SplitItems(21))
                StatItem.SubItems.Add(SplitItems(22))
                StatItem.SubItems.Add(SplitItems(23))
                StatItem.SubItems.Add(SplitItems(24))
                StatItem.SubItems.Add(SplitItems(25))
                StatItem.SubItems.Add(SplitItems(26))
                ' StatItem is reassigned on each pass, but because Invoke waits for the add, the
                ' lambda always adds the current item.
                Invoke(Sub() .lvStat.Items.Add(StatItem))
            Next
            'Работа с заполнением категорий
            'Заполнение категорий
            Dim WordsBase As New TextBox

            ' The TextBox is used only to split the resource into lines through its Lines
            ' property.
            WordsBase.Text = My.Resources.jh_words_base

            Dim ListLine As String()

            'Каждая строка цикла
            For El = 0 To WordsBase.Lines.Count - 2
                ListLine = WordsBase.Lines(El).Split("|")
                Select Case ListLine(1)
                    Case "0"
                        CategoryBox0.Text += ListLine(0) & ","
                    Case "1"
                        CategoryBox1.Text += ListLine(0) & ","
                    Case "2"
                        CategoryBox2.Text += ListLine(0) & ","
                    Case "3"
                        CategoryBox3.Text += ListLine(0) & ","
                    Case "4"
                        CategoryBox4.Text += ListLine(0) & ","
                    Case "5"
                        CategoryBox5.Text += ListLine(0) & ","
                    Case "6"
                        CategoryBox6.Text += ListLine(0) & ","
                    Case "7"
                        CategoryBox7.Text += ListLine(0) & ","
                    Case "8"
                        CategoryBox8.Text += ListLine(0) & ","
                    Case "9"
                        CategoryBox9.Text += ListLine(0) & ","
                    Case "10"
                        CategoryBox10.Text += ListLine(0) & ","
                    Case "11"
                        CategoryBox11.Text += ListLine(0) & ","
                End Select

                ' The counter drives the progress bar against a fixed total of 5100, so 2550 words
                ' show 50%. Once it passes 5100, setting Value throws, and the empty Catch lets
                ' loading continue.
                WordsCounter += 1

                Try
                    Invoke(Sub()
                               pbLoadingStatus.Maximum = 5100
                               pbLoadingStatus.Value = WordsCounter
                               lblLoadingStatus.Text = "Загружается база слов... " & Math.Round((WordsCounter / 5100) * 100, 0) & "%"
                           End Sub)
                Catch ex As Exception

                End Try


            Next
            'Финальная настройка
            Invoke(Sub()
                       ' Comparing Count with Nothing means comparing with 0, so these items show
                       ' only when at least one statistics row exists.
                       tsbStat.Visible = .lvStat.Items.Count <> Nothing
                       tsbAchievements.Visible = .lvStat.Items.Count <> Nothing
                       tsSep1.Visible = .lvStat.Items.Count <> Nothing
                       .tcJHangman.SelectedIndex = 0
                       pbLoadingStatus.Maximum = 100
                       pbLoadingStatus.Value = 100
                       toolsJH.Enabled = True
                       ' Resetting the counter to 0 lets a later reload start its progress from
                       ' the beginning.
                       WordsCounter = Nothing
                   End Sub)
        End With

    End Sub

    ''' <summary>
    ''' Both the menu item and a double-click on the list open the detailed statistics form; any
    ''' error is swallowed.
    ''' </summary>
    Private Sub CtxStatMore_Click(sender As Object, e As EventArgs) Handles CtxStatMore.Click, lvStat.DoubleClick
        Try
            FrmMoreStat.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CtxStat_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles CtxStat.Opening
        ' The "more" item is hidden while the list is empty.
        CtxStatMore.Visible = lvStat.Items.Count <> Nothing
    End Sub

    ''' <summary>
    ''' The whole body runs on the UI thread. Names from subitems 5 and 7 are collected without
    ''' duplicates or blanks, so rows ("A","B") and ("B","") give A, B.
    ''' </summary>
    Private Sub BgwUpdateAchievements_DoWork(sender As Object, e As DoWorkEventArgs) Handles BgwUpdateAchievements.DoWork
        Invoke(Sub()
                   toolsJH.Enabled = False
                   lbGamersList.Items.Clear()
                   For El = 0 To lvStat.Items.Count - 1
                       If Not lbGamersList.Items.Contains(lvStat.Items(El).SubItems(5).Text) And lvStat.Items(El).SubItems(5).Text <> "" Then lbGamersList.Items.Add(lvStat.Items(El).SubItems(5).Text)
                       If Not lbGamersList.Items.Contains(lvStat.Items(El).SubItems(7).Text) And lvStat.Items(El).SubItems(7).Text <> "" Then lbGamersList.Items.Add(lvStat.Items(El).SubItems(7).Text)
                   Next
                   ' With no players there is nothing to select, so the toolbar is re-enabled and
                   ' the lambda exits early.
                   If lbGamersList.Items.Count = Nothing Then
                       toolsJH.Enabled = True
                       Exit Sub
                   End If
                   lbGamersList.SelectedIndex = 0
                   ' The flag returns the user to tab 3 after a refresh.
                   If BackToAwardsSection Then tcJHangman.SelectedIndex = 3
                   toolsJH.Enabled = True
               End Sub)
    End Sub

    Private Sub TimerUpd_Tick(sender As Object, e As EventArgs) Handles TimerUpd.Tick
        If tcJHangman.SelectedIndex = 0 Then
            ' The timer is disabled before the blocking dialog so this block runs only once, after
            ' loading has switched back to tab 0.
            TimerUpd.Enabled = False
            cSounds.SoundSelector = 0
            cSounds.SoundEffects()
            If cOptions.CheckUpdate Then frmCheckUpdate.ShowDialog()
        End If
    End Sub

#End Region

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Designer components are released only on an explicit dispose; the base call in
            ' Finally runs even if that throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
