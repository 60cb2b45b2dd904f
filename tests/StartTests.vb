''' <summary>
''' Checks the first start on an empty folder, settings that are cut short, and whether the built-in
''' word base fits the board's cells and keys. The word checks read the category boxes that the
''' background load fills.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartWritesSettingsAndLogAndOpensTheNewGameScreen()
        Dim f = Program.Start(fresh:=True)
        ' Fourteen lines, the same count as Program.Start's default option lines.
        Assert.Equal(14, File.ReadAllLines(Path.Combine(DataFolder, "options.txt")).Length)
        Assert.True(File.Exists(Path.Combine(DataFolder, "stat.txt")))
        Assert.Contains("ДОРОГА,", f.CategoryBox0.Text)
        Assert.Contains("ВЕРТОЛЕТ,", f.CategoryBox11.Text.Replace("Ё", "Е"))
        Assert.Equal(0, f.tcJHangman.SelectedIndex)
        Assert.StartsWith("Вы играете в одиночку.", f.lblDescriptionGame.Text)
        ' Settings cut short keep the lines they have and take the defaults for the rest
        f = Program.Start(optionLines:={"False", "Анна"})
        Assert.Equal({"False", "Анна", "2", "100"}, {f.cOptions.bSounds.ToString, f.txtGamer1.Text, f.cOptions.bSelectedDifficult.ToString, f.numCountGameRounds.Value.ToString})
    End Sub

    <Fact>
    Public Sub EveryCategoryOfTheWordBaseHasAtLeast50WordsThatFitTheCellsAndKeys()
        Dim f = Program.Start()
        Dim keys = f.pLetters.Controls.OfType(Of Button)().Select(Function(b) b.Text(0)).ToList()
        Assert.Equal(33, keys.Distinct().Count())
        Dim boxes = {f.CategoryBox0, f.CategoryBox1, f.CategoryBox2, f.CategoryBox3, f.CategoryBox4, f.CategoryBox5,
                     f.CategoryBox6, f.CategoryBox7, f.CategoryBox8, f.CategoryBox9, f.CategoryBox10, f.CategoryBox11}
        For category = 0 To 11
            ' Words end in commas, so splitting leaves an empty last entry that is dropped.
            Dim words = boxes(category).Text.Split(","c).Where(Function(w) w <> "").ToList()
            Assert.True(words.Distinct().Count() >= 50, "category " & category & ": " & words.Distinct().Count() & " words")
            ' Two to eleven letters, and only letters that have a key, or a word could never be
            ' finished.
            Assert.All(words, Sub(w) Assert.True(w.Length >= 2 AndAlso w.Length <= 11 AndAlso w.All(Function(c) keys.Contains(c)), w))
        Next
    End Sub

End Class
