''' <summary>
''' Maps a drive letter to a UNC share through the Windows Script Host network object, replacing any
''' mapping already on that letter.
''' </summary>
Public Module IOExention

    Public Sub MapDrive(ByVal driveLetter As String, ByVal uncName As String)

        Dim absUncName = uncName
        ' Only one trailing backslash is trimmed, e.g. "\\srv\share\" becomes "\\srv\share".
        If absUncName.EndsWith("\") Then
            absUncName = absUncName.Substring(0, absUncName.Length - 1)
        End If

        Dim network As New IWshRuntimeLibrary.IWshNetwork_Class
        Try
            ' Forced removal; a COM error, such as when nothing is mapped there, is swallowed.
            network.RemoveNetworkDrive(driveLetter, True, True)
        Catch ex As System.Runtime.InteropServices.COMException
            ' ignore this 
        End Try

        ' Persistent mapping; Missing.Value omits user name and password.
        network.MapNetworkDrive(driveLetter, absUncName, True, System.Reflection.Missing.Value, System.Reflection.Missing.Value)
    End Sub

End Module
