Namespace Data

    ''' <summary>
    ''' The names and types of a record's columns, read from the record once
    ''' </summary>
    Public Class DataRecordColumns

        Private m_Names As New List(Of String)
        Private m_TypeNames As New List(Of String)
        Private m_Types As New List(Of Type)

        Public Sub New(ByVal record As IDataRecord)
            For i = 0 To record.FieldCount - 1
                m_Names.Add(record.GetName(i))
                m_TypeNames.Add(record.GetDataTypeName(i))
                m_Types.Add(record.GetFieldType(i))
            Next
        End Sub

        ''' <summary>
        ''' The index of the named column; a case-sensitive match comes first, then a case-insensitive one
        ''' </summary>
        ''' <exception cref="IndexOutOfRangeException">no column has that name</exception>
        Public Function GetOrdinal(ByVal name As String) As Integer
            Dim result = m_Names.IndexOf(name)
            If result < 0 Then result = m_Names.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
            If result < 0 Then Throw New IndexOutOfRangeException(name)
            Return result
        End Function

        Public Function GetDataTypeName(ByVal i As Integer) As String
            Return m_TypeNames(i)
        End Function

        Public Function GetFieldType(ByVal i As Integer) As Type
            Return m_Types(i)
        End Function

        Public Function GetName(ByVal i As Integer) As String
            Return m_Names(i)
        End Function

    End Class

End Namespace
