Imports Microsoft.Win32

Public Class RuleTests
    <Fact>
    Sub WriteIniReplacesInPlaceAndAddsKeysAndSections()
        Dim file = Path.GetTempFileName()
        ' The text mixes a leading comment, a padded lower-case key and a blank line before
        ' [Other], showing what writes keep and where new lines go.
        IO.File.WriteAllText(file, "; game settings" & vbCrLf & "[Server]" & vbCrLf & " hpbar = 1 " & vbCrLf & "Skin=0" & vbCrLf & vbCrLf & "[Other]" & vbCrLf & "A=b" & vbCrLf)
        ' Matching ignores case and spaces, so the padded line becomes HPBar=0 in the caller's
        ' spelling; the Integer 0 arrives as "0".
        writeIni(file, "server", "HPBar", 0)
        ' Wings lands after Skin=0, the last non-blank line of [Server], ahead of the blank line.
        writeIni(file, "Server", "Wings", "1")
        writeIni(file, "Sound", "Bgm", "1")
        Assert.Equal({"; game settings", "[Server]", "HPBar=0", "Skin=0", "Wings=1", "", "[Other]", "A=b", "[Sound]", "Bgm=1"}, IO.File.ReadAllLines(file))
        IO.File.Delete(file)
        writeIni(file, "Server", "Count", "1")
        Assert.Equal({"[Server]", "Count=1"}, IO.File.ReadAllLines(file))
        IO.File.Delete(file)
    End Sub

    <Fact>
    Sub ReadIniMatchesIgnoringCaseAndFallsBackToTheDefault()
        Dim file = Path.GetTempFileName()
        ' [Other] holds Key first, proving the section filter; the header is trimmed inside its
        ' brackets.
        IO.File.WriteAllText(file, "[Other]" & vbCrLf & "Key=wrong" & vbCrLf & " [ server ] " & vbCrLf & " key = value " & vbCrLf)
        Assert.Equal("value", ReadIni(file, "SERVER", "KEY", "none"))
        Assert.Equal("none", ReadIni(file, "Server", "Missing", "none"))
        Assert.Equal("none", ReadIni(file, "Missing", "Key", "none"))
        IO.File.Delete(file)
        Assert.Equal("none", ReadIni(file, "Server", "Key", "none"))
    End Sub

    <Fact>
    Sub SetDefaultBrowserMapsTheHttpProgidLastMatchWinning()
        Const UserChoice As String = "Software\Microsoft\Windows\Shell\Associations\UrlAssociations\http\UserChoice"
        Try
            ' The second Progid begins with the first yet maps to its own executable;
            ' strApplication is reset before each call.
            For Each pair In {Tuple.Create("ChromeHTML", "chrome.exe"), Tuple.Create("ChromeHTML.Opera", "opera.exe"), Tuple.Create("MSEdgeHTM", "iexplore.exe")}
                Registry.CurrentUser.CreateSubKey(UserChoice).SetValue("Progid", pair.Item1)
                Data.strApplication = "iexplore.exe"
                SetDefaultBrowser()
                Assert.Equal(pair.Item2, Data.strApplication)
            Next
            Registry.CurrentUser.DeleteSubKeyTree(UserChoice)
            SetDefaultBrowser()
            Assert.Equal("iexplore.exe", Data.strApplication)
        Finally
            Registry.CurrentUser.DeleteSubKeyTree(UserChoice, False)
        End Try
    End Sub
End Class
