' Stand-in for the Windows Script Host's WshNetwork COM class, which no package serves and
' which needs Windows. It maps no real share: it keeps the drive mappings of this process in
' memory and fails as the host does, with a COMException.
Imports System.Runtime.InteropServices

Public Class IWshNetwork_Class

    ' Mappings outlive one instance, as the host's do.
    Private Shared ReadOnly s_Drives As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    ' HRESULTs of ERROR_ALREADY_ASSIGNED and ERROR_NOT_CONNECTED.
    Private Const E_ALREADY_ASSIGNED As Integer = &H80070055
    Private Const E_NOT_CONNECTED As Integer = &H800708CA

    Public Sub MapNetworkDrive(ByVal LocalName As String, ByVal RemoteName As String, Optional ByRef UpdateProfile As Object = Nothing, Optional ByRef UserName As Object = Nothing, Optional ByRef Password As Object = Nothing)
        SyncLock s_Drives
            If s_Drives.ContainsKey(LocalName) Then Throw New COMException("The local device name is already in use.", E_ALREADY_ASSIGNED)
            s_Drives.Add(LocalName, RemoteName)
        End SyncLock
    End Sub

    Public Sub RemoveNetworkDrive(ByVal Name As String, Optional ByRef Force As Object = Nothing, Optional ByRef UpdateProfile As Object = Nothing)
        SyncLock s_Drives
            If Not s_Drives.Remove(Name) Then Throw New COMException("This network connection does not exist.", E_NOT_CONNECTED)
        End SyncLock
    End Sub

    ''' <summary>
    ''' The host's listing: each local name followed by its remote name.
    ''' </summary>
    Public Function EnumNetworkDrives() As IList(Of String)
        SyncLock s_Drives
            Return s_Drives.SelectMany(Function(entry) {entry.Key, entry.Value}).ToList()
        End SyncLock
    End Function

End Class
