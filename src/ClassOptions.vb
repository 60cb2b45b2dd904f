''' <summary>
''' Keeps the game's settings in public fields, stores them as a fourteen-line UTF-8 text file under
''' the user's application data folder, and applies them to FrmHangman's controls. LoadOptions fills
''' the fields, the two player-name boxes and the round counter from the file. ApplyOptions then
''' turns the mode, difficulty and limit indexes into form state and button highlighting.
''' SaveOptions writes the same values back in the same line order. That order must stay identical
''' in both methods, since each value is found only by its position.
''' </summary>
Public Class ClassOptions
    'about filename and path for file "Options.txt"
    Public sPathOptions As String = System.IO.Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData), "") + "\JollyHangman\options.txt"

    'variables for store game options
    Public BackgroundNum As Byte

    Public CheckUpdate As Boolean
    Public bAnimation As Boolean        'enable animation
    Public bSounds As Boolean           'enable sounds
    Public bAutoDifficult As Boolean    'enable autodifficult
    Public ShowScreenBoard As Boolean   'enable visible screenboard
    Public DefaultQwertyScreenBoard As Boolean    'enable standart QWERTY type screenboard or  enable dozens-type screenboard ("пачками")
    Public bSelectedMode As Byte      'selected game mode (0-1player/1-2players)
    Public bSelectedDifficult As Byte  'selected difficult level
    Public bSelectedLimit As Byte 'selected limit level
    Public bHelpDocSource As Byte 'source dir for help document
    ''' <summary>
    ''' Each line is converted implicitly to its field's type, so Booleans must read as text such as
    ''' True or False and numbers as plain digits, as SaveOptions writes them. A missing file, fewer
    ''' than fourteen lines, or any value that fails to convert jumps to the Catch, where every
    ''' field is assigned again.
    ''' </summary>
    Sub LoadOptions()
        With FrmHangman
            Try
                'загружаем настройки
                Dim sRead As String() = IO.File.ReadAllLines(sPathOptions, System.Text.Encoding.UTF8)
                bSounds = sRead(0)
                .txtGamer1.Text = sRead(1)
                .txtGamer2.Text = sRead(2)
                BackgroundNum = sRead(3)
                CheckUpdate = sRead(4)
                bAutoDifficult = sRead(5)
                bAnimation = sRead(6)
                ShowScreenBoard = sRead(7)
                DefaultQwertyScreenBoard = sRead(8)
                bSelectedMode = sRead(9)
                bSelectedDifficult = sRead(10)
                bSelectedLimit = sRead(11)
                ' Setting Value outside the control's Minimum to Maximum range throws, which also
                ' sends control to the Catch.
                .numCountGameRounds.Value = sRead(12)
                bHelpDocSource = sRead(13)
            Catch ex As Exception
                ' Lines 0–4 keep what the file holds, as far as it can be read; a missing file,
                ' line or value leaves the start's defaults for the rest.
                bSounds = True : .txtGamer1.Text = "" : .txtGamer2.Text = "" : BackgroundNum = 0 : CheckUpdate = False
                ' Defaults are set on the line above first, so a read that stops part way still
                ' leaves each of these five fields with a value.
                Try
                    Dim sRead As String() = IO.File.ReadAllLines(sPathOptions, System.Text.Encoding.UTF8)
                    bSounds = sRead(0)
                    .txtGamer1.Text = sRead(1)
                    .txtGamer2.Text = sRead(2)
                    BackgroundNum = sRead(3)
                    CheckUpdate = sRead(4)
                Catch
                End Try
                ' Difficulty 2 is the middle entry, which ApplyOptions maps to DifficultLevel 3
                ' and btnDifficultNormal. Limit 0 means 10 rounds, and 100 only fills the
                ' custom-limit counter.
                bAutoDifficult = False
                bAnimation = True
                ShowScreenBoard = False
                DefaultQwertyScreenBoard = True
                bSelectedMode = 0
                bSelectedDifficult = 2
                bSelectedLimit = 0
                .numCountGameRounds.Value = 100
                bHelpDocSource = 0
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Must run after LoadOptions, since it reads the fields and the counter that loading sets.
    ''' Each Select sets SelectedButtonId_NewGame again, so afterwards it holds the limit's id, 7 to
    ''' 10, when bSelectedLimit is in range.
    ''' </summary>
    Sub ApplyOptions()
        With FrmHangman
            'применяем настройки
            .tsbSounds.Checked = bSounds
            Dim arbImages = {My.Resources.background1, My.Resources.background2, My.Resources.background3}
            ' BackgroundNum indexes a three-entry array, so only 0 to 2 are accepted and any other
            ' stored value makes this line throw.
            .tpGame.BackgroundImage = arbImages(BackgroundNum)
            'применяем выбор режима
            Select Case bSelectedMode
                Case 0              'одиночная игры
                    .iTypeMode = 0
                    .btn1Player.ForeColor = Color.White
                    .btn1Player.BackColor = Color.FromArgb(134, 159, 195)
                    .btn1Player.FlatAppearance.MouseOverBackColor = Color.FromArgb(120, 143, 175)
                    .btn2Players.ForeColor = Color.DimGray
                    .btn2Players.BackColor = Color.WhiteSmoke
                    .btn2Players.FlatAppearance.MouseOverBackColor = Color.FromArgb(220, 220, 220)
                    .cNewGame.SelectedButtonId_NewGame = 0
                    .lblGamer2.Visible = False
                    .txtGamer2.Visible = False
                    .cNewGame.strDesc1 = "Вы играете в одиночку. Ведется счет, сохраняется статистика, осуществляется контроль времени на игру."
                Case 1              'игра вдвоем
                    .iTypeMode = 1
                    .btn1Player.ForeColor = Color.DimGray
                    .btn1Player.BackColor = Color.WhiteSmoke
                    .btn1Player.FlatAppearance.MouseOverBackColor = Color.FromArgb(220, 220, 220)
                    .btn2Players.ForeColor = Color.White
                    .btn2Players.BackColor = Color.FromArgb(134, 159, 195)
                    .btn2Players.FlatAppearance.MouseOverBackColor = Color.FromArgb(120, 143, 175)
                    .cNewGame.SelectedButtonId_NewGame = 1
                    .lblGamer2.Visible = True
                    .txtGamer2.Visible = True
                    .cNewGame.strDesc1 = "Вы играете вдвоем. Ведется счет, сохраняется статистика, осуществляется контроль времени на игру."
            End Select
            'применяем выбор сложности
            Dim arbDifficultBut() As Button = {.btnDifficultVeryHigh, .btnDifficultHigh, .btnDifficultNormal, .btnDifficultLow, .btnDifficultVeryLow}
            ' DifficultLevel runs opposite to the index, 5 minus bSelectedDifficult, matching
            ' arbDifficultBut, which lists the buttons from hardest to easiest. For example, index
            ' 3 gives level 2 and highlights btnDifficultLow. An index above 4 leaves
            ' DifficultLevel and strDesc2 unchanged.
            Select Case bSelectedDifficult
                Case 0
                    .DifficultLevel = 5
                    .cNewGame.SelectedButtonId_NewGame = 2
                    .cNewGame.strDesc2 = "Можно допустить 6 ошибок до проигрыша, подсказок нет."
                Case 1
                    .DifficultLevel = 4
                    .cNewGame.SelectedButtonId_NewGame = 3
                    .cNewGame.strDesc2 = "Можно допустить 6 ошибок до проигрыша, дается 1 подсказка в слове."
                Case 2
                    .DifficultLevel = 3
                    .cNewGame.SelectedButtonId_NewGame = 4
                    .cNewGame.strDesc2 = "Можно допустить 6 ошибок до проигрыша, дается 2 подсказки в слове."
                Case 3
                    .DifficultLevel = 2
                    .cNewGame.SelectedButtonId_NewGame = 5
                    .cNewGame.strDesc2 = "Можно допустить 7 ошибок до проигрыша, дается от 1 до 3-х подсказок в слове."
                Case 4
                    .DifficultLevel = 1
                    .cNewGame.SelectedButtonId_NewGame = 6
                    .cNewGame.strDesc2 = "Можно допустить 8 ошибок до проигрыша, дается от 2 до 3-х подсказок в слове."
            End Select

            ' Highlights the one button whose position equals bSelectedDifficult and greys the
            ' rest; an out-of-range index greys all five.
            For i = 0 To 4
                If i = bSelectedDifficult Then
                    arbDifficultBut(i).ForeColor = Color.White
                    arbDifficultBut(i).BackColor = Color.FromArgb(134, 159, 195)
                    arbDifficultBut(i).FlatAppearance.MouseOverBackColor = Color.FromArgb(120, 143, 175)
                Else
                    arbDifficultBut(i).ForeColor = Color.DimGray
                    arbDifficultBut(i).BackColor = Color.WhiteSmoke
                    arbDifficultBut(i).FlatAppearance.MouseOverBackColor = Color.FromArgb(220, 220, 220)
                End If
            Next
            'применяем выбор лимита раундов в игре
            Dim arbLimitBut() As Button = {.btnLimit1, .btnLimit2, .btnLimit3, .btnLimit4}
            Select Case bSelectedLimit
                Case 0
                    .CountGameRounds = 10
                    .cNewGame.SelectedButtonId_NewGame = 7
                Case 1
                    .CountGameRounds = 20
                    .cNewGame.SelectedButtonId_NewGame = 8
                Case 2
                    .CountGameRounds = 50
                    .cNewGame.SelectedButtonId_NewGame = 9
                Case 3
                    .CountGameRounds = .numCountGameRounds.Value
                    .cNewGame.SelectedButtonId_NewGame = 10
            End Select

            For i = 0 To 3
                If i = bSelectedLimit Then
                    arbLimitBut(i).ForeColor = Color.White
                    arbLimitBut(i).BackColor = Color.FromArgb(134, 159, 195)
                    arbLimitBut(i).FlatAppearance.MouseOverBackColor = Color.FromArgb(120, 143, 175)
                Else
                    arbLimitBut(i).ForeColor = Color.DimGray
                    arbLimitBut(i).BackColor = Color.WhiteSmoke
                    arbLimitBut(i).FlatAppearance.MouseOverBackColor = Color.FromArgb(220, 220, 220)
                End If
                ' These lines run on every pass, so after the loop the numeric box carries the
                ' colors of the last entry, btnLimit4, which is highlighted only for the custom
                ' limit.
                .numCountGameRounds.ForeColor = arbLimitBut(i).ForeColor
                .numCountGameRounds.BackColor = arbLimitBut(i).BackColor
            Next
            Select Case .iTypeMode
                Case 0
                    .cNewGame.strDesc4 = "В этой игре вы угадаете " & .CountGameRounds.ToString & " " & .NumCountGameRoundsL10n & "."
                Case 1
                    ' In two-player mode each player guesses half the rounds; for example, a limit
                    ' of 20 shows по 10.
                    .cNewGame.strDesc4 = "В этой игре вы угадаете по " & (.CountGameRounds / 2).ToString & " " & .NumCountGameRoundsL10n & "."
            End Select
            .cNewGame.NewGameDescription()
        End With
    End Sub
    ''' <summary>
    ''' Writes the fields in the order LoadOptions reads them. Booleans and Bytes become text by
    ''' implicit conversion, for example True and 2, which loading converts back.
    ''' </summary>
    Sub SaveOptions()
        With FrmHangman
            'сохраняем настройки
            Try
                Dim arsLines(13) As String
                arsLines(0) = bSounds
                arsLines(1) = .txtGamer1.Text
                arsLines(2) = .txtGamer2.Text
                arsLines(3) = BackgroundNum
                arsLines(4) = CheckUpdate
                arsLines(5) = bAutoDifficult
                arsLines(6) = bAnimation
                arsLines(7) = ShowScreenBoard
                arsLines(8) = DefaultQwertyScreenBoard
                arsLines(9) = bSelectedMode
                arsLines(10) = bSelectedDifficult
                arsLines(11) = bSelectedLimit
                arsLines(12) = .numCountGameRounds.Value
                arsLines(13) = bHelpDocSource
                ' WriteAllLines replaces the whole file. If writing fails, for example when the
                ' JollyHangman folder does not exist, the empty Catch drops the error and nothing
                ' is saved.
                IO.File.WriteAllLines(sPathOptions, arsLines, System.Text.Encoding.UTF8)
            Catch
            End Try
        End With
    End Sub
End Class
