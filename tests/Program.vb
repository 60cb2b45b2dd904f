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

    ''' <summary>Closes the last main form, writes the given log and options (Nothing: none), and shows a new one.</summary>
    Public Function Start(Optional statLines As String() = Nothing, Optional optionLines As String() = Nothing) As FrmHangman
        Global.JollyHangman.My.MyProject.Forms.FrmHangman = Nothing
        If Directory.Exists(DataFolder) Then Directory.Delete(DataFolder, True)
        If statLines IsNot Nothing OrElse optionLines IsNot Nothing Then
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

End Module
