Partial Class FrmHangman
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHangman))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Скорость и эффективность", "Набрать 500 баллов за 10 слов"}, 1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Опыт и выносливость", "Набрать 5000 баллов за 100 слов"}, 1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Хорошая память", "Назвать 10 слов целиком"}, 1)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Упорство и труд", "Сыграть 10 раз в игру"}, 1)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Стремление к лучшему", "Провести 1 час в игре"}, 1)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Большая удача", "Закончить 1 игру без ошибок"}, 1)
        Me.pLetters = New System.Windows.Forms.Panel()
        Me.cmd23 = New System.Windows.Forms.Button()
        Me.cmd24 = New System.Windows.Forms.Button()
        Me.cmd12 = New System.Windows.Forms.Button()
        Me.cmd13 = New System.Windows.Forms.Button()
        Me.cmd26 = New System.Windows.Forms.Button()
        Me.cmd1 = New System.Windows.Forms.Button()
        Me.cmd15 = New System.Windows.Forms.Button()
        Me.cmd27 = New System.Windows.Forms.Button()
        Me.cmd2 = New System.Windows.Forms.Button()
        Me.cmd16 = New System.Windows.Forms.Button()
        Me.cmd25 = New System.Windows.Forms.Button()
        Me.cmd4 = New System.Windows.Forms.Button()
        Me.cmd14 = New System.Windows.Forms.Button()
        Me.cmd30 = New System.Windows.Forms.Button()
        Me.cmd5 = New System.Windows.Forms.Button()
        Me.cmd19 = New System.Windows.Forms.Button()
        Me.cmd28 = New System.Windows.Forms.Button()
        Me.cmd3 = New System.Windows.Forms.Button()
        Me.cmd17 = New System.Windows.Forms.Button()
        Me.cmd31 = New System.Windows.Forms.Button()
        Me.cmd8 = New System.Windows.Forms.Button()
        Me.cmd20 = New System.Windows.Forms.Button()
        Me.cmd29 = New System.Windows.Forms.Button()
        Me.cmd6 = New System.Windows.Forms.Button()
        Me.cmd18 = New System.Windows.Forms.Button()
        Me.cmd32 = New System.Windows.Forms.Button()
        Me.cmd9 = New System.Windows.Forms.Button()
        Me.cmd21 = New System.Windows.Forms.Button()
        Me.cmd33 = New System.Windows.Forms.Button()
        Me.cmd7 = New System.Windows.Forms.Button()
        Me.cmd22 = New System.Windows.Forms.Button()
        Me.cmd10 = New System.Windows.Forms.Button()
        Me.cmd11 = New System.Windows.Forms.Button()
        Me.pWords = New System.Windows.Forms.Panel()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lblLoose1 = New System.Windows.Forms.Label()
        Me.lblWins1 = New System.Windows.Forms.Label()
        Me.lblErrors1 = New System.Windows.Forms.Label()
        Me.lblPoints1 = New System.Windows.Forms.Label()
        Me.lblGamer1 = New System.Windows.Forms.Label()
        Me.lblLoose2 = New System.Windows.Forms.Label()
        Me.lblWins2 = New System.Windows.Forms.Label()
        Me.lblErrors2 = New System.Windows.Forms.Label()
        Me.lblPoints2 = New System.Windows.Forms.Label()
        Me.lblGamer2 = New System.Windows.Forms.Label()
        Me.lblRoundOf = New System.Windows.Forms.Label()
        Me.lblTimeOf = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.TipsInterface = New System.Windows.Forms.ToolTip(Me.components)
        Me.pb2Star5 = New System.Windows.Forms.PictureBox()
        Me.pb1Star5 = New System.Windows.Forms.PictureBox()
        Me.pb2Star4 = New System.Windows.Forms.PictureBox()
        Me.pb1Star4 = New System.Windows.Forms.PictureBox()
        Me.pb2Star2 = New System.Windows.Forms.PictureBox()
        Me.pb1Star2 = New System.Windows.Forms.PictureBox()
        Me.pb2Star3 = New System.Windows.Forms.PictureBox()
        Me.pb1Star3 = New System.Windows.Forms.PictureBox()
        Me.pb2Star1 = New System.Windows.Forms.PictureBox()
        Me.pb1Star1 = New System.Windows.Forms.PictureBox()
        Me.pboxAchievementsStar5 = New System.Windows.Forms.PictureBox()
        Me.pboxAchievementsStar4 = New System.Windows.Forms.PictureBox()
        Me.pboxAchievementsStar2 = New System.Windows.Forms.PictureBox()
        Me.pboxAchievementsStar3 = New System.Windows.Forms.PictureBox()
        Me.pboxAchievementsStar1 = New System.Windows.Forms.PictureBox()
        Me.lblAchievementsCurrentStatus = New System.Windows.Forms.Label()
        Me.lblAchievementsNextStatusProgress = New System.Windows.Forms.Label()
        Me.lblAchievementsPrevStatusProgress = New System.Windows.Forms.Label()
        Me.TimerTimeOF = New System.Windows.Forms.Timer(Me.components)
        Me.pbHangman = New System.Windows.Forms.PictureBox()
        Me.pResult = New System.Windows.Forms.Panel()
        Me.pb2AvatarRes = New System.Windows.Forms.PictureBox()
        Me.pb1AvatarRes = New System.Windows.Forms.PictureBox()
        Me.lblResPoint2 = New System.Windows.Forms.Label()
        Me.lblGamer2Res = New System.Windows.Forms.Label()
        Me.lblResPoint1 = New System.Windows.Forms.Label()
        Me.lblGamer1Res = New System.Windows.Forms.Label()
        Me.panelGamer1 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pb1Avatar = New System.Windows.Forms.PictureBox()
        Me.panelGamer2 = New System.Windows.Forms.Panel()
        Me.pb2Avatar = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.tlpUnion2 = New System.Windows.Forms.Panel()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.TimerAnimWin = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStrName = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.tcJHangman = New System.Windows.Forms.TabControl()
        Me.tpNew = New System.Windows.Forms.TabPage()
        Me.panel5Rounds = New System.Windows.Forms.Panel()
        Me.numCountGameRounds = New System.Windows.Forms.NumericUpDown()
        Me.btnLimit4 = New System.Windows.Forms.Button()
        Me.btnLimit3 = New System.Windows.Forms.Button()
        Me.btnLimit2 = New System.Windows.Forms.Button()
        Me.lblLimit = New System.Windows.Forms.Label()
        Me.btnLimit1 = New System.Windows.Forms.Button()
        Me.panel5Description = New System.Windows.Forms.Panel()
        Me.btnRules = New JollyHangman.ButtonChrome()
        Me.btnStartGame = New JollyHangman.ButtonChrome()
        Me.lblDescriptionGame = New System.Windows.Forms.Label()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.panel3Words = New System.Windows.Forms.Panel()
        Me.lbWords = New System.Windows.Forms.ListBox()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.panel2GamersNames = New System.Windows.Forms.Panel()
        Me.txtGamer2 = New System.Windows.Forms.TextBox()
        Me.txtGamer1 = New System.Windows.Forms.TextBox()
        Me.lblGamersNames = New System.Windows.Forms.Label()
        Me.panel4Difficult = New System.Windows.Forms.Panel()
        Me.btnDifficultVeryLow = New System.Windows.Forms.Button()
        Me.btnDifficultLow = New System.Windows.Forms.Button()
        Me.btnDifficultNormal = New System.Windows.Forms.Button()
        Me.btnDifficultHigh = New System.Windows.Forms.Button()
        Me.lblDifficult = New System.Windows.Forms.Label()
        Me.btnDifficultVeryHigh = New System.Windows.Forms.Button()
        Me.panel1Mode = New System.Windows.Forms.Panel()
        Me.btn2Players = New System.Windows.Forms.Button()
        Me.btn1Player = New System.Windows.Forms.Button()
        Me.lblGameMode = New System.Windows.Forms.Label()
        Me.tpGame = New System.Windows.Forms.TabPage()
        Me.btnContinue = New JollyHangman.ButtonChrome()
        Me.btnSkip = New JollyHangman.ButtonChrome()
        Me.btnAllWord = New JollyHangman.ButtonChrome()
        Me.tpStat = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lvStat = New System.Windows.Forms.ListView()
        Me.ch0Number = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch1DateTime = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch2Rounds = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch3Category = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch4Difficult = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch5Gamer1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch6Points = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch7Gamer2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch8Points2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch9Wins = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch10Loose = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch11Wins2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch12Loose2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch13AllErrors1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch14AllErrors2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch15Time1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch16Time2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch17AllTime = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch18MF1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch19MF2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch20Mode = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch21Skip1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch22Skip2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch23WordsCount1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch24WordsCount2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch25AllWords1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ch26AllWords2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CtxStat = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CtxStatMore = New System.Windows.Forms.ToolStripMenuItem()
        Me.tpAwards = New System.Windows.Forms.TabPage()
        Me.lblCurrentLevelText = New System.Windows.Forms.Label()
        Me.lblCurrentLevel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbGamersList = New System.Windows.Forms.ListBox()
        Me.pboxAchievementsGamer = New System.Windows.Forms.PictureBox()
        Me.lblAchievementsCurrentCounter = New System.Windows.Forms.Label()
        Me.lblToDo = New System.Windows.Forms.Label()
        Me.lblAchievementsGamerName = New System.Windows.Forms.Label()
        Me.pbarGameProgress = New System.Windows.Forms.ProgressBar()
        Me.lvAchievements = New System.Windows.Forms.ListView()
        Me.chAward = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImgAwards = New System.Windows.Forms.ImageList(Me.components)
        Me.lblAchievementsTitle = New System.Windows.Forms.Label()
        Me.tpLoading = New System.Windows.Forms.TabPage()
        Me.pbLoadingStatus = New System.Windows.Forms.ProgressBar()
        Me.lblLoadingStatus = New System.Windows.Forms.Label()
        Me.toolsJH = New System.Windows.Forms.ToolStrip()
        Me.tsbNew = New System.Windows.Forms.ToolStripButton()
        Me.tsbStat = New System.Windows.Forms.ToolStripButton()
        Me.tsbAchievements = New System.Windows.Forms.ToolStripButton()
        Me.tsSep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbHelpMain = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsbHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbDonate = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbBugreport = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbFeedback = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbCheckUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbSounds = New System.Windows.Forms.ToolStripButton()
        Me.tsSep3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbOptions = New System.Windows.Forms.ToolStripButton()
        Me.btnClearStat = New System.Windows.Forms.ToolStripButton()
        Me.tsSep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TimerUpd = New System.Windows.Forms.Timer(Me.components)
        Me.BgwLoadStatAndWords = New System.ComponentModel.BackgroundWorker()
        Me.BgwUpdateAchievements = New System.ComponentModel.BackgroundWorker()
        Me.pLetters.SuspendLayout()
        Me.pWords.SuspendLayout()
        CType(Me.pb2Star5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1Star5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb2Star4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1Star4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb2Star2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1Star2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb2Star3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1Star3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb2Star1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1Star1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxAchievementsStar5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxAchievementsStar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxAchievementsStar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxAchievementsStar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxAchievementsStar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHangman, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pResult.SuspendLayout()
        CType(Me.pb2AvatarRes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1AvatarRes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelGamer1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1Avatar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelGamer2.SuspendLayout()
        CType(Me.pb2Avatar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpUnion2.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.tcJHangman.SuspendLayout()
        Me.tpNew.SuspendLayout()
        Me.panel5Rounds.SuspendLayout()
        CType(Me.numCountGameRounds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel5Description.SuspendLayout()
        Me.panel3Words.SuspendLayout()
        Me.panel2GamersNames.SuspendLayout()
        Me.panel4Difficult.SuspendLayout()
        Me.panel1Mode.SuspendLayout()
        Me.tpGame.SuspendLayout()
        Me.tpStat.SuspendLayout()
        Me.CtxStat.SuspendLayout()
        Me.tpAwards.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.pboxAchievementsGamer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpLoading.SuspendLayout()
        Me.toolsJH.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pLetters
        '
        Me.pLetters.BackColor = System.Drawing.Color.Transparent
        Me.pLetters.Controls.Add(Me.cmd23)
        Me.pLetters.Controls.Add(Me.cmd24)
        Me.pLetters.Controls.Add(Me.cmd12)
        Me.pLetters.Controls.Add(Me.cmd13)
        Me.pLetters.Controls.Add(Me.cmd26)
        Me.pLetters.Controls.Add(Me.cmd1)
        Me.pLetters.Controls.Add(Me.cmd15)
        Me.pLetters.Controls.Add(Me.cmd27)
        Me.pLetters.Controls.Add(Me.cmd2)
        Me.pLetters.Controls.Add(Me.cmd16)
        Me.pLetters.Controls.Add(Me.cmd25)
        Me.pLetters.Controls.Add(Me.cmd4)
        Me.pLetters.Controls.Add(Me.cmd14)
        Me.pLetters.Controls.Add(Me.cmd30)
        Me.pLetters.Controls.Add(Me.cmd5)
        Me.pLetters.Controls.Add(Me.cmd19)
        Me.pLetters.Controls.Add(Me.cmd28)
        Me.pLetters.Controls.Add(Me.cmd3)
        Me.pLetters.Controls.Add(Me.cmd17)
        Me.pLetters.Controls.Add(Me.cmd31)
        Me.pLetters.Controls.Add(Me.cmd8)
        Me.pLetters.Controls.Add(Me.cmd20)
        Me.pLetters.Controls.Add(Me.cmd29)
        Me.pLetters.Controls.Add(Me.cmd6)
        Me.pLetters.Controls.Add(Me.cmd18)
        Me.pLetters.Controls.Add(Me.cmd32)
        Me.pLetters.Controls.Add(Me.cmd9)
        Me.pLetters.Controls.Add(Me.cmd21)
        Me.pLetters.Controls.Add(Me.cmd33)
        Me.pLetters.Controls.Add(Me.cmd7)
        Me.pLetters.Controls.Add(Me.cmd22)
        Me.pLetters.Controls.Add(Me.cmd10)
        Me.pLetters.Controls.Add(Me.cmd11)
        Me.pLetters.Location = New System.Drawing.Point(286, 288)
        Me.pLetters.Name = "pLetters"
        Me.pLetters.Size = New System.Drawing.Size(612, 172)
        Me.pLetters.TabIndex = 2
        '
        'cmd23
        '
        Me.cmd23.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd23.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd23.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd23.Location = New System.Drawing.Point(3, 113)
        Me.cmd23.Name = "cmd23"
        Me.cmd23.Size = New System.Drawing.Size(56, 56)
        Me.cmd23.TabIndex = 0
        Me.cmd23.Tag = "ABC"
        Me.cmd23.Text = "Х"
        Me.cmd23.UseVisualStyleBackColor = False
        '
        'cmd24
        '
        Me.cmd24.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd24.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd24.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd24.Location = New System.Drawing.Point(58, 113)
        Me.cmd24.Name = "cmd24"
        Me.cmd24.Size = New System.Drawing.Size(56, 56)
        Me.cmd24.TabIndex = 0
        Me.cmd24.Tag = "ABC"
        Me.cmd24.Text = "Ц"
        Me.cmd24.UseVisualStyleBackColor = False
        '
        'cmd12
        '
        Me.cmd12.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd12.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd12.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd12.Location = New System.Drawing.Point(3, 58)
        Me.cmd12.Name = "cmd12"
        Me.cmd12.Size = New System.Drawing.Size(56, 56)
        Me.cmd12.TabIndex = 0
        Me.cmd12.Tag = "ABC"
        Me.cmd12.Text = "К"
        Me.cmd12.UseVisualStyleBackColor = False
        '
        'cmd13
        '
        Me.cmd13.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd13.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd13.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd13.Location = New System.Drawing.Point(58, 58)
        Me.cmd13.Name = "cmd13"
        Me.cmd13.Size = New System.Drawing.Size(56, 56)
        Me.cmd13.TabIndex = 0
        Me.cmd13.Tag = "ABC"
        Me.cmd13.Text = "Л"
        Me.cmd13.UseVisualStyleBackColor = False
        '
        'cmd26
        '
        Me.cmd26.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd26.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd26.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd26.Location = New System.Drawing.Point(168, 113)
        Me.cmd26.Name = "cmd26"
        Me.cmd26.Size = New System.Drawing.Size(56, 56)
        Me.cmd26.TabIndex = 0
        Me.cmd26.Tag = "ABC"
        Me.cmd26.Text = "Ш"
        Me.cmd26.UseVisualStyleBackColor = False
        '
        'cmd1
        '
        Me.cmd1.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd1.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd1.Location = New System.Drawing.Point(3, 3)
        Me.cmd1.Name = "cmd1"
        Me.cmd1.Size = New System.Drawing.Size(56, 56)
        Me.cmd1.TabIndex = 0
        Me.cmd1.Tag = "ABC"
        Me.cmd1.Text = "А"
        Me.cmd1.UseVisualStyleBackColor = False
        '
        'cmd15
        '
        Me.cmd15.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd15.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd15.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd15.Location = New System.Drawing.Point(168, 58)
        Me.cmd15.Name = "cmd15"
        Me.cmd15.Size = New System.Drawing.Size(56, 56)
        Me.cmd15.TabIndex = 0
        Me.cmd15.Tag = "ABC"
        Me.cmd15.Text = "Н"
        Me.cmd15.UseVisualStyleBackColor = False
        '
        'cmd27
        '
        Me.cmd27.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd27.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd27.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd27.Location = New System.Drawing.Point(223, 113)
        Me.cmd27.Name = "cmd27"
        Me.cmd27.Size = New System.Drawing.Size(56, 56)
        Me.cmd27.TabIndex = 0
        Me.cmd27.Tag = "ABC"
        Me.cmd27.Text = "Щ"
        Me.cmd27.UseVisualStyleBackColor = False
        '
        'cmd2
        '
        Me.cmd2.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd2.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd2.Location = New System.Drawing.Point(58, 3)
        Me.cmd2.Name = "cmd2"
        Me.cmd2.Size = New System.Drawing.Size(56, 56)
        Me.cmd2.TabIndex = 0
        Me.cmd2.Tag = "ABC"
        Me.cmd2.Text = "Б"
        Me.cmd2.UseVisualStyleBackColor = False
        '
        'cmd16
        '
        Me.cmd16.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd16.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd16.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd16.Location = New System.Drawing.Point(223, 58)
        Me.cmd16.Name = "cmd16"
        Me.cmd16.Size = New System.Drawing.Size(56, 56)
        Me.cmd16.TabIndex = 0
        Me.cmd16.Tag = "ABC"
        Me.cmd16.Text = "О"
        Me.cmd16.UseVisualStyleBackColor = False
        '
        'cmd25
        '
        Me.cmd25.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd25.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd25.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd25.Location = New System.Drawing.Point(113, 113)
        Me.cmd25.Name = "cmd25"
        Me.cmd25.Size = New System.Drawing.Size(56, 56)
        Me.cmd25.TabIndex = 0
        Me.cmd25.Tag = "ABC"
        Me.cmd25.Text = "Ч"
        Me.cmd25.UseVisualStyleBackColor = False
        '
        'cmd4
        '
        Me.cmd4.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd4.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd4.Location = New System.Drawing.Point(168, 3)
        Me.cmd4.Name = "cmd4"
        Me.cmd4.Size = New System.Drawing.Size(56, 56)
        Me.cmd4.TabIndex = 0
        Me.cmd4.Tag = "ABC"
        Me.cmd4.Text = "Г"
        Me.cmd4.UseVisualStyleBackColor = False
        '
        'cmd14
        '
        Me.cmd14.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd14.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd14.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd14.Location = New System.Drawing.Point(113, 58)
        Me.cmd14.Name = "cmd14"
        Me.cmd14.Size = New System.Drawing.Size(56, 56)
        Me.cmd14.TabIndex = 0
        Me.cmd14.Tag = "ABC"
        Me.cmd14.Text = "М"
        Me.cmd14.UseVisualStyleBackColor = False
        '
        'cmd30
        '
        Me.cmd30.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd30.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd30.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd30.Location = New System.Drawing.Point(388, 113)
        Me.cmd30.Name = "cmd30"
        Me.cmd30.Size = New System.Drawing.Size(56, 56)
        Me.cmd30.TabIndex = 0
        Me.cmd30.Tag = "ABC"
        Me.cmd30.Text = "Ь"
        Me.cmd30.UseVisualStyleBackColor = False
        '
        'cmd5
        '
        Me.cmd5.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd5.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd5.Location = New System.Drawing.Point(223, 3)
        Me.cmd5.Name = "cmd5"
        Me.cmd5.Size = New System.Drawing.Size(56, 56)
        Me.cmd5.TabIndex = 0
        Me.cmd5.Tag = "ABC"
        Me.cmd5.Text = "Д"
        Me.cmd5.UseVisualStyleBackColor = False
        '
        'cmd19
        '
        Me.cmd19.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd19.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd19.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd19.Location = New System.Drawing.Point(388, 58)
        Me.cmd19.Name = "cmd19"
        Me.cmd19.Size = New System.Drawing.Size(56, 56)
        Me.cmd19.TabIndex = 0
        Me.cmd19.Tag = "ABC"
        Me.cmd19.Text = "С"
        Me.cmd19.UseVisualStyleBackColor = False
        '
        'cmd28
        '
        Me.cmd28.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd28.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd28.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd28.Location = New System.Drawing.Point(278, 113)
        Me.cmd28.Name = "cmd28"
        Me.cmd28.Size = New System.Drawing.Size(56, 56)
        Me.cmd28.TabIndex = 0
        Me.cmd28.Tag = "ABC"
        Me.cmd28.Text = "Ъ"
        Me.cmd28.UseVisualStyleBackColor = False
        '
        'cmd3
        '
        Me.cmd3.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd3.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd3.Location = New System.Drawing.Point(113, 3)
        Me.cmd3.Name = "cmd3"
        Me.cmd3.Size = New System.Drawing.Size(56, 56)
        Me.cmd3.TabIndex = 0
        Me.cmd3.Tag = "ABC"
        Me.cmd3.Text = "В"
        Me.cmd3.UseVisualStyleBackColor = False
        '
        'cmd17
        '
        Me.cmd17.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd17.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd17.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd17.Location = New System.Drawing.Point(278, 58)
        Me.cmd17.Name = "cmd17"
        Me.cmd17.Size = New System.Drawing.Size(56, 56)
        Me.cmd17.TabIndex = 0
        Me.cmd17.Tag = "ABC"
        Me.cmd17.Text = "П"
        Me.cmd17.UseVisualStyleBackColor = False
        '
        'cmd31
        '
        Me.cmd31.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd31.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd31.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd31.Location = New System.Drawing.Point(443, 113)
        Me.cmd31.Name = "cmd31"
        Me.cmd31.Size = New System.Drawing.Size(56, 56)
        Me.cmd31.TabIndex = 0
        Me.cmd31.Tag = "ABC"
        Me.cmd31.Text = "Э"
        Me.cmd31.UseVisualStyleBackColor = False
        '
        'cmd8
        '
        Me.cmd8.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd8.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd8.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd8.Location = New System.Drawing.Point(388, 3)
        Me.cmd8.Name = "cmd8"
        Me.cmd8.Size = New System.Drawing.Size(56, 56)
        Me.cmd8.TabIndex = 0
        Me.cmd8.Tag = "ABC"
        Me.cmd8.Text = "Ж"
        Me.cmd8.UseVisualStyleBackColor = False
        '
        'cmd20
        '
        Me.cmd20.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd20.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd20.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd20.Location = New System.Drawing.Point(443, 58)
        Me.cmd20.Name = "cmd20"
        Me.cmd20.Size = New System.Drawing.Size(56, 56)
        Me.cmd20.TabIndex = 0
        Me.cmd20.Tag = "ABC"
        Me.cmd20.Text = "Т"
        Me.cmd20.UseVisualStyleBackColor = False
        '
        'cmd29
        '
        Me.cmd29.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd29.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd29.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd29.Location = New System.Drawing.Point(333, 113)
        Me.cmd29.Name = "cmd29"
        Me.cmd29.Size = New System.Drawing.Size(56, 56)
        Me.cmd29.TabIndex = 0
        Me.cmd29.Tag = "ABC"
        Me.cmd29.Text = "Ы"
        Me.cmd29.UseVisualStyleBackColor = False
        '
        'cmd6
        '
        Me.cmd6.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd6.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd6.Location = New System.Drawing.Point(278, 3)
        Me.cmd6.Name = "cmd6"
        Me.cmd6.Size = New System.Drawing.Size(56, 56)
        Me.cmd6.TabIndex = 0
        Me.cmd6.Tag = "ABC"
        Me.cmd6.Text = "Е"
        Me.cmd6.UseVisualStyleBackColor = False
        '
        'cmd18
        '
        Me.cmd18.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd18.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd18.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd18.Location = New System.Drawing.Point(333, 58)
        Me.cmd18.Name = "cmd18"
        Me.cmd18.Size = New System.Drawing.Size(56, 56)
        Me.cmd18.TabIndex = 0
        Me.cmd18.Tag = "ABC"
        Me.cmd18.Text = "Р"
        Me.cmd18.UseVisualStyleBackColor = False
        '
        'cmd32
        '
        Me.cmd32.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd32.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd32.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd32.Location = New System.Drawing.Point(498, 113)
        Me.cmd32.Name = "cmd32"
        Me.cmd32.Size = New System.Drawing.Size(56, 56)
        Me.cmd32.TabIndex = 0
        Me.cmd32.Tag = "ABC"
        Me.cmd32.Text = "Ю"
        Me.cmd32.UseVisualStyleBackColor = False
        '
        'cmd9
        '
        Me.cmd9.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd9.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd9.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd9.Location = New System.Drawing.Point(443, 3)
        Me.cmd9.Name = "cmd9"
        Me.cmd9.Size = New System.Drawing.Size(56, 56)
        Me.cmd9.TabIndex = 0
        Me.cmd9.Tag = "ABC"
        Me.cmd9.Text = "З"
        Me.cmd9.UseVisualStyleBackColor = False
        '
        'cmd21
        '
        Me.cmd21.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd21.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd21.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd21.Location = New System.Drawing.Point(498, 58)
        Me.cmd21.Name = "cmd21"
        Me.cmd21.Size = New System.Drawing.Size(56, 56)
        Me.cmd21.TabIndex = 0
        Me.cmd21.Tag = "ABC"
        Me.cmd21.Text = "У"
        Me.cmd21.UseVisualStyleBackColor = False
        '
        'cmd33
        '
        Me.cmd33.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd33.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd33.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd33.Location = New System.Drawing.Point(553, 113)
        Me.cmd33.Name = "cmd33"
        Me.cmd33.Size = New System.Drawing.Size(56, 56)
        Me.cmd33.TabIndex = 0
        Me.cmd33.Tag = "ABC"
        Me.cmd33.Text = "Я"
        Me.cmd33.UseVisualStyleBackColor = False
        '
        'cmd7
        '
        Me.cmd7.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd7.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd7.Location = New System.Drawing.Point(333, 3)
        Me.cmd7.Name = "cmd7"
        Me.cmd7.Size = New System.Drawing.Size(56, 56)
        Me.cmd7.TabIndex = 0
        Me.cmd7.Tag = "ABC"
        Me.cmd7.Text = "Ё"
        Me.cmd7.UseVisualStyleBackColor = False
        '
        'cmd22
        '
        Me.cmd22.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd22.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd22.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd22.Location = New System.Drawing.Point(553, 58)
        Me.cmd22.Name = "cmd22"
        Me.cmd22.Size = New System.Drawing.Size(56, 56)
        Me.cmd22.TabIndex = 0
        Me.cmd22.Tag = "ABC"
        Me.cmd22.Text = "Ф"
        Me.cmd22.UseVisualStyleBackColor = False
        '
        'cmd10
        '
        Me.cmd10.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd10.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd10.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd10.Location = New System.Drawing.Point(498, 3)
        Me.cmd10.Name = "cmd10"
        Me.cmd10.Size = New System.Drawing.Size(56, 56)
        Me.cmd10.TabIndex = 0
        Me.cmd10.Tag = "ABC"
        Me.cmd10.Text = "И"
        Me.cmd10.UseVisualStyleBackColor = False
        '
        'cmd11
        '
        Me.cmd11.BackColor = System.Drawing.Color.LavenderBlush
        Me.cmd11.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd11.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmd11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd11.Location = New System.Drawing.Point(553, 3)
        Me.cmd11.Name = "cmd11"
        Me.cmd11.Size = New System.Drawing.Size(56, 56)
        Me.cmd11.TabIndex = 0
        Me.cmd11.Tag = "ABC"
        Me.cmd11.Text = "Й"
        Me.cmd11.UseVisualStyleBackColor = False
        '
        'pWords
        '
        Me.pWords.BackColor = System.Drawing.Color.Transparent
        Me.pWords.Controls.Add(Me.lbl11)
        Me.pWords.Controls.Add(Me.lbl10)
        Me.pWords.Controls.Add(Me.lbl9)
        Me.pWords.Controls.Add(Me.lbl8)
        Me.pWords.Controls.Add(Me.lbl7)
        Me.pWords.Controls.Add(Me.lbl6)
        Me.pWords.Controls.Add(Me.lbl5)
        Me.pWords.Controls.Add(Me.lbl4)
        Me.pWords.Controls.Add(Me.lbl3)
        Me.pWords.Controls.Add(Me.lbl2)
        Me.pWords.Controls.Add(Me.lbl1)
        Me.pWords.Location = New System.Drawing.Point(286, 185)
        Me.pWords.Name = "pWords"
        Me.pWords.Size = New System.Drawing.Size(612, 65)
        Me.pWords.TabIndex = 3
        '
        'lbl11
        '
        Me.lbl11.BackColor = System.Drawing.Color.Snow
        Me.lbl11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl11.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl11.Location = New System.Drawing.Point(550, 4)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(56, 56)
        Me.lbl11.TabIndex = 0
        Me.lbl11.Tag = "L1"
        Me.lbl11.Text = "_"
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10
        '
        Me.lbl10.BackColor = System.Drawing.Color.Snow
        Me.lbl10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl10.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl10.Location = New System.Drawing.Point(498, 4)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(56, 56)
        Me.lbl10.TabIndex = 0
        Me.lbl10.Tag = "L1"
        Me.lbl10.Text = "_"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9
        '
        Me.lbl9.BackColor = System.Drawing.Color.Snow
        Me.lbl9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl9.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl9.Location = New System.Drawing.Point(443, 4)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(56, 56)
        Me.lbl9.TabIndex = 0
        Me.lbl9.Tag = "L1"
        Me.lbl9.Text = "_"
        Me.lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8
        '
        Me.lbl8.BackColor = System.Drawing.Color.Snow
        Me.lbl8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl8.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl8.Location = New System.Drawing.Point(388, 4)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(56, 56)
        Me.lbl8.TabIndex = 0
        Me.lbl8.Tag = "L1"
        Me.lbl8.Text = "_"
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7
        '
        Me.lbl7.BackColor = System.Drawing.Color.Snow
        Me.lbl7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl7.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl7.Location = New System.Drawing.Point(333, 4)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(56, 56)
        Me.lbl7.TabIndex = 0
        Me.lbl7.Tag = "L1"
        Me.lbl7.Text = "_"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6
        '
        Me.lbl6.BackColor = System.Drawing.Color.Snow
        Me.lbl6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl6.Location = New System.Drawing.Point(278, 4)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(56, 56)
        Me.lbl6.TabIndex = 0
        Me.lbl6.Tag = "L1"
        Me.lbl6.Text = "_"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.Color.Snow
        Me.lbl5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl5.Location = New System.Drawing.Point(223, 4)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(56, 56)
        Me.lbl5.TabIndex = 0
        Me.lbl5.Tag = "L1"
        Me.lbl5.Text = "_"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4
        '
        Me.lbl4.BackColor = System.Drawing.Color.Snow
        Me.lbl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl4.Location = New System.Drawing.Point(168, 4)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(56, 56)
        Me.lbl4.TabIndex = 0
        Me.lbl4.Tag = "L1"
        Me.lbl4.Text = "_"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.Color.Snow
        Me.lbl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl3.Location = New System.Drawing.Point(113, 4)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(56, 56)
        Me.lbl3.TabIndex = 0
        Me.lbl3.Tag = "L1"
        Me.lbl3.Text = "_"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.Color.Snow
        Me.lbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl2.Location = New System.Drawing.Point(58, 4)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(56, 56)
        Me.lbl2.TabIndex = 0
        Me.lbl2.Tag = "L1"
        Me.lbl2.Text = "_"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.Color.Snow
        Me.lbl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl1.Location = New System.Drawing.Point(3, 4)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(56, 56)
        Me.lbl1.TabIndex = 0
        Me.lbl1.Tag = "L1"
        Me.lbl1.Text = "_"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLoose1
        '
        Me.lblLoose1.AutoSize = True
        Me.lblLoose1.BackColor = System.Drawing.Color.Transparent
        Me.lblLoose1.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLoose1.Location = New System.Drawing.Point(242, 78)
        Me.lblLoose1.Name = "lblLoose1"
        Me.lblLoose1.Size = New System.Drawing.Size(28, 32)
        Me.lblLoose1.TabIndex = 13
        Me.lblLoose1.Text = "0"
        Me.lblLoose1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWins1
        '
        Me.lblWins1.AutoSize = True
        Me.lblWins1.BackColor = System.Drawing.Color.Transparent
        Me.lblWins1.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWins1.Location = New System.Drawing.Point(137, 78)
        Me.lblWins1.Name = "lblWins1"
        Me.lblWins1.Size = New System.Drawing.Size(28, 32)
        Me.lblWins1.TabIndex = 13
        Me.lblWins1.Text = "0"
        Me.lblWins1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblErrors1
        '
        Me.lblErrors1.AutoSize = True
        Me.lblErrors1.BackColor = System.Drawing.Color.Transparent
        Me.lblErrors1.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblErrors1.Location = New System.Drawing.Point(242, 46)
        Me.lblErrors1.Name = "lblErrors1"
        Me.lblErrors1.Size = New System.Drawing.Size(28, 32)
        Me.lblErrors1.TabIndex = 13
        Me.lblErrors1.Text = "0"
        Me.lblErrors1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPoints1
        '
        Me.lblPoints1.AutoSize = True
        Me.lblPoints1.BackColor = System.Drawing.Color.Transparent
        Me.lblPoints1.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblPoints1.Location = New System.Drawing.Point(137, 46)
        Me.lblPoints1.Name = "lblPoints1"
        Me.lblPoints1.Size = New System.Drawing.Size(28, 32)
        Me.lblPoints1.TabIndex = 13
        Me.lblPoints1.Text = "0"
        Me.lblPoints1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGamer1
        '
        Me.lblGamer1.AutoSize = True
        Me.lblGamer1.BackColor = System.Drawing.Color.Transparent
        Me.lblGamer1.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblGamer1.Location = New System.Drawing.Point(97, 3)
        Me.lblGamer1.Name = "lblGamer1"
        Me.lblGamer1.Size = New System.Drawing.Size(114, 37)
        Me.lblGamer1.TabIndex = 13
        Me.lblGamer1.Text = "Игрок 1"
        Me.lblGamer1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLoose2
        '
        Me.lblLoose2.AutoSize = True
        Me.lblLoose2.BackColor = System.Drawing.Color.Transparent
        Me.lblLoose2.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLoose2.Location = New System.Drawing.Point(240, 78)
        Me.lblLoose2.Name = "lblLoose2"
        Me.lblLoose2.Size = New System.Drawing.Size(28, 32)
        Me.lblLoose2.TabIndex = 13
        Me.lblLoose2.Text = "0"
        Me.lblLoose2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWins2
        '
        Me.lblWins2.AutoSize = True
        Me.lblWins2.BackColor = System.Drawing.Color.Transparent
        Me.lblWins2.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWins2.Location = New System.Drawing.Point(137, 78)
        Me.lblWins2.Name = "lblWins2"
        Me.lblWins2.Size = New System.Drawing.Size(28, 32)
        Me.lblWins2.TabIndex = 13
        Me.lblWins2.Text = "0"
        Me.lblWins2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblErrors2
        '
        Me.lblErrors2.AutoSize = True
        Me.lblErrors2.BackColor = System.Drawing.Color.Transparent
        Me.lblErrors2.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblErrors2.Location = New System.Drawing.Point(240, 46)
        Me.lblErrors2.Name = "lblErrors2"
        Me.lblErrors2.Size = New System.Drawing.Size(28, 32)
        Me.lblErrors2.TabIndex = 13
        Me.lblErrors2.Text = "0"
        Me.lblErrors2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPoints2
        '
        Me.lblPoints2.AutoSize = True
        Me.lblPoints2.BackColor = System.Drawing.Color.Transparent
        Me.lblPoints2.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblPoints2.Location = New System.Drawing.Point(137, 46)
        Me.lblPoints2.Name = "lblPoints2"
        Me.lblPoints2.Size = New System.Drawing.Size(28, 32)
        Me.lblPoints2.TabIndex = 13
        Me.lblPoints2.Text = "0"
        Me.lblPoints2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGamer2
        '
        Me.lblGamer2.AutoSize = True
        Me.lblGamer2.BackColor = System.Drawing.Color.Transparent
        Me.lblGamer2.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblGamer2.Location = New System.Drawing.Point(97, 3)
        Me.lblGamer2.Name = "lblGamer2"
        Me.lblGamer2.Size = New System.Drawing.Size(114, 37)
        Me.lblGamer2.TabIndex = 13
        Me.lblGamer2.Text = "Игрок 2"
        Me.lblGamer2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRoundOf
        '
        Me.lblRoundOf.AutoSize = True
        Me.lblRoundOf.BackColor = System.Drawing.Color.Transparent
        Me.lblRoundOf.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblRoundOf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblRoundOf.Location = New System.Drawing.Point(37, 4)
        Me.lblRoundOf.Name = "lblRoundOf"
        Me.lblRoundOf.Size = New System.Drawing.Size(46, 30)
        Me.lblRoundOf.TabIndex = 14
        Me.lblRoundOf.Text = "0/0"
        Me.lblRoundOf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTimeOf
        '
        Me.lblTimeOf.AutoSize = True
        Me.lblTimeOf.BackColor = System.Drawing.Color.Transparent
        Me.lblTimeOf.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTimeOf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTimeOf.Location = New System.Drawing.Point(197, 4)
        Me.lblTimeOf.Name = "lblTimeOf"
        Me.lblTimeOf.Size = New System.Drawing.Size(66, 30)
        Me.lblTimeOf.TabIndex = 14
        Me.lblTimeOf.Text = "00:00"
        Me.lblTimeOf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblMessage.Location = New System.Drawing.Point(-5, 4)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(200, 30)
        Me.lblMessage.TabIndex = 16
        Me.lblMessage.Text = "Давайте сыграем..."
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TipsInterface
        '
        Me.TipsInterface.AutoPopDelay = 3000
        Me.TipsInterface.InitialDelay = 700
        Me.TipsInterface.IsBalloon = True
        Me.TipsInterface.ReshowDelay = 100
        '
        'pb2Star5
        '
        Me.pb2Star5.BackgroundImage = My.Resources.Resources.star1
        Me.pb2Star5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pb2Star5.Location = New System.Drawing.Point(521, 40)
        Me.pb2Star5.Name = "pb2Star5"
        Me.pb2Star5.Size = New System.Drawing.Size(28, 24)
        Me.pb2Star5.TabIndex = 1
        Me.pb2Star5.TabStop = False
        Me.TipsInterface.SetToolTip(Me.pb2Star5, "Мастерство игры")
        '
        'pb1Star5
        '
        Me.pb1Star5.BackgroundImage = CType(resources.GetObject("pb1Star5.BackgroundImage"), System.Drawing.Image)
        Me.pb1Star5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pb1Star5.Location = New System.Drawing.Point(215, 40)
        Me.pb1Star5.Name = "pb1Star5"
        Me.pb1Star5.Size = New System.Drawing.Size(28, 24)
        Me.pb1Star5.TabIndex = 1
        Me.pb1Star5.TabStop = False
        Me.TipsInterface.SetToolTip(Me.pb1Star5, "Мастерство игры")
        '
        'pb2Star4
        '
        Me.pb2Star4.BackgroundImage = My.Resources.Resources.star1
        Me.pb2Star4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pb2Star4.Location = New System.Drawing.Point(493, 40)
        Me.pb2Star4.Name = "pb2Star4"
        Me.pb2Star4.Size = New System.Drawing.Size(28, 24)
        Me.pb2Star4.TabIndex = 1
        Me.pb2Star4.TabStop = False
        Me.TipsInterface.SetToolTip(Me.pb2Star4, "Мастерство игры")
        '
        'pb1Star4
        '
        Me.pb1Star4.BackgroundImage = CType(resources.GetObject("pb1Star4.BackgroundImage"), System.Drawing.Image)
        Me.pb1Star4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pb1Star4.Location = New System.Drawing.Point(187, 40)
        Me.pb1Star4.Name = "pb1Star4"
        Me.pb1Star4.Size = New System.Drawing.Size(28, 24)
        Me.pb1Star4.TabIndex = 1
        Me.pb1Star4.TabStop = False
        Me.TipsInterface.SetToolTip(Me.pb1Star4, "Мастерство игры")
        '
        'pb2Star2
        '
        Me.pb2Star2.BackgroundImage = CType(resources.GetObject("pb2Star2.BackgroundImage"), System.Drawing.Image)
        Me.pb2Star2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pb2Star2.Location = New System.Drawing.Point(437, 40)
        Me.pb2Star2.Name = "pb2Star2"
        Me.pb2Star2.Size = New System.Drawing.Size(28, 24)
        Me.pb2Star2.TabIndex = 1
        Me.pb2Star2.TabStop = False
        Me.TipsInterface.SetToolTip(Me.pb2Star2, "Мастерство игры")
        '
        'pb1Star2
        '
        Me.pb1Star2.BackgroundImage = CType(resources.GetObject("pb1Star2.BackgroundImage"), System.Drawing.Image)
        Me.pb1Star2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pb1Star2.Location = New System.Drawing.Point(131, 40)
        Me.pb1Star2.Name = "pb1Star2"
        Me.pb1Star2.Size = New System.Drawing.Size(28, 24)
        Me.pb1Star2.TabIndex = 1
        Me.pb1Star2.TabStop = False
        Me.TipsInterface.SetToolTip(Me.pb1Star2, "Мастерство игры")
        '
        'pb2Star3
        '
        Me.pb2Star3.BackgroundImage = My.Resources.Resources.star1
        Me.pb2Star3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pb2Star3.Location = New System.Drawing.Point(465, 40)
        Me.pb2Star3.Name = "pb2Star3"
        Me.pb2Star3.Size = New System.Drawing.Size(28, 24)
        Me.pb2Star3.TabIndex = 1
        Me.pb2Star3.TabStop = False
        Me.TipsInterface.SetToolTip(Me.pb2Star3, "Мастерство игры")
        '
        'pb1Star3
        '
        Me.pb1Star3.BackgroundImage = CType(resources.GetObject("pb1Star3.BackgroundImage"), System.Drawing.Image)
        Me.pb1Star3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pb1Star3.Location = New System.Drawing.Point(159, 40)
        Me.pb1Star3.Name = "pb1Star3"
        Me.pb1Star3.Size = New System.Drawing.Size(28, 24)
        Me.pb1Star3.TabIndex = 1
        Me.pb1Star3.TabStop = False
        Me.TipsInterface.SetToolTip(Me.pb1Star3, "Мастерство игры")
        '
        'pb2Star1
        '
        Me.pb2Star1.BackgroundImage = CType(resources.GetObject("pb2Star1.BackgroundImage"), System.Drawing.Image)
        Me.pb2Star1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pb2Star1.Location = New System.Drawing.Point(409, 40)
        Me.pb2Star1.Name = "pb2Star1"
        Me.pb2Star1.Size = New System.Drawing.Size(28, 24)
        Me.pb2Star1.TabIndex = 1
        Me.pb2Star1.TabStop = False
        Me.TipsInterface.SetToolTip(Me.pb2Star1, "Мастерство игры")
        '
        'pb1Star1
        '
        Me.pb1Star1.BackgroundImage = My.Resources.Resources.star1
        Me.pb1Star1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pb1Star1.Location = New System.Drawing.Point(103, 40)
        Me.pb1Star1.Name = "pb1Star1"
        Me.pb1Star1.Size = New System.Drawing.Size(28, 24)
        Me.pb1Star1.TabIndex = 1
        Me.pb1Star1.TabStop = False
        Me.TipsInterface.SetToolTip(Me.pb1Star1, "Мастерство игры")
        '
        'pboxAchievementsStar5
        '
        Me.pboxAchievementsStar5.BackgroundImage = CType(resources.GetObject("pboxAchievementsStar5.BackgroundImage"), System.Drawing.Image)
        Me.pboxAchievementsStar5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pboxAchievementsStar5.Location = New System.Drawing.Point(365, 64)
        Me.pboxAchievementsStar5.Name = "pboxAchievementsStar5"
        Me.pboxAchievementsStar5.Size = New System.Drawing.Size(28, 24)
        Me.pboxAchievementsStar5.TabIndex = 8
        Me.pboxAchievementsStar5.TabStop = False
        Me.TipsInterface.SetToolTip(Me.pboxAchievementsStar5, "Мастерство игры")
        '
        'pboxAchievementsStar4
        '
        Me.pboxAchievementsStar4.BackgroundImage = CType(resources.GetObject("pboxAchievementsStar4.BackgroundImage"), System.Drawing.Image)
        Me.pboxAchievementsStar4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pboxAchievementsStar4.Location = New System.Drawing.Point(337, 64)
        Me.pboxAchievementsStar4.Name = "pboxAchievementsStar4"
        Me.pboxAchievementsStar4.Size = New System.Drawing.Size(28, 24)
        Me.pboxAchievementsStar4.TabIndex = 9
        Me.pboxAchievementsStar4.TabStop = False
        Me.TipsInterface.SetToolTip(Me.pboxAchievementsStar4, "Мастерство игры")
        '
        'pboxAchievementsStar2
        '
        Me.pboxAchievementsStar2.BackgroundImage = CType(resources.GetObject("pboxAchievementsStar2.BackgroundImage"), System.Drawing.Image)
        Me.pboxAchievementsStar2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pboxAchievementsStar2.Location = New System.Drawing.Point(281, 64)
        Me.pboxAchievementsStar2.Name = "pboxAchievementsStar2"
        Me.pboxAchievementsStar2.Size = New System.Drawing.Size(28, 24)
        Me.pboxAchievementsStar2.TabIndex = 10
        Me.pboxAchievementsStar2.TabStop = False
        Me.TipsInterface.SetToolTip(Me.pboxAchievementsStar2, "Мастерство игры")
        '
        'pboxAchievementsStar3
        '
        Me.pboxAchievementsStar3.BackgroundImage = CType(resources.GetObject("pboxAchievementsStar3.BackgroundImage"), System.Drawing.Image)
        Me.pboxAchievementsStar3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pboxAchievementsStar3.Location = New System.Drawing.Point(309, 64)
        Me.pboxAchievementsStar3.Name = "pboxAchievementsStar3"
        Me.pboxAchievementsStar3.Size = New System.Drawing.Size(28, 24)
        Me.pboxAchievementsStar3.TabIndex = 11
        Me.pboxAchievementsStar3.TabStop = False
        Me.TipsInterface.SetToolTip(Me.pboxAchievementsStar3, "Мастерство игры")
        '
        'pboxAchievementsStar1
        '
        Me.pboxAchievementsStar1.BackgroundImage = My.Resources.Resources.star1
        Me.pboxAchievementsStar1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pboxAchievementsStar1.Location = New System.Drawing.Point(253, 64)
        Me.pboxAchievementsStar1.Name = "pboxAchievementsStar1"
        Me.pboxAchievementsStar1.Size = New System.Drawing.Size(28, 24)
        Me.pboxAchievementsStar1.TabIndex = 12
        Me.pboxAchievementsStar1.TabStop = False
        Me.TipsInterface.SetToolTip(Me.pboxAchievementsStar1, "Мастерство игры")
        '
        'lblAchievementsCurrentStatus
        '
        Me.lblAchievementsCurrentStatus.AutoSize = True
        Me.lblAchievementsCurrentStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblAchievementsCurrentStatus.Font = New System.Drawing.Font("Segoe UI Semibold", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblAchievementsCurrentStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAchievementsCurrentStatus.Location = New System.Drawing.Point(245, 88)
        Me.lblAchievementsCurrentStatus.Name = "lblAchievementsCurrentStatus"
        Me.lblAchievementsCurrentStatus.Size = New System.Drawing.Size(260, 50)
        Me.lblAchievementsCurrentStatus.TabIndex = 6
        Me.lblAchievementsCurrentStatus.Text = "Начинающий"
        Me.lblAchievementsCurrentStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TipsInterface.SetToolTip(Me.lblAchievementsCurrentStatus, "Текущее звание")
        '
        'lblAchievementsNextStatusProgress
        '
        Me.lblAchievementsNextStatusProgress.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblAchievementsNextStatusProgress.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.lblAchievementsNextStatusProgress.Location = New System.Drawing.Point(636, 176)
        Me.lblAchievementsNextStatusProgress.Name = "lblAchievementsNextStatusProgress"
        Me.lblAchievementsNextStatusProgress.Size = New System.Drawing.Size(250, 37)
        Me.lblAchievementsNextStatusProgress.TabIndex = 7
        Me.lblAchievementsNextStatusProgress.Text = "Эксперт"
        Me.lblAchievementsNextStatusProgress.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TipsInterface.SetToolTip(Me.lblAchievementsNextStatusProgress, "Следующее звание")
        '
        'lblAchievementsPrevStatusProgress
        '
        Me.lblAchievementsPrevStatusProgress.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblAchievementsPrevStatusProgress.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.lblAchievementsPrevStatusProgress.Location = New System.Drawing.Point(150, 176)
        Me.lblAchievementsPrevStatusProgress.Name = "lblAchievementsPrevStatusProgress"
        Me.lblAchievementsPrevStatusProgress.Size = New System.Drawing.Size(250, 37)
        Me.lblAchievementsPrevStatusProgress.TabIndex = 7
        Me.lblAchievementsPrevStatusProgress.Text = "Специалист"
        Me.TipsInterface.SetToolTip(Me.lblAchievementsPrevStatusProgress, "Предыдущее звание")
        '
        'TimerTimeOF
        '
        Me.TimerTimeOF.Interval = 1000
        '
        'pbHangman
        '
        Me.pbHangman.BackColor = System.Drawing.Color.Transparent
        Me.pbHangman.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbHangman.Location = New System.Drawing.Point(3, 51)
        Me.pbHangman.Name = "pbHangman"
        Me.pbHangman.Size = New System.Drawing.Size(270, 451)
        Me.pbHangman.TabIndex = 1
        Me.pbHangman.TabStop = False
        '
        'pResult
        '
        Me.pResult.BackColor = System.Drawing.Color.Transparent
        Me.pResult.Controls.Add(Me.pb2Star5)
        Me.pResult.Controls.Add(Me.pb1Star5)
        Me.pResult.Controls.Add(Me.pb2Star4)
        Me.pResult.Controls.Add(Me.pb1Star4)
        Me.pResult.Controls.Add(Me.pb2Star2)
        Me.pResult.Controls.Add(Me.pb1Star2)
        Me.pResult.Controls.Add(Me.pb2Star3)
        Me.pResult.Controls.Add(Me.pb1Star3)
        Me.pResult.Controls.Add(Me.pb2Star1)
        Me.pResult.Controls.Add(Me.pb1Star1)
        Me.pResult.Controls.Add(Me.pb2AvatarRes)
        Me.pResult.Controls.Add(Me.pb1AvatarRes)
        Me.pResult.Controls.Add(Me.lblResPoint2)
        Me.pResult.Controls.Add(Me.lblGamer2Res)
        Me.pResult.Controls.Add(Me.lblResPoint1)
        Me.pResult.Controls.Add(Me.lblGamer1Res)
        Me.pResult.Location = New System.Drawing.Point(286, 54)
        Me.pResult.Name = "pResult"
        Me.pResult.Size = New System.Drawing.Size(612, 119)
        Me.pResult.TabIndex = 21
        Me.pResult.Visible = False
        '
        'pb2AvatarRes
        '
        Me.pb2AvatarRes.BackColor = System.Drawing.Color.Transparent
        Me.pb2AvatarRes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pb2AvatarRes.Location = New System.Drawing.Point(313, 8)
        Me.pb2AvatarRes.Name = "pb2AvatarRes"
        Me.pb2AvatarRes.Size = New System.Drawing.Size(90, 101)
        Me.pb2AvatarRes.TabIndex = 0
        Me.pb2AvatarRes.TabStop = False
        '
        'pb1AvatarRes
        '
        Me.pb1AvatarRes.BackColor = System.Drawing.Color.Transparent
        Me.pb1AvatarRes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pb1AvatarRes.Location = New System.Drawing.Point(7, 8)
        Me.pb1AvatarRes.Name = "pb1AvatarRes"
        Me.pb1AvatarRes.Size = New System.Drawing.Size(90, 101)
        Me.pb1AvatarRes.TabIndex = 0
        Me.pb1AvatarRes.TabStop = False
        '
        'lblResPoint2
        '
        Me.lblResPoint2.AutoSize = True
        Me.lblResPoint2.BackColor = System.Drawing.Color.Transparent
        Me.lblResPoint2.Font = New System.Drawing.Font("Segoe UI Semibold", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblResPoint2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblResPoint2.Location = New System.Drawing.Point(401, 64)
        Me.lblResPoint2.Name = "lblResPoint2"
        Me.lblResPoint2.Size = New System.Drawing.Size(43, 50)
        Me.lblResPoint2.TabIndex = 0
        Me.lblResPoint2.Text = "0"
        Me.lblResPoint2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGamer2Res
        '
        Me.lblGamer2Res.AutoSize = True
        Me.lblGamer2Res.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblGamer2Res.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblGamer2Res.Location = New System.Drawing.Point(403, 0)
        Me.lblGamer2Res.Name = "lblGamer2Res"
        Me.lblGamer2Res.Size = New System.Drawing.Size(114, 37)
        Me.lblGamer2Res.TabIndex = 0
        Me.lblGamer2Res.Text = "Игрок 2"
        Me.lblGamer2Res.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblResPoint1
        '
        Me.lblResPoint1.AutoSize = True
        Me.lblResPoint1.BackColor = System.Drawing.Color.Transparent
        Me.lblResPoint1.Font = New System.Drawing.Font("Segoe UI Semibold", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblResPoint1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblResPoint1.Location = New System.Drawing.Point(95, 64)
        Me.lblResPoint1.Name = "lblResPoint1"
        Me.lblResPoint1.Size = New System.Drawing.Size(43, 50)
        Me.lblResPoint1.TabIndex = 0
        Me.lblResPoint1.Text = "0"
        Me.lblResPoint1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGamer1Res
        '
        Me.lblGamer1Res.AutoSize = True
        Me.lblGamer1Res.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblGamer1Res.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblGamer1Res.Location = New System.Drawing.Point(97, 4)
        Me.lblGamer1Res.Name = "lblGamer1Res"
        Me.lblGamer1Res.Size = New System.Drawing.Size(114, 37)
        Me.lblGamer1Res.TabIndex = 0
        Me.lblGamer1Res.Text = "Игрок 1"
        Me.lblGamer1Res.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'panelGamer1
        '
        Me.panelGamer1.BackColor = System.Drawing.Color.Transparent
        Me.panelGamer1.Controls.Add(Me.lblLoose1)
        Me.panelGamer1.Controls.Add(Me.PictureBox3)
        Me.panelGamer1.Controls.Add(Me.lblWins1)
        Me.panelGamer1.Controls.Add(Me.PictureBox5)
        Me.panelGamer1.Controls.Add(Me.lblErrors1)
        Me.panelGamer1.Controls.Add(Me.PictureBox4)
        Me.panelGamer1.Controls.Add(Me.PictureBox2)
        Me.panelGamer1.Controls.Add(Me.lblPoints1)
        Me.panelGamer1.Controls.Add(Me.pb1Avatar)
        Me.panelGamer1.Controls.Add(Me.lblGamer1)
        Me.panelGamer1.Location = New System.Drawing.Point(286, 54)
        Me.panelGamer1.Name = "panelGamer1"
        Me.panelGamer1.Size = New System.Drawing.Size(300, 118)
        Me.panelGamer1.TabIndex = 22
        Me.panelGamer1.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.tick_shield
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox3.Location = New System.Drawing.Point(103, 81)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.Location = New System.Drawing.Point(208, 81)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox5.TabIndex = 2
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Location = New System.Drawing.Point(208, 50)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(103, 50)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'pb1Avatar
        '
        Me.pb1Avatar.BackColor = System.Drawing.Color.Transparent
        Me.pb1Avatar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pb1Avatar.Location = New System.Drawing.Point(7, 8)
        Me.pb1Avatar.Name = "pb1Avatar"
        Me.pb1Avatar.Size = New System.Drawing.Size(90, 101)
        Me.pb1Avatar.TabIndex = 0
        Me.pb1Avatar.TabStop = False
        '
        'panelGamer2
        '
        Me.panelGamer2.BackColor = System.Drawing.Color.Transparent
        Me.panelGamer2.Controls.Add(Me.lblLoose2)
        Me.panelGamer2.Controls.Add(Me.pb2Avatar)
        Me.panelGamer2.Controls.Add(Me.lblWins2)
        Me.panelGamer2.Controls.Add(Me.PictureBox10)
        Me.panelGamer2.Controls.Add(Me.lblErrors2)
        Me.panelGamer2.Controls.Add(Me.PictureBox7)
        Me.panelGamer2.Controls.Add(Me.PictureBox8)
        Me.panelGamer2.Controls.Add(Me.lblPoints2)
        Me.panelGamer2.Controls.Add(Me.PictureBox9)
        Me.panelGamer2.Controls.Add(Me.lblGamer2)
        Me.panelGamer2.Location = New System.Drawing.Point(586, 54)
        Me.panelGamer2.Name = "panelGamer2"
        Me.panelGamer2.Size = New System.Drawing.Size(306, 118)
        Me.panelGamer2.TabIndex = 23
        Me.panelGamer2.Visible = False
        '
        'pb2Avatar
        '
        Me.pb2Avatar.BackColor = System.Drawing.Color.Transparent
        Me.pb2Avatar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pb2Avatar.Location = New System.Drawing.Point(7, 8)
        Me.pb2Avatar.Name = "pb2Avatar"
        Me.pb2Avatar.Size = New System.Drawing.Size(90, 101)
        Me.pb2Avatar.TabIndex = 0
        Me.pb2Avatar.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.tick_shield
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox10.Location = New System.Drawing.Point(103, 81)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox10.TabIndex = 2
        Me.PictureBox10.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox7.Location = New System.Drawing.Point(103, 50)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox7.TabIndex = 2
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox8.Location = New System.Drawing.Point(206, 50)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox8.TabIndex = 2
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox9.Location = New System.Drawing.Point(206, 81)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox9.TabIndex = 2
        Me.PictureBox9.TabStop = False
        '
        'tlpUnion2
        '
        Me.tlpUnion2.BackColor = System.Drawing.Color.Transparent
        Me.tlpUnion2.Controls.Add(Me.PictureBox12)
        Me.tlpUnion2.Controls.Add(Me.PictureBox11)
        Me.tlpUnion2.Controls.Add(Me.lblTimeOf)
        Me.tlpUnion2.Controls.Add(Me.lblRoundOf)
        Me.tlpUnion2.Location = New System.Drawing.Point(3, 4)
        Me.tlpUnion2.Name = "tlpUnion2"
        Me.tlpUnion2.Size = New System.Drawing.Size(270, 44)
        Me.tlpUnion2.TabIndex = 25
        Me.tlpUnion2.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.tick_light_blue
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox12.Location = New System.Drawing.Point(3, 9)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(28, 24)
        Me.PictureBox12.TabIndex = 16
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.clock_select_remain
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox11.Location = New System.Drawing.Point(163, 9)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(28, 24)
        Me.PictureBox11.TabIndex = 15
        Me.PictureBox11.TabStop = False
        '
        'TimerAnimWin
        '
        Me.TimerAnimWin.Interval = 1
        '
        'TimerStrName
        '
        Me.TimerStrName.Enabled = True
        Me.TimerStrName.Interval = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.lblMessage)
        Me.Panel2.Location = New System.Drawing.Point(286, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(605, 40)
        Me.Panel2.TabIndex = 27
        '
        'tcJHangman
        '
        Me.tcJHangman.Controls.Add(Me.tpNew)
        Me.tcJHangman.Controls.Add(Me.tpGame)
        Me.tcJHangman.Controls.Add(Me.tpStat)
        Me.tcJHangman.Controls.Add(Me.tpAwards)
        Me.tcJHangman.Controls.Add(Me.tpLoading)
        Me.tcJHangman.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tcJHangman.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tcJHangman.Location = New System.Drawing.Point(0, 19)
        Me.tcJHangman.Name = "tcJHangman"
        Me.tcJHangman.SelectedIndex = 0
        Me.tcJHangman.Size = New System.Drawing.Size(915, 538)
        Me.tcJHangman.TabIndex = 29
        '
        'tpNew
        '
        Me.tpNew.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tpNew.Controls.Add(Me.panel5Rounds)
        Me.tpNew.Controls.Add(Me.panel5Description)
        Me.tpNew.Controls.Add(Me.panel3Words)
        Me.tpNew.Controls.Add(Me.panel2GamersNames)
        Me.tpNew.Controls.Add(Me.panel4Difficult)
        Me.tpNew.Controls.Add(Me.panel1Mode)
        Me.tpNew.Location = New System.Drawing.Point(4, 22)
        Me.tpNew.Name = "tpNew"
        Me.tpNew.Padding = New System.Windows.Forms.Padding(3)
        Me.tpNew.Size = New System.Drawing.Size(907, 512)
        Me.tpNew.TabIndex = 1
        Me.tpNew.Text = "Новая игра"
        '
        'panel5Rounds
        '
        Me.panel5Rounds.Controls.Add(Me.numCountGameRounds)
        Me.panel5Rounds.Controls.Add(Me.btnLimit4)
        Me.panel5Rounds.Controls.Add(Me.btnLimit3)
        Me.panel5Rounds.Controls.Add(Me.btnLimit2)
        Me.panel5Rounds.Controls.Add(Me.lblLimit)
        Me.panel5Rounds.Controls.Add(Me.btnLimit1)
        Me.panel5Rounds.Location = New System.Drawing.Point(657, 232)
        Me.panel5Rounds.Name = "panel5Rounds"
        Me.panel5Rounds.Size = New System.Drawing.Size(245, 139)
        Me.panel5Rounds.TabIndex = 9
        '
        'numCountGameRounds
        '
        Me.numCountGameRounds.BackColor = System.Drawing.Color.WhiteSmoke
        Me.numCountGameRounds.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numCountGameRounds.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.numCountGameRounds.ForeColor = System.Drawing.Color.DimGray
        Me.numCountGameRounds.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numCountGameRounds.Location = New System.Drawing.Point(125, 80)
        Me.numCountGameRounds.Maximum = New Decimal(New Integer() {998, 0, 0, 0})
        Me.numCountGameRounds.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numCountGameRounds.Name = "numCountGameRounds"
        Me.numCountGameRounds.ReadOnly = True
        Me.numCountGameRounds.Size = New System.Drawing.Size(48, 29)
        Me.numCountGameRounds.TabIndex = 2
        Me.numCountGameRounds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numCountGameRounds.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.numCountGameRounds.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'btnLimit4
        '
        Me.btnLimit4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnLimit4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnLimit4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLimit4.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnLimit4.ForeColor = System.Drawing.Color.DimGray
        Me.btnLimit4.Location = New System.Drawing.Point(121, 75)
        Me.btnLimit4.Name = "btnLimit4"
        Me.btnLimit4.Size = New System.Drawing.Size(114, 35)
        Me.btnLimit4.TabIndex = 2
        Me.btnLimit4.Text = "слов "
        Me.btnLimit4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimit4.UseVisualStyleBackColor = False
        '
        'btnLimit3
        '
        Me.btnLimit3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnLimit3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnLimit3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLimit3.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnLimit3.ForeColor = System.Drawing.Color.DimGray
        Me.btnLimit3.Location = New System.Drawing.Point(9, 75)
        Me.btnLimit3.Name = "btnLimit3"
        Me.btnLimit3.Size = New System.Drawing.Size(113, 35)
        Me.btnLimit3.TabIndex = 2
        Me.btnLimit3.Text = "50 слов"
        Me.btnLimit3.UseVisualStyleBackColor = False
        '
        'btnLimit2
        '
        Me.btnLimit2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnLimit2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnLimit2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLimit2.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnLimit2.ForeColor = System.Drawing.Color.DimGray
        Me.btnLimit2.Location = New System.Drawing.Point(121, 41)
        Me.btnLimit2.Name = "btnLimit2"
        Me.btnLimit2.Size = New System.Drawing.Size(114, 35)
        Me.btnLimit2.TabIndex = 2
        Me.btnLimit2.Text = "20 слов"
        Me.btnLimit2.UseVisualStyleBackColor = False
        '
        'lblLimit
        '
        Me.lblLimit.AutoSize = True
        Me.lblLimit.BackColor = System.Drawing.Color.Transparent
        Me.lblLimit.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLimit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblLimit.Location = New System.Drawing.Point(7, 6)
        Me.lblLimit.Name = "lblLimit"
        Me.lblLimit.Size = New System.Drawing.Size(197, 25)
        Me.lblLimit.TabIndex = 1
        Me.lblLimit.Text = "Количество раундов"
        '
        'btnLimit1
        '
        Me.btnLimit1.BackColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnLimit1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnLimit1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLimit1.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnLimit1.ForeColor = System.Drawing.Color.White
        Me.btnLimit1.Location = New System.Drawing.Point(9, 41)
        Me.btnLimit1.Name = "btnLimit1"
        Me.btnLimit1.Size = New System.Drawing.Size(113, 35)
        Me.btnLimit1.TabIndex = 2
        Me.btnLimit1.Text = "10 слов"
        Me.btnLimit1.UseVisualStyleBackColor = False
        '
        'panel5Description
        '
        Me.panel5Description.Controls.Add(Me.btnRules)
        Me.panel5Description.Controls.Add(Me.btnStartGame)
        Me.panel5Description.Controls.Add(Me.lblDescriptionGame)
        Me.panel5Description.Controls.Add(Me.Cancel_Button)
        Me.panel5Description.Controls.Add(Me.OK_Button)
        Me.panel5Description.Location = New System.Drawing.Point(6, 377)
        Me.panel5Description.Name = "panel5Description"
        Me.panel5Description.Size = New System.Drawing.Size(896, 147)
        Me.panel5Description.TabIndex = 10
        '
        'btnRules
        '
        Me.btnRules.Child = Nothing
        Me.btnRules.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnRules.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnRules.Image = Nothing
        Me.btnRules.Location = New System.Drawing.Point(651, 94)
        Me.btnRules.Name = "btnRules"
        Me.btnRules.Size = New System.Drawing.Size(239, 38)
        Me.btnRules.TabIndex = 9
        Me.btnRules.Text = "Правила игры..."
        '
        'btnStartGame
        '
        Me.btnStartGame.Child = Nothing
        Me.btnStartGame.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnStartGame.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnStartGame.Image = Nothing
        Me.btnStartGame.Location = New System.Drawing.Point(651, 9)
        Me.btnStartGame.Name = "btnStartGame"
        Me.btnStartGame.Size = New System.Drawing.Size(239, 79)
        Me.btnStartGame.Style = JollyHangman.ButtonChrome.StyleButton.Blue
        Me.btnStartGame.TabIndex = 9
        Me.btnStartGame.Text = "Играть"
        '
        'lblDescriptionGame
        '
        Me.lblDescriptionGame.BackColor = System.Drawing.Color.Transparent
        Me.lblDescriptionGame.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblDescriptionGame.Location = New System.Drawing.Point(8, 9)
        Me.lblDescriptionGame.Name = "lblDescriptionGame"
        Me.lblDescriptionGame.Size = New System.Drawing.Size(637, 130)
        Me.lblDescriptionGame.TabIndex = 5
        Me.lblDescriptionGame.Text = "Описание игры на одного игрока."
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Cancel_Button.Location = New System.Drawing.Point(758, 94)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(74, 21)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Выход"
        Me.Cancel_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'OK_Button
        '
        Me.OK_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(755, 35)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(80, 32)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Играть"
        Me.OK_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'panel3Words
        '
        Me.panel3Words.Controls.Add(Me.lbWords)
        Me.panel3Words.Controls.Add(Me.lblCategory)
        Me.panel3Words.Location = New System.Drawing.Point(345, 6)
        Me.panel3Words.Name = "panel3Words"
        Me.panel3Words.Size = New System.Drawing.Size(306, 365)
        Me.panel3Words.TabIndex = 11
        '
        'lbWords
        '
        Me.lbWords.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbWords.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbWords.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbWords.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.lbWords.FormattingEnabled = True
        Me.lbWords.ItemHeight = 25
        Me.lbWords.Items.AddRange(New Object() {"Нетематические", "География", "Животные", "Искусство", "Компьютеры и интернет", "Кулинария", "Музыка", "Одежда и обувь", "Растения", "Спорт", "Строительство и ремонт", "Техника и транспорт"})
        Me.lbWords.Location = New System.Drawing.Point(11, 37)
        Me.lbWords.Name = "lbWords"
        Me.lbWords.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lbWords.Size = New System.Drawing.Size(292, 325)
        Me.lbWords.TabIndex = 2
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.BackColor = System.Drawing.Color.Transparent
        Me.lblCategory.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblCategory.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblCategory.Location = New System.Drawing.Point(6, 6)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(151, 25)
        Me.lblCategory.TabIndex = 1
        Me.lblCategory.Text = "Категории слов"
        '
        'panel2GamersNames
        '
        Me.panel2GamersNames.BackColor = System.Drawing.Color.Transparent
        Me.panel2GamersNames.Controls.Add(Me.txtGamer2)
        Me.panel2GamersNames.Controls.Add(Me.txtGamer1)
        Me.panel2GamersNames.Controls.Add(Me.lblGamersNames)
        Me.panel2GamersNames.Location = New System.Drawing.Point(6, 232)
        Me.panel2GamersNames.Name = "panel2GamersNames"
        Me.panel2GamersNames.Size = New System.Drawing.Size(333, 139)
        Me.panel2GamersNames.TabIndex = 6
        '
        'txtGamer2
        '
        Me.txtGamer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGamer2.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtGamer2.Location = New System.Drawing.Point(12, 80)
        Me.txtGamer2.MaxLength = 14
        Me.txtGamer2.Name = "txtGamer2"
        Me.txtGamer2.ShortcutsEnabled = False
        Me.txtGamer2.Size = New System.Drawing.Size(299, 33)
        Me.txtGamer2.TabIndex = 2
        Me.txtGamer2.Visible = False
        '
        'txtGamer1
        '
        Me.txtGamer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGamer1.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtGamer1.Location = New System.Drawing.Point(12, 41)
        Me.txtGamer1.MaxLength = 14
        Me.txtGamer1.Name = "txtGamer1"
        Me.txtGamer1.ShortcutsEnabled = False
        Me.txtGamer1.Size = New System.Drawing.Size(299, 33)
        Me.txtGamer1.TabIndex = 2
        '
        'lblGamersNames
        '
        Me.lblGamersNames.AutoSize = True
        Me.lblGamersNames.BackColor = System.Drawing.Color.Transparent
        Me.lblGamersNames.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblGamersNames.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblGamersNames.Location = New System.Drawing.Point(7, 6)
        Me.lblGamersNames.Name = "lblGamersNames"
        Me.lblGamersNames.Size = New System.Drawing.Size(175, 25)
        Me.lblGamersNames.TabIndex = 1
        Me.lblGamersNames.Text = "Как вас называть?"
        '
        'panel4Difficult
        '
        Me.panel4Difficult.Controls.Add(Me.btnDifficultVeryLow)
        Me.panel4Difficult.Controls.Add(Me.btnDifficultLow)
        Me.panel4Difficult.Controls.Add(Me.btnDifficultNormal)
        Me.panel4Difficult.Controls.Add(Me.btnDifficultHigh)
        Me.panel4Difficult.Controls.Add(Me.lblDifficult)
        Me.panel4Difficult.Controls.Add(Me.btnDifficultVeryHigh)
        Me.panel4Difficult.Location = New System.Drawing.Point(657, 6)
        Me.panel4Difficult.Name = "panel4Difficult"
        Me.panel4Difficult.Size = New System.Drawing.Size(245, 220)
        Me.panel4Difficult.TabIndex = 12
        '
        'btnDifficultVeryLow
        '
        Me.btnDifficultVeryLow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDifficultVeryLow.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnDifficultVeryLow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDifficultVeryLow.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDifficultVeryLow.ForeColor = System.Drawing.Color.DimGray
        Me.btnDifficultVeryLow.Location = New System.Drawing.Point(9, 174)
        Me.btnDifficultVeryLow.Name = "btnDifficultVeryLow"
        Me.btnDifficultVeryLow.Size = New System.Drawing.Size(226, 35)
        Me.btnDifficultVeryLow.TabIndex = 2
        Me.btnDifficultVeryLow.Text = "Очень низкая"
        Me.btnDifficultVeryLow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDifficultVeryLow.UseVisualStyleBackColor = False
        '
        'btnDifficultLow
        '
        Me.btnDifficultLow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDifficultLow.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnDifficultLow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDifficultLow.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDifficultLow.ForeColor = System.Drawing.Color.DimGray
        Me.btnDifficultLow.Location = New System.Drawing.Point(9, 140)
        Me.btnDifficultLow.Name = "btnDifficultLow"
        Me.btnDifficultLow.Size = New System.Drawing.Size(226, 35)
        Me.btnDifficultLow.TabIndex = 2
        Me.btnDifficultLow.Text = "Низкая"
        Me.btnDifficultLow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDifficultLow.UseVisualStyleBackColor = False
        '
        'btnDifficultNormal
        '
        Me.btnDifficultNormal.BackColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnDifficultNormal.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnDifficultNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDifficultNormal.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDifficultNormal.ForeColor = System.Drawing.Color.White
        Me.btnDifficultNormal.Location = New System.Drawing.Point(9, 106)
        Me.btnDifficultNormal.Name = "btnDifficultNormal"
        Me.btnDifficultNormal.Size = New System.Drawing.Size(226, 35)
        Me.btnDifficultNormal.TabIndex = 2
        Me.btnDifficultNormal.Text = "Средняя"
        Me.btnDifficultNormal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDifficultNormal.UseVisualStyleBackColor = False
        '
        'btnDifficultHigh
        '
        Me.btnDifficultHigh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDifficultHigh.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnDifficultHigh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDifficultHigh.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDifficultHigh.ForeColor = System.Drawing.Color.DimGray
        Me.btnDifficultHigh.Location = New System.Drawing.Point(9, 72)
        Me.btnDifficultHigh.Name = "btnDifficultHigh"
        Me.btnDifficultHigh.Size = New System.Drawing.Size(226, 35)
        Me.btnDifficultHigh.TabIndex = 2
        Me.btnDifficultHigh.Text = "Высокая"
        Me.btnDifficultHigh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDifficultHigh.UseVisualStyleBackColor = False
        '
        'lblDifficult
        '
        Me.lblDifficult.AutoSize = True
        Me.lblDifficult.BackColor = System.Drawing.Color.Transparent
        Me.lblDifficult.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblDifficult.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDifficult.Location = New System.Drawing.Point(7, 6)
        Me.lblDifficult.Name = "lblDifficult"
        Me.lblDifficult.Size = New System.Drawing.Size(110, 25)
        Me.lblDifficult.TabIndex = 1
        Me.lblDifficult.Text = "Сложность"
        '
        'btnDifficultVeryHigh
        '
        Me.btnDifficultVeryHigh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDifficultVeryHigh.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnDifficultVeryHigh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDifficultVeryHigh.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDifficultVeryHigh.ForeColor = System.Drawing.Color.DimGray
        Me.btnDifficultVeryHigh.Location = New System.Drawing.Point(9, 38)
        Me.btnDifficultVeryHigh.Name = "btnDifficultVeryHigh"
        Me.btnDifficultVeryHigh.Size = New System.Drawing.Size(226, 35)
        Me.btnDifficultVeryHigh.TabIndex = 2
        Me.btnDifficultVeryHigh.Text = "Очень высокая"
        Me.btnDifficultVeryHigh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDifficultVeryHigh.UseVisualStyleBackColor = False
        '
        'panel1Mode
        '
        Me.panel1Mode.BackColor = System.Drawing.Color.Transparent
        Me.panel1Mode.Controls.Add(Me.btn2Players)
        Me.panel1Mode.Controls.Add(Me.btn1Player)
        Me.panel1Mode.Controls.Add(Me.lblGameMode)
        Me.panel1Mode.Location = New System.Drawing.Point(6, 6)
        Me.panel1Mode.Name = "panel1Mode"
        Me.panel1Mode.Size = New System.Drawing.Size(333, 220)
        Me.panel1Mode.TabIndex = 13
        '
        'btn2Players
        '
        Me.btn2Players.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn2Players.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btn2Players.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn2Players.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn2Players.ForeColor = System.Drawing.Color.DimGray
        Me.btn2Players.Location = New System.Drawing.Point(12, 72)
        Me.btn2Players.Name = "btn2Players"
        Me.btn2Players.Size = New System.Drawing.Size(299, 35)
        Me.btn2Players.TabIndex = 2
        Me.btn2Players.Text = "2 игрока"
        Me.btn2Players.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn2Players.UseVisualStyleBackColor = False
        '
        'btn1Player
        '
        Me.btn1Player.BackColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btn1Player.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btn1Player.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1Player.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn1Player.ForeColor = System.Drawing.Color.White
        Me.btn1Player.Location = New System.Drawing.Point(12, 37)
        Me.btn1Player.Name = "btn1Player"
        Me.btn1Player.Size = New System.Drawing.Size(299, 35)
        Me.btn1Player.TabIndex = 2
        Me.btn1Player.Text = "1 игрок"
        Me.btn1Player.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn1Player.UseVisualStyleBackColor = False
        '
        'lblGameMode
        '
        Me.lblGameMode.AutoSize = True
        Me.lblGameMode.BackColor = System.Drawing.Color.Transparent
        Me.lblGameMode.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblGameMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblGameMode.Location = New System.Drawing.Point(7, 6)
        Me.lblGameMode.Name = "lblGameMode"
        Me.lblGameMode.Size = New System.Drawing.Size(121, 25)
        Me.lblGameMode.TabIndex = 1
        Me.lblGameMode.Text = "Режим игры"
        '
        'tpGame
        '
        Me.tpGame.Controls.Add(Me.tlpUnion2)
        Me.tpGame.Controls.Add(Me.pbHangman)
        Me.tpGame.Controls.Add(Me.Panel2)
        Me.tpGame.Controls.Add(Me.pResult)
        Me.tpGame.Controls.Add(Me.pLetters)
        Me.tpGame.Controls.Add(Me.panelGamer2)
        Me.tpGame.Controls.Add(Me.panelGamer1)
        Me.tpGame.Controls.Add(Me.pWords)
        Me.tpGame.Controls.Add(Me.btnContinue)
        Me.tpGame.Controls.Add(Me.btnSkip)
        Me.tpGame.Controls.Add(Me.btnAllWord)
        Me.tpGame.Location = New System.Drawing.Point(4, 22)
        Me.tpGame.Name = "tpGame"
        Me.tpGame.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGame.Size = New System.Drawing.Size(907, 512)
        Me.tpGame.TabIndex = 0
        Me.tpGame.Text = "Игра"
        Me.tpGame.UseVisualStyleBackColor = True
        '
        'btnContinue
        '
        Me.btnContinue.Child = Nothing
        Me.btnContinue.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnContinue.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnContinue.Image = Nothing
        Me.btnContinue.Location = New System.Drawing.Point(288, 466)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(167, 46)
        Me.btnContinue.Style = JollyHangman.ButtonChrome.StyleButton.Blue
        Me.btnContinue.TabIndex = 28
        Me.btnContinue.Text = "Продолжить"
        '
        'btnSkip
        '
        Me.btnSkip.Child = Nothing
        Me.btnSkip.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnSkip.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSkip.Image = Nothing
        Me.btnSkip.Location = New System.Drawing.Point(729, 466)
        Me.btnSkip.Name = "btnSkip"
        Me.btnSkip.Size = New System.Drawing.Size(165, 46)
        Me.btnSkip.Style = JollyHangman.ButtonChrome.StyleButton.Blue
        Me.btnSkip.TabIndex = 28
        Me.btnSkip.Text = "Пропустить слово"
        '
        'btnAllWord
        '
        Me.btnAllWord.Child = Nothing
        Me.btnAllWord.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnAllWord.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnAllWord.Image = Nothing
        Me.btnAllWord.Location = New System.Drawing.Point(461, 466)
        Me.btnAllWord.Name = "btnAllWord"
        Me.btnAllWord.Size = New System.Drawing.Size(262, 46)
        Me.btnAllWord.Style = JollyHangman.ButtonChrome.StyleButton.Blue
        Me.btnAllWord.TabIndex = 28
        Me.btnAllWord.Text = "Назвать слово целиком"
        '
        'tpStat
        '
        Me.tpStat.BackColor = System.Drawing.Color.White
        Me.tpStat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tpStat.Controls.Add(Me.Label2)
        Me.tpStat.Controls.Add(Me.lvStat)
        Me.tpStat.Location = New System.Drawing.Point(4, 22)
        Me.tpStat.Name = "tpStat"
        Me.tpStat.Size = New System.Drawing.Size(907, 512)
        Me.tpStat.TabIndex = 2
        Me.tpStat.Text = "Статистика"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semilight", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 30)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Журнал"
        '
        'lvStat
        '
        Me.lvStat.BackColor = System.Drawing.Color.White
        Me.lvStat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStat.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ch0Number, Me.ch1DateTime, Me.ch2Rounds, Me.ch3Category, Me.ch4Difficult, Me.ch5Gamer1, Me.ch6Points, Me.ch7Gamer2, Me.ch8Points2, Me.ch9Wins, Me.ch10Loose, Me.ch11Wins2, Me.ch12Loose2, Me.ch13AllErrors1, Me.ch14AllErrors2, Me.ch15Time1, Me.ch16Time2, Me.ch17AllTime, Me.ch18MF1, Me.ch19MF2, Me.ch20Mode, Me.ch21Skip1, Me.ch22Skip2, Me.ch23WordsCount1, Me.ch24WordsCount2, Me.ch25AllWords1, Me.ch26AllWords2})
        Me.lvStat.ContextMenuStrip = Me.CtxStat
        Me.lvStat.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lvStat.Font = New System.Drawing.Font("Segoe UI Semilight", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lvStat.FullRowSelect = True
        Me.lvStat.GridLines = True
        Me.lvStat.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvStat.HideSelection = False
        Me.lvStat.Location = New System.Drawing.Point(0, 26)
        Me.lvStat.MultiSelect = False
        Me.lvStat.Name = "lvStat"
        Me.lvStat.ShowGroups = False
        Me.lvStat.ShowItemToolTips = True
        Me.lvStat.Size = New System.Drawing.Size(907, 486)
        Me.lvStat.TabIndex = 10
        Me.lvStat.UseCompatibleStateImageBehavior = False
        Me.lvStat.View = System.Windows.Forms.View.Details
        '
        'ch0Number
        '
        Me.ch0Number.Text = "№"
        Me.ch0Number.Width = 45
        '
        'ch1DateTime
        '
        Me.ch1DateTime.Text = "Дата / Время"
        Me.ch1DateTime.Width = 140
        '
        'ch2Rounds
        '
        Me.ch2Rounds.Text = "Раунды"
        Me.ch2Rounds.Width = 65
        '
        'ch3Category
        '
        Me.ch3Category.Text = "Категории"
        Me.ch3Category.Width = 180
        '
        'ch4Difficult
        '
        Me.ch4Difficult.Text = "Сложность"
        Me.ch4Difficult.Width = 120
        '
        'ch5Gamer1
        '
        Me.ch5Gamer1.Text = "Игрок 1"
        Me.ch5Gamer1.Width = 90
        '
        'ch6Points
        '
        Me.ch6Points.Text = "Баллы"
        '
        'ch7Gamer2
        '
        Me.ch7Gamer2.Text = "Игрок 2"
        Me.ch7Gamer2.Width = 90
        '
        'ch8Points2
        '
        Me.ch8Points2.Text = "Баллы"
        '
        'ch9Wins
        '
        Me.ch9Wins.Text = "Победы (1)"
        Me.ch9Wins.Width = 0
        '
        'ch10Loose
        '
        Me.ch10Loose.Text = "Поражения (1)"
        Me.ch10Loose.Width = 0
        '
        'ch11Wins2
        '
        Me.ch11Wins2.Text = "Победы (2)"
        Me.ch11Wins2.Width = 0
        '
        'ch12Loose2
        '
        Me.ch12Loose2.Text = "Поражения (2)"
        Me.ch12Loose2.Width = 0
        '
        'ch13AllErrors1
        '
        Me.ch13AllErrors1.Text = "Всего ошибок 1 игрока"
        Me.ch13AllErrors1.Width = 0
        '
        'ch14AllErrors2
        '
        Me.ch14AllErrors2.Text = "Всего ошибок 2 игрока"
        Me.ch14AllErrors2.Width = 0
        '
        'ch15Time1
        '
        Me.ch15Time1.Text = "Общее время 1 игрока"
        Me.ch15Time1.Width = 0
        '
        'ch16Time2
        '
        Me.ch16Time2.Text = "Общее время 2 игрока"
        Me.ch16Time2.Width = 0
        '
        'ch17AllTime
        '
        Me.ch17AllTime.Text = "Общее время игры"
        Me.ch17AllTime.Width = 0
        '
        'ch18MF1
        '
        Me.ch18MF1.Text = "Пол 1 игрока"
        Me.ch18MF1.Width = 0
        '
        'ch19MF2
        '
        Me.ch19MF2.Text = "Пол 2 игрока"
        Me.ch19MF2.Width = 0
        '
        'ch20Mode
        '
        Me.ch20Mode.Text = "Режим игры"
        Me.ch20Mode.Width = 0
        '
        'ch21Skip1
        '
        Me.ch21Skip1.Text = "Пропусков 1"
        Me.ch21Skip1.Width = 0
        '
        'ch22Skip2
        '
        Me.ch22Skip2.Text = "Пропусков 2"
        Me.ch22Skip2.Width = 0
        '
        'ch23WordsCount1
        '
        Me.ch23WordsCount1.Text = "Всего показано 1"
        Me.ch23WordsCount1.Width = 0
        '
        'ch24WordsCount2
        '
        Me.ch24WordsCount2.Text = "Всего показано 2"
        Me.ch24WordsCount2.Width = 0
        '
        'ch25AllWords1
        '
        Me.ch25AllWords1.Text = "Названо целиком 1"
        Me.ch25AllWords1.Width = 0
        '
        'ch26AllWords2
        '
        Me.ch26AllWords2.Text = "Названо целиком 2"
        Me.ch26AllWords2.Width = 0
        '
        'CtxStat
        '
        Me.CtxStat.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CtxStat.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CtxStatMore})
        Me.CtxStat.Name = "CtxStat"
        Me.CtxStat.Size = New System.Drawing.Size(168, 28)
        '
        'CtxStatMore
        '
        Me.CtxStatMore.Name = "CtxStatMore"
        Me.CtxStatMore.Size = New System.Drawing.Size(167, 24)
        Me.CtxStatMore.Text = "Подробнее..."
        '
        'tpAwards
        '
        Me.tpAwards.BackColor = System.Drawing.Color.White
        Me.tpAwards.Controls.Add(Me.lblCurrentLevelText)
        Me.tpAwards.Controls.Add(Me.lblCurrentLevel)
        Me.tpAwards.Controls.Add(Me.Panel1)
        Me.tpAwards.Controls.Add(Me.pboxAchievementsStar5)
        Me.tpAwards.Controls.Add(Me.pboxAchievementsStar4)
        Me.tpAwards.Controls.Add(Me.pboxAchievementsStar2)
        Me.tpAwards.Controls.Add(Me.pboxAchievementsStar3)
        Me.tpAwards.Controls.Add(Me.pboxAchievementsStar1)
        Me.tpAwards.Controls.Add(Me.pboxAchievementsGamer)
        Me.tpAwards.Controls.Add(Me.lblAchievementsCurrentStatus)
        Me.tpAwards.Controls.Add(Me.lblAchievementsNextStatusProgress)
        Me.tpAwards.Controls.Add(Me.lblAchievementsCurrentCounter)
        Me.tpAwards.Controls.Add(Me.lblAchievementsPrevStatusProgress)
        Me.tpAwards.Controls.Add(Me.lblToDo)
        Me.tpAwards.Controls.Add(Me.lblAchievementsGamerName)
        Me.tpAwards.Controls.Add(Me.pbarGameProgress)
        Me.tpAwards.Controls.Add(Me.lvAchievements)
        Me.tpAwards.Controls.Add(Me.lblAchievementsTitle)
        Me.tpAwards.Location = New System.Drawing.Point(4, 22)
        Me.tpAwards.Name = "tpAwards"
        Me.tpAwards.Size = New System.Drawing.Size(907, 512)
        Me.tpAwards.TabIndex = 3
        Me.tpAwards.Text = "Достижения"
        '
        'lblCurrentLevelText
        '
        Me.lblCurrentLevelText.AutoSize = True
        Me.lblCurrentLevelText.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentLevelText.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblCurrentLevelText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCurrentLevelText.Location = New System.Drawing.Point(768, 29)
        Me.lblCurrentLevelText.Name = "lblCurrentLevelText"
        Me.lblCurrentLevelText.Size = New System.Drawing.Size(122, 37)
        Me.lblCurrentLevelText.TabIndex = 15
        Me.lblCurrentLevelText.Text = "Уровень"
        Me.lblCurrentLevelText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrentLevel
        '
        Me.lblCurrentLevel.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentLevel.Font = New System.Drawing.Font("Segoe UI Semibold", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblCurrentLevel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCurrentLevel.Location = New System.Drawing.Point(790, 86)
        Me.lblCurrentLevel.Name = "lblCurrentLevel"
        Me.lblCurrentLevel.Size = New System.Drawing.Size(102, 50)
        Me.lblCurrentLevel.TabIndex = 15
        Me.lblCurrentLevel.Text = "100"
        Me.lblCurrentLevel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lbGamersList)
        Me.Panel1.Location = New System.Drawing.Point(0, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(142, 488)
        Me.Panel1.TabIndex = 13
        '
        'lbGamersList
        '
        Me.lbGamersList.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.lbGamersList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbGamersList.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbGamersList.FormattingEnabled = True
        Me.lbGamersList.ItemHeight = 20
        Me.lbGamersList.Location = New System.Drawing.Point(10, 3)
        Me.lbGamersList.Name = "lbGamersList"
        Me.lbGamersList.Size = New System.Drawing.Size(128, 460)
        Me.lbGamersList.TabIndex = 2
        '
        'pboxAchievementsGamer
        '
        Me.pboxAchievementsGamer.BackColor = System.Drawing.Color.Transparent
        Me.pboxAchievementsGamer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pboxAchievementsGamer.Location = New System.Drawing.Point(157, 32)
        Me.pboxAchievementsGamer.Name = "pboxAchievementsGamer"
        Me.pboxAchievementsGamer.Size = New System.Drawing.Size(90, 101)
        Me.pboxAchievementsGamer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pboxAchievementsGamer.TabIndex = 5
        Me.pboxAchievementsGamer.TabStop = False
        '
        'lblAchievementsCurrentCounter
        '
        Me.lblAchievementsCurrentCounter.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblAchievementsCurrentCounter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAchievementsCurrentCounter.Location = New System.Drawing.Point(406, 180)
        Me.lblAchievementsCurrentCounter.Name = "lblAchievementsCurrentCounter"
        Me.lblAchievementsCurrentCounter.Size = New System.Drawing.Size(201, 37)
        Me.lblAchievementsCurrentCounter.TabIndex = 7
        Me.lblAchievementsCurrentCounter.Text = "Угадано 9000 слов"
        Me.lblAchievementsCurrentCounter.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblToDo
        '
        Me.lblToDo.AutoSize = True
        Me.lblToDo.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblToDo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblToDo.Location = New System.Drawing.Point(150, 231)
        Me.lblToDo.Name = "lblToDo"
        Me.lblToDo.Size = New System.Drawing.Size(84, 25)
        Me.lblToDo.TabIndex = 7
        Me.lblToDo.Text = "Задания"
        Me.lblToDo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAchievementsGamerName
        '
        Me.lblAchievementsGamerName.AutoSize = True
        Me.lblAchievementsGamerName.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblAchievementsGamerName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAchievementsGamerName.Location = New System.Drawing.Point(247, 28)
        Me.lblAchievementsGamerName.Name = "lblAchievementsGamerName"
        Me.lblAchievementsGamerName.Size = New System.Drawing.Size(104, 37)
        Me.lblAchievementsGamerName.TabIndex = 7
        Me.lblAchievementsGamerName.Text = "Алексей"
        Me.lblAchievementsGamerName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pbarGameProgress
        '
        Me.pbarGameProgress.Location = New System.Drawing.Point(157, 145)
        Me.pbarGameProgress.Name = "pbarGameProgress"
        Me.pbarGameProgress.Size = New System.Drawing.Size(723, 28)
        Me.pbarGameProgress.TabIndex = 3
        '
        'lvAchievements
        '
        Me.lvAchievements.AutoArrange = False
        Me.lvAchievements.BackColor = System.Drawing.Color.White
        Me.lvAchievements.BackgroundImageTiled = True
        Me.lvAchievements.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvAchievements.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chAward, Me.chAName})
        Me.lvAchievements.Font = New System.Drawing.Font("Segoe UI Semilight", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lvAchievements.FullRowSelect = True
        Me.lvAchievements.GridLines = True
        Me.lvAchievements.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvAchievements.HideSelection = False
        Me.lvAchievements.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6})
        Me.lvAchievements.LargeImageList = Me.ImgAwards
        Me.lvAchievements.Location = New System.Drawing.Point(120, 267)
        Me.lvAchievements.MultiSelect = False
        Me.lvAchievements.Name = "lvAchievements"
        Me.lvAchievements.Size = New System.Drawing.Size(784, 242)
        Me.lvAchievements.SmallImageList = Me.ImgAwards
        Me.lvAchievements.StateImageList = Me.ImgAwards
        Me.lvAchievements.TabIndex = 1
        Me.lvAchievements.TileSize = New System.Drawing.Size(350, 55)
        Me.lvAchievements.UseCompatibleStateImageBehavior = False
        Me.lvAchievements.View = System.Windows.Forms.View.Tile
        '
        'chAward
        '
        Me.chAward.Text = "Достижение"
        Me.chAward.Width = 600
        '
        'chAName
        '
        Me.chAName.Text = "Игрок"
        Me.chAName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chAName.Width = 80
        '
        'ImgAwards
        '
        Me.ImgAwards.ImageStream = CType(resources.GetObject("ImgAwards.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgAwards.TransparentColor = System.Drawing.Color.Transparent
        Me.ImgAwards.Images.SetKeyName(0, "accept_button.png")
        Me.ImgAwards.Images.SetKeyName(1, "delete.png")
        '
        'lblAchievementsTitle
        '
        Me.lblAchievementsTitle.AutoSize = True
        Me.lblAchievementsTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblAchievementsTitle.Font = New System.Drawing.Font("Segoe UI Semilight", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblAchievementsTitle.Location = New System.Drawing.Point(8, 0)
        Me.lblAchievementsTitle.Name = "lblAchievementsTitle"
        Me.lblAchievementsTitle.Size = New System.Drawing.Size(129, 30)
        Me.lblAchievementsTitle.TabIndex = 0
        Me.lblAchievementsTitle.Text = "Достижения"
        '
        'tpLoading
        '
        Me.tpLoading.BackColor = System.Drawing.Color.White
        Me.tpLoading.Controls.Add(Me.pbLoadingStatus)
        Me.tpLoading.Controls.Add(Me.lblLoadingStatus)
        Me.tpLoading.Location = New System.Drawing.Point(4, 22)
        Me.tpLoading.Name = "tpLoading"
        Me.tpLoading.Size = New System.Drawing.Size(907, 512)
        Me.tpLoading.TabIndex = 4
        Me.tpLoading.Text = "Загрузка"
        '
        'pbLoadingStatus
        '
        Me.pbLoadingStatus.Location = New System.Drawing.Point(153, 247)
        Me.pbLoadingStatus.Name = "pbLoadingStatus"
        Me.pbLoadingStatus.Size = New System.Drawing.Size(607, 32)
        Me.pbLoadingStatus.TabIndex = 32
        '
        'lblLoadingStatus
        '
        Me.lblLoadingStatus.AutoSize = True
        Me.lblLoadingStatus.Font = New System.Drawing.Font("Segoe UI Semilight", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLoadingStatus.Location = New System.Drawing.Point(148, 202)
        Me.lblLoadingStatus.Name = "lblLoadingStatus"
        Me.lblLoadingStatus.Size = New System.Drawing.Size(110, 30)
        Me.lblLoadingStatus.TabIndex = 31
        Me.lblLoadingStatus.Text = "Загрузка..."
        '
        'toolsJH
        '
        Me.toolsJH.AutoSize = False
        Me.toolsJH.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.toolsJH.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.toolsJH.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNew, Me.tsbStat, Me.tsbAchievements, Me.tsSep1, Me.tsbHelpMain, Me.tsbSounds, Me.tsSep3, Me.tsbOptions, Me.btnClearStat, Me.tsSep2})
        Me.toolsJH.Location = New System.Drawing.Point(0, 0)
        Me.toolsJH.Name = "toolsJH"
        Me.toolsJH.Padding = New System.Windows.Forms.Padding(5, 0, 1, 0)
        Me.toolsJH.Size = New System.Drawing.Size(915, 34)
        Me.toolsJH.Stretch = True
        Me.toolsJH.TabIndex = 30
        Me.toolsJH.Text = "JollyHangman"
        '
        'tsbNew
        '
        Me.tsbNew.Font = New System.Drawing.Font("Segoe UI Semilight", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tsbNew.Image = My.Resources.Resources.toggle_expand
        Me.tsbNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNew.Name = "tsbNew"
        Me.tsbNew.Size = New System.Drawing.Size(113, 31)
        Me.tsbNew.Text = "Новая игра"
        '
        'tsbStat
        '
        Me.tsbStat.Font = New System.Drawing.Font("Segoe UI Semilight", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tsbStat.Image = My.Resources.Resources.report
        Me.tsbStat.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbStat.Name = "tsbStat"
        Me.tsbStat.Size = New System.Drawing.Size(90, 31)
        Me.tsbStat.Text = "Журнал"
        '
        'tsbAchievements
        '
        Me.tsbAchievements.Font = New System.Drawing.Font("Segoe UI Semilight", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tsbAchievements.Image = My.Resources.Resources.pedestal
        Me.tsbAchievements.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAchievements.Name = "tsbAchievements"
        Me.tsbAchievements.Size = New System.Drawing.Size(119, 31)
        Me.tsbAchievements.Text = "Достижения"
        '
        'tsSep1
        '
        Me.tsSep1.Name = "tsSep1"
        Me.tsSep1.Size = New System.Drawing.Size(6, 34)
        '
        'tsbHelpMain
        '
        Me.tsbHelpMain.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbHelp, Me.tsbDonate, Me.tsbBugreport, Me.tsbFeedback, Me.ToolStripMenuItem1, Me.tsbAbout, Me.tsbCheckUpdate})
        Me.tsbHelpMain.Font = New System.Drawing.Font("Segoe UI Semilight", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tsbHelpMain.Image = My.Resources.Resources.help1
        Me.tsbHelpMain.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbHelpMain.Name = "tsbHelpMain"
        Me.tsbHelpMain.Size = New System.Drawing.Size(103, 31)
        Me.tsbHelpMain.Text = "Справка"
        '
        'tsbHelp
        '
        Me.tsbHelp.Image = My.Resources.Resources.help1
        Me.tsbHelp.Name = "tsbHelp"
        Me.tsbHelp.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.tsbHelp.Size = New System.Drawing.Size(258, 24)
        Me.tsbHelp.Text = "Справка и поддержка..."
        '
        'tsbDonate
        '
        Me.tsbDonate.Image = My.Resources.Resources.heart
        Me.tsbDonate.Name = "tsbDonate"
        Me.tsbDonate.Size = New System.Drawing.Size(258, 24)
        Me.tsbDonate.Text = "Пожертвовать..."
        '
        'tsbBugreport
        '
        Me.tsbBugreport.Image = My.Resources.Resources.bug_report
        Me.tsbBugreport.Name = "tsbBugreport"
        Me.tsbBugreport.Size = New System.Drawing.Size(258, 24)
        Me.tsbBugreport.Text = "Сообщить об ошибке..."
        '
        'tsbFeedback
        '
        Me.tsbFeedback.Name = "tsbFeedback"
        Me.tsbFeedback.Size = New System.Drawing.Size(258, 24)
        Me.tsbFeedback.Text = "Отзывы и предложения..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(255, 6)
        '
        'tsbAbout
        '
        Me.tsbAbout.Image = My.Resources.Resources.information
        Me.tsbAbout.Name = "tsbAbout"
        Me.tsbAbout.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.tsbAbout.Size = New System.Drawing.Size(258, 24)
        Me.tsbAbout.Text = "Об игре..."
        '
        'tsbCheckUpdate
        '
        Me.tsbCheckUpdate.Image = My.Resources.Resources.inbox_download
        Me.tsbCheckUpdate.Name = "tsbCheckUpdate"
        Me.tsbCheckUpdate.Size = New System.Drawing.Size(258, 24)
        Me.tsbCheckUpdate.Text = "Проверить обновление..."
        '
        'tsbSounds
        '
        Me.tsbSounds.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSounds.CheckOnClick = True
        Me.tsbSounds.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSounds.Image = My.Resources.Resources.sound
        Me.tsbSounds.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSounds.Name = "tsbSounds"
        Me.tsbSounds.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.tsbSounds.Size = New System.Drawing.Size(38, 31)
        Me.tsbSounds.Text = "Звуки"
        '
        'tsSep3
        '
        Me.tsSep3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsSep3.Name = "tsSep3"
        Me.tsSep3.Size = New System.Drawing.Size(6, 34)
        '
        'tsbOptions
        '
        Me.tsbOptions.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbOptions.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbOptions.Image = My.Resources.Resources.cog
        Me.tsbOptions.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbOptions.Name = "tsbOptions"
        Me.tsbOptions.Size = New System.Drawing.Size(28, 31)
        Me.tsbOptions.Text = "Настройки"
        '
        'btnClearStat
        '
        Me.btnClearStat.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnClearStat.Font = New System.Drawing.Font("Segoe UI Semilight", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnClearStat.Image = My.Resources.Resources.cross
        Me.btnClearStat.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClearStat.Name = "btnClearStat"
        Me.btnClearStat.Size = New System.Drawing.Size(98, 31)
        Me.btnClearStat.Text = "Очистить"
        '
        'tsSep2
        '
        Me.tsSep2.Name = "tsSep2"
        Me.tsSep2.Size = New System.Drawing.Size(6, 34)
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkRate = 500
        Me.ErrorProvider1.ContainerControl = Me
        '
        'TimerUpd
        '
        Me.TimerUpd.Interval = 1000
        '
        'FrmHangman
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(915, 557)
        Me.Controls.Add(Me.toolsJH)
        Me.Controls.Add(Me.tcJHangman)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmHangman"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jolly Hangman (Игра Виселица)"
        Me.pLetters.ResumeLayout(False)
        Me.pWords.ResumeLayout(False)
        CType(Me.pb2Star5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb1Star5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb2Star4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb1Star4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb2Star2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb1Star2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb2Star3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb1Star3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb2Star1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb1Star1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxAchievementsStar5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxAchievementsStar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxAchievementsStar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxAchievementsStar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxAchievementsStar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHangman, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pResult.ResumeLayout(False)
        Me.pResult.PerformLayout()
        CType(Me.pb2AvatarRes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb1AvatarRes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelGamer1.ResumeLayout(False)
        Me.panelGamer1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb1Avatar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelGamer2.ResumeLayout(False)
        Me.panelGamer2.PerformLayout()
        CType(Me.pb2Avatar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpUnion2.ResumeLayout(False)
        Me.tlpUnion2.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.tcJHangman.ResumeLayout(False)
        Me.tpNew.ResumeLayout(False)
        Me.panel5Rounds.ResumeLayout(False)
        Me.panel5Rounds.PerformLayout()
        CType(Me.numCountGameRounds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel5Description.ResumeLayout(False)
        Me.panel3Words.ResumeLayout(False)
        Me.panel3Words.PerformLayout()
        Me.panel2GamersNames.ResumeLayout(False)
        Me.panel2GamersNames.PerformLayout()
        Me.panel4Difficult.ResumeLayout(False)
        Me.panel4Difficult.PerformLayout()
        Me.panel1Mode.ResumeLayout(False)
        Me.panel1Mode.PerformLayout()
        Me.tpGame.ResumeLayout(False)
        Me.tpStat.ResumeLayout(False)
        Me.tpStat.PerformLayout()
        Me.CtxStat.ResumeLayout(False)
        Me.tpAwards.ResumeLayout(False)
        Me.tpAwards.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.pboxAchievementsGamer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpLoading.ResumeLayout(False)
        Me.tpLoading.PerformLayout()
        Me.toolsJH.ResumeLayout(False)
        Me.toolsJH.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
