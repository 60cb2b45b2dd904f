' Lets the user edit the game's settings, pick one of three backgrounds, and save or restore a ZIP
' backup of the program's data. On load, the controls are filled from FrmHangman.cOptions, and on
' close their states are written back. A background choice is stored and applied to the game tab
' at once, on click. Export and import place the chosen path in a public field and then call the
' matching method of the shared ClassExportImport instance.
Imports System.IO.Compression
Imports System.IO
Imports System.Environment

Public Class FrmOptions

    ''' <summary>
    ''' Created with the form and used by both the export and the import handler.
    ''' </summary>
    Public cExportImport As New ClassExportImport
    ''' <summary>
    ''' Set only by the export handler, just before ZipBackup is called.
    ''' </summary>
    Public sBackupPath As String
    ''' <summary>
    ''' Set only by the import handler, after the old data folder has been recreated and before
    ''' UnZipBackup is called.
    ''' </summary>
    Public sRecoveryPath As String

#Region "Открытие и закрытие формы"

    ''' <summary>
    ''' Выполняет предварительные действия при открытии формы
    ''' </summary>
    Private Sub FrmOptions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cboxHelpDoc.Items.AddRange(New Object() {"Открывать локальную копию", "Открывать веб-версию"})
        ' The index of the combo box is taken directly from bHelpDocSource, so 0 selects the local
        ' copy and 1 selects the web version.
        cboxHelpDoc.SelectedIndex = FrmHangman.cOptions.bHelpDocSource

        cbCheckUpdate.Checked = FrmHangman.cOptions.CheckUpdate
        cbAutoDifficult.Checked = FrmHangman.cOptions.bAutoDifficult
        cbAnimation.Checked = FrmHangman.cOptions.bAnimation
        cbSounds.Checked = FrmHangman.cOptions.bSounds

        ' CornflowerBlue marks the selected background. For example, BackgroundNum = 1 highlights
        ' panelBack2. A value outside 0 to 2 leaves all three panels unhighlighted.
        Select Case FrmHangman.cOptions.BackgroundNum
            Case 0
                panelBack1.BackColor = Color.CornflowerBlue
            Case 1
                panelBack2.BackColor = Color.CornflowerBlue
            Case 2
                panelBack3.BackColor = Color.CornflowerBlue
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Выполняет предварительные действия при закрытии формы
    ''' </summary>
    Private Sub FrmOptions_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Every setting except the background is saved here. BackgroundNum is written by the click
        ' handler instead.
        Dim importantOptions As ClassOptions = FrmHangman.cOptions

        importantOptions.CheckUpdate = cbCheckUpdate.Checked
        importantOptions.bAutoDifficult = cbAutoDifficult.Checked
        importantOptions.bAnimation = cbAnimation.Checked
        importantOptions.bSounds = cbSounds.Checked
        ' Keeps the sound button on the main form's toolbar in step with the checkbox.
        FrmHangman.tsbSounds.Checked = cbSounds.Checked
        importantOptions.bHelpDocSource = cboxHelpDoc.SelectedIndex

        Me.Dispose()

    End Sub

