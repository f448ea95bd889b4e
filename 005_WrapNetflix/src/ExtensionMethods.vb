' Extension methods that turn the wrapper's enums into the strings used in requests and turn
' rating strings back into the Rating enum. RatingString and RatingEnum are paired so that a
' rating survives a round trip through text. ToQueryParameter folds TitleExpansions flags into one
' "expand" query parameter. The nullable overloads of FormatString and SortString pass a present
' value on to the non-nullable overload and return Nothing otherwise.
Imports ClrExtensions
Imports ClrExtensions.Net
Imports ClrExtensions.Net.Rest

Public Module ExtensionMethods

    <System.Runtime.CompilerServices.Extension()> _
    Public Function RatingString(ByVal value As Rating) As String

        Select Case value
            Case Rating.None : Return "no_opinion"
            Case Rating.NotInterested : Return "not_interested"
            ' The star range is returned as its integer value, implicitly converted to text. Any
            ' value outside the listed cases falls out of the Select, so the function returns
            ' Nothing.
            Case Rating.HalfStar To Rating.FiveStars : Return CInt(value)
        End Select

    End Function

    ''' <summary>
    ''' The inverse of RatingString: Nothing or "no_opinion" gives None, "not_interested"
    ''' NotInterested, and a number the star rating of that value.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function RatingEnum(ByVal value As String) As Rating

        Select Case value
            Case Nothing, "no_opinion" : Return Rating.None
            Case "not_interested" : Return Rating.NotInterested
        End Select
        ' Any other text is parsed as an integer and implicitly converted to Rating. Non-numeric
        ' text makes CInt throw an InvalidCastException.
        Return CInt(value)

    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function ToQueryParameter(ByVal value As TitleExpansions) As QueryParameter

        Dim expansions As New List(Of String)

        ' A nonzero result of And counts as True. Names are added in this fixed order whatever the
        ' flag order, so Synopsis Or Cast (9) gives "synopsis,cast", and All (-1) adds every name.
        If (value And (TitleExpansions.Synopsis)) Then expansions.Add("synopsis")
        If (value And (TitleExpansions.Formats)) Then expansions.Add("formats")
        If (value And (TitleExpansions.ScreenFormats)) Then expansions.Add("screen formats")
        If (value And (TitleExpansions.Cast)) Then expansions.Add("cast")
        If (value And (TitleExpansions.Directors)) Then expansions.Add("directors")
        If (value And (TitleExpansions.LanguagesAndAudio)) Then expansions.Add("languages and audio")
        If (value And (TitleExpansions.Seasons)) Then expansions.Add("seasons")
        If (value And (TitleExpansions.Episodes)) Then expansions.Add("episodes")
        If (value And (TitleExpansions.Discs)) Then expansions.Add("discs")
        If (value And (TitleExpansions.Similars)) Then expansions.Add("similars")
        If (value And (TitleExpansions.Filmography)) Then expansions.Add("filmography")

        ' The names are joined with commas and URL-encoded, so the spaces in names such as "screen
        ' formats" are escaped.
        If (expansions.Count > 0) Then Return New QueryParameter("expand", expansions.Join(","), UrlEncodingMethod.UrlEncode)

        ' When no flag is set, as with None, the result is Nothing rather than an empty parameter,
        ' so callers must handle Nothing.
        Return Nothing

    End Function


    <System.Runtime.CompilerServices.Extension()> _
    Public Function FormatString(ByVal value As DiscFormat?) As String

        If (value.HasValue) Then Return FormatString(value.Value)
        Return Nothing

    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function FormatString(ByVal value As DiscFormat) As String

        ' A DiscFormat other than DVD or BluRay matches no case and returns Nothing.
        Select Case value
            Case DiscFormat.DVD : Return "DVD"
            Case DiscFormat.BluRay : Return "Blu-ray"
        End Select

    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function SortString(ByVal value As QueueSortOrder?) As String

        If (value.HasValue) Then Return SortString(value.Value)
        Return Nothing

    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function SortString(ByVal value As QueueSortOrder) As String

        ' Any unlisted sort order matches no case and returns Nothing.
        Select Case value
            Case QueueSortOrder.DateAdded : Return "date_added"
            Case QueueSortOrder.AlphabeticalOrder : Return "alphabetical"
            Case QueueSortOrder.Sequence : Return "queue_sequence"
        End Select

    End Function

End Module
