Imports System.Data.OleDb
Public Class addnew

    Private Sub addnew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox2.Font = CustomFont.GetInstance(15, FontStyle.Bold)
    End Sub

    ''' <summary>
    ''' Save: an empty word does nothing. A word that Table1 holds gets the new meaning; any other
    ''' word is added with an ID1 one more than the highest. Then the word list is filled again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            Exit Sub
        End If
        Try
            Dim con As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\dictionary.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            con.Open()
            Dim cmd As OleDbCommand = New OleDbCommand("update Table1 set Deschindi = ? where Word = ?", con)
            cmd.Parameters.AddWithValue("?", TextBox2.Text)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            If cmd.ExecuteNonQuery() = 0 Then
                Dim id1 = New OleDbCommand("select max(ID1) from Table1", con).ExecuteScalar() + 1
                cmd = New OleDbCommand("insert into Table1 (ID1, Word, Deschindi) values (?, ?, ?)", con)
                cmd.Parameters.AddWithValue("?", id1)
                cmd.Parameters.AddWithValue("?", TextBox1.Text)
                cmd.Parameters.AddWithValue("?", TextBox2.Text)
                cmd.ExecuteNonQuery()
            End If
            con.Close()
            CType(ParentForm, Form1d).loads()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
End Class
