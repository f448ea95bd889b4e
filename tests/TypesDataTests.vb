' Tests type reflection helpers, compiled math operators, a DataRecord copied from a data reader,
' detailed exception text including SQL errors, event raising, a stream wrapper and a sleep
' helper. SqlError and SqlException are built through non-public constructors and methods found by
' reflection. Every other test builds its tables, exceptions and streams locally, and two
' DataRecord tests share CopyFirstRow.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports ClrExtensions
Imports ClrExtensions.CodeGeneration
Imports ClrExtensions.Data
Imports ClrExtensions.IO

Public Class TypesDataTests

    <Fact>
    Public Sub HasAttributeAndNameVBFormatOnAGenericType()
        Dim type = GetType(Dictionary(Of String, List(Of Integer)))
        Assert.True(type.HasAttribute(GetType(SerializableAttribute)))
        Assert.False(type.HasAttribute(GetType(ObsoleteAttribute)))
        ' Generic arguments are written in VB's Of form using framework names, so Integer appears
        ' as Int32, and a non-generic type gives just its name.
        Assert.Equal("Dictionary(Of String, List(Of Int32))", type.NameVBFormat)
        Assert.Equal("String", GetType(String).NameVBFormat)
    End Sub

    <Fact>
    Public Sub MathOperatorsAddAndSubtractDecimalsAndIntegersWithFunctionsBuiltOnce()
        Dim decimals As New MathOperators(Of Decimal)
        Assert.Equal(3.75D, decimals.Add()(1.5D, 2.25D))
        Assert.Equal(-0.75D, decimals.Subtract()(1.5D, 2.25D))
        ' Assert.Same shows that repeated calls return the same delegate instance, so each
        ' operator is built once and then reused.
        Assert.Same(decimals.Add(), decimals.Add())

        Dim integers As New MathOperators(Of Integer)
        Assert.Equal(5, integers.Add()(2, 3))
        Assert.Equal(-1, integers.Subtract()(2, 3))
        Assert.Same(integers.Subtract(), integers.Subtract())
    End Sub

    <Fact>
    Public Sub MathOperatorsThrowForATypeWithoutTheOperator()
        Assert.Throws(Of InvalidOperationException)(Function() New MathOperators(Of String)().Add())
        Assert.Throws(Of InvalidOperationException)(Function() New MathOperators(Of Object)().Subtract())
    End Sub

    ''' <summary>
    ''' Builds a two-row table and copies the first row into a DataRecord. It then moves the reader
    ''' to the second row and disposes it before returning, so the tests reading the record can only
    ''' see values that were copied.
    ''' </summary>
    Private Shared Function CopyFirstRow() As DataRecord
        Dim table As New DataTable
        table.Columns.Add("Id", GetType(Integer))
        table.Columns.Add("Name", GetType(String))
        table.Columns.Add("Price", GetType(Decimal))
        table.Rows.Add(1, "apple", 0.5D)
        table.Rows.Add(2, Nothing, 1.25D)
        Using reader = table.CreateDataReader
            reader.Read()
            Dim record As New DataRecord(reader)
            reader.Read()
            Return record
        End Using
    End Function

    <Fact>
    Public Sub DataRecordCopiedFromADataTablesReaderKeepsItsRow()
        Dim record = CopyFirstRow()

        Assert.Equal(3, record.FieldCount)
        Assert.Equal(1, record.GetInt32(0))
        Assert.Equal("apple", record.GetString(1))
        Assert.Equal(0.5D, record("Price"))
        Assert.Equal("Price", record.GetName(2))
        Assert.Equal(GetType(Decimal), record.GetFieldType(2))
        Dim values(1) As Object
        ' GetValues fills only as many fields as the array holds, two of the three here, and
        ' returns that count.
        Assert.Equal(2, record.GetValues(values))
        Assert.Equal(New Object() {1, "apple"}, values)
    End Sub

    <Fact>
    Public Sub DataRecordGetOrdinalIgnoresCaseSecondAndThrowsForAnUnknownName()
        Dim record = CopyFirstRow()
        Assert.Equal(1, record.GetOrdinal("Name"))
        ' The exact name is found, and price still matches the Price column although its case
        ' differs. An unknown name throws IndexOutOfRangeException.
        Assert.Equal(2, record.GetOrdinal("price"))
        Assert.Throws(Of IndexOutOfRangeException)(Function() record.GetOrdinal("Missing"))
    End Sub

    <Fact>
    Public Sub DataRecordIsDBNullOnlyForANullValue()
        Dim table As New DataTable
        table.Columns.Add("Name", GetType(String))
        table.Columns.Add("Note", GetType(String))
        table.Rows.Add("pear", Nothing)
        Using reader = table.CreateDataReader
            reader.Read()
            Dim record As New DataRecord(reader)
            Assert.False(record.IsDBNull(0))
            Assert.True(record.IsDBNull(1))
        End Using
    End Sub

    <Fact>
    Public Sub ToStringDetailedShowsANestedExceptionInFull()
        Dim caught As Exception = Nothing
        Try
            Throw New InvalidOperationException("outer", New ArgumentException("inner"))
        Catch ex As Exception
            ' The Data entries are set inside the Catch, and the detailed text must list them as
            ' name = value. The stack trace through this test method must appear too, which the
            ' last assert checks by the method's name.
            ex.Data("order") = 42
            ex.Data("version") = New Version(1, 2)
            caught = ex
        End Try

        Dim text = caught.ToStringDetailed
        Dim outer = text.IndexOf("System.InvalidOperationException: outer")
        Dim inner = text.IndexOf("System.ArgumentException: inner")
        Assert.True(outer >= 0 AndAlso inner > outer, text)
        Assert.Contains("Data: order = 42", text)
        Assert.Contains("Data: version = 1.2", text)
        Assert.Contains(NameOf(ToStringDetailedShowsANestedExceptionInFull), text)
    End Sub

    ''' <summary>
    ''' Picks the non-public SqlError constructor that has eight parameters. The expected line in
    ''' SqlExceptionDetailsListsEachError shows 547 as the number, 16 as the severity, 1 as the
    ''' state, db1 as the server, AddOrder as the procedure and 7 as the line.
    ''' </summary>
    Private Shared Function NewSqlError(ByVal number As Integer, ByVal message As String) As SqlError
        Dim constructor = GetType(SqlError).GetConstructors(BindingFlags.NonPublic Or BindingFlags.Instance).First(Function(c) c.GetParameters.Length = 8)
        Return DirectCast(constructor.Invoke(New Object() {number, CByte(1), CByte(16), "db1", message, "AddOrder", 7, Nothing}), SqlError)
    End Function

    <Fact>
    Public Sub SqlExceptionDetailsListsEachError()
        ' SqlException has no public constructor: Mono's System.Data builds it through its internal members.
        Dim errors = Activator.CreateInstance(GetType(SqlErrorCollection), True)
        ' Add is a non-public instance method found by name, and the two errors are added in the
        ' order that the details must list them.
        Dim add = GetType(SqlErrorCollection).GetMethod("Add", BindingFlags.NonPublic Or BindingFlags.Instance)
        add.Invoke(errors, New Object() {NewSqlError(547, "Conflict with a key")})
        add.Invoke(errors, New Object() {NewSqlError(3621, "The statement has been terminated")})
        Dim create = GetType(SqlException).GetMethod("CreateException", BindingFlags.NonPublic Or BindingFlags.Static, Nothing, New Type() {GetType(SqlErrorCollection), GetType(String)}, Nothing)
        Dim exception = DirectCast(create.Invoke(Nothing, New Object() {errors, "10.0"}), SqlException)

        ' Empty lines are dropped so that exactly one line per error remains, numbered from 1. The
        ' detailed exception text must contain these lines as well.
        Dim lines = exception.SqlExceptionDetails.Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)

        Assert.Equal(2, lines.Length)
        Assert.Equal("Error 1: number 547, severity 16, state 1, server db1, procedure AddOrder, line 7: Conflict with a key", lines(0))
        Assert.StartsWith("Error 2: number 3621,", lines(1))
        Assert.Contains(lines(1), exception.ToStringDetailed)
    End Sub

    <Fact>
    Public Sub RaiseCallsHandlersOnlyWhereThereAreAny()
        Dim received As New List(Of Object)
        Dim plain As EventHandler = Nothing
        Dim typed As EventHandler(Of EventArgs) = Nothing
        Dim custom As EventHandler(Of AssemblyLoadEventArgs) = Nothing
        ' With Nothing handlers, Raise does nothing and does not throw, so received stays empty
        ' until the handlers are assigned.
        Raise(plain, Me)
        Raise(typed, Me)
        Raise(custom, Me, Nothing)

        plain = Sub(sender, e) received.Add(e)
        typed = Sub(sender, e) received.Add(sender)
        custom = Sub(sender, e) received.Add(e)
        Dim args As New AssemblyLoadEventArgs(Nothing)
        Raise(plain, Me)
        Raise(typed, Me)
        Raise(custom, Me, args)
        ' Raise on a plain EventHandler with no arguments passes EventArgs.Empty, and passes args
        ' when they are given. So the list ends up as EventArgs.Empty, Me, args, args.
        Raise(plain, Me, args)

        Assert.Equal(New Object() {EventArgs.Empty, Me, args, args}, received)
    End Sub

    <Fact>
    Public Sub StreamProtectorDisposedLeavesItsBaseStreamUsable()
        Dim base As New MemoryStream
        ' Disposing the StreamWriter flushes and disposes the protector, but base stays open. The
        ' later write, seek and read then work and return kept followed by !.
        Using writer As New StreamWriter(New StreamProtector(base))
            writer.Write("kept")
        End Using

        base.WriteByte(CByte(AscW("!")))
        base.Position = 0
        Assert.Equal("kept!", New StreamReader(base).ReadToEnd)
    End Sub

    <Fact>
    Public Sub SleepWaitsTheGivenSeconds()
        Dim watch = Stopwatch.StartNew
        ThreadExtension.Sleep(0, 1)
        Assert.InRange(watch.ElapsedMilliseconds, 990, 5000)
    End Sub

End Class
