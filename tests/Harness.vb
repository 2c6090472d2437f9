<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the program's own window, the default instance, on INI files in a folder of the test's,
''' and closes the message boxes it shows, keeping their captions.
''' </summary>
Module Harness
    Public Folder As String
    Public Captions As New List(Of String)
    Public ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
    Private WithEvents Closer As New Timer With {.Interval = 50}

    ''' <summary>Writes the given files (name, text, name, text, ...) to a new folder, then opens the window.</summary>
    Function Open(ParamArray files As String()) As KO4Option
        Folder = Path.Combine(Path.GetTempPath(), "options-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        For i As Integer = 0 To files.Length - 1 Step 2
            File.WriteAllText(Path.Combine(Folder, files(i)), files(i + 1))
        Next
        Data.SoacsIni = Path.Combine(Folder, "soacs.ini")
        Data.OptionIni = Path.Combine(Folder, "Option.ini")
        Data.ServerIni = Path.Combine(Folder, "Server.ini")
        Data.Launcher = Path.Combine(Folder, "Launcher.exe")
        Captions.Clear()
        Closer.Start()
        Dim form As KO4Option = Global.Options.My.MyProject.Forms.KO4Option
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Function Ini(name As String, section As String, key As String) As String
        Return ReadIni(Path.Combine(Folder, name), section, key, Nothing)
    End Function

    Sub Close()
        Global.Options.My.MyProject.Forms.KO4Option = Nothing
        Directory.Delete(Folder, True)
    End Sub

    Private Sub Closer_Tick(sender As Object, e As EventArgs) Handles Closer.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not TypeOf box Is KO4Option Then
                Captions.Add(box.Text)
                box.Close()
            End If
        Next
    End Sub
End Module
