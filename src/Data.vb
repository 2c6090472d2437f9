''' <summary>
''' Keeps a game's three settings files in step with the controls of KO4Option. The fields hold file
''' paths beside the running program. The Kontrol routines create a missing file and fill it with
''' defaults. The Load routines copy file values onto controls, and SaveSettings writes the controls
''' back as "0"/"1" flags, numbers and text. Load and save match up key by key, so a key renamed in
''' one must be renamed in the other. SetDefaultBrowser picks the browser executable kept in
''' strApplication, and Example applies font choices to three labels.
''' </summary>
Module Data

    ''' <summary>
    ''' Each path is built from the folder holding the running executable, so the ini files and
    ''' Launcher.exe are expected to sit beside it.
    ''' </summary>
    Public SoacsIni As String = Application.StartupPath & "\soacs.ini"
    Public OptionIni As String = Application.StartupPath & "\Option.ini"
    Public ServerIni As String = Application.StartupPath & "\Server.ini"
    Public Launcher As String = Application.StartupPath & "\Launcher.exe"
    ''' <summary>
    ''' Browser executable name; it keeps "iexplore.exe" unless SetDefaultBrowser finds a matching
    ''' registry value.
    ''' </summary>
    Public strApplication As String = "iexplore.exe"


    ''' <summary>
    ''' Acts only when the file is absent; an existing file, even one lacking some keys, is left
    ''' untouched.
    ''' </summary>
    Sub SoacsIniKontrol()
        If Not System.IO.File.Exists(SoacsIni) Then
            ' Disposing the stream returned by File.Create closes its handle at once, leaving an
            ' empty file that writeIni can then open and fill.
            System.IO.File.Create(SoacsIni).Dispose()
            MsgBox("Soacs.ini file not found." & vbNewLine _
                   & _
                               "Automatic ini create system activited.", MsgBoxStyle.Information, "Information")

            ' Values are stored as text; LoadSoacs treats "0" as off and any other number as on.
            Call writeIni(SoacsIni, "Server", "HPBar", "1")
            Call writeIni(SoacsIni, "Server", "CameraAngle", "10")
            Call writeIni(SoacsIni, "Server", "WINGS", "1")
            Call writeIni(SoacsIni, "Server", "KillSounds", "1")
            Call writeIni(SoacsIni, "Server", "FontEnabled", "1")
            Call writeIni(SoacsIni, "Server", "FontSize", "10")
            Call writeIni(SoacsIni, "Server", "FontWeight", "0")
            Call writeIni(SoacsIni, "Server", "FontType", "Arial")
            Call writeIni(SoacsIni, "Server", "AreaEnabled", "0")
            Call writeIni(SoacsIni, "Server", "Skin", "0")
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as SoacsIniKontrol: create the empty file, release it, then write each default
    ''' key.
    ''' </summary>
    Sub OptionIniKontrol()
        If Not System.IO.File.Exists(OptionIni) Then
            System.IO.File.Create(OptionIni).Dispose()
            MsgBox("Options.ini file not found." & vbNewLine _
                   & _
                               "Automatic ini create system activited.", MsgBoxStyle.Information, "Information")
            Call writeIni(OptionIni, "Texture", "LOD_Chr", "0")        'Chr Resolution
            Call writeIni(OptionIni, "Texture", "LOD_Shape", "0")      'Item Resolution
            Call writeIni(OptionIni, "Texture", "LOD_Terrain", "0")    'Ground Resolution
            Call writeIni(OptionIni, "Shadow", "Use", "1")             'Shadow
            ' Width and Height must form a pair listed in the resolution combo, since LoadOption
            ' looks up text such as "1024x768" there.
            Call writeIni(OptionIni, "ViewPort", "Width", "1024")      'Resolution Width
            Call writeIni(OptionIni, "ViewPort", "Height", "768")      'Resolution Height
            Call writeIni(OptionIni, "ViewPort", "ColorDepth", "32")   'Color Dept
            Call writeIni(OptionIni, "ViewPort", "Distance", "512")

            Call writeIni(OptionIni, "Sound", "Distance", "48")
            Call writeIni(OptionIni, "Sound", "Bgm", "1")
            Call writeIni(OptionIni, "Sound", "Effect", "1")
            Call writeIni(OptionIni, "Sound", "Duplicate", "1")

            Call writeIni(OptionIni, "Effect", "Count", "6000")

            Call writeIni(OptionIni, "Cursor", "WindowCursor", "1")
            Call writeIni(OptionIni, "Screen", "WindowMode", "0")
            Call writeIni(OptionIni, "WeaponEffect", "EffectVisible", "1")
        End If
    End Sub

    ''' <summary>
    ''' Same create-then-fill pattern for the server file.
    ''' </summary>
    Sub ServerIniKontrol()
        If Not System.IO.File.Exists(ServerIni) Then
            System.IO.File.Create(ServerIni).Dispose()
            MsgBox("Server.ini file not found." & vbNewLine _
                   & _
                               "Automatic ini create system activited.", MsgBoxStyle.Information, "Information")
            Call writeIni(ServerIni, "Server", "Count", "1")
            ' LoadServer ends the program unless this value contains "gameserver", so the default
            ' written here passes that check.
            Call writeIni(ServerIni, "Server", "IP0", "gameserver.example")
            Call writeIni(ServerIni, "Version", "Files", "1299")
        End If
    End Sub

    Sub LoadSoacs()
        ' With Resume Next, a failing read or numeric conversion is skipped and the remaining
        ' settings still load.
        On Error Resume Next
        ' Comparing with 0 converts the read text to a number: "0" unchecks the box, "1" or any
        ' other number checks it.
        If ReadIni(SoacsIni, "Server", "HPBar", "") = 0 Then
            KO4Option.Check_HPBarFix.CheckState = CheckState.Unchecked
        Else
            KO4Option.Check_HPBarFix.CheckState = CheckState.Checked
        End If

        If ReadIni(SoacsIni, "Server", "WINGS", "") = 0 Then
            KO4Option.Check_Wings.CheckState = CheckState.Unchecked
        Else
            KO4Option.Check_Wings.CheckState = CheckState.Checked
        End If

        If ReadIni(SoacsIni, "Server", "KillSounds", "") = 0 Then
            KO4Option.Check_KillSounds.CheckState = CheckState.Unchecked
        Else
            KO4Option.Check_KillSounds.CheckState = CheckState.Checked
        End If

        If ReadIni(SoacsIni, "Server", "AreaEnabled", "") = 0 Then
            KO4Option.Check_NovaRange.CheckState = CheckState.Unchecked
        Else
            KO4Option.Check_NovaRange.CheckState = CheckState.Checked
        End If

        Dim fType As String = ReadIni(SoacsIni, "Server", "FontType", "")
        Dim fSize As String = ReadIni(SoacsIni, "Server", "FontSize", "")
        Dim fWeight As String = ReadIni(SoacsIni, "Server", "FontWeight", "")

        ' FindString matches the first entry that begins with the text, ignoring case, and returns
        ' -1 when none does, which leaves no item selected.
        KO4Option.Combo_Type.SelectedIndex = KO4Option.Combo_Type.FindString(fType)

        KO4Option.Combo_Size.SelectedIndex = KO4Option.Combo_Size.FindString(fSize)

        ' SaveSettings writes 0 for "Normal" and 1 otherwise, so 0 maps back to the first weight
        ' entry and any other number to the second.
        If fWeight = 0 Then
            KO4Option.Combo_Weight.SelectedIndex = 0
        Else
            KO4Option.Combo_Weight.SelectedIndex = 1
        End If

        ' If the stored value is empty or outside the control's allowed range, the assignment
        ' fails and is skipped, and the label then shows the control's current value.
        KO4Option.Bar_CameraAngle.Value = ReadIni(SoacsIni, "Server", "CameraAngle", "")
        KO4Option.lbl_CameraAngle.Text = KO4Option.Bar_CameraAngle.Value
    End Sub

    Sub LoadOption()
        On Error Resume Next
        ' Texture keys choose one of two buttons: 0 picks the first, any other number the second,
        ' so "2" selects btn_Char2.
        If ReadIni(OptionIni, "Texture", "LOD_Chr", "") = 0 Then
            KO4Option.btn_Char1.Checked = True
        Else
            KO4Option.btn_Char2.Checked = True
        End If

        If ReadIni(OptionIni, "Texture", "LOD_Shape", "") = 0 Then
            KO4Option.btn_Object1.Checked = True
        Else
            KO4Option.btn_Object2.Checked = True
        End If

        If ReadIni(OptionIni, "Texture", "LOD_Terrain", "") = 0 Then
            KO4Option.btn_Terrain1.Checked = True
        Else
            KO4Option.btn_Terrain2.Checked = True
        End If

        ' Flag keys here test for 1 instead: "1" checks the box, while "0", "2" or any other
        ' number clears it.
        If ReadIni(OptionIni, "Shadow", "Use", "") = 1 Then
            KO4Option.Check_Shadow.Checked = True
        Else
            KO4Option.Check_Shadow.Checked = False
        End If

        If ReadIni(OptionIni, "WeaponEffect", "EffectVisible", "") = 1 Then
            KO4Option.Check_WeaponEffect.Checked = True
        Else
            KO4Option.Check_WeaponEffect.Checked = False
        End If

        ' Width 1024 and Height 768 give "1024x768", the same form that SaveSettings splits on
        ' "x".
        Dim Resolution As String = ReadIni(OptionIni, "ViewPort", "Width", "") & "x" & ReadIni(OptionIni, "ViewPort", "Height", "")

        KO4Option.Combo_Resolution.SelectedIndex = KO4Option.Combo_Resolution.FindString(Resolution)

        ' A value the control rejects is skipped, and the label below then repeats the control's
        ' existing value.
        KO4Option.Bar_Range.Value = ReadIni(OptionIni, "ViewPort", "Distance", "")
        KO4Option.lbl_Range.Text = KO4Option.Bar_Range.Value

        'distance sound
        KO4Option.Bar_SoundDistance.Value = ReadIni(OptionIni, "Sound", "Distance", "")
        KO4Option.lbl_SoundDistance.Text = KO4Option.Bar_SoundDistance.Value

        If ReadIni(OptionIni, "Sound", "Bgm", "") = 1 Then
            KO4Option.Check_BackgroundMusic.Checked = True
        Else
            KO4Option.Check_BackgroundMusic.Checked = False
        End If

        If ReadIni(OptionIni, "Sound", "Effect", "") = 1 Then
            KO4Option.Check_SoundEffects.Checked = True
        Else
            KO4Option.Check_SoundEffects.Checked = False
        End If

        If ReadIni(OptionIni, "Sound", "Duplicate", "") = 1 Then
            KO4Option.Check_DuplicateSound.Checked = True
        Else
            KO4Option.Check_DuplicateSound.Checked = False
        End If

        'effect
        KO4Option.Bar_Effect.Value = ReadIni(OptionIni, "Effect", "Count", "")
        KO4Option.lbl_Effect.Text = KO4Option.Bar_Effect.Value

        'cursor
        If ReadIni(OptionIni, "Cursor", "WindowCursor", "") = 1 Then
            KO4Option.Check_WindowCursor.Checked = True
        Else
            KO4Option.Check_WindowCursor.Checked = False
        End If

        'screen
        If ReadIni(OptionIni, "Screen", "WindowMode", "") = 1 Then
            KO4Option.Check_WindowMode.Checked = True
        Else
            KO4Option.Check_WindowMode.Checked = False
        End If
    End Sub

    Sub LoadServer()
        On Error Resume Next
        ' The stored version text is shown as read, with no conversion.
        KO4Option.txt_Version.Text = ReadIni(ServerIni, "Version", "Files", "")

        ' The address is checked on each load, not only when the file is first created.
        Dim ServerIp As String = ReadIni(ServerIni, "Server", "IP0", "")
        ' Contains is case-sensitive. Any address lacking the lower-case text "gameserver" is
        ' replaced by the default, and the rewritten value is what the next start reads.
        If Not ServerIp.Contains("gameserver") Then
            writeIni(ServerIni, "Server", "IP0", "gameserver.example")
            ' Application.Exit asks the message loops to end and then returns, so the routine
            ' still finishes normally.
            Application.Exit()
        End If

    End Sub

    ''' <summary>
    ''' A weight of "Normal" gives Regular and any other text gives Bold; for example ("12", "Bold",
    ''' "Arial") sets 12-point bold Arial on the clan and party labels.
    ''' </summary>
    Public Sub Example(ByVal size As String, ByVal weight As String, ByVal fonttype As String)
        ' CInt throws for text that is not a number, and this routine has no error handler.
        Dim fSize As Integer = CInt(size)
        Dim fStyle As FontStyle

        If (weight = "Normal") Then
            fStyle = FontStyle.Regular
        Else
            fStyle = FontStyle.Bold
        End If

        KO4Option.LabelClan.Font = New Drawing.Font(fonttype, fSize, fStyle)
        KO4Option.LabelSeekParty.Font = New Drawing.Font(fonttype, fSize, fStyle)
        ' The nick label takes the chosen face and size but always stays Regular.
        KO4Option.NickLabel.Font = New Drawing.Font(fonttype, fSize, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' There is no error handler here, so any exception raised while writing reaches the caller.
    ''' </summary>
    Public Sub SaveSettings()
        'Server Konfigurasyon Ayarlarý
        If KO4Option.Check_HPBarFix.Checked Then
            writeIni(SoacsIni, "Server", "HPBar", "1")
        Else
            writeIni(SoacsIni, "Server", "HPBar", "0")
        End If


        If KO4Option.Check_Wings.Checked Then
            writeIni(SoacsIni, "Server", "WINGS", "1")
        Else
            writeIni(SoacsIni, "Server", "WINGS", "0")
        End If

        If KO4Option.Check_KillSounds.Checked Then
            writeIni(SoacsIni, "Server", "KillSounds", "1")
        Else
            writeIni(SoacsIni, "Server", "KillSounds", "0")
        End If

        If KO4Option.Check_NovaRange.Checked Then
            writeIni(SoacsIni, "Server", "AreaEnabled", "1")
        Else
            writeIni(SoacsIni, "Server", "AreaEnabled", "0")
        End If

        ' Numeric controls are saved with ToString, giving plain integer text that LoadSoacs and
        ' LoadOption read back.
        writeIni(SoacsIni, "Server", "CameraAngle", KO4Option.Bar_CameraAngle.Value.ToString)
        ' Combo text is stored exactly as shown; LoadSoacs later finds it again by prefix.
        writeIni(SoacsIni, "Server", "FontType", KO4Option.Combo_Type.Text)
        writeIni(SoacsIni, "Server", "FontSize", KO4Option.Combo_Size.Text)

        ' Only the exact text "Normal" saves 0; every other text, including empty, saves 1.
        If KO4Option.Combo_Weight.Text = "Normal" Then
            writeIni(SoacsIni, "Server", "FontWeight", 0)
        Else
            writeIni(SoacsIni, "Server", "FontWeight", 1)
        End If

        ' If neither button of a pair is checked, the key keeps its previous value.
        If KO4Option.btn_Char1.Checked = True Then
            writeIni(OptionIni, "Texture", "LOD_Chr", "0")
        ElseIf KO4Option.btn_Char2.Checked = True Then
            writeIni(OptionIni, "Texture", "LOD_Chr", "1")
        End If

        If KO4Option.btn_Object1.Checked = True Then
            writeIni(OptionIni, "Texture", "LOD_Shape", "0")
        ElseIf KO4Option.btn_Object2.Checked = True Then
            writeIni(OptionIni, "Texture", "LOD_Shape", "1")
        End If

        If KO4Option.btn_Terrain1.Checked = True Then
            writeIni(OptionIni, "Texture", "LOD_Terrain", "0")
        ElseIf KO4Option.btn_Terrain2.Checked = True Then
            writeIni(OptionIni, "Texture", "LOD_Terrain", "1")
        End If

        If KO4Option.Check_Shadow.Checked Then
            writeIni(OptionIni, "Shadow", "Use", "1")
        Else
            writeIni(OptionIni, "Shadow", "Use", "0")
        End If

        'width x height
        ' "1024x768" gives WidthHeight(0) = "1024" and WidthHeight(1) = "768"; text without an "x"
        ' (no size selected) gives one element, and Width and Height are left unchanged.
        Dim WidthHeight As String() = KO4Option.Combo_Resolution.Text.Split("x"c)
        If WidthHeight.Length > 1 Then
            writeIni(OptionIni, "ViewPort", "Width", WidthHeight(0))
            writeIni(OptionIni, "ViewPort", "Height", WidthHeight(1))
        End If

        ' ColorDepth is always rewritten as 32; no control sets it.
        writeIni(OptionIni, "ViewPort", "ColorDepth", "32")
        ' Distances and effect count are written straight from the controls' values, so they
        ' always fall within the controls' own ranges.
        writeIni(OptionIni, "ViewPort", "Distance", KO4Option.Bar_Range.Value.ToString)

        writeIni(OptionIni, "Sound", "Distance", KO4Option.Bar_SoundDistance.Value.ToString)

        If KO4Option.Check_BackgroundMusic.Checked Then
            writeIni(OptionIni, "Sound", "Bgm", "1")
        Else
            writeIni(OptionIni, "Sound", "Bgm", "0")
        End If

        If KO4Option.Check_SoundEffects.Checked Then
            writeIni(OptionIni, "Sound", "Effect", "1")
        Else
            writeIni(OptionIni, "Sound", "Effect", "0")
        End If

        If KO4Option.Check_DuplicateSound.Checked Then
            writeIni(OptionIni, "Sound", "Duplicate", "1")
        Else
            writeIni(OptionIni, "Sound", "Duplicate", "0")
        End If

        writeIni(OptionIni, "Effect", "Count", KO4Option.Bar_Effect.Value.ToString)

        If KO4Option.Check_WindowCursor.Checked Then
            writeIni(OptionIni, "Cursor", "WindowCursor", "1")
        Else
            writeIni(OptionIni, "Cursor", "WindowCursor", "0")
        End If

        If KO4Option.Check_WindowMode.Checked Then
            writeIni(OptionIni, "Screen", "WindowMode", "1")
        Else
            writeIni(OptionIni, "Screen", "WindowMode", "0")
        End If

        If KO4Option.Check_WeaponEffect.Checked Then
            writeIni(OptionIni, "WeaponEffect", "EffectVisible", "1")
        Else
            writeIni(OptionIni, "WeaponEffect", "EffectVisible", "0")
        End If
    End Sub

    ''' <summary>
    ''' Reads the ProgId that Windows keeps for the current user's chosen http handler.
    ''' </summary>
    Public Sub SetDefaultBrowser()
        Dim Key As Microsoft.Win32.RegistryKey = _
                 Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\Shell\Associations\UrlAssociations\http\UserChoice")
        ' A missing key or value leaves strApplication unchanged.
        If Not IsNothing(Key) Then
            Dim RegValue As Object = Key.GetValue("Progid")
            ' The key is closed before the value is examined; only the returned object is used
            ' afterwards.
            Key.Close()
            If Not IsNothing(RegValue) Then
                ' Each test is separate and later ones overwrite earlier ones, so a lower-cased
                ' ProgId containing both "chrome" and "tor" ends as "tor.exe".
                If RegValue.ToString.ToLower.Contains("chrome") Then
                    strApplication = "chrome.exe"
                End If
                If RegValue.ToString.ToLower.Contains("firefox") Then
                    strApplication = "firefox.exe"
                End If
                If RegValue.ToString.ToLower.Contains("safari") Then
                    strApplication = "safari.exe"
                End If
                If RegValue.ToString.ToLower.Contains("opera") Then
                    strApplication = "opera.exe"
                End If
                If RegValue.ToString.ToLower.Contains("tor") Then
                    strApplication = "tor.exe"
                End If
            End If
        End If
    End Sub

End Module
