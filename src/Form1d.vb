' A two-way dictionary lookup over the Access file dictionary.mdb in the application's startup
' folder, reading table Table1 through OleDb. Typing in TextBox1 lists matching Word entries in
' ListBox1, and picking one shows its Deschindi text in TextBox4h. Typing in TextBox2, by hand or
' with the draggable on-screen keyboard in Panel1, lists matching Deschindi entries in ListBox2,
' and picking one shows its Word in TextBox3e; the two handlers swap which of those result boxes
' is visible. Each query opens its own connection, and the startup fill and both typed searches
' retry with the ACE 12.0 provider when Jet 4.0 fails. Menu items show hidden controls, set a
' saved background colour and speak the picked word.
Imports System.Data.OleDb
Imports System.Speech.Synthesis
Partial Public Class Form1d
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to these controls.
    ''' </summary>
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HindiKeybordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Addnew1 As DDictionary.addnew
    Friend WithEvents Aboutme1 As DDictionary.aboutme
    Friend WithEvents Update1 As DDictionary.update
    Friend WithEvents ShortCutKeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeakSettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox

    ''' <summary>
    ''' Form-level so that the Finally block of ListBox1_SelectedIndexChanged can reach the reader
    ''' and connection it opened; cn5, cmd5 and dr5 play the same role for
    ''' ListBox2_SelectedIndexChanged.
    ''' </summary>
    Dim cn2 As OleDbConnection
    Dim cmd2 As OleDbCommand
    Dim dr2 As OleDbDataReader
    Dim cn5 As OleDbConnection
    Dim cmd5 As OleDbCommand
    Dim dr5 As OleDbDataReader
    ''' <summary>
    ''' Drag state for Panel1: the name of the panel being dragged, or empty when no drag is active,
    ''' and the cursor's offset from the panel's Location, which MouseMove subtracts again.
    ''' </summary>
    Dim MousedownName As String
    Dim MouseX As Integer
    Dim MouseY As Integer

    ''' <summary>
    ''' Hides the two result boxes, the three popup controls and the keyboard panel until a menu
    ''' item or a lookup shows them. It then restores the saved colour and fills ListBox1 and the
    ''' speech-rate list.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MenuStrip1.BackColor = Color.Transparent
        TextBox4h.Visible = False
        TextBox3e.Visible = False
        Addnew1.Visible = False
        Update1.Visible = False
        Aboutme1.Visible = False
        Panel1.Visible = False
        Panel1.Cursor = Cursors.Default
        ' The Panel1 mouse handlers have no Handles clause, so these calls are their only wiring;
        ' running them a second time would make each event fire twice.
        AddHandler Panel1.MouseDown, AddressOf Panel1_MouseDown
        AddHandler Panel1.MouseUp, AddressOf Panel1_MouseUp
        AddHandler Panel1.MouseMove, AddressOf Panel1_MouseMove
        TextBox2.Font = CustomFont.GetInstance(15, FontStyle.Bold)
        ListBox2.Font = CustomFont.GetInstance(16, FontStyle.Bold)
        TextBox4h.Font = CustomFont.GetInstance(16, FontStyle.Bold)
        ' Bgcolor is the value that ThemeColorToolStripMenuItem_Click saves, so a chosen colour
        ' survives a restart.
        Me.BackColor = My.Settings.Bgcolor
        loads()
        speakspeed()
    End Sub

   
    ''' <summary>
    ''' Fills ListBox1 with every ID and Word of Table1, the full list shown at startup.
    ''' </summary>
    Sub loads()
        Try

            Dim con As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\dictionary.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Dim cmd As OleDbCommand = New OleDbCommand("select ID,Word from Table1", con)

            con.Open()
            Dim objDs As DataSet
            Dim objDa As OleDbDataAdapter
            objDa = New OleDbDataAdapter(cmd)
            objDs = New DataSet()
            objDa.Fill(objDs, "MyTable")
            ListBox1.DataSource = objDs.Tables("MyTable").DefaultView
            ' ValueMember makes SelectedValue return the row's ID, which
            ' ListBox1_SelectedIndexChanged passes as its query parameter.
            ListBox1.ValueMember = "ID"
            ListBox1.DisplayMember = "Word"
            con.Close()

        Catch ex As Exception
            ' The message ends with the provider name so the user can tell which attempt failed;
            ' the same query is then tried once with ACE 12.0, and a second failure shows a second
            ' message.
            MsgBox(ex.Message + "Microsoft.Jet.OLEDB.4.0")

            Try
                ' Only the Provider part differs from the first attempt; the file path and the
                ' password setting are the same.
                Dim con As OleDbConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Application.StartupPath + "\dictionary.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
                Dim cmd As OleDbCommand = New OleDbCommand("select ID,Word from Table1", con)

                con.Open()
                Dim objDs As DataSet
                Dim objDa As OleDbDataAdapter
                objDa = New OleDbDataAdapter(cmd)
                objDs = New DataSet()
                objDa.Fill(objDs, "MyTable")
                ListBox1.DataSource = objDs.Tables("MyTable").DefaultView
                ListBox1.ValueMember = "ID"
                ListBox1.DisplayMember = "Word"
                con.Close()
            Catch ex2 As Exception
                MessageBox.Show(ex2.Message + "Microsoft.ACE.OLEDB.12.0")
            End Try

        End Try


    End Sub

    ''' <summary>
    ''' Prefix search on Word: text "ab" becomes the parameter "ab%", so LIKE keeps words that start
    ''' with "ab". Empty text runs no query, so ListBox1 keeps its last results.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try

            If TextBox1.Text <> "" Then
                Dim con As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\dictionary.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
                Dim cmd As OleDbCommand = New OleDbCommand("select ID,Word from Table1 where Word LIKE ?", con)
                ' OleDb binds "?" placeholders by position, not by name, so the order of the added
                ' parameters is what matters.
                cmd.Parameters.AddWithValue("?", TextBox1.Text & "%")

                con.Open()
                Dim objDs As DataSet
                Dim objDa As OleDbDataAdapter
                objDa = New OleDbDataAdapter(cmd)
                objDs = New DataSet()
                objDa.Fill(objDs, "MyTable")
                ListBox1.DataSource = objDs.Tables("MyTable").DefaultView
                ListBox1.ValueMember = "ID"
                ListBox1.DisplayMember = "Word"
                con.Close()
            End If

        Catch ex As Exception
            ' The retry has no empty-text check, so with empty text its pattern is just "%" and it
            ' lists every word.
            MsgBox(ex.Message + "Microsoft.Jet.OLEDB.4.0")
            Try
                Dim con As OleDbConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Application.StartupPath + "\dictionary.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
                Dim cmd As OleDbCommand = New OleDbCommand("select ID,Word from Table1 where Word LIKE ?", con)
                cmd.Parameters.AddWithValue("?", TextBox1.Text & "%")

                con.Open()
                Dim objDs As DataSet
                Dim objDa As OleDbDataAdapter
                objDa = New OleDbDataAdapter(cmd)
                objDs = New DataSet()
                objDa.Fill(objDs, "MyTable")
                ListBox1.DataSource = objDs.Tables("MyTable").DefaultView
                ListBox1.ValueMember = "ID"
                ListBox1.DisplayMember = "Word"
                con.Close()
            Catch ex2 As Exception
                MessageBox.Show(ex2.Message + "Microsoft.ACE.OLEDB.12.0")

            End Try
        End Try

    End Sub
    ''' <summary>
    ''' Shows the Deschindi text and the ID1 number of the row whose ID was picked in ListBox1. If
    ''' several rows match, the last one read wins; if none match, both boxes keep their earlier
    ''' text.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try

            TextBox4h.Visible = True
            cn2 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\dictionary.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            cn2.Open()
            cmd2 = New OleDbCommand("select ID1,Deschindi from Table1 where ID = ?", cn2)
            cmd2.Parameters.AddWithValue("?", ListBox1.SelectedValue)
            dr2 = cmd2.ExecuteReader()
            While dr2.Read()
                ' A null field cannot convert to text and throws; the empty Catch then leaves the
                ' earlier text in place.
                TextBox4h.Text = dr2("Deschindi")
                ' Example: an ID1 of 42 shows "ID Number : 42".
                TextBox3.Text = "ID Number : " & dr2("ID1")
            End While


        Catch ex As Exception

        Finally
            ' Closed on a failure too, so that no reader or connection is left open.
            If dr2 IsNot Nothing Then dr2.Close()
            cn2.Close()
        End Try
      
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    ''' <summary>
    ''' Go-to by ID: Cancel or an empty entry returns an empty string and leaves the list as it is.
    ''' Otherwise ListBox1 shows only the row with that ID, or nothing when no row has it.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim nos
        nos = InputBox("Enter a Numeric value ", "DDictionary", "10")
        If nos Is "" Then
            Exit Sub
        End If
        Try

            Dim con As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\dictionary.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Dim cmd As OleDbCommand = New OleDbCommand("select ID,Word from Table1 where ID = ?", con)
            ' CDbl throws on text such as "abc"; the empty Catch swallows it and ListBox1 keeps
            ' its contents.
            cmd.Parameters.AddWithValue("?", CDbl(nos))

            con.Open()
            Dim objDs As DataSet
            Dim objDa As OleDbDataAdapter
            objDa = New OleDbDataAdapter(cmd)
            objDs = New DataSet()
            objDa.Fill(objDs, "MyTable5")
            ListBox1.DataSource = objDs.Tables("MyTable5").DefaultView
            ListBox1.ValueMember = "ID"
            ListBox1.DisplayMember = "Word"
            con.Close()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Go-to by first letter: "A" becomes "A%", so ListBox1 lists words starting with A. A longer
    ''' entry works as a longer prefix. This search has no ACE retry, and any failure is silently
    ''' ignored.
    ''' </summary>
    Private Sub ShowAllLIstToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllLIstToolStripMenuItem.Click
        Dim charynum
        charynum = InputBox("Enter a value between A-a to Z-z one char..", "Go To", "A")
        If charynum Is "" Then
            Exit Sub
        End If
        Try

            Dim con As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\dictionary.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Dim cmd As OleDbCommand = New OleDbCommand("select ID,Word from Table1 where Word LIKE ?", con)
            cmd.Parameters.AddWithValue("?", charynum & "%")

            con.Open()
            Dim objDs As DataSet
            Dim objDa As OleDbDataAdapter
            objDa = New OleDbDataAdapter(cmd)
            objDs = New DataSet()
            objDa.Fill(objDs, "MyTable5")
            ListBox1.DataSource = objDs.Tables("MyTable5").DefaultView
            ListBox1.ValueMember = "ID"
            ListBox1.DisplayMember = "Word"
            con.Close()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reverse search: lists the ID and Deschindi of rows whose Deschindi starts with TextBox2's
    ''' text. It also makes TextBox3e the visible result box in place of TextBox4h, even when the
    ''' text is empty.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Dim cmd4 As OleDbCommand
        Dim cn4 As OleDbConnection
        Dim cmd4h As OleDbCommand
        Dim cn4h As OleDbConnection
      
        Try
            TextBox3e.Visible = True
            TextBox4h.Visible = False
            If TextBox2.Text <> "" Then

                cn4 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\dictionary.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
                cmd4 = New OleDbCommand("select ID,Deschindi from Table1 where Deschindi LIKE ?", cn4)
                cmd4.Parameters.AddWithValue("?", TextBox2.Text & "%")

                cn4.Open()
                Dim objDs2 As DataSet
                Dim objDa2 As OleDbDataAdapter
                objDa2 = New OleDbDataAdapter(cmd4)
                objDs2 = New DataSet()
                objDa2.Fill(objDs2, "MyTable4")
                ' ValueMember "ID" is what ListBox2_SelectedIndexChanged reads through
                ' SelectedValue.
                ListBox2.DataSource = objDs2.Tables("MyTable4").DefaultView
                ListBox2.ValueMember = "ID"
                ListBox2.DisplayMember = "Deschindi"
                cn4.Close()

            End If
        Catch ex As Exception
            ' On any failure the same search is run once more with ACE 12.0. A second failure is
            ' ignored.
            Try
                TextBox3e.Visible = True
                TextBox4h.Visible = False
                If TextBox2.Text <> "" Then

                    cn4h = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Application.StartupPath + "\dictionary.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
                    cmd4h = New OleDbCommand("select ID,Deschindi from Table1 where Deschindi LIKE ?", cn4h)
                    cmd4h.Parameters.AddWithValue("?", TextBox2.Text & "%")

                    cn4h.Open()
                    Dim objDs2h As DataSet
                    Dim objDa2h As OleDbDataAdapter
                    objDa2h = New OleDbDataAdapter(cmd4h)
                    objDs2h = New DataSet()
                    objDa2h.Fill(objDs2h, "MyTable41")
                    ListBox2.DataSource = objDs2h.Tables("MyTable41").DefaultView
                    ListBox2.ValueMember = "ID"
                    ListBox2.DisplayMember = "Deschindi"
                    cn4h.Close()

                End If
            Catch exd As Exception

            End Try

        End Try
        
    End Sub

    ''' <summary>
    ''' Shows the Word and ID of the row whose ID was picked in ListBox2. A failure leaves the boxes
    ''' as they were, and the Finally block closes whatever was opened.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        TextBox4h.Visible = False
        TextBox3e.Visible = True
        Try
            cn5 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\dictionary.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            cn5.Open()
            cmd5 = New OleDbCommand("select ID,Word from Table1 where ID = ?", cn5)
            cmd5.Parameters.AddWithValue("?", ListBox2.SelectedValue)
            dr5 = cmd5.ExecuteReader()
            While dr5.Read()
                TextBox3e.Text = dr5("Word")
                TextBox3.Text = "ID Number : " & dr5("ID")
            End While
        Catch ex As Exception

        Finally
            If dr5 IsNot Nothing Then dr5.Close()
            cn5.Close()
        End Try
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub AddNewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewToolStripMenuItem.Click
        ' Only made visible here; Form1_Load hid it at startup.
        Addnew1.Visible = True
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        Update1.Visible = True
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' The dialog starts at TextBox1's text colour, not at the current background. Only OK applies
    ''' the choice, to the form and to My.Settings.Bgcolor, which Form1_Load reads on the next
    ''' start. With AllowFullOpen set to False, the custom-colour part of the dialog cannot be
    ''' opened.
    ''' </summary>
    Private Sub ThemeColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThemeColorToolStripMenuItem.Click
        Dim colorDia As New ColorDialog
        colorDia.AllowFullOpen = False
        colorDia.ShowHelp = True
        colorDia.Color = TextBox1.ForeColor

        If colorDia.ShowDialog = Windows.Forms.DialogResult.OK Then
            BackColor = colorDia.Color
            My.Settings.Bgcolor = colorDia.Color
            My.Settings.Save()
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Process.Start hands the page to the shell's default program; a missing file throws, and
        ' nothing here catches it.
        System.Diagnostics.Process.Start(Application.StartupPath & "\HTMLPage1.htm")
    End Sub

   
    Private Sub AboutMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMeToolStripMenuItem.Click
        Aboutme1.Visible = True
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

    End Sub
   
    ''' <summary>
    ''' Starts a drag. Cursor.Position is in screen coordinates and Location is in the parent's
    ''' coordinates, but MouseMove subtracts the same offset, so the mix cancels. Example: cursor
    ''' (500,300) and panel (100,50) give an offset of (400,250).
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim pnl As Panel = CType(sender, Panel)
        MousedownName = pnl.Name
        pnl.BringToFront()
        MouseX = Cursor.Position.X - pnl.Location.X
        MouseY = Cursor.Position.Y - pnl.Location.Y

        pnl.Cursor = Cursors.Hand
    End Sub

    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim pnl As Panel = CType(sender, Panel)
        ' Only the panel that took the MouseDown follows the cursor, keeping its grab point.
        If pnl.Name = MousedownName Then
            ' Continuing the example: moving the cursor to (520,310) puts the panel at (120,60),
            ' so it moves by exactly the cursor's (20,10).
            pnl.Location = New Point(Cursor.Position.X - MouseX, Cursor.Position.Y - MouseY)
        End If
    End Sub

    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim pnl As Panel = CType(sender, Panel)
        ' An empty name matches no panel, so MouseMove stops moving it until the next MouseDown.
        MousedownName = ""
        pnl.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' A key of the Hindi keyboard adds its caption to TextBox2 without the spaces around it (the
    ''' leading space on some captions only lets a vowel sign show on the key); the change runs the
    ''' Hindi search.
    ''' </summary>
    Private Sub HindiKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, _
        Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, _
        Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, _
        Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click, _
        Button25.Click, Button26.Click, Button27.Click, Button28.Click, Button29.Click, Button30.Click, _
        Button31.Click, Button32.Click, Button33.Click, Button34.Click, Button35.Click, Button36.Click, _
        Button37.Click, Button38.Click, Button39.Click, Button40.Click, Button41.Click, Button42.Click, _
        Button43.Click, Button44.Click, Button45.Click, Button46.Click, Button47.Click, Button48.Click, _
        Button49.Click, Button50.Click, Button51.Click, Button52.Click, Button53.Click, Button54.Click, _
        Button55.Click, Button56.Click, Button57.Click, Button58.Click, Button59.Click, Button60.Click, _
        Button61.Click, Button62.Click, Button63.Click, Button64.Click, Button65.Click, Button66.Click, _
        Button67.Click, Button68.Click, Button69.Click, Button70.Click, Button71.Click, Button72.Click, _
        Button73.Click, Button74.Click, Button75.Click, Button76.Click, Button77.Click, Button78.Click, _
        Button79.Click, Button80.Click, Button81.Click, Button82.Click, Button83.Click, Button84.Click, _
        Button85.Click, Button86.Click, Button87.Click, Button88.Click, Button89.Click, Button90.Click, _
        Button91.Click, Button92.Click, Button94.Click, Button95.Click, Button96.Click, Button97.Click, _
        Button98.Click, Button99.Click, Button100.Click
        ' Every key press changes TextBox2 and so runs a new database query through
        ' TextBox2_TextChanged.
        TextBox2.Text = TextBox2.Text & CType(sender, Button).Text.Trim()
    End Sub

    ''' <summary>
    ''' Backspace for the on-screen keyboard: "abc" becomes "ab". It removes one character, so a key
    ''' whose caption added two characters takes two presses to undo. The empty check keeps Remove
    ''' from getting -1, which would throw.
    ''' </summary>
    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        If TextBox2.Text <> "" Then
            TextBox2.Text = TextBox2.Text.Remove(TextBox2.Text.Length - 1)
        End If
    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        ' Clearing fires TextBox2_TextChanged, but with empty text the first attempt runs no
        ' query, so ListBox2 keeps its last results.
        TextBox2.Text = ""
    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        ' Hides the keyboard panel; its position from any earlier drag is kept for the next time
        ' it is shown.
        Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Shared by the menu item and the picture box. BringToFront puts the keyboard above any
    ''' control it overlaps.
    ''' </summary>
    Private Sub HindiKeybordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HindiKeybordToolStripMenuItem.Click, PictureBox1.Click
        Panel1.Visible = True
        Panel1.BringToFront()
    End Sub

    ''' <summary>
    ''' The sound icon speaks the word picked in ListBox1 at the rate picked in Speak Setting.
    ''' </summary>
    Private Sub CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CToolStripMenuItem.Click
        Dim speaker As New SpeechSynthesizer
        ' The list holds "-10" to "10", so CInt succeeds for any listed choice; text typed into
        ' the box that is not a number throws here without a catch.
        speaker.Rate = CInt(ToolStripComboBox1.Text)
        ' ListBox1.Text is the displayed Word of the picked entry. Speak blocks until speech ends,
        ' so the form does not respond while it talks.
        speaker.Speak(ListBox1.Text)
    End Sub

    Private Sub ShortCutKeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShortCutKeyToolStripMenuItem.Click
        shortcut.Show()
    End Sub

    ''' <summary>
    ''' Fills Speak Setting with the rates that SpeechSynthesizer.Rate takes; the designer's "-1"
    ''' stays the starting choice.
    ''' </summary>
    Sub speakspeed()
        ' Added as strings because CToolStripMenuItem_Click reads the choice back through Text and
        ' converts it with CInt; -10 to 10 gives 21 entries.
        For rate As Integer = -10 To 10
            ToolStripComboBox1.Items.Add(rate.ToString())
        Next
    End Sub

   
End Class
