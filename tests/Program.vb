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
    ''' </summary>
    Public Function Start(Optional statLines As String() = Nothing, Optional optionLines As String() = Nothing, Optional fresh As Boolean = False) As FrmHangman
        Global.JollyHangman.My.MyProject.Forms.FrmHangman = Nothing
        If Directory.Exists(DataFolder) Then Directory.Delete(DataFolder, True)
        If Not fresh Then
            Directory.CreateDirectory(DataFolder)
            File.WriteAllLines(Path.Combine(DataFolder, "stat.txt"), If(statLines, {}), Text.Encoding.UTF8)
            File.WriteAllLines(Path.Combine(DataFolder, "options.txt"), If(optionLines, {"False", "", "", "0", "False", "False", "False", "False", "True", "0", "2", "0", "100", "0"}), Text.Encoding.UTF8)
        End If
        Form.Show()
        WaitFor(Function() Form.tcJHangman.SelectedIndex = 0 AndAlso Form.toolsJH.Enabled AndAlso Not Form.BgwLoadStatAndWords.IsBusy)
        Return Form
    End Function

    Public Sub WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 30)
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > until Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs act on the first form of type T that opens, such as a modal dialog, from a timer of the
    ''' dialog's loop: once ready(form) holds, or after 30 seconds.
    ''' </summary>
    Public Sub WhenOpen(Of T As Form)(act As Action(Of T), Optional ready As Func(Of T, Boolean) = Nothing)
        Dim poll As New Timer With {.Interval = 50}
        Dim until As Date = Now.AddSeconds(30)
        AddHandler poll.Tick, Sub()
                                  Dim open = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(d) d.Visible)
                                  If open Is Nothing OrElse (ready IsNot Nothing AndAlso Not ready(open) AndAlso Now < until) Then Exit Sub
                                  poll.Dispose()
                                  act(open)
                              End Sub
        poll.Start()
    End Sub

    ''' <summary>Types the names and presses "Играть".</summary>
    Public Sub StartGame(f As FrmHangman, name1 As String, Optional name2 As String = "")
        f.txtGamer2.Text = name2
        f.txtGamer1.Text = name1
        f.btnStartGame.PerformClick()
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
