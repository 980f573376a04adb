''' <summary>
''' Checks the panels and forms opened from Form1d's menus. Addnew1 adds or changes a word, and the
''' about and update panels open and hide. The theme colour lives in My.Settings, Exit closes the
''' window, and Panel1 can be dragged with the mouse.
''' </summary>
Public Class PanelTests
    <Fact>
    Public Sub AddNewAddsAWordThatIsFoundByItsFirstLetters()
        Using form = Start()
            form.AddNewToolStripMenuItem.PerformClick()
            Assert.True(form.Addnew1.Visible)
            form.Addnew1.TextBox1.Text = "tree"
            form.Addnew1.TextBox2.Text = "isM"
            ' Saving calls the parent form's loads, so ListBox1 shows the new word at once.
            form.Addnew1.Button1.PerformClick()
            Assert.Contains("tree", Items(form.ListBox1))
            form.TextBox1.Text = "tr"
            Assert.Equal({"tree"}, Items(form.ListBox1))
            form.ListBox1.SelectedIndex = 0
            Assert.Equal("isM", form.TextBox4h.Text)
            ' tree gets ID 6: addnew takes max(ID1), which is 5 in the fresh copy, and adds one.
            Assert.Equal("ID Number : 6", form.TextBox3.Text)
            form.Addnew1.Button2.PerformClick()
            Assert.False(form.Addnew1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AddNewModifiesAWordItHoldsAndSavesNoEmptyWord()
        Using form = Start()
            form.AddNewToolStripMenuItem.PerformClick()
            form.Addnew1.TextBox1.Text = "cat"
            form.Addnew1.TextBox2.Text = "fcYYh"
            ' cat is already held, so only its meaning changes and no second row is added; the
            ' list still holds five words.
            form.Addnew1.Button1.PerformClick()
            form.Addnew1.TextBox1.Text = ""
            ' An empty word exits before the dictionary is opened.
            form.Addnew1.Button1.PerformClick()
            Assert.Equal({"cat", "cap", "water", "house", "book"}, Items(form.ListBox1))
            form.ListBox1.SelectedIndex = 1
            form.ListBox1.SelectedIndex = 0
            Assert.Equal("fcYYh", form.TextBox4h.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutMeOpensAndItsOkHidesIt()
        Using form = Start()
            form.AboutMeToolStripMenuItem.PerformClick()
            Assert.True(form.Aboutme1.Visible)
            Assert.Contains("2.0", form.Aboutme1.Label1.Text)
            form.Aboutme1.Button1.PerformClick()
            Assert.False(form.Aboutme1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateOpensAndItsOkHidesIt()
        Using form = Start()
            form.UpdateToolStripMenuItem.PerformClick()
            Assert.True(form.Update1.Visible)
            form.Update1.Button1.PerformClick()
            Assert.False(form.Update1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ThemeColorIsTheBackgroundNowAndAtTheNextStart()
        ' The colour is saved in user settings that outlive the test, so Finally puts the old one
        ' back.
        Dim before = DDictionary.My.Settings.Bgcolor
        Try
            Using form = Start()
                ' The colour dialog's swatch is found by its type name and clicked, then WhenModal
                ' presses OK.
                WhenModal(Sub(dialog) Raise(All(dialog).First(Function(c) c.GetType().Name = "SmallColorControl"), "OnClick", EventArgs.Empty))
                form.ThemeColorToolStripMenuItem.PerformClick()
                Assert.NotEqual(before, form.BackColor)
                Assert.Equal(DDictionary.My.Settings.Bgcolor, form.BackColor)
            End Using
            Dim picked = DDictionary.My.Settings.Bgcolor
            ' Reload drops the values held in memory, so the next start must read the saved
            ' colour.
            DDictionary.My.Settings.Reload()
            Using form = Start()
                Assert.Equal(picked, form.BackColor)
            End Using
        Finally
            DDictionary.My.Settings.Bgcolor = before
            DDictionary.My.Settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' There is no Using here, because Exit must dispose the form itself.
        Dim form = Start()
        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub KeyboardFollowsTheMouseWhileTheButtonIsDown()
        Using form = Start()
            form.Panel1.Visible = True
            Dim start = form.Panel1.Location
            Cursor.Position = New Point(300, 300)
            ' The cursor moves from 300,300 to 340,320, and the event point from 10,10 to 50,30,
            ' each by 40 and 20, so the panel must shift by that same 40 and 20.
            Raise(form.Panel1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
            Cursor.Position = New Point(340, 320)
            Raise(form.Panel1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 50, 30, 0))
            Assert.Equal(New Point(start.X + 40, start.Y + 20), form.Panel1.Location)
            ' Releasing the button ends the drag and restores the default cursor, so the later
            ' move with no button pressed leaves the panel where it was.
            Raise(form.Panel1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 50, 30, 0))
            Assert.Equal(Cursors.Default, form.Panel1.Cursor)
            Cursor.Position = New Point(400, 400)
            Raise(form.Panel1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 110, 110, 0))
            Assert.Equal(New Point(start.X + 40, start.Y + 20), form.Panel1.Location)
        End Using
    End Sub
End Class
