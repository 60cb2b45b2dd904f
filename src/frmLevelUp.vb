''' <summary>
''' Shows a level-up splash whose background colour and label fonts animate on a timer, and which
''' closes itself when the animation ends or when the form or any of its five labels is clicked.
''' Loading checks the options held by FrmHangman; when animation is on, it resets that form's
''' AnimStep and stops its TimerAnimWin before starting TimerLevelUp. Each tick advances iAnim, and
''' that one counter drives both the red channel of the background and the font pulses of
''' lblLevelUp3 and lblLevelUp5. A sound plays once the form is first shown.
''' </summary>
Public Class frmLevelUp
    Public cSounds As New ClassSounds
    '-------------------------------------------------------------
    '       ПЕРЕМЕННЫЕ МОДУЛЯ

    Dim iR As Byte = 134 : Dim iG As Byte = 159 : Dim iB As Byte = 195
    ''' <summary>
    ''' Tick counter whose value range picks the animation phase; it starts at 0, so the first tick
    ''' sees 1, and the closing tick sets it back to 0.
    ''' </summary>
    Dim iAnim As Integer 'анимированный фон

    '-------------------------------------------------------------
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds the window-class drop-shadow style to whatever class style the base form
            ' already uses.
            cp.ClassStyle = cp.ClassStyle Or &H20000 'CS_DROPSHADOW
            Return cp
        End Get
    End Property


    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Setting DialogResult lets a caller of ShowDialog read which button ended the dialog.
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub


    '-------------------------------------------------------------------------
    '   ЗАГРУЗКА ФОРМЫ
    '-------------------------------------------------------------------------
    Private Sub frmLevelUp_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Without animation no timer starts, so the splash stays until it is clicked.
        If FrmHangman.cOptions.bAnimation = True Then
            'с анимацией
            FrmHangman.AnimStep = 0
            FrmHangman.TimerAnimWin.Enabled = False
            TimerLevelUp.Enabled = True
        End If

    End Sub

    '------------------------------------------------------
    '   СОРБАТЫВАНИЕ ПРИ КЛИКЕ
    '------------------------------------------------------
    Private Sub frmLevelUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Click, lblLevelUp1.Click, lblLevelUp2.Click, lblLevelUp3.Click, lblLevelUp4.Click, lblLevelUp5.Click
        ' A click ends the splash at once, even in the middle of the animation.
        Me.Close()
        Me.Dispose()
    End Sub

    '------------------------------------------------------
    '       АНИМАЦИЯ ТАЙМЕР
    '------------------------------------------------------
    Private Sub TimerLevelUp_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerLevelUp.Tick

        '------------------------------------------------
        '   ПЕРЕХОД ЦВЕТОВ ФОНА
        iAnim += 1
        ' Red rises from 134 for 119 ticks to 253, then falls for 253 ticks to 0 at tick 372,
        ' which keeps the Byte within 0..255. Tick 373 sets it to 1, resets the counter and closes
        ' the form. Moving a range bound can push iR past a Byte's limits and raise an overflow
        ' error.
        Select Case iAnim
            Case 1 To 119
                ' Resetting here makes each run start from the same shade, whatever value iR held
                ' before.
                If iAnim = 1 Then iR = 134
                iR += 1
            Case 120 To 372
                iR -= 1
            Case 373 To 506
                iR += 1
                iAnim = 0
                Me.Close()
                Me.Dispose()
        End Select

        '----------------------------------------
        '   ПРЕДСМЕРТНЫЕ СУДОРОГИ
        ' The fonts that a tick replaces are freed below.
        Dim oldFont3 As Font = lblLevelUp3.Font : Dim oldFont5 As Font = lblLevelUp5.Font
        ' The old fonts are captured first because each new font is sized from the label's current
        ' one. Only a font that was actually replaced is disposed at the end.
        Select Case iAnim

            ' Ten 20-tick halves alternately shrink and grow the font by 1 point per tick, so
            ' after tick 200 lblLevelUp3 is back at its starting size. The starting size must
            ' exceed 20 points, since a Font needs a positive size.
            Case 1 To 20
                lblLevelUp3.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp3.Font.Size - 1, FontStyle.Regular)
            Case 21 To 40
                lblLevelUp3.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp3.Font.Size + 1, FontStyle.Regular)
            Case 41 To 60
                lblLevelUp3.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp3.Font.Size - 1, FontStyle.Regular)
            Case 61 To 80
                lblLevelUp3.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp3.Font.Size + 1, FontStyle.Regular)
            Case 81 To 100
                lblLevelUp3.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp3.Font.Size - 1, FontStyle.Regular)
            Case 101 To 120
                lblLevelUp3.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp3.Font.Size + 1, FontStyle.Regular)
            Case 121 To 140
                lblLevelUp3.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp3.Font.Size - 1, FontStyle.Regular)
            Case 141 To 160
                lblLevelUp3.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp3.Font.Size + 1, FontStyle.Regular)
            Case 161 To 180
                lblLevelUp3.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp3.Font.Size - 1, FontStyle.Regular)
            Case 181 To 200
                lblLevelUp3.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp3.Font.Size + 1, FontStyle.Regular)

        End Select

        '--------------------------
        '       ОСТАЛЬНЫЕ ТЕКСТЫ
        Select Case iAnim
            ' The first phase lasts six ticks and the later ones ten, so lblLevelUp5 ends 4 points
            ' larger than it started: -6 +10 -10 +10 -10 +10.
            Case 100 To 105
                lblLevelUp5.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp5.Font.Size - 1, FontStyle.Regular)
            Case 106 To 115
                lblLevelUp5.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp5.Font.Size + 1, FontStyle.Regular)
            Case 116 To 125
                lblLevelUp5.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp5.Font.Size - 1, FontStyle.Regular)
            Case 126 To 135
                lblLevelUp5.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp5.Font.Size + 1, FontStyle.Regular)
            Case 136 To 145
                lblLevelUp5.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp5.Font.Size - 1, FontStyle.Regular)
            Case 146 To 155
                lblLevelUp5.Font = New System.Drawing.Font("Segoe UI Semilight", lblLevelUp5.Font.Size + 1, FontStyle.Regular)
        End Select
        ' On ticks outside every range the label keeps its font, so the font still in use is not
        ' disposed.
        If lblLevelUp3.Font IsNot oldFont3 Then oldFont3.Dispose()
        If lblLevelUp5.Font IsNot oldFont5 Then oldFont5.Dispose()


        '------------------------
        '       KRASIVAPHONA
        Me.BackColor = Color.FromArgb(iR, iG, iB)

    End Sub

    Private Sub frmLevelUp_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
        ' This runs on Shown, so the sound plays whether or not the animation option is on.
        cSounds.SoundSelector = 10
        cSounds.SoundEffects()

    End Sub
End Class
