<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOptions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmOptions))
        Me.panelBack1 = New System.Windows.Forms.Panel()
        Me.pb1 = New System.Windows.Forms.PictureBox()
        Me.panelBack2 = New System.Windows.Forms.Panel()
        Me.pb2 = New System.Windows.Forms.PictureBox()
        Me.panelBack3 = New System.Windows.Forms.Panel()
        Me.pb3 = New System.Windows.Forms.PictureBox()
        Me.cbCheckUpdate = New System.Windows.Forms.CheckBox()
        Me.panelBack = New System.Windows.Forms.Panel()
        Me.tcOptions = New System.Windows.Forms.TabControl()
        Me.tpGeneral = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblBackground = New System.Windows.Forms.Label()
        Me.cbAutoDifficult = New System.Windows.Forms.CheckBox()
        Me.lblAutoDifficult = New System.Windows.Forms.Label()
        Me.lblSounds = New System.Windows.Forms.Label()
        Me.cbAnimation = New System.Windows.Forms.CheckBox()
        Me.cbSounds = New System.Windows.Forms.CheckBox()
        Me.lblAnimation = New System.Windows.Forms.Label()
        Me.tpInterface = New System.Windows.Forms.TabPage()
        Me.lblImport2 = New System.Windows.Forms.Label()
        Me.lblImport1 = New System.Windows.Forms.Label()
        Me.lblExport2 = New System.Windows.Forms.Label()
        Me.lblExport1 = New System.Windows.Forms.Label()
        Me.fbdBackup = New System.Windows.Forms.FolderBrowserDialog()
        Me.ofdRecovery = New System.Windows.Forms.OpenFileDialog()
        Me.tpService = New System.Windows.Forms.TabPage()
        Me.lblHelpDoc = New System.Windows.Forms.Label()
        Me.cboxHelpDoc = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnImport = New JollyHangman.ButtonChrome()
        Me.btnExport = New JollyHangman.ButtonChrome()
        Me.panelBack1.SuspendLayout()
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelBack2.SuspendLayout()
        CType(Me.pb2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelBack3.SuspendLayout()
        CType(Me.pb3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelBack.SuspendLayout()
        Me.tcOptions.SuspendLayout()
        Me.tpGeneral.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tpInterface.SuspendLayout()
        Me.tpService.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelBack1
        '
        Me.panelBack1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panelBack1.Controls.Add(Me.pb1)
        Me.panelBack1.Location = New System.Drawing.Point(3, 3)
        Me.panelBack1.Name = "panelBack1"
        Me.panelBack1.Size = New System.Drawing.Size(120, 80)
        Me.panelBack1.TabIndex = 2
        '
        'pb1
        '
        Me.pb1.BackgroundImage = My.Resources.Resources.background1
        Me.pb1.Location = New System.Drawing.Point(3, 3)
        Me.pb1.Name = "pb1"
        Me.pb1.Size = New System.Drawing.Size(113, 73)
        Me.pb1.TabIndex = 4
        Me.pb1.TabStop = False
        '
        'panelBack2
        '
        Me.panelBack2.BackColor = System.Drawing.Color.LightGray
        Me.panelBack2.Controls.Add(Me.pb2)
        Me.panelBack2.Location = New System.Drawing.Point(124, 3)
        Me.panelBack2.Name = "panelBack2"
        Me.panelBack2.Size = New System.Drawing.Size(120, 80)
        Me.panelBack2.TabIndex = 2
        '
        'pb2
        '
        Me.pb2.BackgroundImage = CType(resources.GetObject("pb2.BackgroundImage"), System.Drawing.Image)
        Me.pb2.Location = New System.Drawing.Point(4, 3)
        Me.pb2.Name = "pb2"
        Me.pb2.Size = New System.Drawing.Size(113, 73)
        Me.pb2.TabIndex = 4
        Me.pb2.TabStop = False
        '
        'panelBack3
        '
        Me.panelBack3.BackColor = System.Drawing.Color.Gray
        Me.panelBack3.Controls.Add(Me.pb3)
        Me.panelBack3.Location = New System.Drawing.Point(245, 3)
        Me.panelBack3.Name = "panelBack3"
        Me.panelBack3.Size = New System.Drawing.Size(120, 80)
        Me.panelBack3.TabIndex = 2
        '
        'pb3
        '
        Me.pb3.BackgroundImage = My.Resources.Resources.background3
        Me.pb3.Location = New System.Drawing.Point(4, 3)
        Me.pb3.Name = "pb3"
        Me.pb3.Size = New System.Drawing.Size(113, 73)
        Me.pb3.TabIndex = 4
        Me.pb3.TabStop = False
        '
        'cbCheckUpdate
        '
        Me.cbCheckUpdate.AutoSize = True
        Me.cbCheckUpdate.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbCheckUpdate.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cbCheckUpdate.Location = New System.Drawing.Point(3, 3)
        Me.cbCheckUpdate.Name = "cbCheckUpdate"
        Me.cbCheckUpdate.Size = New System.Drawing.Size(366, 24)
        Me.cbCheckUpdate.TabIndex = 4
        Me.cbCheckUpdate.Text = "Проверять обновление при запуске"
        Me.cbCheckUpdate.UseVisualStyleBackColor = True
        '
        'panelBack
        '
        Me.panelBack.Controls.Add(Me.panelBack1)
        Me.panelBack.Controls.Add(Me.panelBack2)
        Me.panelBack.Controls.Add(Me.panelBack3)
        Me.panelBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelBack.Location = New System.Drawing.Point(3, 288)
        Me.panelBack.Name = "panelBack"
        Me.panelBack.Size = New System.Drawing.Size(366, 88)
        Me.panelBack.TabIndex = 5
        '
        'tcOptions
        '
        Me.tcOptions.Controls.Add(Me.tpGeneral)
        Me.tcOptions.Controls.Add(Me.tpInterface)
        Me.tcOptions.Controls.Add(Me.tpService)
        Me.tcOptions.Location = New System.Drawing.Point(5, 5)
        Me.tcOptions.Name = "tcOptions"
        Me.tcOptions.SelectedIndex = 0
        Me.tcOptions.Size = New System.Drawing.Size(394, 429)
        Me.tcOptions.TabIndex = 7
        '
        'tpGeneral
        '
        Me.tpGeneral.Controls.Add(Me.TableLayoutPanel1)
        Me.tpGeneral.Location = New System.Drawing.Point(4, 29)
        Me.tpGeneral.Name = "tpGeneral"
        Me.tpGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGeneral.Size = New System.Drawing.Size(386, 396)
        Me.tpGeneral.TabIndex = 0
        Me.tpGeneral.Text = "Общие"
        Me.tpGeneral.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.cbCheckUpdate, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.panelBack, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblBackground, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.cbAutoDifficult, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAutoDifficult, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSounds, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.cbAnimation, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cbSounds, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAnimation, 0, 4)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(7, 7)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 9
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(372, 379)
        Me.TableLayoutPanel1.TabIndex = 7
        '
        'lblBackground
        '
        Me.lblBackground.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblBackground.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblBackground.Location = New System.Drawing.Point(3, 261)
        Me.lblBackground.Name = "lblBackground"
        Me.lblBackground.Size = New System.Drawing.Size(366, 24)
        Me.lblBackground.TabIndex = 6
        Me.lblBackground.Text = "Фон"
        '
        'cbAutoDifficult
        '
        Me.cbAutoDifficult.AutoSize = True
        Me.cbAutoDifficult.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbAutoDifficult.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cbAutoDifficult.Location = New System.Drawing.Point(3, 33)
        Me.cbAutoDifficult.Name = "cbAutoDifficult"
        Me.cbAutoDifficult.Size = New System.Drawing.Size(366, 24)
        Me.cbAutoDifficult.TabIndex = 4
        Me.cbAutoDifficult.Text = "Адаптивная сложность"
        Me.cbAutoDifficult.UseVisualStyleBackColor = True
        '
        'lblAutoDifficult
        '
        Me.lblAutoDifficult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAutoDifficult.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblAutoDifficult.Location = New System.Drawing.Point(3, 60)
        Me.lblAutoDifficult.Name = "lblAutoDifficult"
        Me.lblAutoDifficult.Size = New System.Drawing.Size(366, 63)
        Me.lblAutoDifficult.TabIndex = 5
        Me.lblAutoDifficult.Text = "Автоматический выбор уровня сложности на основе среднего мастерства игры. Перео" &
    "пределяет выбранный игроком уровень сложности."
        '
        'lblSounds
        '
        Me.lblSounds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSounds.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblSounds.Location = New System.Drawing.Point(3, 228)
        Me.lblSounds.Name = "lblSounds"
        Me.lblSounds.Size = New System.Drawing.Size(366, 33)
        Me.lblSounds.TabIndex = 5
        Me.lblSounds.Text = "Звуковое сопровождение всех действий и событий в игре."
        '
        'cbAnimation
        '
        Me.cbAnimation.AutoSize = True
        Me.cbAnimation.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbAnimation.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cbAnimation.Location = New System.Drawing.Point(3, 126)
        Me.cbAnimation.Name = "cbAnimation"
        Me.cbAnimation.Size = New System.Drawing.Size(366, 24)
        Me.cbAnimation.TabIndex = 4
        Me.cbAnimation.Text = "Анимация"
        Me.cbAnimation.UseVisualStyleBackColor = True
        '
        'cbSounds
        '
        Me.cbSounds.AutoSize = True
        Me.cbSounds.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbSounds.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cbSounds.Location = New System.Drawing.Point(3, 201)
        Me.cbSounds.Name = "cbSounds"
        Me.cbSounds.Size = New System.Drawing.Size(366, 24)
        Me.cbSounds.TabIndex = 4
        Me.cbSounds.Text = "Звуковые эффекты"
        Me.cbSounds.UseVisualStyleBackColor = True
        '
        'lblAnimation
        '
        Me.lblAnimation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAnimation.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblAnimation.Location = New System.Drawing.Point(3, 153)
        Me.lblAnimation.Name = "lblAnimation"
        Me.lblAnimation.Size = New System.Drawing.Size(366, 45)
        Me.lblAnimation.TabIndex = 5
        Me.lblAnimation.Text = "Показ анимации по окончании игры и при достижении нового уровня."
        '
        'tpInterface
        '
        Me.tpInterface.Controls.Add(Me.btnImport)
        Me.tpInterface.Controls.Add(Me.btnExport)
        Me.tpInterface.Controls.Add(Me.lblImport2)
        Me.tpInterface.Controls.Add(Me.lblImport1)
        Me.tpInterface.Controls.Add(Me.lblExport2)
        Me.tpInterface.Controls.Add(Me.lblExport1)
        Me.tpInterface.Location = New System.Drawing.Point(4, 29)
        Me.tpInterface.Name = "tpInterface"
        Me.tpInterface.Padding = New System.Windows.Forms.Padding(3)
        Me.tpInterface.Size = New System.Drawing.Size(386, 396)
        Me.tpInterface.TabIndex = 1
        Me.tpInterface.Text = "Экспорт / импорт"
        Me.tpInterface.UseVisualStyleBackColor = True
        '
        'lblImport2
        '
        Me.lblImport2.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblImport2.Location = New System.Drawing.Point(8, 215)
        Me.lblImport2.Name = "lblImport2"
        Me.lblImport2.Size = New System.Drawing.Size(372, 101)
        Me.lblImport2.TabIndex = 0
        Me.lblImport2.Text = "Восстановите записи в журнале, а также настройки, эскпортированные ранее." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Нажмите на кнопку Импорт" &
    " и выберите архив с резервной копией."
        '
        'lblImport1
        '
        Me.lblImport1.AutoSize = True
        Me.lblImport1.Location = New System.Drawing.Point(7, 188)
        Me.lblImport1.Name = "lblImport1"
        Me.lblImport1.Size = New System.Drawing.Size(179, 20)
        Me.lblImport1.TabIndex = 0
        Me.lblImport1.Text = "Восстановление данных"
        '
        'lblExport2
        '
        Me.lblExport2.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblExport2.Location = New System.Drawing.Point(8, 37)
        Me.lblExport2.Name = "lblExport2"
        Me.lblExport2.Size = New System.Drawing.Size(372, 88)
        Me.lblExport2.TabIndex = 0
        Me.lblExport2.Text = "Вы можете сохранить резервную копию журнала и настроек. Экспорт осуществляется в" &
    " ZIP архив." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Нажмите на кнопку Экспорт" &
    " и выберите папку сохранения."
        '
        'lblExport1
        '
        Me.lblExport1.AutoSize = True
        Me.lblExport1.Location = New System.Drawing.Point(7, 10)
        Me.lblExport1.Name = "lblExport1"
        Me.lblExport1.Size = New System.Drawing.Size(181, 20)
        Me.lblExport1.TabIndex = 0
        Me.lblExport1.Text = "Резервное копирование"
        '
        'ofdRecovery
        '
        Me.ofdRecovery.FileName = "OpenFileDialog1"
        '
        'tpService
        '
        Me.tpService.Controls.Add(Me.cboxHelpDoc)
        Me.tpService.Controls.Add(Me.Label1)
        Me.tpService.Controls.Add(Me.lblHelpDoc)
        Me.tpService.Location = New System.Drawing.Point(4, 29)
        Me.tpService.Name = "tpService"
        Me.tpService.Size = New System.Drawing.Size(386, 396)
        Me.tpService.TabIndex = 2
        Me.tpService.Text = "Сервис"
        Me.tpService.UseVisualStyleBackColor = True
        '
        'lblHelpDoc
        '
        Me.lblHelpDoc.AutoSize = True
        Me.lblHelpDoc.Location = New System.Drawing.Point(7, 10)
        Me.lblHelpDoc.Name = "lblHelpDoc"
        Me.lblHelpDoc.Size = New System.Drawing.Size(195, 20)
        Me.lblHelpDoc.TabIndex = 0
        Me.lblHelpDoc.Text = "Руководство пользователя"
        '
        'cboxHelpDoc
        '
        Me.cboxHelpDoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxHelpDoc.FormattingEnabled = True
        Me.cboxHelpDoc.Location = New System.Drawing.Point(11, 42)
        Me.cboxHelpDoc.Name = "cboxHelpDoc"
        Me.cboxHelpDoc.Size = New System.Drawing.Size(361, 28)
        Me.cboxHelpDoc.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(361, 136)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'btnImport
        '
        Me.btnImport.Child = Nothing
        Me.btnImport.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnImport.Image = Nothing
        Me.btnImport.Location = New System.Drawing.Point(11, 319)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(120, 38)
        Me.btnImport.TabIndex = 1
        Me.btnImport.Text = "Импорт..."
        '
        'btnExport
        '
        Me.btnExport.Child = Nothing
        Me.btnExport.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnExport.Image = Nothing
        Me.btnExport.Location = New System.Drawing.Point(11, 128)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(120, 38)
        Me.btnExport.TabIndex = 1
        Me.btnExport.Text = "Экспорт..."
        '
        'FrmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(404, 439)
        Me.Controls.Add(Me.tcOptions)
        Me.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Настройки JollyHangman"
        Me.panelBack1.ResumeLayout(False)
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelBack2.ResumeLayout(False)
        CType(Me.pb2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelBack3.ResumeLayout(False)
        CType(Me.pb3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelBack.ResumeLayout(False)
        Me.tcOptions.ResumeLayout(False)
        Me.tpGeneral.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.tpInterface.ResumeLayout(False)
        Me.tpInterface.PerformLayout()
        Me.tpService.ResumeLayout(False)
        Me.tpService.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents panelBack1 As Panel
    Friend WithEvents pb1 As PictureBox
    Friend WithEvents panelBack2 As Panel
    Friend WithEvents pb2 As PictureBox
    Friend WithEvents panelBack3 As Panel
    Friend WithEvents pb3 As PictureBox
    Friend WithEvents cbCheckUpdate As CheckBox
    Friend WithEvents panelBack As Panel
    Friend WithEvents tcOptions As TabControl
    Friend WithEvents tpGeneral As TabPage
    Friend WithEvents tpInterface As TabPage
    Friend WithEvents cbAutoDifficult As CheckBox
    Friend WithEvents lblAutoDifficult As Label
    Friend WithEvents cbAnimation As CheckBox
    Friend WithEvents lblBackground As Label
    Friend WithEvents lblAnimation As Label
    Friend WithEvents lblSounds As Label
    Friend WithEvents cbSounds As CheckBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents lblImport2 As Label
    Friend WithEvents lblImport1 As Label
    Friend WithEvents lblExport2 As Label
    Friend WithEvents lblExport1 As Label
    Friend WithEvents btnImport As ButtonChrome
    Friend WithEvents btnExport As ButtonChrome
    Friend WithEvents fbdBackup As FolderBrowserDialog
    Friend WithEvents ofdRecovery As OpenFileDialog
    Friend WithEvents tpService As TabPage
    Friend WithEvents lblHelpDoc As Label
    Friend WithEvents cboxHelpDoc As ComboBox
    Friend WithEvents Label1 As Label
End Class
