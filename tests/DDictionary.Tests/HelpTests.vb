''' <summary>
''' Checks the help menu's three actions: the sound icon, the help page and the shortcut list. The
''' first two put logging scripts from Fake in place of espeak-ng and xdg-open, then read back the
''' arguments the program passed them. The third checks that reopening shows the same shortcut form.
''' </summary>
Public Class HelpTests
    <Fact>
    Public Sub SoundIconSpeaksThePickedWordFasterAsTheRateRises()
        Dim said = Fake("espeak-ng")
        Using form = Start()
            form.ListBox1.SelectedIndex = 2
            For Each picked In {"0", "5", "10"}
                form.ToolStripComboBox1.SelectedItem = picked
                form.CToolStripMenuItem.PerformClick()
            Next
        End Using
        Dim calls = File.ReadAllLines(said).Select(Function(line) line.Split(" "c)).ToArray()
        Assert.All(calls, Sub(words) Assert.Equal({"-s", "water"}, {words(0), words(2)}))
        ' Only the first speed is fixed, at 175 for rate 0; the later two need only rise.
        Dim speeds = calls.Select(Function(words) CInt(words(1))).ToArray()
        Assert.Equal(175, speeds(0))
        Assert.True(speeds(0) < speeds(1) AndAlso speeds(1) < speeds(2))
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpPageWithItsProgram()
        Dim opened = Fake("xdg-open")
        Using form = Start()
            form.ToolStripMenuItem2.PerformClick()
        End Using
        For wait = 1 To 50
            If File.Exists(opened) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Dim page = File.ReadAllText(opened).Trim()
        Assert.Equal(Path.Combine(Application.StartupPath, "HTMLPage1.htm"), page)
        Assert.Contains("Ctrl+K", File.ReadAllText(page))
    End Sub

    <Fact>
    Public Sub ShortCutKeyListsTheKeysOnceEachTimeItOpens()
        Using form = Start()
            form.ShortCutKeyToolStripMenuItem.PerformClick()
            Dim keys = Application.OpenForms.OfType(Of DDictionary.shortcut).Single()
            Assert.True(keys.Visible)
            keys.Button1.PerformClick()
            Assert.False(keys.Visible)
            form.ShortCutKeyToolStripMenuItem.PerformClick()
            Assert.True(keys.Visible)
            ' Counting the pieces split at "Ctrl+g" catches a label that gains the key list again
            ' on each opening.
            Assert.Equal(1, keys.Label1.Text.Split({"Ctrl+g"}, StringSplitOptions.None).Length - 1)
            keys.Close()
        End Using
    End Sub
End Class
