<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main form as My.Application does, each time on a fresh copy of the
''' dictionary, and answers the dialogs that the program opens.
''' </summary>
Friend Module App
    Function Start() As DDictionary.Form1d
        File.Copy(Path.Combine(Application.StartupPath, "pristine.mdb"), Path.Combine(Application.StartupPath, "dictionary.mdb"), True)
        Dim form As New DDictionary.Form1d()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Runs SQL on the dictionary as another program would; it gives up after a second if the
    ''' dictionary is locked.
    ''' </summary>
    Sub Execute(ByVal sql As String)
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Application.StartupPath, "dictionary.mdb") & ";Default Timeout=1")
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = sql
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Function Items(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object).Select(Function(item) list.GetItemText(item)).ToArray()
    End Function

    ''' <summary>Types the answer into the next input box that opens, and presses OK.</summary>
    Sub Answer(ByVal text As String)
        WhenModal(Sub(box) All(box).OfType(Of TextBox).First().Text = text)
    End Sub

    Private ReadOnly Answered As New HashSet(Of Form)

    ''' <summary>Lets answer fill in the next modal dialog that opens, then presses its OK.</summary>
    Sub WhenModal(ByVal answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso Not Answered.Contains(f))
                                   If dialog Is Nothing Then Exit Sub
                                   Answered.Add(dialog)
                                   timer.Dispose()
                                   answer(dialog)
                                   All(dialog).OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Raises a control's event as the mouse or a click on it would.</summary>
    Sub Raise(ByVal control As Control, ByVal onEvent As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {args})
    End Sub

    ''' <summary>
    ''' Puts a program of the given name first on PATH that writes its arguments, one call a line, to
    ''' the file whose path it returns.
    ''' </summary>
    Function Fake(ByVal program As String) As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim script = Path.Combine(folder, program)
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$*"" >> """ & script & ".log""" & vbLf)
        Microsoft.VisualBasic.Shell("chmod +x " & script, AppWinStyle.Hide, True)
        Environment.SetEnvironmentVariable("PATH", folder & ":" & Environment.GetEnvironmentVariable("PATH"))
        Return script & ".log"
    End Function

    Function All(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(All(c)))
    End Function
End Module
