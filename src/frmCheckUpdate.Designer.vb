<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckUpdate
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.lblYourVersionText = New System.Windows.Forms.Label()
        Me.lblLastVersionText = New System.Windows.Forms.Label()
        Me.lblYourVersion = New System.Windows.Forms.Label()
        Me.lblLastVersion = New System.Windows.Forms.Label()
        Me.lblStatusCheckUpdate = New System.Windows.Forms.Label()
        Me.btnUpdate = New JollyHangman.ButtonChrome()
        Me.pbarProgress = New System.Windows.Forms.ProgressBar()
        Me.btnLater = New JollyHangman.ButtonChrome()
        Me.pboxChUpd1 = New System.Windows.Forms.PictureBox()
        Me.pboxChUpd2 = New System.Windows.Forms.PictureBox()
        Me.llblChangelog = New System.Windows.Forms.LinkLabel()
        Me.llblNotes = New System.Windows.Forms.LinkLabel()
        Me.tcCheckUpdate = New System.Windows.Forms.TabControl()
        Me.tpCheckAndUpdate = New System.Windows.Forms.TabPage()
        Me.lblProgress = New System.Windows.Forms.Label()
        Me.tpInfo = New System.Windows.Forms.TabPage()
        Me.panelChUpd1 = New System.Windows.Forms.Panel()
        Me.panelChUpd4 = New System.Windows.Forms.Panel()
        Me.panelChUpd2 = New System.Windows.Forms.Panel()
        Me.panelChUpd3 = New System.Windows.Forms.Panel()
        Me.bgwCheckUpdate = New System.ComponentModel.BackgroundWorker()
        CType(Me.pboxChUpd1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxChUpd2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcCheckUpdate.SuspendLayout()
        Me.tpCheckAndUpdate.SuspendLayout()
        Me.tpInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(86, 193)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 29)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "ОК"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(308, 191)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(79, 29)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Отмена"
        '
        'lblYourVersionText
        '
        Me.lblYourVersionText.AutoSize = True
        Me.lblYourVersionText.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblYourVersionText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblYourVersionText.Location = New System.Drawing.Point(54, 53)
        Me.lblYourVersionText.Name = "lblYourVersionText"
        Me.lblYourVersionText.Size = New System.Drawing.Size(102, 20)
        Me.lblYourVersionText.TabIndex = 1
        Me.lblYourVersionText.Text = "Ваша версия:"
        '
        'lblLastVersionText
        '
        Me.lblLastVersionText.AutoSize = True
        Me.lblLastVersionText.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLastVersionText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblLastVersionText.Location = New System.Drawing.Point(54, 86)
        Me.lblLastVersionText.Name = "lblLastVersionText"
        Me.lblLastVersionText.Size = New System.Drawing.Size(141, 20)
        Me.lblLastVersionText.TabIndex = 1
        Me.lblLastVersionText.Text = "Последняя версия:"
        '
        'lblYourVersion
        '
        Me.lblYourVersion.AutoSize = True
        Me.lblYourVersion.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblYourVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.lblYourVersion.Location = New System.Drawing.Point(208, 53)
        Me.lblYourVersion.Name = "lblYourVersion"
        Me.lblYourVersion.Size = New System.Drawing.Size(39, 20)
        Me.lblYourVersion.TabIndex = 1
        Me.lblYourVersion.Text = "0.0.0"
        '
        'lblLastVersion
        '
        Me.lblLastVersion.AutoSize = True
        Me.lblLastVersion.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLastVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.lblLastVersion.Location = New System.Drawing.Point(208, 86)
        Me.lblLastVersion.Name = "lblLastVersion"
        Me.lblLastVersion.Size = New System.Drawing.Size(39, 20)
        Me.lblLastVersion.TabIndex = 1
        Me.lblLastVersion.Text = "0.0.0"
        '
        'lblStatusCheckUpdate
        '
        Me.lblStatusCheckUpdate.AutoSize = True
        Me.lblStatusCheckUpdate.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblStatusCheckUpdate.Location = New System.Drawing.Point(53, 15)
        Me.lblStatusCheckUpdate.Name = "lblStatusCheckUpdate"
        Me.lblStatusCheckUpdate.Size = New System.Drawing.Size(334, 25)
        Me.lblStatusCheckUpdate.TabIndex = 3
        Me.lblStatusCheckUpdate.Text = "Доступна новая версия от 00.00.0000"
        '
        'btnUpdate
        '
        Me.btnUpdate.Child = Nothing
        Me.btnUpdate.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnUpdate.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnUpdate.Image = Nothing
        Me.btnUpdate.Location = New System.Drawing.Point(15, 183)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(200, 46)
        Me.btnUpdate.Style = JollyHangman.ButtonChrome.StyleButton.Blue
        Me.btnUpdate.TabIndex = 4
        Me.btnUpdate.Text = "Обновить"
        '
        'pbarProgress
        '
        Me.pbarProgress.Location = New System.Drawing.Point(15, 180)
        Me.pbarProgress.Name = "pbarProgress"
        Me.pbarProgress.Size = New System.Drawing.Size(409, 46)
        Me.pbarProgress.TabIndex = 5
        '
        'btnLater
        '
        Me.btnLater.Child = Nothing
        Me.btnLater.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnLater.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnLater.Image = Nothing
        Me.btnLater.Location = New System.Drawing.Point(222, 183)
        Me.btnLater.Name = "btnLater"
        Me.btnLater.Size = New System.Drawing.Size(200, 46)
        Me.btnLater.TabIndex = 4
        Me.btnLater.Text = "Позже"
        '
        'pboxChUpd1
        '
        Me.pboxChUpd1.BackgroundImage = Global.JollyHangman.My.Resources.Resources.information
        Me.pboxChUpd1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pboxChUpd1.Location = New System.Drawing.Point(15, 15)
        Me.pboxChUpd1.Name = "pboxChUpd1"
        Me.pboxChUpd1.Size = New System.Drawing.Size(32, 32)
        Me.pboxChUpd1.TabIndex = 6
        Me.pboxChUpd1.TabStop = False
        '
        'pboxChUpd2
        '
        Me.pboxChUpd2.BackgroundImage = Global.JollyHangman.My.Resources.Resources.help1
        Me.pboxChUpd2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pboxChUpd2.Location = New System.Drawing.Point(15, 124)
        Me.pboxChUpd2.Name = "pboxChUpd2"
        Me.pboxChUpd2.Size = New System.Drawing.Size(32, 32)
        Me.pboxChUpd2.TabIndex = 6
        Me.pboxChUpd2.TabStop = False
        '
        'llblChangelog
        '
        Me.llblChangelog.AutoSize = True
        Me.llblChangelog.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.llblChangelog.LinkColor = System.Drawing.Color.MediumSlateBlue
        Me.llblChangelog.Location = New System.Drawing.Point(277, 124)
        Me.llblChangelog.Name = "llblChangelog"
        Me.llblChangelog.Size = New System.Drawing.Size(110, 25)
        Me.llblChangelog.TabIndex = 7
        Me.llblChangelog.TabStop = True
        Me.llblChangelog.Text = "Что нового"
        '
        'llblNotes
        '
        Me.llblNotes.AutoSize = True
        Me.llblNotes.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.llblNotes.LinkColor = System.Drawing.Color.MediumSlateBlue
        Me.llblNotes.Location = New System.Drawing.Point(53, 124)
        Me.llblNotes.Name = "llblNotes"
        Me.llblNotes.Size = New System.Drawing.Size(184, 25)
        Me.llblNotes.TabIndex = 7
        Me.llblNotes.TabStop = True
        Me.llblNotes.Text = "Заметки о выпусках"
        '
        'tcCheckUpdate
        '
        Me.tcCheckUpdate.Controls.Add(Me.tpCheckAndUpdate)
        Me.tcCheckUpdate.Controls.Add(Me.tpInfo)
        Me.tcCheckUpdate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tcCheckUpdate.Location = New System.Drawing.Point(1, 1)
        Me.tcCheckUpdate.Name = "tcCheckUpdate"
        Me.tcCheckUpdate.SelectedIndex = 0
        Me.tcCheckUpdate.Size = New System.Drawing.Size(447, 269)
        Me.tcCheckUpdate.TabIndex = 6
        '
        'tpCheckAndUpdate
        '
        Me.tpCheckAndUpdate.BackColor = System.Drawing.Color.White
        Me.tpCheckAndUpdate.Controls.Add(Me.lblProgress)
        Me.tpCheckAndUpdate.Controls.Add(Me.pbarProgress)
        Me.tpCheckAndUpdate.Location = New System.Drawing.Point(4, 24)
        Me.tpCheckAndUpdate.Name = "tpCheckAndUpdate"
        Me.tpCheckAndUpdate.Padding = New System.Windows.Forms.Padding(3)
        Me.tpCheckAndUpdate.Size = New System.Drawing.Size(439, 241)
        Me.tpCheckAndUpdate.TabIndex = 0
        Me.tpCheckAndUpdate.Text = "Проверка и обновление"
        '
        'lblProgress
        '
        Me.lblProgress.BackColor = System.Drawing.Color.White
        Me.lblProgress.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblProgress.Location = New System.Drawing.Point(15, 14)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(409, 152)
        Me.lblProgress.TabIndex = 6
        Me.lblProgress.Text = "Информация об обновлениях временно недоступна."
        Me.lblProgress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tpInfo
        '
        Me.tpInfo.BackColor = System.Drawing.Color.White
        Me.tpInfo.Controls.Add(Me.llblNotes)
        Me.tpInfo.Controls.Add(Me.btnLater)
        Me.tpInfo.Controls.Add(Me.pboxChUpd1)
        Me.tpInfo.Controls.Add(Me.btnUpdate)
        Me.tpInfo.Controls.Add(Me.llblChangelog)
        Me.tpInfo.Controls.Add(Me.lblLastVersionText)
        Me.tpInfo.Controls.Add(Me.lblYourVersionText)
        Me.tpInfo.Controls.Add(Me.lblStatusCheckUpdate)
        Me.tpInfo.Controls.Add(Me.lblYourVersion)
        Me.tpInfo.Controls.Add(Me.lblLastVersion)
        Me.tpInfo.Controls.Add(Me.pboxChUpd2)
        Me.tpInfo.Controls.Add(Me.OK_Button)
        Me.tpInfo.Controls.Add(Me.Cancel_Button)
        Me.tpInfo.Location = New System.Drawing.Point(4, 24)
        Me.tpInfo.Name = "tpInfo"
        Me.tpInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tpInfo.Size = New System.Drawing.Size(439, 241)
        Me.tpInfo.TabIndex = 1
        Me.tpInfo.Text = "Информация"
        '
        'panelChUpd1
        '
        Me.panelChUpd1.BackColor = System.Drawing.Color.White
        Me.panelChUpd1.Location = New System.Drawing.Point(0, 0)
        Me.panelChUpd1.Name = "panelChUpd1"
        Me.panelChUpd1.Size = New System.Drawing.Size(448, 21)
        Me.panelChUpd1.TabIndex = 7
        '
        'panelChUpd4
        '
        Me.panelChUpd4.BackColor = System.Drawing.Color.White
        Me.panelChUpd4.Location = New System.Drawing.Point(0, 239)
        Me.panelChUpd4.Name = "panelChUpd4"
        Me.panelChUpd4.Size = New System.Drawing.Size(448, 20)
        Me.panelChUpd4.TabIndex = 7
        '
        'panelChUpd2
        '
        Me.panelChUpd2.BackColor = System.Drawing.Color.White
        Me.panelChUpd2.Location = New System.Drawing.Point(0, 12)
        Me.panelChUpd2.Name = "panelChUpd2"
        Me.panelChUpd2.Size = New System.Drawing.Size(14, 262)
        Me.panelChUpd2.TabIndex = 7
        '
        'panelChUpd3
        '
        Me.panelChUpd3.BackColor = System.Drawing.Color.White
        Me.panelChUpd3.Location = New System.Drawing.Point(440, 0)
        Me.panelChUpd3.Name = "panelChUpd3"
        Me.panelChUpd3.Size = New System.Drawing.Size(10, 277)
        Me.panelChUpd3.TabIndex = 7
        '
        'bgwCheckUpdate
        '
        '
        'frmCheckUpdate
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(450, 258)
        Me.Controls.Add(Me.panelChUpd3)
        Me.Controls.Add(Me.panelChUpd2)
        Me.Controls.Add(Me.panelChUpd4)
        Me.Controls.Add(Me.panelChUpd1)
        Me.Controls.Add(Me.tcCheckUpdate)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCheckUpdate"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Проверка обновления - JollyHangman"
        CType(Me.pboxChUpd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxChUpd2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcCheckUpdate.ResumeLayout(False)
        Me.tpCheckAndUpdate.ResumeLayout(False)
        Me.tpInfo.ResumeLayout(False)
        Me.tpInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents lblYourVersionText As System.Windows.Forms.Label
    Friend WithEvents lblLastVersionText As System.Windows.Forms.Label
    Friend WithEvents lblYourVersion As System.Windows.Forms.Label
    Friend WithEvents lblLastVersion As System.Windows.Forms.Label
    Friend WithEvents lblStatusCheckUpdate As System.Windows.Forms.Label
    Friend WithEvents btnUpdate As JollyHangman.ButtonChrome
    Friend WithEvents pbarProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents btnLater As JollyHangman.ButtonChrome
    Friend WithEvents pboxChUpd1 As System.Windows.Forms.PictureBox
    Friend WithEvents llblChangelog As System.Windows.Forms.LinkLabel
    Friend WithEvents pboxChUpd2 As System.Windows.Forms.PictureBox
    Friend WithEvents llblNotes As System.Windows.Forms.LinkLabel
    Friend WithEvents tcCheckUpdate As System.Windows.Forms.TabControl
    Friend WithEvents tpCheckAndUpdate As System.Windows.Forms.TabPage
    Friend WithEvents tpInfo As System.Windows.Forms.TabPage
    Friend WithEvents lblProgress As System.Windows.Forms.Label
    Friend WithEvents panelChUpd1 As System.Windows.Forms.Panel
    Friend WithEvents panelChUpd4 As System.Windows.Forms.Panel
    Friend WithEvents panelChUpd2 As System.Windows.Forms.Panel
    Friend WithEvents panelChUpd3 As System.Windows.Forms.Panel
    Friend WithEvents bgwCheckUpdate As System.ComponentModel.BackgroundWorker
End Class