#End Region
#Region "Кнопки смены фона"

    ''' <summary>
    ''' Тума выполняемые в сабах ниже
    ''' </summary>
    Private Sub PanelBack1_MouseHover(sender As Object, e As EventArgs) Handles panelBack1.MouseHover, pb1.MouseHover
        ' Each panel shares its handlers with the picture box inside it. Hover and leave only
        ' recolour a panel that is not the selected (CornflowerBlue) one, so the selection mark
        ' survives mouse movement.
        If panelBack1.BackColor <> Color.CornflowerBlue Then panelBack1.BackColor = Color.Gainsboro
    End Sub
    Private Sub PanelBack2_MouseHover(sender As Object, e As EventArgs) Handles panelBack2.MouseHover, pb2.MouseHover
        If panelBack2.BackColor <> Color.CornflowerBlue Then panelBack2.BackColor = Color.Gainsboro
    End Sub
    Private Sub PanelBack3_MouseHover(sender As Object, e As EventArgs) Handles panelBack3.MouseHover, pb3.MouseHover
        If panelBack3.BackColor <> Color.CornflowerBlue Then panelBack3.BackColor = Color.Gainsboro
    End Sub

    Private Sub PanelBack1_MouseLeave(sender As Object, e As EventArgs) Handles panelBack1.MouseLeave, pb1.MouseLeave
        If panelBack1.BackColor <> Color.CornflowerBlue Then panelBack1.BackColor = Color.WhiteSmoke
    End Sub
    Private Sub PanelBack2_MouseLeave(sender As Object, e As EventArgs) Handles panelBack2.MouseLeave, pb2.MouseLeave
        If panelBack2.BackColor <> Color.CornflowerBlue Then panelBack2.BackColor = Color.WhiteSmoke
    End Sub
    Private Sub PanelBack3_MouseLeave(sender As Object, e As EventArgs) Handles panelBack3.MouseLeave, pb3.MouseLeave
        If panelBack3.BackColor <> Color.CornflowerBlue Then panelBack3.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub SelectTheme_MouseClick(sender As Object, e As MouseEventArgs) Handles panelBack1.MouseClick, panelBack2.MouseClick, panelBack3.MouseClick,
        pb1.MouseClick, pb2.MouseClick, pb3.MouseClick
        ' Both a panel and its picture box map to the same background, so the sender is matched by
        ' control name. For example, a click on pb2 selects background 1 and shows background2.
        Dim sTrueName = sender.Name

        If sTrueName = panelBack1.Name OrElse sTrueName = pb1.Name Then
            panelBack1.BackColor = Color.CornflowerBlue
            panelBack2.BackColor = Color.WhiteSmoke
            panelBack3.BackColor = Color.WhiteSmoke
            FrmHangman.cOptions.BackgroundNum = 0
            FrmHangman.tpGame.BackgroundImage = My.Resources.background1
        ElseIf sTrueName = panelBack2.Name OrElse sTrueName = pb2.Name Then
            panelBack1.BackColor = Color.WhiteSmoke
            panelBack2.BackColor = Color.CornflowerBlue
            panelBack3.BackColor = Color.WhiteSmoke
            FrmHangman.cOptions.BackgroundNum = 1
            FrmHangman.tpGame.BackgroundImage = My.Resources.background2
        ElseIf sTrueName = panelBack3.Name OrElse sTrueName = pb3.Name Then
            panelBack1.BackColor = Color.WhiteSmoke
            panelBack2.BackColor = Color.WhiteSmoke
            panelBack3.BackColor = Color.CornflowerBlue
            FrmHangman.cOptions.BackgroundNum = 2
            FrmHangman.tpGame.BackgroundImage = My.Resources.background3
        End If
    End Sub

#End Region
#Region "Экспорт / Импорт настроек и журнала"

    Private Sub BtnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Try

            fbdBackup.Description = "Выбор папки сохранения"
            fbdBackup.ShowNewFolderButton = True

            ' If the dialog is cancelled, no backup is made and the user is told why.
            If fbdBackup.ShowDialog() = DialogResult.OK Then

                sBackupPath = fbdBackup.SelectedPath
                cExportImport.ZipBackup()

                MsgBox("Резервная копия успешно сохранена!", MsgBoxStyle.Information, "JollyHangman")
            Else
                MsgBox("Резервная копия не создана. Возможно, вы не выбрали папку сохранения.", MsgBoxStyle.Exclamation, "Ошибка")
            End If

        Catch ex As Exception
            MsgBox("Резервная копия не создана. " & ex.Message, MsgBoxStyle.Exclamation, "Ошибка")
        End Try
    End Sub
    Private Sub BtnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        ' Any exception ends the handler with the failure message and the exception's text.
        Try
            With ofdRecovery
                .CheckFileExists = True
                .CheckPathExists = True
                .Multiselect = False
                .Title = "Выберите файл резервной копии JollyHangman"
                .Filter = "ZIP архивы (*.ZIP)|*.zip"
                ' Only a file whose name starts with "JollyHangman1_" is accepted. Any other name
                ' gets the same message as a damaged backup.
                If .ShowDialog() = DialogResult.OK And Path.GetFileName(.FileName).StartsWith("JollyHangman1_") Then
                    ' The archive is read through first, so one that is damaged or unreadable
                    ' throws while the data is still in place.
                    Using archive As ZipArchive = ZipFile.OpenRead(.FileName)
                        For Each entry As ZipArchiveEntry In archive.Entries
                            Using data As Stream = entry.Open()
                                data.CopyTo(Stream.Null)
                            End Using
                        Next
                    End Using
                    ' The existing data folder in the user's ApplicationData is deleted with its
                    ' contents and then recreated empty, so the archive is unpacked into a clean
                    ' folder.
                    Directory.Delete(Path.Combine(GetFolderPath(SpecialFolder.ApplicationData), "") & $"\JollyHangman\", True)
                    Directory.CreateDirectory(Path.Combine(GetFolderPath(SpecialFolder.ApplicationData), "") & $"\JollyHangman\")

                    sRecoveryPath = .FileName

                    cExportImport.UnZipBackup()
                    ' The options are reloaded from the restored files and applied. Then the
                    ' background worker reloads the statistics and words. RunWorkerAsync throws if
                    ' that worker is already busy, and the Catch then reports failure even though
                    ' the files are already restored.
                    FrmHangman.cOptions.LoadOptions()
                    FrmHangman.cOptions.ApplyOptions()
                    FrmHangman.BgwLoadStatAndWords.RunWorkerAsync()

                    MsgBox("Данные успешно восстановлены.", MsgBoxStyle.Information, "JollyHangman")

                Else
                    MsgBox("Данные не восстановлены. Возможно, файл резервной копии поврежден.", MsgBoxStyle.Exclamation, "Ошибка")
                End If
            End With
        Catch ex As Exception
            MsgBox("Данные не восстановлены. " & ex.Message, MsgBoxStyle.Exclamation, "Ошибка")
        End Try

    End Sub

#End Region
End Class
