Imports System.Runtime.CompilerServices
Imports System.Web.UI.WebControls
Imports ClrExtensions

Public Module ListControlExtension

    ''' <summary>
    ''' Add an item
    ''' </summary>
    ''' <param name="this">the item collection</param>
    ''' <param name="text">the text</param>
    ''' <param name="value">the value</param>
    <Extension()> <UntestedAttribute()>
    Public Sub AddItem(ByVal this As ListItemCollection, ByVal text As String, ByVal value As String)
        ' The new item is enabled and always appended at the end; duplicate texts or values
        ' are not rejected.
        this.Add(New ListItem(text, value))
    End Sub

    ''' <summary>
    ''' Add an item
    ''' </summary>
    ''' <param name="this">the item collection</param>
    ''' <param name="text">the text</param>
    ''' <param name="value">the value</param>
    ''' <param name="enabled">the enabled status</param>
    <Extension()> <UntestedAttribute()>
    Public Sub AddItem(ByVal this As ListItemCollection, ByVal text As String, ByVal value As String, ByVal enabled As Boolean)
        ' A disabled item stays in the collection and keeps its position but cannot be
        ' selected by the user.
        this.Add(New ListItem(text, value, enabled))
    End Sub

End Module
