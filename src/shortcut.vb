''' <summary>
''' Lists the program's keyboard shortcuts in Label1 on a background using the saved theme color.
''' The list is built once when the form loads, and the close button only hides the form.
''' </summary>
Public Class shortcut

    Private Sub shortcut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.Bgcolor

        ' Each line is appended to whatever text Label1 already holds, so any text set on the
        ' label before loading stays ahead of the list.
        Me.Label1.Text = Me.Label1.Text + "Ctrl+g     =       Goto" & vbNewLine
        Me.Label1.Text = Me.Label1.Text + "Ctrl+m     =       Add new/Modify" & vbNewLine
        Me.Label1.Text = Me.Label1.Text + "Ctrl+s     =       Show All List" & vbNewLine
        Me.Label1.Text = Me.Label1.Text + "Ctrl+x     =       Exit DDictionary" & vbNewLine
        Me.Label1.Text = Me.Label1.Text + "Ctrl+k     =       Hindi KeyBoard" & vbNewLine
        Me.Label1.Text = Me.Label1.Text + "F1         =       Help" & vbNewLine
        Me.Label1.Text = Me.Label1.Text + "Ctrl+u     =       Update" & vbNewLine
        Me.Label1.Text = Me.Label1.Text + "Ctrl+t     =       Theme Color" & vbNewLine
        Me.Label1.Text = Me.Label1.Text + "Ctrl+a     =       About me" & vbNewLine
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hiding rather than closing keeps this instance, and Load does not fire again when it is
        ' reshown, so the list is not appended twice.
        Me.Hide()
    End Sub
End Class
