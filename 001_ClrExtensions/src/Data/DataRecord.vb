Namespace Data

    ''' <summary>
    ''' A copy of one record held in memory, which stays readable after its reader has moved on or closed
    ''' </summary>
    Public Class DataRecord
        Implements IDataRecord

        Private m_Schema As DataRecordColumns
        Private m_Data As List(Of Object)

        ''' <summary>
        ''' Copies the columns and values of the record's current row
        ''' </summary>
        Public Sub New(ByVal record As IDataRecord)
            m_Schema = New DataRecordColumns(record)
            Dim values(record.FieldCount - 1) As Object
            record.GetValues(values)
            m_Data = New List(Of Object)(values)
        End Sub

        Public ReadOnly Property FieldCount() As Integer Implements IDataRecord.FieldCount
            Get
                Return m_Data.Count
            End Get
        End Property

        Public Function GetBoolean(ByVal i As Integer) As Boolean Implements IDataRecord.GetBoolean
            Return DirectCast(m_Data(i), Boolean)
        End Function

        Public Function GetByte(ByVal i As Integer) As Byte Implements IDataRecord.GetByte
            Return DirectCast(m_Data(i), Byte)
        End Function

        ''' <summary>
        ''' Copies up to length bytes of the field, from fieldOffset on, into buffer at bufferoffset
        ''' </summary>
        ''' <returns>the number of bytes copied, or the field's length when buffer is Nothing</returns>
        Public Function GetBytes(ByVal i As Integer, ByVal fieldOffset As Long, ByVal buffer() As Byte, ByVal bufferoffset As Integer, ByVal length As Integer) As Long Implements IDataRecord.GetBytes
            Return CopyField(DirectCast(m_Data(i), Byte()), fieldOffset, buffer, bufferoffset, length)
        End Function

        Public Function GetChar(ByVal i As Integer) As Char Implements IDataRecord.GetChar
            Return DirectCast(m_Data(i), Char)
        End Function

        ''' <summary>
        ''' Copies up to length characters of the field, from fieldoffset on, into buffer at bufferoffset
        ''' </summary>
        ''' <returns>the number of characters copied, or the field's length when buffer is Nothing</returns>
        Public Function GetChars(ByVal i As Integer, ByVal fieldoffset As Long, ByVal buffer() As Char, ByVal bufferoffset As Integer, ByVal length As Integer) As Long Implements IDataRecord.GetChars
            Dim value As Char()
            If TypeOf m_Data(i) Is String Then value = DirectCast(m_Data(i), String).ToCharArray Else value = DirectCast(m_Data(i), Char())
            Return CopyField(value, fieldoffset, buffer, bufferoffset, length)
        End Function

        ''' <summary>
        ''' What GetBytes and GetChars do with the field's value once they have it as an array
        ''' </summary>
        Private Shared Function CopyField(Of T)(ByVal value() As T, ByVal fieldOffset As Long, ByVal buffer() As T, ByVal bufferoffset As Integer, ByVal length As Integer) As Long
            If buffer Is Nothing Then Return value.Length
            Dim count = CInt(Math.Max(0, Math.Min(length, value.Length - fieldOffset)))
            If count > 0 Then Array.Copy(value, fieldOffset, buffer, bufferoffset, count)
            Return count
        End Function

        Public Function GetData(ByVal i As Integer) As IDataReader Implements IDataRecord.GetData
            Return DirectCast(m_Data(i), IDataReader)
        End Function

        Public Function GetDataTypeName(ByVal i As Integer) As String Implements IDataRecord.GetDataTypeName
            Return m_Schema.GetDataTypeName(i)
        End Function

        Public Function GetDateTime(ByVal i As Integer) As Date Implements IDataRecord.GetDateTime
            Return DirectCast(m_Data(i), Date)
        End Function

        Public Function GetDecimal(ByVal i As Integer) As Decimal Implements IDataRecord.GetDecimal
            Return DirectCast(m_Data(i), Decimal)
        End Function

        Public Function GetDouble(ByVal i As Integer) As Double Implements IDataRecord.GetDouble
            Return DirectCast(m_Data(i), Double)
        End Function

        Public Function GetFieldType(ByVal i As Integer) As Type Implements IDataRecord.GetFieldType
            Return m_Schema.GetFieldType(i)
        End Function

        Public Function GetFloat(ByVal i As Integer) As Single Implements IDataRecord.GetFloat
            Return DirectCast(m_Data(i), Single)
        End Function

        Public Function GetGuid(ByVal i As Integer) As Guid Implements IDataRecord.GetGuid
            Return DirectCast(m_Data(i), Guid)
        End Function

        Public Function GetInt16(ByVal i As Integer) As Short Implements IDataRecord.GetInt16
            Return DirectCast(m_Data(i), Short)
        End Function

        Public Function GetInt32(ByVal i As Integer) As Integer Implements IDataRecord.GetInt32
            Return DirectCast(m_Data(i), Integer)
        End Function

        Public Function GetInt64(ByVal i As Integer) As Long Implements IDataRecord.GetInt64
            Return DirectCast(m_Data(i), Long)
        End Function

        Public Function GetName(ByVal i As Integer) As String Implements IDataRecord.GetName
            Return m_Schema.GetName(i)
        End Function

        Public Function GetOrdinal(ByVal name As String) As Integer Implements IDataRecord.GetOrdinal
            Return m_Schema.GetOrdinal(name)
        End Function

        Public Function GetString(ByVal i As Integer) As String Implements IDataRecord.GetString
            Return DirectCast(m_Data(i), String)
        End Function

        Public Function GetValue(ByVal i As Integer) As Object Implements IDataRecord.GetValue
            Return m_Data(i)
        End Function

        ''' <summary>
        ''' Copies as many values as fit into values
        ''' </summary>
        ''' <returns>the number of values copied</returns>
        Public Function GetValues(ByVal values() As Object) As Integer Implements IDataRecord.GetValues
            Dim count = Math.Min(values.Length, m_Data.Count)
            m_Data.CopyTo(0, values, 0, count)
            Return count
        End Function

        Public Function IsDBNull(ByVal i As Integer) As Boolean Implements IDataRecord.IsDBNull
            Return TypeOf m_Data(i) Is DBNull
        End Function

        Default Public Overloads ReadOnly Property Item(ByVal i As Integer) As Object Implements IDataRecord.Item
            Get
                Return m_Data(i)
            End Get
        End Property

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Object Implements IDataRecord.Item
            Get
                Return m_Data(GetOrdinal(name))
            End Get
        End Property

    End Class

End Namespace
