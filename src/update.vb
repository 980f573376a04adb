''' <summary>
''' Shows a remote update page in an embedded browser when the form loads; the button only hides the
''' form.
''' </summary>
Public Class update

    Private Sub update_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The query string passes the program name and two version values to the page.
        Me.WebBrowser1.Url = New Uri("http://updates.example/update/?name=ddictionary&var=2.0&pvar=1.0")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub
End Class
