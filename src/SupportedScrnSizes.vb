Namespace Resolutions
    ''' <summary>
    ''' Lists the screen sizes that Windows Forms reports, for the resolution drop-down.
    ''' </summary>
    Public Class SupportedScrnSizes

        ''' <summary>
        ''' Adds each screen size once to KO4Option.Combo_Resolution as "WxH" and returns them; a
        ''' non-empty deviceName keeps only the screen of that name.
        ''' </summary>
        Public Shared Function GetSizesAsStrings(ByVal deviceName As String) As String()
            Dim sizes As New List(Of String)
            For Each scr As Screen In Screen.AllScreens
                Dim size As String = scr.Bounds.Width & "x" & scr.Bounds.Height
                If (deviceName = "" OrElse scr.DeviceName = deviceName) AndAlso Not sizes.Contains(size) Then
                    sizes.Add(size)
                    KO4Option.Combo_Resolution.Items.Add(size)
                End If
            Next
            Return sizes.ToArray()
        End Function

    End Class
End Namespace
