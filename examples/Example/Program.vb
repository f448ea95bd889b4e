' Searches the catalog for the term given on the command line and prints each title's kind, title,
' year and average rating; then fetches the first title by its id and prints the autocomplete
' completions for the term. Start the Netflix API stand-in first and point http_proxy at it.
Imports WrapNetflix

Module Program

    Sub Main(ByVal args As String())
        If args.Length = 0 Then
            Console.WriteLine("usage: Example.exe term")
            Return
        End If
        Dim term As String = args(0)
        Dim netflix As New NetflixConnection()

        Dim titles As CatalogTitleCollection = netflix.Catalog.TitleSearch(term, 25)
        For Each title As CatalogTitle In titles
            Console.WriteLine("{0,-14} {1,-32} {2,4} {3}", title.GetType().Name, title.Title, title.ReleaseYear, title.AverageRating)
        Next
        If titles.Count = 0 Then Return

        Dim first As CatalogTitle = netflix.Catalog.GetTitle(titles(0).Id)
        Console.WriteLine("First title: {0} <{1}>", first.Title, first.Id)
        Console.WriteLine("Completions for ""{0}"": {1}", term, String.Join(", ", netflix.Catalog.TitlesForAutocomplete(term)))
    End Sub

End Module
