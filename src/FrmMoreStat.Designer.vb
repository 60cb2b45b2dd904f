<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMoreStat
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMoreStat))
        Me.panelStatMore2 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblMode = New System.Windows.Forms.Label()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.lblDifficult = New System.Windows.Forms.Label()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.lblAllTime = New System.Windows.Forms.Label()
        Me.lblRounds = New System.Windows.Forms.Label()
        Me.lblNumber = New System.Windows.Forms.Label()
        Me.panelStatMore3 = New System.Windows.Forms.Panel()
        Me.pbStarA5 = New System.Windows.Forms.PictureBox()
        Me.pbStarA4 = New System.Windows.Forms.PictureBox()
        Me.pbStarA3 = New System.Windows.Forms.PictureBox()
        Me.pbStarA2 = New System.Windows.Forms.PictureBox()
        Me.pbStarA1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pbGamer1 = New System.Windows.Forms.PictureBox()
        Me.lblTime1 = New System.Windows.Forms.Label()
        Me.lblAllWord1 = New System.Windows.Forms.Label()
        Me.lblSkip1 = New System.Windows.Forms.Label()
        Me.lblWordCount1 = New System.Windows.Forms.Label()
        Me.lblLoose1 = New System.Windows.Forms.Label()
        Me.lblErrors1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblWin1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblGamer1 = New System.Windows.Forms.Label()
        Me.lblPoints1 = New System.Windows.Forms.Label()
        Me.btnPrev = New JollyHangman.ButtonChrome()
        Me.btnNext = New JollyHangman.ButtonChrome()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.panelStatMore4 = New System.Windows.Forms.Panel()
        Me.pbStarB5 = New System.Windows.Forms.PictureBox()
        Me.pbStarB4 = New System.Windows.Forms.PictureBox()
        Me.pbStarB3 = New System.Windows.Forms.PictureBox()
        Me.pbStarB2 = New System.Windows.Forms.PictureBox()
        Me.pbStarB1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.pbGamer2 = New System.Windows.Forms.PictureBox()
        Me.lblTime2 = New System.Windows.Forms.Label()
        Me.lblAllWord2 = New System.Windows.Forms.Label()
        Me.lblSkip2 = New System.Windows.Forms.Label()
        Me.lblWordCount2 = New System.Windows.Forms.Label()
        Me.lblLoose2 = New System.Windows.Forms.Label()
        Me.lblErrors2 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblWin2 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblGamer2 = New System.Windows.Forms.Label()
        Me.lblPoints2 = New System.Windows.Forms.Label()
        Me.panelStatMore1 = New System.Windows.Forms.Panel()
        Me.Tooltips = New System.Windows.Forms.ToolTip(Me.components)
        Me.panelStatMore2.SuspendLayout()
        Me.panelStatMore3.SuspendLayout()
        CType(Me.pbStarA5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbStarA4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbStarA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbStarA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbStarA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGamer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelStatMore4.SuspendLayout()
        CType(Me.pbStarB5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbStarB4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbStarB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbStarB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbStarB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGamer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelStatMore1.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelStatMore2
        '
        Me.panelStatMore2.Controls.Add(Me.Label11)
        Me.panelStatMore2.Controls.Add(Me.Label10)
        Me.panelStatMore2.Controls.Add(Me.Label9)
        Me.panelStatMore2.Controls.Add(Me.Label8)
        Me.panelStatMore2.Controls.Add(Me.lblMode)
        Me.panelStatMore2.Controls.Add(Me.lblCategory)
        Me.panelStatMore2.Controls.Add(Me.lblDifficult)
        Me.panelStatMore2.Controls.Add(Me.lblDateTime)
        Me.panelStatMore2.Location = New System.Drawing.Point(12, 66)
        Me.panelStatMore2.Name = "panelStatMore2"
        Me.panelStatMore2.Size = New System.Drawing.Size(239, 318)
        Me.panelStatMore2.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.Location = New System.Drawing.Point(10, 257)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 20)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Режим:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.Location = New System.Drawing.Point(9, 202)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 20)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Сложность:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 20)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Категории слов:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 20)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Дата и время:"
        '
        'lblMode
        '
        Me.lblMode.AutoSize = True
        Me.lblMode.BackColor = System.Drawing.Color.Transparent
        Me.lblMode.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.Location = New System.Drawing.Point(9, 277)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(138, 25)
        Me.lblMode.TabIndex = 0
        Me.lblMode.Text = "Не установлен"
        '
        'lblCategory
        '
        Me.lblCategory.AutoEllipsis = True
        Me.lblCategory.BackColor = System.Drawing.Color.Transparent
        Me.lblCategory.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(8, 89)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(222, 113)
        Me.lblCategory.TabIndex = 0
        Me.lblCategory.Text = "Не установлены"
        '
        'lblDifficult
        '
        Me.lblDifficult.AutoSize = True
        Me.lblDifficult.BackColor = System.Drawing.Color.Transparent
        Me.lblDifficult.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDifficult.Location = New System.Drawing.Point(8, 222)
        Me.lblDifficult.Name = "lblDifficult"
        Me.lblDifficult.Size = New System.Drawing.Size(148, 25)
        Me.lblDifficult.TabIndex = 0
        Me.lblDifficult.Text = "Не установлена"
        '
        'lblDateTime
        '
        Me.lblDateTime.AutoSize = True
        Me.lblDateTime.BackColor = System.Drawing.Color.Transparent
        Me.lblDateTime.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.Location = New System.Drawing.Point(8, 37)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(113, 25)
        Me.lblDateTime.TabIndex = 0
        Me.lblDateTime.Text = "Неизвестно"
        '
        'lblAllTime
        '
        Me.lblAllTime.AutoSize = True
        Me.lblAllTime.BackColor = System.Drawing.Color.Transparent
        Me.lblAllTime.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAllTime.Location = New System.Drawing.Point(391, 11)
        Me.lblAllTime.Name = "lblAllTime"
        Me.lblAllTime.Size = New System.Drawing.Size(46, 25)
        Me.lblAllTime.TabIndex = 0
        Me.lblAllTime.Text = "0:00"
        Me.Tooltips.SetToolTip(Me.lblAllTime, "Общее время игры")
        '
        'lblRounds
        '
        Me.lblRounds.AutoSize = True
        Me.lblRounds.BackColor = System.Drawing.Color.Transparent
        Me.lblRounds.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRounds.Location = New System.Drawing.Point(293, 11)
        Me.lblRounds.Name = "lblRounds"
        Me.lblRounds.Size = New System.Drawing.Size(22, 25)
        Me.lblRounds.TabIndex = 0
        Me.lblRounds.Text = "0"
        Me.Tooltips.SetToolTip(Me.lblRounds, "Раунды")
        '
        'lblNumber
        '
        Me.lblNumber.AutoSize = True
        Me.lblNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblNumber.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblNumber.Location = New System.Drawing.Point(9, 11)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(99, 25)
        Me.lblNumber.TabIndex = 0
        Me.lblNumber.Text = "Игра № 0"
        '
        'panelStatMore3
        '
        Me.panelStatMore3.Controls.Add(Me.pbStarA5)
        Me.panelStatMore3.Controls.Add(Me.pbStarA4)
        Me.panelStatMore3.Controls.Add(Me.pbStarA3)
        Me.panelStatMore3.Controls.Add(Me.pbStarA2)
        Me.panelStatMore3.Controls.Add(Me.pbStarA1)
        Me.panelStatMore3.Controls.Add(Me.PictureBox5)
        Me.panelStatMore3.Controls.Add(Me.PictureBox4)
        Me.panelStatMore3.Controls.Add(Me.PictureBox3)
        Me.panelStatMore3.Controls.Add(Me.PictureBox2)
        Me.panelStatMore3.Controls.Add(Me.pbGamer1)
        Me.panelStatMore3.Controls.Add(Me.lblTime1)
        Me.panelStatMore3.Controls.Add(Me.lblAllWord1)
        Me.panelStatMore3.Controls.Add(Me.lblSkip1)
        Me.panelStatMore3.Controls.Add(Me.lblWordCount1)
        Me.panelStatMore3.Controls.Add(Me.lblLoose1)
        Me.panelStatMore3.Controls.Add(Me.lblErrors1)
        Me.panelStatMore3.Controls.Add(Me.Label21)
        Me.panelStatMore3.Controls.Add(Me.Label29)
        Me.panelStatMore3.Controls.Add(Me.Label27)
        Me.panelStatMore3.Controls.Add(Me.Label17)
        Me.panelStatMore3.Controls.Add(Me.lblWin1)
        Me.panelStatMore3.Controls.Add(Me.Label15)
        Me.panelStatMore3.Controls.Add(Me.lblGamer1)
        Me.panelStatMore3.Controls.Add(Me.lblPoints1)
        Me.panelStatMore3.Location = New System.Drawing.Point(257, 66)
        Me.panelStatMore3.Name = "panelStatMore3"
        Me.panelStatMore3.Size = New System.Drawing.Size(214, 318)
        Me.panelStatMore3.TabIndex = 2
        '
        'pbStarA5
        '
        Me.pbStarA5.BackColor = System.Drawing.Color.Transparent
        Me.pbStarA5.BackgroundImage = CType(resources.GetObject("pbStarA5.BackgroundImage"), System.Drawing.Image)
        Me.pbStarA5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbStarA5.Location = New System.Drawing.Point(174, 54)
        Me.pbStarA5.Name = "pbStarA5"
        Me.pbStarA5.Size = New System.Drawing.Size(24, 24)
        Me.pbStarA5.TabIndex = 3
        Me.pbStarA5.TabStop = False
        Me.Tooltips.SetToolTip(Me.pbStarA5, "Мастерство игры")
        Me.pbStarA5.Visible = False
        '
        'pbStarA4
        '
        Me.pbStarA4.BackColor = System.Drawing.Color.Transparent
        Me.pbStarA4.BackgroundImage = CType(resources.GetObject("pbStarA4.BackgroundImage"), System.Drawing.Image)
        Me.pbStarA4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbStarA4.Location = New System.Drawing.Point(153, 54)
        Me.pbStarA4.Name = "pbStarA4"
        Me.pbStarA4.Size = New System.Drawing.Size(24, 24)
        Me.pbStarA4.TabIndex = 3
        Me.pbStarA4.TabStop = False
        Me.Tooltips.SetToolTip(Me.pbStarA4, "Мастерство игры")
        Me.pbStarA4.Visible = False
        '
        'pbStarA3
        '
        Me.pbStarA3.BackColor = System.Drawing.Color.Transparent
        Me.pbStarA3.BackgroundImage = CType(resources.GetObject("pbStarA3.BackgroundImage"), System.Drawing.Image)
        Me.pbStarA3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbStarA3.Location = New System.Drawing.Point(132, 54)
        Me.pbStarA3.Name = "pbStarA3"
        Me.pbStarA3.Size = New System.Drawing.Size(24, 24)
        Me.pbStarA3.TabIndex = 3
        Me.pbStarA3.TabStop = False
        Me.Tooltips.SetToolTip(Me.pbStarA3, "Мастерство игры")
        Me.pbStarA3.Visible = False
        '
        'pbStarA2
        '
        Me.pbStarA2.BackColor = System.Drawing.Color.Transparent
        Me.pbStarA2.BackgroundImage = CType(resources.GetObject("pbStarA2.BackgroundImage"), System.Drawing.Image)
        Me.pbStarA2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbStarA2.Location = New System.Drawing.Point(109, 54)
        Me.pbStarA2.Name = "pbStarA2"
        Me.pbStarA2.Size = New System.Drawing.Size(24, 24)
        Me.pbStarA2.TabIndex = 3
        Me.pbStarA2.TabStop = False
        Me.Tooltips.SetToolTip(Me.pbStarA2, "Мастерство игры")
        Me.pbStarA2.Visible = False
        '
        'pbStarA1
        '
        Me.pbStarA1.BackColor = System.Drawing.Color.Transparent
        Me.pbStarA1.BackgroundImage = CType(resources.GetObject("pbStarA1.BackgroundImage"), System.Drawing.Image)
        Me.pbStarA1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbStarA1.Location = New System.Drawing.Point(86, 54)
        Me.pbStarA1.Name = "pbStarA1"
        Me.pbStarA1.Size = New System.Drawing.Size(24, 24)
        Me.pbStarA1.TabIndex = 3
        Me.pbStarA1.TabStop = False
        Me.Tooltips.SetToolTip(Me.pbStarA1, "Мастерство игры")
        Me.pbStarA1.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.Location = New System.Drawing.Point(16, 129)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox5.TabIndex = 1
        Me.PictureBox5.TabStop = False
        Me.Tooltips.SetToolTip(Me.PictureBox5, "Победы")
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Location = New System.Drawing.Point(113, 129)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox4.TabIndex = 1
        Me.PictureBox4.TabStop = False
        Me.Tooltips.SetToolTip(Me.PictureBox4, "Поражения")
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox3.Location = New System.Drawing.Point(113, 95)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        Me.Tooltips.SetToolTip(Me.PictureBox3, "Ошибки")
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(16, 95)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        Me.Tooltips.SetToolTip(Me.PictureBox2, "Баллы")
        '
        'pbGamer1
        '
        Me.pbGamer1.BackColor = System.Drawing.Color.Transparent
        Me.pbGamer1.Location = New System.Drawing.Point(16, 14)
        Me.pbGamer1.Name = "pbGamer1"
        Me.pbGamer1.Size = New System.Drawing.Size(64, 64)
        Me.pbGamer1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbGamer1.TabIndex = 0
        Me.pbGamer1.TabStop = False
        '
        'lblTime1
        '
        Me.lblTime1.AutoSize = True
        Me.lblTime1.BackColor = System.Drawing.Color.Transparent
        Me.lblTime1.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime1.Location = New System.Drawing.Point(108, 278)
        Me.lblTime1.Name = "lblTime1"
        Me.lblTime1.Size = New System.Drawing.Size(46, 25)
        Me.lblTime1.TabIndex = 0
        Me.lblTime1.Text = "0:00"
        '
        'lblAllWord1
        '
        Me.lblAllWord1.AutoSize = True
        Me.lblAllWord1.BackColor = System.Drawing.Color.Transparent
        Me.lblAllWord1.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAllWord1.Location = New System.Drawing.Point(11, 278)
        Me.lblAllWord1.Name = "lblAllWord1"
        Me.lblAllWord1.Size = New System.Drawing.Size(22, 25)
        Me.lblAllWord1.TabIndex = 0
        Me.lblAllWord1.Text = "0"
        '
        'lblSkip1
        '
        Me.lblSkip1.AutoSize = True
        Me.lblSkip1.BackColor = System.Drawing.Color.Transparent
        Me.lblSkip1.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSkip1.Location = New System.Drawing.Point(108, 222)
        Me.lblSkip1.Name = "lblSkip1"
        Me.lblSkip1.Size = New System.Drawing.Size(22, 25)
        Me.lblSkip1.TabIndex = 0
        Me.lblSkip1.Text = "0"
        '
        'lblWordCount1
        '
        Me.lblWordCount1.AutoSize = True
        Me.lblWordCount1.BackColor = System.Drawing.Color.Transparent
        Me.lblWordCount1.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWordCount1.Location = New System.Drawing.Point(11, 222)
        Me.lblWordCount1.Name = "lblWordCount1"
        Me.lblWordCount1.Size = New System.Drawing.Size(22, 25)
        Me.lblWordCount1.TabIndex = 0
        Me.lblWordCount1.Text = "0"
        '
        'lblLoose1
        '
        Me.lblLoose1.AutoSize = True
        Me.lblLoose1.BackColor = System.Drawing.Color.Transparent
        Me.lblLoose1.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoose1.Location = New System.Drawing.Point(146, 129)
        Me.lblLoose1.Name = "lblLoose1"
        Me.lblLoose1.Size = New System.Drawing.Size(22, 25)
        Me.lblLoose1.TabIndex = 0
        Me.lblLoose1.Text = "0"
        Me.Tooltips.SetToolTip(Me.lblLoose1, "Поражения")
        '
        'lblErrors1
        '
        Me.lblErrors1.AutoSize = True
        Me.lblErrors1.BackColor = System.Drawing.Color.Transparent
        Me.lblErrors1.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrors1.Location = New System.Drawing.Point(146, 95)
        Me.lblErrors1.Name = "lblErrors1"
        Me.lblErrors1.Size = New System.Drawing.Size(22, 25)
        Me.lblErrors1.TabIndex = 0
        Me.lblErrors1.Text = "0"
        Me.Tooltips.SetToolTip(Me.lblErrors1, "Ошибки")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.Location = New System.Drawing.Point(109, 258)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(50, 20)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Время"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.Location = New System.Drawing.Point(12, 258)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(69, 20)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Целиком"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.Location = New System.Drawing.Point(109, 202)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(86, 20)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Пропущено"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.Location = New System.Drawing.Point(12, 202)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(66, 20)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Загадано"
        '
        'lblWin1
        '
        Me.lblWin1.AutoSize = True
        Me.lblWin1.BackColor = System.Drawing.Color.Transparent
        Me.lblWin1.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWin1.Location = New System.Drawing.Point(48, 129)
        Me.lblWin1.Name = "lblWin1"
        Me.lblWin1.Size = New System.Drawing.Size(22, 25)
        Me.lblWin1.TabIndex = 0
        Me.lblWin1.Text = "0"
        Me.Tooltips.SetToolTip(Me.lblWin1, "Победы")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.Location = New System.Drawing.Point(12, 171)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(134, 21)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Игровой процесс"
        '
        'lblGamer1
        '
        Me.lblGamer1.AutoEllipsis = True
        Me.lblGamer1.BackColor = System.Drawing.Color.Transparent
        Me.lblGamer1.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGamer1.Location = New System.Drawing.Point(81, 14)
        Me.lblGamer1.Name = "lblGamer1"
        Me.lblGamer1.Size = New System.Drawing.Size(117, 25)
        Me.lblGamer1.TabIndex = 0
        Me.lblGamer1.Text = "Игрок 1"
        '
        'lblPoints1
        '
        Me.lblPoints1.AutoSize = True
        Me.lblPoints1.BackColor = System.Drawing.Color.Transparent
        Me.lblPoints1.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPoints1.Location = New System.Drawing.Point(48, 95)
        Me.lblPoints1.Name = "lblPoints1"
        Me.lblPoints1.Size = New System.Drawing.Size(22, 25)
        Me.lblPoints1.TabIndex = 0
        Me.lblPoints1.Text = "0"
        Me.Tooltips.SetToolTip(Me.lblPoints1, "Баллы")
        '
        'btnPrev
        '
        Me.btnPrev.Child = Nothing
        Me.btnPrev.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnPrev.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrev.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnPrev.Image = My.Resources.Resources.resultset_previous
        Me.btnPrev.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPrev.Location = New System.Drawing.Point(578, 3)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 42)
        Me.btnPrev.TabIndex = 2
        Me.Tooltips.SetToolTip(Me.btnPrev, "Предыдущая")
        '
        'btnNext
        '
        Me.btnNext.Child = Nothing
        Me.btnNext.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnNext.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnNext.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnNext.Image = My.Resources.Resources.resultset_next
        Me.btnNext.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNext.Location = New System.Drawing.Point(627, 3)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 42)
        Me.btnNext.TabIndex = 2
        Me.Tooltips.SetToolTip(Me.btnNext, "Следующая")
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = My.Resources.Resources.clock_select_remain
        Me.PictureBox6.Location = New System.Drawing.Point(358, 11)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 2
        Me.PictureBox6.TabStop = False
        Me.Tooltips.SetToolTip(Me.PictureBox6, "Общее время игры")
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = My.Resources.Resources.tick_light_blue
        Me.PictureBox7.Location = New System.Drawing.Point(261, 11)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 3
        Me.PictureBox7.TabStop = False
        Me.Tooltips.SetToolTip(Me.PictureBox7, "Раунды")
        '
        'panelStatMore4
        '
        Me.panelStatMore4.Controls.Add(Me.pbStarB5)
        Me.panelStatMore4.Controls.Add(Me.pbStarB4)
        Me.panelStatMore4.Controls.Add(Me.pbStarB3)
        Me.panelStatMore4.Controls.Add(Me.pbStarB2)
        Me.panelStatMore4.Controls.Add(Me.pbStarB1)
        Me.panelStatMore4.Controls.Add(Me.PictureBox18)
        Me.panelStatMore4.Controls.Add(Me.PictureBox19)
        Me.panelStatMore4.Controls.Add(Me.PictureBox20)
        Me.panelStatMore4.Controls.Add(Me.PictureBox21)
        Me.panelStatMore4.Controls.Add(Me.pbGamer2)
        Me.panelStatMore4.Controls.Add(Me.lblTime2)
        Me.panelStatMore4.Controls.Add(Me.lblAllWord2)
        Me.panelStatMore4.Controls.Add(Me.lblSkip2)
        Me.panelStatMore4.Controls.Add(Me.lblWordCount2)
        Me.panelStatMore4.Controls.Add(Me.lblLoose2)
        Me.panelStatMore4.Controls.Add(Me.lblErrors2)
        Me.panelStatMore4.Controls.Add(Me.Label34)
        Me.panelStatMore4.Controls.Add(Me.Label35)
        Me.panelStatMore4.Controls.Add(Me.Label36)
        Me.panelStatMore4.Controls.Add(Me.Label37)
        Me.panelStatMore4.Controls.Add(Me.lblWin2)
        Me.panelStatMore4.Controls.Add(Me.Label39)
        Me.panelStatMore4.Controls.Add(Me.lblGamer2)
        Me.panelStatMore4.Controls.Add(Me.lblPoints2)
        Me.panelStatMore4.Location = New System.Drawing.Point(477, 66)
        Me.panelStatMore4.Name = "panelStatMore4"
        Me.panelStatMore4.Size = New System.Drawing.Size(214, 318)
        Me.panelStatMore4.TabIndex = 2
        '
        'pbStarB5
        '
        Me.pbStarB5.BackColor = System.Drawing.Color.Transparent
        Me.pbStarB5.BackgroundImage = My.Resources.Resources.star1
        Me.pbStarB5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbStarB5.Location = New System.Drawing.Point(174, 54)
        Me.pbStarB5.Name = "pbStarB5"
        Me.pbStarB5.Size = New System.Drawing.Size(24, 24)
        Me.pbStarB5.TabIndex = 3
        Me.pbStarB5.TabStop = False
        Me.Tooltips.SetToolTip(Me.pbStarB5, "Мастерство игры")
        Me.pbStarB5.Visible = False
        '
        'pbStarB4
        '
        Me.pbStarB4.BackColor = System.Drawing.Color.Transparent
        Me.pbStarB4.BackgroundImage = My.Resources.Resources.star1
        Me.pbStarB4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbStarB4.Location = New System.Drawing.Point(153, 54)
        Me.pbStarB4.Name = "pbStarB4"
        Me.pbStarB4.Size = New System.Drawing.Size(24, 24)
        Me.pbStarB4.TabIndex = 3
        Me.pbStarB4.TabStop = False
        Me.Tooltips.SetToolTip(Me.pbStarB4, "Мастерство игры")
        Me.pbStarB4.Visible = False
        '
        'pbStarB3
        '
        Me.pbStarB3.BackColor = System.Drawing.Color.Transparent
        Me.pbStarB3.BackgroundImage = My.Resources.Resources.star1
        Me.pbStarB3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbStarB3.Location = New System.Drawing.Point(132, 54)
        Me.pbStarB3.Name = "pbStarB3"
        Me.pbStarB3.Size = New System.Drawing.Size(24, 24)
        Me.pbStarB3.TabIndex = 3
        Me.pbStarB3.TabStop = False
        Me.Tooltips.SetToolTip(Me.pbStarB3, "Мастерство игры")
        Me.pbStarB3.Visible = False
        '
        'pbStarB2
        '
        Me.pbStarB2.BackColor = System.Drawing.Color.Transparent
        Me.pbStarB2.BackgroundImage = My.Resources.Resources.star1
        Me.pbStarB2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbStarB2.Location = New System.Drawing.Point(109, 54)
        Me.pbStarB2.Name = "pbStarB2"
        Me.pbStarB2.Size = New System.Drawing.Size(24, 24)
        Me.pbStarB2.TabIndex = 3
        Me.pbStarB2.TabStop = False
        Me.Tooltips.SetToolTip(Me.pbStarB2, "Мастерство игры")
        Me.pbStarB2.Visible = False
        '
        'pbStarB1
        '
        Me.pbStarB1.BackColor = System.Drawing.Color.Transparent
        Me.pbStarB1.BackgroundImage = My.Resources.Resources.star1
        Me.pbStarB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbStarB1.Location = New System.Drawing.Point(86, 54)
        Me.pbStarB1.Name = "pbStarB1"
        Me.pbStarB1.Size = New System.Drawing.Size(24, 24)
        Me.pbStarB1.TabIndex = 3
        Me.pbStarB1.TabStop = False
        Me.Tooltips.SetToolTip(Me.pbStarB1, "Мастерство игры")
        Me.pbStarB1.Visible = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox18.BackgroundImage = CType(resources.GetObject("PictureBox18.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox18.Location = New System.Drawing.Point(16, 129)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox18.TabIndex = 1
        Me.PictureBox18.TabStop = False
        Me.Tooltips.SetToolTip(Me.PictureBox18, "Победы")
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox19.BackgroundImage = CType(resources.GetObject("PictureBox19.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox19.Location = New System.Drawing.Point(113, 129)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox19.TabIndex = 1
        Me.PictureBox19.TabStop = False
        Me.Tooltips.SetToolTip(Me.PictureBox19, "Поражения")
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox20.BackgroundImage = CType(resources.GetObject("PictureBox20.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox20.Location = New System.Drawing.Point(113, 95)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox20.TabIndex = 1
        Me.PictureBox20.TabStop = False
        Me.Tooltips.SetToolTip(Me.PictureBox20, "Ошибки")
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox21.BackgroundImage = CType(resources.GetObject("PictureBox21.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox21.Location = New System.Drawing.Point(16, 95)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox21.TabIndex = 1
        Me.PictureBox21.TabStop = False
        Me.Tooltips.SetToolTip(Me.PictureBox21, "Баллы")
        '
        'pbGamer2
        '
        Me.pbGamer2.BackColor = System.Drawing.Color.Transparent
        Me.pbGamer2.Location = New System.Drawing.Point(16, 14)
        Me.pbGamer2.Name = "pbGamer2"
        Me.pbGamer2.Size = New System.Drawing.Size(64, 64)
        Me.pbGamer2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbGamer2.TabIndex = 0
        Me.pbGamer2.TabStop = False
        '
        'lblTime2
        '
        Me.lblTime2.AutoSize = True
        Me.lblTime2.BackColor = System.Drawing.Color.Transparent
        Me.lblTime2.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime2.Location = New System.Drawing.Point(108, 278)
        Me.lblTime2.Name = "lblTime2"
        Me.lblTime2.Size = New System.Drawing.Size(46, 25)
        Me.lblTime2.TabIndex = 0
        Me.lblTime2.Text = "0:00"
        '
        'lblAllWord2
        '
        Me.lblAllWord2.AutoSize = True
        Me.lblAllWord2.BackColor = System.Drawing.Color.Transparent
        Me.lblAllWord2.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAllWord2.Location = New System.Drawing.Point(11, 278)
        Me.lblAllWord2.Name = "lblAllWord2"
        Me.lblAllWord2.Size = New System.Drawing.Size(22, 25)
        Me.lblAllWord2.TabIndex = 0
        Me.lblAllWord2.Text = "0"
        '
        'lblSkip2
        '
        Me.lblSkip2.AutoSize = True
        Me.lblSkip2.BackColor = System.Drawing.Color.Transparent
        Me.lblSkip2.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSkip2.Location = New System.Drawing.Point(108, 222)
        Me.lblSkip2.Name = "lblSkip2"
        Me.lblSkip2.Size = New System.Drawing.Size(22, 25)
        Me.lblSkip2.TabIndex = 0
        Me.lblSkip2.Text = "0"
        '
        'lblWordCount2
        '
        Me.lblWordCount2.AutoSize = True
        Me.lblWordCount2.BackColor = System.Drawing.Color.Transparent
        Me.lblWordCount2.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWordCount2.Location = New System.Drawing.Point(11, 222)
        Me.lblWordCount2.Name = "lblWordCount2"
        Me.lblWordCount2.Size = New System.Drawing.Size(22, 25)
        Me.lblWordCount2.TabIndex = 0
        Me.lblWordCount2.Text = "0"
        '
        'lblLoose2
        '
        Me.lblLoose2.AutoSize = True
        Me.lblLoose2.BackColor = System.Drawing.Color.Transparent
        Me.lblLoose2.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoose2.Location = New System.Drawing.Point(146, 129)
        Me.lblLoose2.Name = "lblLoose2"
        Me.lblLoose2.Size = New System.Drawing.Size(22, 25)
        Me.lblLoose2.TabIndex = 0
        Me.lblLoose2.Text = "0"
        Me.Tooltips.SetToolTip(Me.lblLoose2, "Поражения")
        '
        'lblErrors2
        '
        Me.lblErrors2.AutoSize = True
        Me.lblErrors2.BackColor = System.Drawing.Color.Transparent
        Me.lblErrors2.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrors2.Location = New System.Drawing.Point(146, 95)
        Me.lblErrors2.Name = "lblErrors2"
        Me.lblErrors2.Size = New System.Drawing.Size(22, 25)
        Me.lblErrors2.TabIndex = 0
        Me.lblErrors2.Text = "0"
        Me.Tooltips.SetToolTip(Me.lblErrors2, "Ошибки")
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.Location = New System.Drawing.Point(109, 258)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(50, 20)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Время"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label35.Location = New System.Drawing.Point(12, 258)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(69, 20)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Целиком"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label36.Location = New System.Drawing.Point(109, 202)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(86, 20)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Пропущено"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.Location = New System.Drawing.Point(12, 202)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(66, 20)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Загадано"
        '
        'lblWin2
        '
        Me.lblWin2.AutoSize = True
        Me.lblWin2.BackColor = System.Drawing.Color.Transparent
        Me.lblWin2.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWin2.Location = New System.Drawing.Point(48, 129)
        Me.lblWin2.Name = "lblWin2"
        Me.lblWin2.Size = New System.Drawing.Size(22, 25)
        Me.lblWin2.TabIndex = 0
        Me.lblWin2.Text = "0"
        Me.Tooltips.SetToolTip(Me.lblWin2, "Победы")
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.Location = New System.Drawing.Point(12, 171)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(134, 21)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "Игровой процесс"
        '
        'lblGamer2
        '
        Me.lblGamer2.AutoEllipsis = True
        Me.lblGamer2.BackColor = System.Drawing.Color.Transparent
        Me.lblGamer2.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGamer2.Location = New System.Drawing.Point(81, 14)
        Me.lblGamer2.Name = "lblGamer2"
        Me.lblGamer2.Size = New System.Drawing.Size(119, 25)
        Me.lblGamer2.TabIndex = 0
        Me.lblGamer2.Text = "Игрок 2"
        '
        'lblPoints2
        '
        Me.lblPoints2.AutoSize = True
        Me.lblPoints2.BackColor = System.Drawing.Color.Transparent
        Me.lblPoints2.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPoints2.Location = New System.Drawing.Point(48, 95)
        Me.lblPoints2.Name = "lblPoints2"
        Me.lblPoints2.Size = New System.Drawing.Size(22, 25)
        Me.lblPoints2.TabIndex = 0
        Me.lblPoints2.Text = "0"
        Me.Tooltips.SetToolTip(Me.lblPoints2, "Баллы")
        '
        'panelStatMore1
        '
        Me.panelStatMore1.Controls.Add(Me.btnNext)
        Me.panelStatMore1.Controls.Add(Me.btnPrev)
        Me.panelStatMore1.Controls.Add(Me.lblNumber)
        Me.panelStatMore1.Controls.Add(Me.PictureBox6)
        Me.panelStatMore1.Controls.Add(Me.PictureBox7)
        Me.panelStatMore1.Controls.Add(Me.lblRounds)
        Me.panelStatMore1.Controls.Add(Me.lblAllTime)
        Me.panelStatMore1.Location = New System.Drawing.Point(12, 12)
        Me.panelStatMore1.Name = "panelStatMore1"
        Me.panelStatMore1.Size = New System.Drawing.Size(679, 48)
        Me.panelStatMore1.TabIndex = 3
        '
        'FrmMoreStat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(699, 397)
        Me.Controls.Add(Me.panelStatMore1)
        Me.Controls.Add(Me.panelStatMore4)
        Me.Controls.Add(Me.panelStatMore3)
        Me.Controls.Add(Me.panelStatMore2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMoreStat"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Подробнее об игре - JollyHangman"
        Me.TopMost = True
        Me.panelStatMore2.ResumeLayout(False)
        Me.panelStatMore2.PerformLayout()
        Me.panelStatMore3.ResumeLayout(False)
        Me.panelStatMore3.PerformLayout()
        CType(Me.pbStarA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbStarA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbStarA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbStarA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbStarA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGamer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelStatMore4.ResumeLayout(False)
        Me.panelStatMore4.PerformLayout()
        CType(Me.pbStarB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbStarB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbStarB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbStarB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbStarB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGamer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelStatMore1.ResumeLayout(False)
        Me.panelStatMore1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents panelStatMore2 As Windows.Forms.Panel
    Friend WithEvents panelStatMore3 As Windows.Forms.Panel
    Friend WithEvents pbGamer1 As Windows.Forms.PictureBox
    Friend WithEvents lblMode As Windows.Forms.Label
    Friend WithEvents lblCategory As Windows.Forms.Label
    Friend WithEvents lblDifficult As Windows.Forms.Label
    Friend WithEvents lblAllTime As Windows.Forms.Label
    Friend WithEvents lblRounds As Windows.Forms.Label
    Friend WithEvents lblDateTime As Windows.Forms.Label
    Friend WithEvents lblNumber As Windows.Forms.Label
    Friend WithEvents Label11 As Windows.Forms.Label
    Friend WithEvents Label10 As Windows.Forms.Label
    Friend WithEvents Label9 As Windows.Forms.Label
    Friend WithEvents Label8 As Windows.Forms.Label
    Friend WithEvents lblWordCount1 As Windows.Forms.Label
    Friend WithEvents lblErrors1 As Windows.Forms.Label
    Friend WithEvents Label17 As Windows.Forms.Label
    Friend WithEvents lblWin1 As Windows.Forms.Label
    Friend WithEvents lblGamer1 As Windows.Forms.Label
    Friend WithEvents lblPoints1 As Windows.Forms.Label
    Friend WithEvents lblAllWord1 As Windows.Forms.Label
    Friend WithEvents lblSkip1 As Windows.Forms.Label
    Friend WithEvents Label29 As Windows.Forms.Label
    Friend WithEvents Label27 As Windows.Forms.Label
    Friend WithEvents btnNext As ButtonChrome
    Friend WithEvents btnPrev As ButtonChrome
    Friend WithEvents PictureBox5 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As Windows.Forms.PictureBox
    Friend WithEvents lblLoose1 As Windows.Forms.Label
    Friend WithEvents pbStarA1 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As Windows.Forms.PictureBox
    Friend WithEvents Label15 As Windows.Forms.Label
    Friend WithEvents pbStarA5 As Windows.Forms.PictureBox
    Friend WithEvents pbStarA4 As Windows.Forms.PictureBox
    Friend WithEvents pbStarA3 As Windows.Forms.PictureBox
    Friend WithEvents pbStarA2 As Windows.Forms.PictureBox
    Friend WithEvents lblTime1 As Windows.Forms.Label
    Friend WithEvents Label21 As Windows.Forms.Label
    Friend WithEvents panelStatMore4 As Windows.Forms.Panel
    Friend WithEvents pbStarB5 As Windows.Forms.PictureBox
    Friend WithEvents pbStarB4 As Windows.Forms.PictureBox
    Friend WithEvents pbStarB3 As Windows.Forms.PictureBox
    Friend WithEvents pbStarB2 As Windows.Forms.PictureBox
    Friend WithEvents pbStarB1 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As Windows.Forms.PictureBox
    Friend WithEvents pbGamer2 As Windows.Forms.PictureBox
    Friend WithEvents lblTime2 As Windows.Forms.Label
    Friend WithEvents lblAllWord2 As Windows.Forms.Label
    Friend WithEvents lblSkip2 As Windows.Forms.Label
    Friend WithEvents lblWordCount2 As Windows.Forms.Label
    Friend WithEvents lblLoose2 As Windows.Forms.Label
    Friend WithEvents lblErrors2 As Windows.Forms.Label
    Friend WithEvents Label34 As Windows.Forms.Label
    Friend WithEvents Label35 As Windows.Forms.Label
    Friend WithEvents Label36 As Windows.Forms.Label
    Friend WithEvents Label37 As Windows.Forms.Label
    Friend WithEvents lblWin2 As Windows.Forms.Label
    Friend WithEvents Label39 As Windows.Forms.Label
    Friend WithEvents lblGamer2 As Windows.Forms.Label
    Friend WithEvents lblPoints2 As Windows.Forms.Label
    Friend WithEvents panelStatMore1 As Windows.Forms.Panel
    Friend WithEvents Tooltips As Windows.Forms.ToolTip
End Class
