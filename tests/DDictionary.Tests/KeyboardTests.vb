''' <summary>
''' Drives the on-screen Hindi keyboard panel. Key buttons append to TextBox2, which filters
''' ListBox2 as typing does. Other buttons remove the last character, clear the box and hide the
''' panel, and clicking PictureBox1 shows the panel again.
''' </summary>
Public Class KeyboardTests
    <Fact>
    Public Sub KeyboardTypesAHindiWordAndLooksItUp()
        Using form = Start()
            form.HindiKeybordToolStripMenuItem.PerformClick()
            Assert.True(form.Panel1.Visible)
            form.Button94.PerformClick()
            form.Button58.PerformClick()
            Assert.Equal("?kj", form.TextBox2.Text)
            Assert.Equal({"?kj"}, Items(form.ListBox2))
            form.ListBox2.SelectedIndex = 0
            Assert.Equal("house", form.TextBox3e.Text)
            form.Button93.PerformClick()
            Assert.Equal("?k", form.TextBox2.Text)
            form.Button102.PerformClick()
            Assert.Equal("", form.TextBox2.Text)
            form.Button101.PerformClick()
            Assert.False(form.Panel1.Visible)
            ' PictureBox1 has no PerformClick, so its OnClick is invoked through reflection.
            Raise(form.PictureBox1, "OnClick", EventArgs.Empty)
            Assert.True(form.Panel1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub KeyAddsItsCaptionWithoutTheSpaceBeforeAVowelSign()
        Using form = Start()
            form.HindiKeybordToolStripMenuItem.PerformClick()
            ' Only "z" may arrive; no leading space from the key's caption is typed.
            form.Button81.PerformClick()
            Assert.Equal("z", form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BackSpaceOnAnEmptyBoxLeavesItEmpty()
        Using form = Start()
            form.HindiKeybordToolStripMenuItem.PerformClick()
            ' Back-space with nothing to remove must not fail, and it leaves the box empty.
            form.Button93.PerformClick()
            Assert.Equal("", form.TextBox2.Text)
        End Using
    End Sub
End Class
