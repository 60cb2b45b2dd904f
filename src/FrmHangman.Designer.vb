<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmHangman
    Inherits System.Windows.Forms.Form

    Private WordsCounter As Integer
    Public GamerName1 As String
    Public GamerName2 As String
    Public WinOrLoose As Boolean
    Public WordGame1 As String
    Public WordLetter1 As Char
    Public WordLetter2 As Char
    Public WordLetter3 As Char
    Public WordLetter4 As Char
    Public WordLetter5 As Char
    Public WordLetter6 As Char
    Public WordLetter7 As Char
    Public WordLetter8 As Char
    Public WordLetter9 As Char
    Public WordLetter10 As Char
    Public WordLetter11 As Char
    Public AllWord As String
    Public ErrorsCount As Byte
    Public ErrorsCount2 As Byte
    Public ErrorsCountFull As Short
    Public ErrorsCountFull2 As Short
    Public StepsNum As Byte
    Public PointsCount As Integer
    Public PointsCount2 As Integer
    Public WinsCount As Short
    Public WinsCount2 As Short
    Public LooseCount As Short
    Public LooseCount2 As Short
    Public WhoGamer As String
    Public TimeOf As Date
    Public TimeFull1 As Date
    Public TimeFull2 As Date
    Public TimeFull As Date
    Public AllLettersMessage As String
    Public iTypeMode As Byte
    Public SkippedCount1 As Short
    Public SkippedCount2 As Short
    Public AllWordCount1 As Short
    Public AllWordCount2 As Short
    Public StMore As Integer
    Public SelectedWord As Integer
    Public CountGameRounds As Integer
    Public DifficultLevel As Byte
    Public CheckLevelUp As Integer
    Public BackToAwardsSection As Boolean
    Public ConfirmNum As Byte
    Private WordCompleteStep As Byte
    Public CountL10n As String
    Public NumCountGameRoundsL10n As String
    Public WordsCounterStatByPlayerL10n As String
    Public AnimStep As Integer
    'Является обязательной для конструктора форм Windows Forms
    Dim components As System.ComponentModel.IContainer

    '-------------------------------------
    '-------------------------------------
    ' Controls for Main Form
    '-------------------------------------
    '-------------------------------------
    Friend WithEvents pbHangman As PictureBox
    Friend WithEvents pLetters As Panel
    Friend WithEvents cmd4 As Button
    Friend WithEvents cmd5 As Button
    Friend WithEvents cmd8 As Button
    Friend WithEvents cmd6 As Button
    Friend WithEvents cmd9 As Button
    Friend WithEvents cmd7 As Button
    Friend WithEvents cmd10 As Button
    Friend WithEvents cmd11 As Button
    Friend WithEvents cmd23 As Button
    Friend WithEvents cmd24 As Button
    Friend WithEvents cmd12 As Button
    Friend WithEvents cmd13 As Button
    Friend WithEvents cmd26 As Button
    Friend WithEvents cmd1 As Button
    Friend WithEvents cmd15 As Button
    Friend WithEvents cmd27 As Button
    Friend WithEvents cmd2 As Button
    Friend WithEvents cmd16 As Button
    Friend WithEvents cmd25 As Button
    Friend WithEvents cmd14 As Button
    Friend WithEvents cmd30 As Button
    Friend WithEvents cmd19 As Button
    Friend WithEvents cmd28 As Button
    Friend WithEvents cmd3 As Button
    Friend WithEvents cmd17 As Button
    Friend WithEvents cmd31 As Button
    Friend WithEvents cmd20 As Button
    Friend WithEvents cmd29 As Button
    Friend WithEvents cmd18 As Button
    Friend WithEvents cmd32 As Button
    Friend WithEvents cmd21 As Button
    Friend WithEvents cmd33 As Button
    Friend WithEvents cmd22 As Button
    Friend WithEvents pWords As Panel
    Friend WithEvents lbl11 As Label
    Friend WithEvents lbl10 As Label
    Friend WithEvents lbl9 As Label
    Friend WithEvents lbl8 As Label
    Friend WithEvents lbl7 As Label
    Friend WithEvents lbl6 As Label
    Friend WithEvents lbl5 As Label
    Friend WithEvents lbl4 As Label
    Friend WithEvents lbl3 As Label
    Friend WithEvents lbl2 As Label
    Friend WithEvents lbl1 As Label
    Friend WithEvents lblLoose1 As Label
    Friend WithEvents lblWins1 As Label
    Friend WithEvents lblErrors1 As Label
    Friend WithEvents lblPoints1 As Label
    Friend WithEvents lblGamer1 As Label
    Friend WithEvents lblLoose2 As Label
    Friend WithEvents lblWins2 As Label
    Friend WithEvents lblErrors2 As Label
    Friend WithEvents lblPoints2 As Label
    Friend WithEvents lblGamer2 As Label
    Friend WithEvents lblRoundOf As Label
    Friend WithEvents lblTimeOf As Label
    Friend WithEvents lblMessage As Label
    Friend WithEvents TipsInterface As ToolTip
    Friend WithEvents TimerTimeOF As Timer
    Friend WithEvents pResult As Panel
    Friend WithEvents lblResPoint2 As Label
    Friend WithEvents lblGamer2Res As Label
    Friend WithEvents lblResPoint1 As Label
    Friend WithEvents lblGamer1Res As Label
    Friend WithEvents panelGamer1 As Panel
    Friend WithEvents pb1Avatar As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents panelGamer2 As Panel
    Friend WithEvents pb2Avatar As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents tlpUnion2 As Panel
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents pb2AvatarRes As PictureBox
    Friend WithEvents pb1AvatarRes As PictureBox
    Friend WithEvents pb1Star5 As PictureBox
    Friend WithEvents pb1Star4 As PictureBox
    Friend WithEvents pb1Star2 As PictureBox
    Friend WithEvents pb1Star3 As PictureBox
    Friend WithEvents pb1Star1 As PictureBox
    Friend WithEvents pb2Star1 As PictureBox
    Friend WithEvents pb2Star3 As PictureBox
    Friend WithEvents pb2Star2 As PictureBox
    Friend WithEvents pb2Star4 As PictureBox
    Friend WithEvents pb2Star5 As PictureBox
    Friend WithEvents TimerAnimWin As Timer
    Friend WithEvents TimerStrName As Timer
    Friend WithEvents Panel2 As Panel
    Friend WithEvents btnSkip As ButtonChrome
    Friend WithEvents btnAllWord As ButtonChrome
    Friend WithEvents btnContinue As ButtonChrome
    Friend WithEvents tcJHangman As TabControl
    Friend WithEvents tpGame As TabPage
    Friend WithEvents tpNew As TabPage
    Friend WithEvents tpStat As TabPage
    Friend WithEvents lvStat As ListView
    Friend WithEvents ch1DateTime As ColumnHeader
    Friend WithEvents ch5Gamer1 As ColumnHeader
    Friend WithEvents ch2Rounds As ColumnHeader
    Friend WithEvents ch6Points As ColumnHeader
    Friend WithEvents ch9Wins As ColumnHeader
    Friend WithEvents ch10Loose As ColumnHeader
    Friend WithEvents ch7Gamer2 As ColumnHeader
    Friend WithEvents toolsJH As ToolStrip
    Friend WithEvents tsbNew As ToolStripButton
    Friend WithEvents tsSep1 As ToolStripSeparator
    Friend WithEvents tsbStat As ToolStripButton
    Friend WithEvents panel5Rounds As Panel
    Friend WithEvents lblLimit As Label
    Friend WithEvents numCountGameRounds As NumericUpDown
    Friend WithEvents panel5Description As Panel
    Friend WithEvents btnRules As ButtonChrome
    Friend WithEvents btnStartGame As ButtonChrome
    Friend WithEvents lblDescriptionGame As Label
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents OK_Button As Button
    Friend WithEvents panel3Words As Panel
    Friend WithEvents lbWords As ListBox
    Friend WithEvents lblCategory As Label
    Friend WithEvents panel4Difficult As Panel
    Friend WithEvents lblDifficult As Label
    Friend WithEvents panel1Mode As Panel
    Friend WithEvents lblGameMode As Label
    Friend WithEvents panel2GamersNames As Panel
    Friend WithEvents txtGamer2 As TextBox
    Friend WithEvents txtGamer1 As TextBox
    Friend WithEvents lblGamersNames As Label
    Friend WithEvents tsbHelpMain As ToolStripDropDownButton
    Friend WithEvents tsbHelp As ToolStripMenuItem
    Friend WithEvents tsbDonate As ToolStripMenuItem
    Friend WithEvents tsbBugreport As ToolStripMenuItem
    Friend WithEvents tsbFeedback As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents tsbAbout As ToolStripMenuItem
    Friend WithEvents btnClearStat As ToolStripButton
    Friend WithEvents ch8Points2 As ColumnHeader
    Friend WithEvents ch11Wins2 As ColumnHeader
    Friend WithEvents ch12Loose2 As ColumnHeader
    Friend WithEvents tsbSounds As ToolStripButton
    Friend WithEvents ch3Category As ColumnHeader
    Friend WithEvents ch4Difficult As ColumnHeader
    Friend WithEvents ch0Number As ColumnHeader
    Friend WithEvents tsSep3 As ToolStripSeparator
    Friend WithEvents tsSep2 As ToolStripSeparator
    Friend WithEvents tpAwards As TabPage
    Friend WithEvents lblAchievementsTitle As Label
    Friend WithEvents lvAchievements As ListView
    Friend WithEvents chAward As ColumnHeader
    Friend WithEvents chAName As ColumnHeader
    Friend WithEvents ImgAwards As ImageList
    Friend WithEvents tsbAchievements As ToolStripButton
    Friend WithEvents Label2 As Label
    Friend WithEvents CtxStat As ContextMenuStrip
    Friend WithEvents CtxStatMore As ToolStripMenuItem
    Friend WithEvents ch13AllErrors1 As ColumnHeader
    Friend WithEvents ch14AllErrors2 As ColumnHeader
    Friend WithEvents ch15Time1 As ColumnHeader
    Friend WithEvents ch16Time2 As ColumnHeader
    Friend WithEvents ch17AllTime As ColumnHeader
    Friend WithEvents ch18MF1 As ColumnHeader
    Friend WithEvents ch19MF2 As ColumnHeader
    Friend WithEvents ch20Mode As ColumnHeader
    Friend WithEvents ch21Skip1 As ColumnHeader
    Friend WithEvents ch22Skip2 As ColumnHeader
    Friend WithEvents ch23WordsCount1 As ColumnHeader
    Friend WithEvents ch24WordsCount2 As ColumnHeader
    Friend WithEvents ch25AllWords1 As ColumnHeader
    Friend WithEvents ch26AllWords2 As ColumnHeader
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents tsbOptions As ToolStripButton
    Friend WithEvents btn1Player As Button
    Friend WithEvents btn2Players As Button
    Friend WithEvents TimerUpd As Timer
    Friend WithEvents lbGamersList As ListBox
    Friend WithEvents pbarGameProgress As ProgressBar
    Friend WithEvents pboxAchievementsStar5 As PictureBox
    Friend WithEvents pboxAchievementsStar4 As PictureBox
    Friend WithEvents pboxAchievementsStar2 As PictureBox
    Friend WithEvents pboxAchievementsStar3 As PictureBox
    Friend WithEvents pboxAchievementsStar1 As PictureBox
    Friend WithEvents pboxAchievementsGamer As PictureBox
    Friend WithEvents lblAchievementsCurrentStatus As Label
    Friend WithEvents lblAchievementsGamerName As Label
    Friend WithEvents lblAchievementsNextStatusProgress As Label
    Friend WithEvents lblAchievementsPrevStatusProgress As Label
    Friend WithEvents lblToDo As Label
    Friend WithEvents lblAchievementsCurrentCounter As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents btnLimit4 As Button
    Friend WithEvents btnLimit3 As Button
    Friend WithEvents btnLimit2 As Button
    Friend WithEvents btnLimit1 As Button
    Friend WithEvents btnDifficultVeryLow As Button
    Friend WithEvents btnDifficultLow As Button
    Friend WithEvents btnDifficultNormal As Button
    Friend WithEvents btnDifficultHigh As Button
    Friend WithEvents btnDifficultVeryHigh As Button
    Friend WithEvents lblCurrentLevelText As Label
    Friend WithEvents lblCurrentLevel As Label
    Friend WithEvents BgwLoadStatAndWords As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblLoadingStatus As Label
    Friend WithEvents tpLoading As TabPage
    Friend WithEvents pbLoadingStatus As ProgressBar
    Friend WithEvents BgwUpdateAchievements As System.ComponentModel.BackgroundWorker
    Friend WithEvents tsbCheckUpdate As ToolStripMenuItem
End Class
