''' <summary>
''' Checks look-ups on the fresh copy of the dictionary, which lists cat, cap, water, house and
''' book, with cat as ID 1 and water as ID 3. The English and Hindi boxes filter by leading letters.
''' Menu input boxes are answered by arming Answer or WhenModal before the click. Execute writes to
''' the file from outside the form to show that a search leaves it unlocked.
''' </summary>
Public Class LookUpTests
    <Fact>
    Public Sub StartListsEveryWordOnTheSavedColour()
        Using form = Start()
            Assert.Equal({"cat", "cap", "water", "house", "book"}, Items(form.ListBox1))
            Assert.Equal(DDictionary.My.Settings.Bgcolor, form.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub StartWithoutTheDictionaryReportsItForBothProvidersAndMakesNoFile()
        Dim dictionary = Path.Combine(Application.StartupPath, "dictionary.mdb")
        File.Delete(dictionary)
        Dim reports = 0
        WhenModal(Sub(box) reports += 1)
        WhenModal(Sub(box) reports += 1)
        Using form As New DDictionary.Form1d()
            form.Show()
            Assert.Equal(2, reports)
            Assert.Empty(form.ListBox1.Items)
            Assert.False(File.Exists(dictionary))
        End Using
    End Sub

    <Fact>
    Public Sub EnglishLookUpShowsTheHindiMeaning()
        Using form = Start()
            form.TextBox1.Text = "ca"
            Assert.Equal({"cat", "cap"}, Items(form.ListBox1))
            ' Clearing the box keeps the last filtered list rather than listing every word again.
            form.TextBox1.Text = ""
            Assert.Equal({"cat", "cap"}, Items(form.ListBox1))
            ' Moving the selection away and back makes the selection handler run for cat.
            form.ListBox1.SelectedIndex = 1
            form.ListBox1.SelectedIndex = 0
            Assert.Equal("fcYyh", form.TextBox4h.Text)
            Assert.Equal("ID Number : 1", form.TextBox3.Text)
            ' A word with no meaning leaves the dictionary free to be written.
            Execute("insert into Table1 (ID1, Word) values (6, 'dog')")
            ' A null meaning must not leave the reader holding the file; the next Execute gives up
            ' after its one-second timeout if it does.
            form.TextBox1.Text = "do"
            Execute("update Table1 set Deschindi = 'dqRrk' where Word = 'dog'")
        End Using
    End Sub

    <Fact>
    Public Sub HindiLookUpShowsTheEnglishWord()
        Using form = Start()
            form.TextBox2.Text = "ik"
            Assert.Equal({"ikuh"}, Items(form.ListBox2))
            form.ListBox2.SelectedIndex = 0
            Assert.Equal("water", form.TextBox3e.Text)
            Assert.Equal("ID Number : 3", form.TextBox3.Text)
            ' A meaning with no word leaves the dictionary free to be written.
            Execute("insert into Table1 (ID1, Deschindi) values (6, 'dqRrk')")
            form.TextBox2.Text = "dq"
            Execute("update Table1 set Word = 'dog' where ID1 = 6")
        End Using
    End Sub

    <Fact>
    Public Sub GoToListsTheNumberedWordAndIgnoresOtherText()
        Using form = Start()
            ' Answer is armed before the click, because the input box blocks inside PerformClick
            ' until the timer presses OK.
            Answer("3")
            form.ToolStripMenuItem1.PerformClick()
            Assert.Equal({"water"}, Items(form.ListBox1))
            ' Text that is not a number leaves the earlier result in place.
            Answer("three")
            form.ToolStripMenuItem1.PerformClick()
            Assert.Equal({"water"}, Items(form.ListBox1))
        End Using
    End Sub

    <Fact>
    Public Sub ShowAllListListsTheWordsOfALetter()
        Using form = Start()
            ' The letter lists only the words that start with it.
            Answer("h")
            form.ShowAllLIstToolStripMenuItem.PerformClick()
            Assert.Equal({"house"}, Items(form.ListBox1))
        End Using
    End Sub
End Class
