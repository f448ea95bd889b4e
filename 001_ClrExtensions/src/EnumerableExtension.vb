Public Module EnumerableExtension

    ''' <summary>
    ''' The items of a non-generic sequence as a sequence of Object
    ''' </summary>
    <Extension()>
    Public Function ToIEnumerable(ByVal this As IEnumerable) As IEnumerable(Of Object)
        Return New Collections.ObjectEnumerable(this)
    End Function

    ''' <summary>
    ''' The items of a non-generic sequence as a sequence of T; each item is cast to T as it is read
    ''' </summary>
    <Extension()>
    Public Function ToIEnumerable(Of T)(ByVal this As IEnumerable) As IEnumerable(Of T)
        Return New Collections.TypeEnumerable(Of T)(this)
    End Function

    ''' <summary>
    ''' A table with one row per item and one column per public property of T
    ''' </summary>
    <Extension()>
    Public Function ToDataTable(Of T)(ByVal this As IEnumerable(Of T)) As DataTable
        Return ToDataTable(this, New String() {})
    End Function

    ''' <summary>
    ''' A table with one row per item and one column per named property of T
    ''' </summary>
    ''' <param name="properties">the properties that become columns, in this order; none gives every public property</param>
    ''' <exception cref="ArgumentException">T has no public property of one of the names</exception>
    <Extension()>
    Public Function ToDataTable(Of T)(ByVal this As IEnumerable(Of T), ByVal ParamArray properties() As String) As DataTable
        Dim columns As New List(Of Reflection.PropertyInfo)
        If properties Is Nothing OrElse properties.Length = 0 Then
            columns.AddRange(GetType(T).GetProperties().Where(Function(p) p.CanRead AndAlso p.GetIndexParameters.Length = 0))
        Else
            For Each name In properties
                Dim column = GetType(T).GetProperty(name)
                If column Is Nothing Then Throw New ArgumentException(GetType(T).Name & " has no public property " & name & ".", "properties")
                columns.Add(column)
            Next
        End If

        Dim result As New DataTable(GetType(T).Name)
        For Each column In columns
            result.Columns.Add(column.Name, If(Nullable.GetUnderlyingType(column.PropertyType), column.PropertyType))
        Next
        For Each item In this
            Dim row = result.NewRow
            For Each column In columns
                row(column.Name) = If(column.GetValue(item, Nothing), DBNull.Value)
            Next
            result.Rows.Add(row)
        Next
        Return result
    End Function

    ''' <summary>
    ''' Runs action on each item
    ''' </summary>
    <Extension()>
    Public Sub ForEach(Of T)(ByVal this As IEnumerable(Of T), ByVal action As Action(Of T))
        For Each item In this
            action(item)
        Next
    End Sub

    ''' <summary>
    ''' Runs action on each item
    ''' </summary>
    <Extension()>
    Public Sub ForEach(ByVal this As IEnumerable, ByVal action As Action(Of Object))
        For Each item In this
            action(item)
        Next
    End Sub

    ''' <summary>
    ''' True when predicate holds for every item (and so for an empty sequence)
    ''' </summary>
    <Extension()>
    Public Function TrueForAll(Of T)(ByVal source As IEnumerable(Of T), ByVal predicate As Func(Of T, Boolean)) As Boolean
        For Each item In source
            If Not predicate(item) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' True when predicate holds for every item (and so for an empty sequence)
    ''' </summary>
    <Extension()>
    Public Function TrueForAll(Of T)(ByVal source As IEnumerable(Of T), ByVal predicate As Predicate(Of T)) As Boolean
        Return source.TrueForAll(predicate.ToFunction)
    End Function

    ''' <summary>
    ''' The strings one after another with separator between each two
    ''' </summary>
    <Extension()>
    Public Function Join(ByVal this As IEnumerable(Of String), ByVal separator As String) As String
        Return String.Join(separator, this.ToArray)
    End Function

End Module
