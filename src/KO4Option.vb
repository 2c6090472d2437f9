Imports System.IO
Public Class KO4Option
    ''' <summary>
    ''' Runs once when the form opens: the font list is filled first, then the three INI check
    ''' calls, then the loading calls, and the preview is drawn last from whatever text the size,
    ''' weight and type combos hold after those steps.
    ''' </summary>
    Private Sub KO4Option_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Screen.FromControl picks the monitor that holds most of the form, so on a 1920 by 1080
        ' display the label reads "Current Screen Resolution: [1920x1080]".
        Me.lbl_CurrentResolution.Text = "Current Screen Resolution: [" & System.Windows.Forms.Screen.FromControl(Me).Bounds.Width & "x" & System.Windows.Forms.Screen.FromControl(Me).Bounds.Height & "]"
        Dim installedFontCollection As New System.Drawing.Text.InstalledFontCollection
        Dim families As FontFamily() = installedFontCollection.Families
        ' Adds every installed font family name to the type combo, in the order the collection
        ' gives them.
        Array.ForEach(families, Function(fontFamily As FontFamily)
                                    Me.Combo_Type.Items.Add(fontFamily.Name)
                                End Function)
        Call ServerIniKontrol()
        Call SoacsIniKontrol()
        Call OptionIniKontrol()
        Call LoadServer()
        Call LoadSoacs()
        Call Resolutions.SupportedScrnSizes.GetSizesAsStrings("")
        Call LoadOption()
        Call SetDefaultBrowser()
        ' Draws the initial preview from the combo texts as they stand after the loading steps
        ' above.
        Example(Combo_Size.Text, Combo_Weight.Text, Combo_Type.Text)
    End Sub
    ''' <summary>
    ''' Settings are written before the launcher check, so they are kept even when the launcher file
    ''' is missing and the form stays open.
    ''' </summary>
    Private Sub btn_Launcher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Launcher.Click
        Call SaveSettings()
        If File.Exists(Launcher) Then
            Process.Start(Launcher)
            Application.Exit()
        Else
            MsgBox("Launcher.exe not found.", MsgBoxStyle.Critical, "Error")
        End If
    End Sub
    Private Sub btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exit.Click
        Application.Exit()
    End Sub
    ''' <summary>
    ''' The integer slider value is converted to text for the label; the other slider handlers below
    ''' follow the same pattern.
    ''' </summary>
    Private Sub Bar_CameraAngle_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bar_CameraAngle.Scroll
        lbl_CameraAngle.Text = Bar_CameraAngle.Value
    End Sub
    ''' <summary>
    ''' Writes only the Version key under Files in the server INI from the text box. It does not
    ''' call SaveSettings, so other unsaved changes on the form are not written.
    ''' </summary>
    Private Sub btn_UpdateVersion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_UpdateVersion.Click
        writeIni(ServerIni, "Version", "Files", txt_Version.Text)
        Call MsgBox("Server.ini version updated successfully.", MsgBoxStyle.Information, Title:="Jallezo Drarino Options Editor")
    End Sub
    ''' <summary>
    ''' Same save as the launcher button, but the form stays open and a confirmation is shown
    ''' instead.
    ''' </summary>
    Private Sub btn_Save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Save.Click
        Call SaveSettings()
        Call MsgBox("Settings updated successfully.", MsgBoxStyle.Information, Title:="Jallezo Drarino Options Editor")
    End Sub

    Private Sub Bar_Range_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bar_Range.Scroll
        lbl_Range.Text = Bar_Range.Value
    End Sub

    Private Sub Bar_SoundDistance_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bar_SoundDistance.Scroll
        lbl_SoundDistance.Text = Bar_SoundDistance.Value
    End Sub

    Private Sub Bar_Effect_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bar_Effect.Scroll
        lbl_Effect.Text = Bar_Effect.Value
    End Sub
    ''' <summary>
    ''' The site address is passed as an argument to the program held in strApplication rather than
    ''' opened directly.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Process.Start(strApplication, "http://jallezo-drarino.example/")
    End Sub
    ''' <summary>
    ''' All three combo handlers call Example with the same three values, so the preview always
    ''' shows the current combination whichever combo changed.
    ''' </summary>
    Private Sub Combo_Type_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo_Type.SelectedIndexChanged
        Example(Combo_Size.Text, Combo_Weight.Text, Combo_Type.Text)
    End Sub
    Private Sub Combo_Size_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo_Size.SelectedIndexChanged
        Example(Combo_Size.Text, Combo_Weight.Text, Combo_Type.Text)
    End Sub
    Private Sub Combo_Weight_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo_Weight.SelectedIndexChanged
        Example(Combo_Size.Text, Combo_Weight.Text, Combo_Type.Text)
    End Sub
    Private Sub btn_MykoSkin_Click(sender As Object, e As EventArgs) Handles btn_MykoSkin.Click
        Try
            Dim ori As String = Application.StartupPath & "\Data\OptionPlugin\Skin\Myko\UIs_us.tbl"
            Dim dest As String = Application.StartupPath & "\Data\UIs_us.tbl"
            ' If the copy throws, the success message and the INI write are skipped, so Skin keeps
            ' its old value, and the error is shown instead.
            FileCopy(ori, dest)
            MsgBox("Version 1.299 MYKO Skin Enabled!", MsgBoxStyle.Information, "Information")
            writeIni(SoacsIni, "Server", "Skin", "1")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Same copy, message and INI order as the Myko button, and it also sets Skin to "1".
    ''' </summary>
    Private Sub btn_FiredrakeSkin_Click(sender As Object, e As EventArgs) Handles btn_FiredrakeSkin.Click
        Try
            Dim ori As String = Application.StartupPath & "\Data\OptionPlugin\Skin\FireDrake\UIs_us.tbl"
            Dim dest As String = Application.StartupPath & "\Data\UIs_us.tbl"
            ' FileCopy replaces the active UIs_us.tbl under Data with this skin's copy.
            FileCopy(ori, dest)
            MsgBox("Version 1.453 FireDrake Skin Enabled!", MsgBoxStyle.Information, "Information")
            writeIni(SoacsIni, "Server", "Skin", "1")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' This is the only skin button that sets Skin to "0". On a failed copy the catch block shows
    ''' the error and Skin keeps its previous value.
    ''' </summary>
    Private Sub btn_UskoSkin_Click(sender As Object, e As EventArgs) Handles btn_UskoSkin.Click
        Try
            Dim ori As String = Application.StartupPath & "\Data\OptionPlugin\Skin\Usko\UIs_us.tbl"
            Dim dest As String = Application.StartupPath & "\Data\UIs_us.tbl"
            FileCopy(ori, dest)
            MsgBox("Version 1.9xx Usko Skin Enabled!", MsgBoxStyle.Information, "Information")
            writeIni(SoacsIni, "Server", "Skin", "0")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
End Class
