''' <summary>
''' Shows a modal confirmation whose texts and action both depend on FrmHangman.ConfirmNum, so that
''' value must be set before the dialog loads. Load fills the three labels for cases 0 to 3. OK runs
''' ConfirmAction on the same number and then closes with DialogResult.OK, while Cancel closes with
''' DialogResult.Cancel and changes nothing. For any other number the labels keep their designer
''' text and OK only closes.
''' </summary>
Public Class frmConfirm
    ''' <summary>
    ''' One sound player serves both the Shown handler and case 0; SoundSelector must be assigned
    ''' before each SoundEffects call.
    ''' </summary>
    Public cSounds As New ClassSounds

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The action runs before DialogResult is set, so the main form is changed while this
        ' dialog is still open.
        ConfirmAction()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' The work of each case, done on OK, or at once by the toolbar when there is nothing to confirm.
    ''' </summary>
    Public Sub ConfirmAction()
        Select Case FrmHangman.ConfirmNum
            Case 0
                'Очистка журнала
                FrmHangman.cStat.ClearStat()
                FrmHangman.cStat.SaveStat()
                ' The first tab is selected before the toolbar buttons and separator are hidden.
                FrmHangman.tcJHangman.SelectedIndex = 0
                FrmHangman.tsbNew.Visible = False
                FrmHangman.tsbStat.Visible = False
                FrmHangman.tsbAchievements.Visible = False
                FrmHangman.tsSep1.Visible = False
                cSounds.SoundSelector = 2
                cSounds.SoundEffects()

            Case 1
                'Новая игра
                FrmHangman.BackToAwardsSection = False
                ' Both timers are stopped before AnimStep and the picture are reset, so a pending
                ' tick cannot move the picture after the reset.
                FrmHangman.TimerAnimWin.Enabled = False
                FrmHangman.TimerTimeOF.Enabled = False
                FrmHangman.AnimStep = 0
                ' Puts the hangman picture back at x = 0 on its stored YLoc row, undoing any win
                ' animation offset.
                FrmHangman.pbHangman.Location = New Point(0, FrmHangman.YLoc)
                FrmHangman.tcJHangman.SelectedIndex = 0
                FrmHangman.tsbNew.Visible = False

            Case 2
                'Переход к журналу
                FrmHangman.BackToAwardsSection = False
                ' The toolbar stays disabled while DoEvents pumps queued messages, so clicks
                ' waiting in the queue cannot start another toolbar action mid-switch.
                FrmHangman.toolsJH.Enabled = False
                FrmHangman.TimerAnimWin.Enabled = False
                FrmHangman.AnimStep = 0
                FrmHangman.pbHangman.Location = New Point(0, FrmHangman.YLoc)
                Application.DoEvents()
                FrmHangman.tcJHangman.SelectedIndex = 2
                FrmHangman.toolsJH.Enabled = True
                FrmHangman.tsbNew.Visible = True

            Case 3
                'Переход к достижениям
                FrmHangman.BackToAwardsSection = True
                FrmHangman.tsbNew.Visible = True
                FrmHangman.TimerAnimWin.Enabled = False
                FrmHangman.AnimStep = 0
                FrmHangman.pbHangman.Location = New Point(0, FrmHangman.YLoc)
                Application.DoEvents()
                ' RunWorkerAsync throws InvalidOperationException if the worker is still busy from
                ' an earlier run.
                FrmHangman.BgwUpdateAchievements.RunWorkerAsync()

        End Select
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmConfirm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The export/import link is hidden first and shown again only for case 0.
        llblToExportImport.Visible = False

        Select Case FrmHangman.ConfirmNum
            Case 0
                'Очистка журнала
                llblToExportImport.Visible = True
                lblConfirm1.Text = "Внимание!"
                lblConfirm2.Text = "Журнал игр используется при определении достижений игроков, присвоении уровней и званий, автоматическом выборе уровня сложности, расчете мастерства игры."
                lblConfirm3.Text = "Вы уверены, что хотите очистить журнал игр? Восстановить журнал можно при наличии резервной копии."
            Case 1
                'Новая игра
                lblConfirm1.Text = "Внимание!"
                lblConfirm2.Text = "Текущая игра ещё не завершена. Результат игры не будет сохранен в журнале и не будет учитываться при определении уровней и званий."
                lblConfirm3.Text = "Вы уверены, что хотите начать новую игру? Отменить это действие будет невозможно."
            Case 2
                'Переход к журналу
                lblConfirm1.Text = "Внимание!"
                lblConfirm2.Text = "Текущая игра ещё не завершена. Результаты игры будут доступны в журнале только после её завершения."
                lblConfirm3.Text = "Вы уверены, что хотите перейти к журналу? Текущая игра будет остановлена."

            Case 3
                'Переход к достижениям
                lblConfirm1.Text = "Внимание!"
                lblConfirm2.Text = "Текущая игра ещё не завершена. Результаты игры будут учтены только после её завершения."
                lblConfirm3.Text = "Вы уверены, что хотите перейти к достижениям? Текущая игра будет остановлена."

        End Select
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' The extra buttons forward to the standard ones through PerformClick, so both paths share
        ' the same action and close logic.
        OK_Button.PerformClick()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Cancel_Button.PerformClick()
    End Sub

    Private Sub frmConfirm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The sound plays on Shown rather than Load, once the dialog is on screen.
        cSounds.SoundSelector = 4
        cSounds.SoundEffects()
    End Sub

    Private Sub llblToExportImport_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llblToExportImport.LinkClicked
        FrmOptions.Show()
        ' The options form is shown first, then switched to its second tab.
        FrmOptions.tcOptions.SelectedIndex = 1
    End Sub
End Class
