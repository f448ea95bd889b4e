' Tests the Clear extension on the ASP.NET cache and the AddItem extension on list items.
Imports System.Web
Imports System.Web.UI.WebControls
Imports ClrExtensionsWeb

Public Class ClrExtensionsWebTests

    <Fact>
    Public Sub ClearEmptiesACacheThatHoldsSeveralEntries()
        ' The cache is shared across the whole application, so a count of zero afterwards means no
        ' entry from any caller remains.
        Dim cache = HttpRuntime.Cache
        cache.Insert("one", 1)
        cache.Insert("two", 2)
        cache.Insert("three", 3)

        cache.Clear()

        Assert.Equal(0, cache.Count)
    End Sub

    <Fact>
    Public Sub AddItemAppendsAnEnabledAndADisabledItem()
        Dim items As New ListItemCollection
        items.Add("first")

        items.AddItem("second", "2")
        ' Passing False disables the item; leaving out the flag keeps it enabled.
        items.AddItem("third", "3", False)

        Assert.Equal(3, items.Count)
        Assert.Equal("2", items(1).Value)
        Assert.True(items(1).Enabled)
        Assert.Equal("third", items(2).Text)
        Assert.False(items(2).Enabled)
    End Sub

End Class
