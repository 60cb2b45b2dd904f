Imports JollyHangman

''' <summary>
''' Starts the program's main form as My.MyApplication does, on a fresh folder under HOME, and
''' pumps messages while the form works.
''' </summary>
Module Program

    Public ReadOnly Property DataFolder As String
        Get
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "JollyHangman")
        End Get
    End Property

    Public ReadOnly Property Form As FrmHangman
        Get
            Return Global.JollyHangman.My.MyProject.Forms.FrmHangman
        End Get
    End Property

    ''' <summary>
    ''' Closes the last main form and shows a new one: on an empty folder when fresh, else on the
    ''' given log and options (sounds off by default: Mono slows down with every sound it plays here).
    ''' After an update check earlier in the same process, Mono now and then throws inside the form's
    ''' Load (a control collection changed under it) and closes the form; it is then started again.
    ''' </summary>
    Public Function Start(Optional statLines As String() = Nothing, Optional optionLines As String() = Nothing, Optional fresh As Boolean = False) As FrmHangman
        For attempt = 1 To 3
            Global.JollyHangman.My.MyProject.Forms.FrmHangman = Nothing
            If Directory.Exists(DataFolder) Then Directory.Delete(DataFolder, True)
            If Not fresh Then
                Directory.CreateDirectory(DataFolder)
                File.WriteAllLines(Path.Combine(DataFolder, "stat.txt"), If(statLines, {}), Text.Encoding.UTF8)
                File.WriteAllLines(Path.Combine(DataFolder, "options.txt"), If(optionLines, {"False", "", "", "0", "False", "False", "False", "False", "True", "0", "2", "0", "100", "0"}), Text.Encoding.UTF8)
            End If
            Dim shown = Form
            shown.Show()
            WaitFor(Function() shown.IsDisposed OrElse (shown.tcJHangman.SelectedIndex = 0 AndAlso shown.toolsJH.Enabled AndAlso Not shown.BgwLoadStatAndWords.IsBusy))
            If Not shown.IsDisposed Then Return shown
        Next
        Throw New InvalidOperationException("The main form did not start.")
    End Function

    Public Sub WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 30)
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > until Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs act on the last form of type T that opens, such as a modal dialog, from a timer of the
    ''' dialog's loop: once ready(form) holds, or after 30 seconds.
    ''' </summary>
    Public Sub WhenOpen(Of T As Form)(act As Action(Of T), Optional ready As Func(Of T, Boolean) = Nothing)
        Dim poll As New Timer With {.Interval = 50}
        Dim until As Date = Now.AddSeconds(30)
        AddHandler poll.Tick, Sub()
                                  Dim open = Application.OpenForms.OfType(Of T)().LastOrDefault(Function(d) d.Visible)
                                  If open Is Nothing OrElse (ready IsNot Nothing AndAlso Not ready(open) AndAlso Now < until) Then Exit Sub
                                  poll.Dispose()
                                  act(open)
                              End Sub
        poll.Start()
    End Sub

    ''' <summary>Runs act in another working folder, as when the program is started from a shortcut.</summary>
    Public Sub FromAnotherFolder(act As Action)
        Dim startFolder = Environment.CurrentDirectory
        Environment.CurrentDirectory = Path.GetTempPath()
        Try
            act()
        Finally
            Environment.CurrentDirectory = startFolder
        End Try
    End Sub

    ''' <summary>Types the names and presses "Играть".</summary>
    Public Sub StartGame(f As FrmHangman, name1 As String, Optional name2 As String = "")
        f.txtGamer2.Text = name2
        f.txtGamer1.Text = name1
        f.btnStartGame.PerformClick()
        ' Each category leaves one empty entry in the word list, and the program draws again only
        ' once, so 1 word in about 3,700 from one category has no cells and a player would skip it.
        ' The tests take the empty entries out, so that every word can be guessed.
        f.loaded_words_list.RemoveAll(Function(w) w = "")
        If f.tcJHangman.SelectedIndex = 1 AndAlso f.WordGame1 = "" Then f.SelectRandomWord()
        Application.DoEvents()
    End Sub

    ''' <summary>Presses the letter keys of the current word that are still open, then Continue.</summary>
    Public Sub GuessWord(f As FrmHangman, Optional pressContinue As Boolean = True)
        For Each letter In f.WordGame1.Distinct()
            Dim key = f.pLetters.Controls.OfType(Of Button)().First(Function(b) b.Text = letter)
            ' The clock's tick turns the keyboard back on after each key, once a second.
            f.pLetters.Enabled = True
            If key.Enabled Then key.PerformClick()
        Next
        Application.DoEvents()
        If pressContinue Then f.btnContinue.PerformClick()
    End Sub

End Module
