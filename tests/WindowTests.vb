''' <summary>
''' Drives the options window end to end through Harness: a test opens the default form on INI files
''' written to a fresh temp folder, clicks buttons or sets controls, then reads the files back with
''' Ini and checks the captions of the message boxes that Harness closes. OpenSaved supplies all
''' three files with known values, while Open with no files exercises the path where they are
''' missing. Each test calls Close, which drops the default instance and deletes the folder, so the
''' next Open builds a new window. Launch tests point the window at executables in Stubs, which
''' write a line to the file named by STUB_LOG for the test to compare.
''' </summary>
Public Class WindowTests
    Const Soacs As String = "[Server]" & vbCrLf & "HPBar=1" & vbCrLf & "CameraAngle=20" & vbCrLf & "WINGS=0" & vbCrLf & "KillSounds=1" & vbCrLf &
        "FontSize=12" & vbCrLf & "FontWeight=0" & vbCrLf & "FontType=DejaVu Sans" & vbCrLf & "AreaEnabled=1" & vbCrLf & "Skin=0" & vbCrLf
    ''' <summary>
    ''' Both [ViewPort] and [Sound] hold Distance, with 300 and 30, so the load test can show that
    ''' each slider reads its own section.
    ''' </summary>
    Const Opt As String = "[Texture]" & vbCrLf & "LOD_Chr=1" & vbCrLf & "LOD_Shape=0" & vbCrLf & "LOD_Terrain=1" & vbCrLf & "[Shadow]" & vbCrLf & "Use=0" & vbCrLf &
        "[ViewPort]" & vbCrLf & "Width=1024" & vbCrLf & "Height=768" & vbCrLf & "Distance=300" & vbCrLf & "[Sound]" & vbCrLf & "Distance=30" & vbCrLf & "Bgm=0" & vbCrLf &
        "Effect=1" & vbCrLf & "Duplicate=0" & vbCrLf & "[Effect]" & vbCrLf & "Count=2000" & vbCrLf & "[Cursor]" & vbCrLf & "WindowCursor=0" & vbCrLf &
        "[Screen]" & vbCrLf & "WindowMode=1" & vbCrLf & "[WeaponEffect]" & vbCrLf & "EffectVisible=0" & vbCrLf
    ''' <summary>
    ''' IP0 contains gameserver, which the reset test below shows the window needs in order to stay
    ''' open.
    ''' </summary>
    Const Server As String = "[Server]" & vbCrLf & "Count=1" & vbCrLf & "IP0=gameserver.test" & vbCrLf & "[Version]" & vbCrLf & "Files=1453" & vbCrLf

    Function OpenSaved() As KO4Option
        Return Open("soacs.ini", Soacs, "Option.ini", Opt, "Server.ini", Server)
    End Function

    <Fact>
    Sub ExitClosesTheWindow()
        Dim form = OpenSaved()
        form.btn_Exit.PerformClick()
        Assert.True(form.IsDisposed)
        Close()
    End Sub

    <Fact>
    Sub StartCreatesTheMissingFilesWithTheirDefaults()
        ' With no files at all, three Information boxes are captured and each file is then found
        ' holding defaults.
        Dim form = Open()
        Assert.Equal({"Information", "Information", "Information"}, Captions)
        Assert.Equal("gameserver.example", Ini("Server.ini", "Server", "IP0"))
        Assert.Equal("Arial", Ini("soacs.ini", "Server", "FontType"))
        Assert.Equal("6000", Ini("Option.ini", "Effect", "Count"))
        Assert.Equal("Current Screen Resolution: [1024x768]", form.lbl_CurrentResolution.Text)
        Close()
    End Sub

    <Fact>
    Sub LoadFillsTheWindowFromTheFiles()
        Dim form = OpenSaved()
        ' No message box appears when all three files already exist.
        Assert.Empty(Captions)
        Assert.Equal("1453", form.txt_Version.Text)
        Assert.True(form.Check_HPBarFix.Checked)
        Assert.False(form.Check_Wings.Checked)
        Assert.True(form.Check_NovaRange.Checked)
        Assert.Equal("DejaVu Sans", form.Combo_Type.Text)
        ' FontWeight=0 is shown as Normal.
        Assert.Equal("Normal", form.Combo_Weight.Text)
        Assert.Equal("20", form.lbl_CameraAngle.Text)
        ' The radio buttons are one higher than the stored value: LOD_Chr=1 checks btn_Char2 and
        ' LOD_Shape=0 checks btn_Object1.
        Assert.True(form.btn_Char2.Checked)
        Assert.True(form.btn_Object1.Checked)
        Assert.False(form.Check_Shadow.Checked)
        Assert.Equal(300, form.Bar_Range.Value)
        Assert.Equal("30", form.lbl_SoundDistance.Text)
        Assert.False(form.Check_BackgroundMusic.Checked)
        Assert.Equal("2000", form.lbl_Effect.Text)
        Assert.True(form.Check_WindowMode.Checked)
        Assert.False(form.Check_WeaponEffect.Checked)
        Close()
    End Sub

    <Fact>
    Sub LoadResetsAnIP0WithoutGameserverAndCloses()
        ' Swapping the host for a plain IP address, which lacks gameserver, makes loading rewrite
        ' IP0 and close the window.
        Dim form = Open("soacs.ini", Soacs, "Option.ini", Opt, "Server.ini", Server.Replace("gameserver.test", "10.1.2.3"))
        Assert.Equal("gameserver.example", Ini("Server.ini", "Server", "IP0"))
        Assert.True(form.IsDisposed)
        Close()
    End Sub

    <Fact>
    Sub StoredSizesAreSelectedAndSaveWritesTheResolutionBack()
        Dim form = OpenSaved()
        Assert.Equal("1024x768", form.Combo_Resolution.Text)
        Assert.Equal("12", form.Combo_Size.Text)
        ' Overwriting the viewport with 1x1 before saving proves that Save writes the size from
        ' the window instead of keeping the file's value.
        File.WriteAllText(Data.OptionIni, "[ViewPort]" & vbCrLf & "Width=1" & vbCrLf & "Height=1" & vbCrLf)
        form.btn_Save.PerformClick()
        Assert.Equal("1024", Ini("Option.ini", "ViewPort", "Width"))
        Assert.Equal("768", Ini("Option.ini", "ViewPort", "Height"))
        Close()
        form = Open("soacs.ini", Soacs, "Option.ini", Opt.Replace("Width=1024", "Width=800").Replace("Height=768", "Height=600"), "Server.ini", Server)
        ' A stored 800x600 leaves the combo empty, yet saving still writes 800 and 600 back.
        Assert.Equal("", form.Combo_Resolution.Text)
        form.Check_WindowMode.Checked = False
        form.btn_Save.PerformClick()
        ' Save shows a single box whose caption is the editor's title.
        Assert.Equal({"Jallezo Drarino Options Editor"}, Captions)
        Assert.Equal("800", Ini("Option.ini", "ViewPort", "Width"))
        Assert.Equal("600", Ini("Option.ini", "ViewPort", "Height"))
        Assert.Equal("0", Ini("Option.ini", "Screen", "WindowMode"))
        Close()
    End Sub

    <Fact>
    Sub BoldRestylesTheSamplesButTheNick()
        Dim form = OpenSaved()
        ' Index 1 is bold; the samples follow it, but NickLabel keeps a regular face at the size
        ' 12 read from FontSize.
        form.Combo_Weight.SelectedIndex = 1
        Assert.True(form.LabelClan.Font.Bold)
        Assert.True(form.LabelSeekParty.Font.Bold)
        Assert.False(form.NickLabel.Font.Bold)
        Assert.Equal(12, form.NickLabel.Font.Size)
        Close()
    End Sub

    <Fact>
    Sub ScrollingASliderShowsItsValue()
        Dim form = OpenSaved()
        ' OnMouseWheel is protected, so it is reached by reflection; a delta of 120 is one wheel
        ' notch and must both move the slider and update its label.
        Dim wheel = GetType(Control).GetMethod("OnMouseWheel", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each pair In {Tuple.Create(form.Bar_CameraAngle, form.lbl_CameraAngle), Tuple.Create(form.Bar_Range, form.lbl_Range),
                          Tuple.Create(form.Bar_SoundDistance, form.lbl_SoundDistance), Tuple.Create(form.Bar_Effect, form.lbl_Effect)}
            Dim before = pair.Item1.Value
            wheel.Invoke(pair.Item1, {New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120)})
            Assert.NotEqual(before, pair.Item1.Value)
            Assert.Equal(pair.Item1.Value.ToString(), pair.Item2.Text)
        Next
        Close()
    End Sub

    <Fact>
    Sub SaveWritesEveryChangedSetting()
        Dim form = OpenSaved()
        form.Check_HPBarFix.Checked = False
        form.Check_Wings.Checked = True
        ' Index 1 saves as FontWeight 1, and btn_Char1 and btn_Terrain1 save as 0, the reverse of
        ' the load mapping.
        form.Combo_Weight.SelectedIndex = 1
        form.btn_Char1.Checked = True
        form.btn_Terrain1.Checked = True
        form.Check_Shadow.Checked = True
        form.Bar_Effect.Value = 5000
        form.Check_WindowCursor.Checked = True
        form.btn_Save.PerformClick()
        Assert.Equal({"Jallezo Drarino Options Editor"}, Captions)
        Assert.Equal("0", Ini("soacs.ini", "Server", "HPBar"))
        Assert.Equal("1", Ini("soacs.ini", "Server", "WINGS"))
        Assert.Equal("1", Ini("soacs.ini", "Server", "FontWeight"))
        ' CameraAngle was not touched and keeps 20.
        Assert.Equal("20", Ini("soacs.ini", "Server", "CameraAngle"))
        Assert.Equal("0", Ini("Option.ini", "Texture", "LOD_Chr"))
        Assert.Equal("0", Ini("Option.ini", "Texture", "LOD_Terrain"))
        Assert.Equal("1", Ini("Option.ini", "Shadow", "Use"))
        Assert.Equal("5000", Ini("Option.ini", "Effect", "Count"))
        Assert.Equal("1", Ini("Option.ini", "Cursor", "WindowCursor"))
        ' Opt has no ColorDepth, so Save adds it with 32.
        Assert.Equal("32", Ini("Option.ini", "ViewPort", "ColorDepth"))
        Close()
    End Sub

    <Fact>
    Sub UpdateVersionWritesFilesAlone()
        Dim form = OpenSaved()
        ' HPBar is unchecked here only to show that Update Version leaves soacs.ini alone and
        ' writes nothing but Files, with one message box.
        form.Check_HPBarFix.Checked = False
        form.txt_Version.Text = "1534"
        form.btn_UpdateVersion.PerformClick()
        Assert.Equal("1534", Ini("Server.ini", "Version", "Files"))
        Assert.Equal("1", Ini("soacs.ini", "Server", "HPBar"))
        Assert.Single(Captions)
        Close()
    End Sub

    <Fact>
    Sub SkinButtonCopiesItsTableAndSetsSkin()
        ' The skin buttons read tables under Data beside the running program, so the test builds
        ' that folder and removes it in Finally even when an assertion fails.
        Dim data = Path.Combine(Application.StartupPath, "Data")
        Dim myko = Path.Combine(data, "OptionPlugin", "Skin", "Myko")
        Directory.CreateDirectory(myko)
        File.WriteAllText(Path.Combine(myko, "UIs_us.tbl"), "myko table")
        Try
            Dim form = OpenSaved()
            form.btn_MykoSkin.PerformClick()
            Assert.Equal("myko table", File.ReadAllText(Path.Combine(data, "UIs_us.tbl")))
            Assert.Equal("1", Ini("soacs.ini", "Server", "Skin"))
            Assert.Equal({"Information"}, Captions)
            ' No Usko table exists, so this click shows an Error box and leaves both the copied
            ' table and Skin=1 as they were.
            form.btn_UskoSkin.PerformClick()
            Assert.Equal("myko table", File.ReadAllText(Path.Combine(data, "UIs_us.tbl")))
            Assert.Equal("1", Ini("soacs.ini", "Server", "Skin"))
            Assert.Equal({"Information", "Error"}, Captions)
            Close()
        Finally
            Directory.Delete(data, True)
        End Try
    End Sub

    ''' <summary>
    ''' The stub runs as a separate process, so the log is polled up to 100 times at 50 ms, about
    ''' five seconds, and Nothing is returned if it never appears.
    ''' </summary>
    Function StubLine(log As String) As String
        For i As Integer = 1 To 100
            If File.Exists(log) Then Return File.ReadAllText(log).Trim()
            Threading.Thread.Sleep(50)
        Next
        Return Nothing
    End Function

    <Fact>
    Sub StartLauncherSavesStartsItAndCloses()
        Dim form = OpenSaved()
        ' Data.Launcher is redirected after Open, since Open points it at a file that does not
        ' exist; STUB_LOG is set in this process so the started stub inherits it.
        Data.Launcher = Path.Combine(Stubs, "Launcher.exe")
        Environment.SetEnvironmentVariable("STUB_LOG", Path.Combine(Folder, "stub.log"))
        form.Check_HPBarFix.Checked = False
        form.btn_Launcher.PerformClick()
        Assert.Equal("Launcher.exe", StubLine(Path.Combine(Folder, "stub.log")))
        ' HPBar=0 shows the settings were saved as part of starting the launcher.
        Assert.Equal("0", Ini("soacs.ini", "Server", "HPBar"))
        Assert.True(form.IsDisposed)
        Close()
    End Sub

    <Fact>
    Sub StartLauncherWithoutItShowsTheErrorAndStillSaves()
        Dim form = OpenSaved()
        form.Check_HPBarFix.Checked = False
        ' Here the launcher path from Open does not exist: an Error box appears, the settings are
        ' still saved and the window stays open.
        form.btn_Launcher.PerformClick()
        Assert.Equal({"Error"}, Captions)
        Assert.Equal("0", Ini("soacs.ini", "Server", "HPBar"))
        Assert.False(form.IsDisposed)
        Close()
    End Sub

    <Fact>
    Sub LogoOpensTheSiteInTheBrowser()
        Dim form = OpenSaved()
        Data.strApplication = "iexplore.exe"
        ' Putting Stubs first on PATH makes the bare name iexplore.exe resolve to the stub, whose
        ' log must hold that name followed by the site address.
        Environment.SetEnvironmentVariable("PATH", Stubs & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("STUB_LOG", Path.Combine(Folder, "stub.log"))
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.PictureBox1, {EventArgs.Empty})
        Assert.Equal("iexplore.exe http://jallezo-drarino.example/", StubLine(Path.Combine(Folder, "stub.log")))
        Close()
    End Sub
End Class
