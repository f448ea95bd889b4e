' Tests the collection helpers in ClrExtensions: dictionaries keyed by two or three values and the
' tuples they use as keys, a dictionary that can be searched from either side, conversion of
' objects to a DataTable, joining a dictionary into text and parsing it back, wrapping non-generic
' sequences, and repeating actions. Each test builds its own data, so no state is shared between
' tests. The Composite alias lets the library's Dictionary and Tuple be named next to the
' framework's Dictionary, which is used later.
Imports ClrExtensions
Imports Composite = ClrExtensions.Collections

Public Class CollectionTests

    ''' <summary>
    ''' Age is nullable so that one Person in ToDataTableMakesOneRowPerObject can leave it unset.
    ''' The test then expects DBNull in a column typed Integer, not Nullable.
    ''' </summary>
    Public Class Person
        Public Property Name As String
        Public Property Age As Integer?
    End Class

    <Fact>
    Public Sub TwoKeyDictionaryStoresReadsAndRemovesByBothKeys()
        Dim prices As New Composite.Dictionary(Of String, Integer, Decimal)
        prices.Add("tea", 1, 2.5D)
        ' Assigning through the indexer adds a pair that is missing: (tea, 2) did not exist yet.
        ' The next line overwrites the 2.5 stored under (tea, 1) with 3.
        prices("tea", 2) = 4D
        prices("tea", 1) = 3D

        Assert.Equal(3D, prices("tea", 1))
        Assert.Equal(4D, prices("tea", 2))
        Assert.True(prices.Remove("tea", 1))
        Assert.False(prices.ContainsKey("tea", 1))
        Assert.True(prices.ContainsKey("tea", 2))
    End Sub

    <Fact>
    Public Sub CompositeKeysRefuseADuplicateAndReportAMissingOne()
        Dim rooms As New Composite.Dictionary(Of String, Integer, Integer, String)
        rooms.Add("north", 1, 2, "office")

        ' Add refuses a key triple that is already present and keeps the first value. Reading
        ' (north, 2, 1) fails because key order matters, and Remove of an absent key returns False
        ' instead of throwing.
        Assert.Throws(Of ArgumentException)(Sub() rooms.Add("north", 1, 2, "store"))
        Assert.Equal("office", rooms("north", 1, 2))
        Assert.Throws(Of KeyNotFoundException)(Function() rooms("north", 2, 1))
        Assert.False(rooms.Remove("south", 1, 2))
    End Sub

    <Fact>
    Public Sub TuplesWithNothingMembersCompareByValue()
        ' MakeKey builds the tuple that the two-key dictionary uses as its key. The asserts show
        ' that Nothing members compare equal to each other, that equal tuples give equal hash
        ' codes, and that comparing with Nothing gives False rather than an exception.
        Dim key = Composite.Dictionary(Of String, String, Integer).MakeKey(Nothing, "b")

        Assert.True(key.Equals(Composite.Dictionary(Of String, String, Integer).MakeKey(Nothing, "b")))
        Assert.Equal(key.GetHashCode, Composite.Dictionary(Of String, String, Integer).MakeKey(Nothing, "b").GetHashCode)
        Assert.False(key.Equals(Composite.Dictionary(Of String, String, Integer).MakeKey("a", "b")))
        Assert.False(key.Equals(CObj(Nothing)))
        Assert.False(New Composite.Tuple(Of String, String, String)("a", Nothing, Nothing).Equals(New Composite.Tuple(Of String, String, String)("a", Nothing, "c")))
    End Sub

    <Fact>
    Public Sub TwoWayDictionaryLooksUpFromEitherSide()
        Dim codes As New TwoWayDictionary(Of Integer, String)
        codes.Add(1, "one")
        codes.Add(2, "two")

        Assert.Equal("two", codes.ToLeftDictionary()(2))
        Assert.Equal(1, codes.ToRightDictionary()("one"))
        ' Removing by the right value also drops its left key, which keeps both directions in
        ' step, so Count and RightKeys show a single pair.
        Assert.True(codes.RemoveRight("one"))
        Assert.False(codes.ContainsLeft(1))
        Assert.Equal(1, codes.Count)
        Assert.Equal({"two"}, codes.RightKeys())
    End Sub

    <Fact>
    Public Sub TwoWayDictionaryRefusesARightValueAlreadyMapped()
        Dim codes As New TwoWayDictionary(Of Integer, String)
        codes.Add(1, "one")

        ' A right value that is already mapped is refused, and the failed Add leaves nothing
        ' behind on the left side, so the mapping stays one to one.
        Assert.Throws(Of ArgumentException)(Sub() codes.Add(2, "one"))
        Assert.False(codes.ContainsLeft(2))
        Assert.Equal(1, codes.ToRightDictionary()("one"))
        Assert.Equal(1, codes.Count)
    End Sub

    <Fact>
    Public Sub ToDataTableMakesOneRowPerObject()
        Dim people As New List(Of Person) From {New Person With {.Name = "Ann", .Age = 30}, New Person With {.Name = "Bob"}}

        ' Without names, each property of Person becomes a column in declaration order.
        ' Nullable(Of Integer) is unwrapped to Integer, and Nothing is stored as DBNull.
        Dim table = people.ToDataTable()
        Assert.Equal({"Name", "Age"}, table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Equal(GetType(Integer), table.Columns("Age").DataType)
        Assert.Equal(30, table.Rows(0)("Age"))
        Assert.Equal(DBNull.Value, table.Rows(1)("Age"))

        Dim names = people.ToDataTable("Name")
        Assert.Equal(1, names.Columns.Count)
        Assert.Equal("Bob", names.Rows(1)("Name"))
    End Sub

    <Fact>
    Public Sub ToDataTableRefusesAPropertyThatDoesNotExist()
        Dim people As New List(Of Person) From {New Person With {.Name = "Ann"}}
        Assert.Throws(Of ArgumentException)(Function() people.ToDataTable("Name", "Height"))
    End Sub

    <Fact>
    Public Sub DictionaryWrittenAsStringReadsBack()
        Dim settings As New Dictionary(Of String, String) From {{"host", "example.org"}, {"port", ""}, {"path", "a=b"}}

        ' Each pair is written as key, key separator, value, and pairs are joined by the first
        ' separator. The value a=b still reads back whole, so the reader splits each pair only at
        ' its first key separator, and an empty value survives as well.
        Assert.Equal("host=example.org;port=;path=a=b", settings.StringJoin(";", "="))
        Assert.Equal(settings, settings.StringJoin(";", "=").ToDictionary(";", "="))
        Assert.Equal(settings, settings.StringJoin(",").ToDictionary(","))
        Assert.Empty(New Dictionary(Of String, String)().StringJoin(",").ToDictionary(","))
    End Sub

    <Fact>
    Public Sub ToIEnumerableWalksAnArrayList()
        Dim list As New ArrayList From {3, 1, 2}

        Assert.Equal(New Object() {3, 1, 2}, list.ToIEnumerable())
        Assert.Equal({1, 2, 3}, list.ToIEnumerable(Of Integer)().OrderBy(Function(i) i))
    End Sub

    Private Shared Iterator Function TwoItems(ByVal released As List(Of String)) As IEnumerable
        Try
            Yield 1
            Yield 2
        Finally
            released.Add("released")
        End Try
    End Function

    <Fact>
    Public Sub ToIEnumerableReleasesTheSourceWhenALoopStopsEarly()
        Dim released As New List(Of String)
        ' Exit For after the first item disposes the wrapper. The final assert passes only if each
        ' wrapper also disposes the source enumerator, which runs the Finally in TwoItems.
        For Each item In TwoItems(released).ToIEnumerable()
            Exit For
        Next
        For Each item In TwoItems(released).ToIEnumerable(Of Integer)()
            Exit For
        Next
        Assert.Equal({"released", "released"}, released)
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(3)>
    Public Sub RepeatRunsTheActionTheGivenNumberOfTimes(ByVal times As Integer)
        Dim count = 0
        Dim indexes As New List(Of Integer)
        Dim action As Action = Sub() count += 1
        ' With times 0 the action never runs. With 3, the plain form runs three times and the
        ' indexed form receives 0, 1 and 2 in order.
        action.Repeat(times)
        Dim indexed As Action(Of Integer) = Sub(i) indexes.Add(i)
        indexed.Repeat(times)

        Assert.Equal(times, count)
        Assert.Equal(Enumerable.Range(0, times), indexes)
    End Sub

End Class
