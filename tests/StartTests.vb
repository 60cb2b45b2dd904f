Public Class StartTests

    <Fact>
    Public Sub StartWritesSettingsAndLogAndOpensTheNewGameScreen()
        Dim f = Program.Start(fresh:=True)
        Assert.Equal(14, File.ReadAllLines(Path.Combine(DataFolder, "options.txt")).Length)
        Assert.True(File.Exists(Path.Combine(DataFolder, "stat.txt")))
        Assert.Contains("ДОРОГА,", f.CategoryBox0.Text)
        Assert.Contains("ВЕРТОЛЕТ,", f.CategoryBox11.Text.Replace("Ё", "Е"))
        Assert.Equal(0, f.tcJHangman.SelectedIndex)
        Assert.StartsWith("Вы играете в одиночку.", f.lblDescriptionGame.Text)
    End Sub

End Class
