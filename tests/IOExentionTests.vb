' Maps network drives with MapDrive and reads them back through the Windows Script Host network
' object.
Imports ClrExtensions
Imports IWshRuntimeLibrary

Public Class IOExentionTests

    <Fact>
    Public Sub MapDriveTrimsTheTrailingBackslashAndMapsAgainOverAnEarlierMapping()
        MapDrive("Q:", "\\server\first\")
        MapDrive("Q:", "\\server\second")

        Dim drives = New IWshNetwork_Class().EnumNetworkDrives()
        ' EnumNetworkDrives lists each drive letter followed by its remote path, so the path is
        ' the entry after the letter, and only one Q: entry may remain after remapping.
        Dim index = drives.IndexOf("Q:")
        Assert.Equal("\\server\second", drives(index + 1))
        Assert.Equal(1, drives.Where(Function(d) d = "Q:").Count())

        MapDrive("R:", "\\server\third\")
        drives = New IWshNetwork_Class().EnumNetworkDrives()
        Assert.Equal("\\server\third", drives(drives.IndexOf("R:") + 1))
    End Sub

End Class
