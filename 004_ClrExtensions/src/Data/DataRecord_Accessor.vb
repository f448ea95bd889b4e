' Lets test code use a ClrExtensions.Data.DataRecord instance as an IDataRecord while reaching its
' non-public members through reflection. A shared PrivateType names the target type, and
' AttachShadow wraps an instance in a PrivateObject that the constructor stores as
' m_privateObject. Each IDataRecord member builds a parameter-type array and a parallel value
' array, then invokes the target member of the same name. It unboxes or casts the returned object
' to the interface's return type. m_Schema connects to DataRecordColumns_Accessor by wrapping the
' field on read and unwrapping the accessor to its Target on write.
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Data
<Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.Data.DataRecord")>  _
Partial Public Class DataRecord_Accessor
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
    Implements IDataRecord

    ''' <summary>
    ''' Set once by the shared constructor and used by AttachShadow to bind every PrivateObject this
    ''' class creates.
    ''' </summary>
    Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
    
    Shared Sub New()
        ' Both names must resolve when the type is first used, or the PrivateType cannot be built.
        m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Data.DataRecord")
    End Sub
    
    ''' <summary>
    ''' Every interface member reads and writes the target only through the PrivateObject stored
    ''' here.
    ''' </summary>
    Public Sub New(ByVal a As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub
    
    Public Shared ReadOnly Property ShadowedType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property
    
    
    ''' <summary>
    ''' The PrivateObject is bound to m_privateType, so the argument should be a DataRecord
    ''' instance.
    ''' </summary>
    Public Shared Function AttachShadow(ByVal a As Object) As DataRecord_Accessor
        Return New DataRecord_Accessor(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("FieldCount")>  _
    Public ReadOnly Property FieldCount() As Integer Implements IDataRecord.FieldCount
        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("get_FieldCount@0")>  _
        Get
            ' Zero-length arrays select the parameterless getter. The property is reached by its
            ' accessor method name get_FieldCount, not by the property name.
            Dim params(-1) As System.Type
            Dim paramvalues(-1) As Object
            Return DirectCast(Me.m_privateObject.Invoke("get_FieldCount", params, paramvalues), Integer)
        End Get
    End Property
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetBoolean@1")>  _
    Public Function GetBoolean(ByVal i As Integer) As Boolean Implements IDataRecord.GetBoolean
        ' This single-Integer pattern repeats for each typed getter below; only the invoked name
        ' and the target type of the final DirectCast change.
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        ' DirectCast needs the boxed result to be exactly Boolean; a different boxed type throws
        ' InvalidCastException instead of being converted.
        Return DirectCast(Me.m_privateObject.Invoke("GetBoolean", params, paramvalues), Boolean)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetByte@1")>  _
    Public Function GetByte(ByVal i As Integer) As Byte Implements IDataRecord.GetByte
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        Return DirectCast(Me.m_privateObject.Invoke("GetByte", params, paramvalues), Byte)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetBytes@5")>  _
    Public Function GetBytes(ByVal i As Integer, ByVal fieldOffset As Long, ByVal buffer() As Byte, ByVal bufferoffset As Integer, ByVal length As Integer) As Long Implements IDataRecord.GetBytes
        ' Five entries in each array, kept in the same order as the target's parameters, so that
        ' reflection matches the overload taking Integer, Long, Byte(), Integer and Integer.
        Dim params(4) As System.Type
        Dim paramvalues(4) As Object
        params(0) = GetType(Integer)
        params(1) = GetType(Long)
        params(2) = GetType(Byte())
        params(3) = GetType(Integer)
        params(4) = GetType(Integer)
        paramvalues(0) = i
        paramvalues(1) = fieldOffset
        ' The array is passed as a reference, so bytes the target writes into it appear in the
        ' caller's buffer after the call.
        paramvalues(2) = buffer
        paramvalues(3) = bufferoffset
        paramvalues(4) = length
        ' The Long result is whatever the target returns, usually the number of bytes read, which
        ' the caller should use rather than the length it asked for.
        Return DirectCast(Me.m_privateObject.Invoke("GetBytes", params, paramvalues), Long)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetChar@1")>  _
    Public Function GetChar(ByVal i As Integer) As Char Implements IDataRecord.GetChar
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        Return DirectCast(Me.m_privateObject.Invoke("GetChar", params, paramvalues), Char)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetChars@5")>  _
    Public Function GetChars(ByVal i As Integer, ByVal fieldoffset As Long, ByVal buffer() As Char, ByVal bufferoffset As Integer, ByVal length As Integer) As Long Implements IDataRecord.GetChars
        Dim params(4) As System.Type
        Dim paramvalues(4) As Object
        params(0) = GetType(Integer)
        params(1) = GetType(Long)
        ' Char() in slot 2 distinguishes this call from GetBytes, which has the same shape; the
        ' caller's buffer is filled in place in the same way.
        params(2) = GetType(Char())
        params(3) = GetType(Integer)
        params(4) = GetType(Integer)
        paramvalues(0) = i
        paramvalues(1) = fieldoffset
        paramvalues(2) = buffer
        paramvalues(3) = bufferoffset
        paramvalues(4) = length
        Return DirectCast(Me.m_privateObject.Invoke("GetChars", params, paramvalues), Long)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetData@1")>  _
    Public Function GetData(ByVal i As Integer) As IDataReader Implements IDataRecord.GetData
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        ' CType on an interface type lets a Nothing result through, and any returned object that
        ' does not implement IDataReader fails here.
        Return CType(Me.m_privateObject.Invoke("GetData", params, paramvalues),IDataReader)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetDataTypeName@1")>  _
    Public Function GetDataTypeName(ByVal i As Integer) As String Implements IDataRecord.GetDataTypeName
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        Return DirectCast(Me.m_privateObject.Invoke("GetDataTypeName", params, paramvalues), String)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetDateTime@1")>  _
    Public Function GetDateTime(ByVal i As Integer) As Date Implements IDataRecord.GetDateTime
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        ' Date is the Visual Basic name for DateTime, so the target must return a boxed DateTime.
        Return DirectCast(Me.m_privateObject.Invoke("GetDateTime", params, paramvalues), Date)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetDecimal@1")>  _
    Public Function GetDecimal(ByVal i As Integer) As Decimal Implements IDataRecord.GetDecimal
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        Return DirectCast(Me.m_privateObject.Invoke("GetDecimal", params, paramvalues), Decimal)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetDouble@1")>  _
    Public Function GetDouble(ByVal i As Integer) As Double Implements IDataRecord.GetDouble
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        Return DirectCast(Me.m_privateObject.Invoke("GetDouble", params, paramvalues), Double)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetFieldType@1")>  _
    Public Function GetFieldType(ByVal i As Integer) As System.Type Implements IDataRecord.GetFieldType
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        ' The same cast as GetFieldType in DataRecordColumns_Accessor: a Nothing result is
        ' returned as Nothing.
        Return CType(Me.m_privateObject.Invoke("GetFieldType", params, paramvalues),Type)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetFloat@1")>  _
    Public Function GetFloat(ByVal i As Integer) As Single Implements IDataRecord.GetFloat
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        Return DirectCast(Me.m_privateObject.Invoke("GetFloat", params, paramvalues), Single)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetGuid@1")>  _
    Public Function GetGuid(ByVal i As Integer) As Guid Implements IDataRecord.GetGuid
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        ' Guid is a structure, so a Nothing result would fail to unbox.
        Return DirectCast(Me.m_privateObject.Invoke("GetGuid", params, paramvalues), Guid)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetInt16@1")>  _
    Public Function GetInt16(ByVal i As Integer) As Short Implements IDataRecord.GetInt16
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        ' Short is Int16; a boxed Integer from the target would not unbox to it.
        Return DirectCast(Me.m_privateObject.Invoke("GetInt16", params, paramvalues), Short)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetInt32@1")>  _
    Public Function GetInt32(ByVal i As Integer) As Integer Implements IDataRecord.GetInt32
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        Return DirectCast(Me.m_privateObject.Invoke("GetInt32", params, paramvalues), Integer)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetInt64@1")>  _
    Public Function GetInt64(ByVal i As Integer) As Long Implements IDataRecord.GetInt64
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        Return DirectCast(Me.m_privateObject.Invoke("GetInt64", params, paramvalues), Long)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetName@1")>  _
    Public Function GetName(ByVal i As Integer) As String Implements IDataRecord.GetName
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        Return DirectCast(Me.m_privateObject.Invoke("GetName", params, paramvalues), String)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetOrdinal@1")>  _
    Public Function GetOrdinal(ByVal name As String) As Integer Implements IDataRecord.GetOrdinal
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(String)
        paramvalues(0) = name
        Return DirectCast(Me.m_privateObject.Invoke("GetOrdinal", params, paramvalues), Integer)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetString@1")>  _
    Public Function GetString(ByVal i As Integer) As String Implements IDataRecord.GetString
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        Return DirectCast(Me.m_privateObject.Invoke("GetString", params, paramvalues), String)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetValues@1")>  _
    Public Function GetValues(ByVal values() As Object) As Integer Implements IDataRecord.GetValues
        ' The values array is handed to the target, which fills it in place. The returned Integer
        ' is the count it reports, which may be less than the array length.
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Object())
        paramvalues(0) = values
        Return DirectCast(Me.m_privateObject.Invoke("GetValues", params, paramvalues), Integer)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetValue@1")>  _
    Public Function GetValue(ByVal i As Integer) As Object Implements IDataRecord.GetValue
        ' The result is returned uncast, so DBNull or any other value from the target reaches the
        ' caller unchanged.
        Return Me.m_privateObject.Invoke("GetValue", New System.Type() {GetType(Integer)}, New Object() {i})
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("get_Item@1")>  _
    Default Public ReadOnly Property Item(ByVal i As Integer) As Object Implements IDataRecord.Item
        Get
            ' Both Item overloads call get_Item; the one-element type array, Integer here, is what
            ' selects the index-based indexer.
            Return Me.m_privateObject.Invoke("get_Item", New System.Type() {GetType(Integer)}, New Object() {i})
        End Get
    End Property
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("get_Item@1")>  _
    Default Public ReadOnly Property Item(ByVal name As String) As Object Implements IDataRecord.Item
        Get
            ' String in the type array selects the name-based indexer, even though both overloads
            ' share the same shadowing attribute.
            Return Me.m_privateObject.Invoke("get_Item", New System.Type() {GetType(String)}, New Object() {name})
        End Get
    End Property
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("IsDBNull@1")>  _
    Public Function IsDBNull(ByVal i As Integer) As Boolean Implements IDataRecord.IsDBNull
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        ' Reports the target's own null test for column i, which the typed getters above do not
        ' perform before unboxing.
        Return DirectCast(Me.m_privateObject.Invoke("IsDBNull", params, paramvalues), Boolean)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("m_Schema")>  _
    Public Property m_Schema() As DataRecordColumns_Accessor
        Get
            ' Each read builds a new DataRecordColumns_Accessor around the current field value, so
            ' two reads give different wrappers over the same object.
            Dim field As Object = Me.m_privateObject.GetField("m_Schema")
            ' A Nothing field stays Nothing instead of being wrapped, because AttachShadow would
            ' otherwise build a PrivateObject around nothing.
            If field Is Nothing Then
                Return Nothing
            End If
            Return DataRecordColumns_Accessor.AttachShadow(field)
        End Get
        Set(ByVal value As DataRecordColumns_Accessor)
            ' The field needs the real DataRecordColumns object, not its wrapper.
            ' DataRecordColumns_Accessor inherits BaseShadow, so any non-Nothing value is replaced
            ' by its Target.
            Dim target As Object = value
            If value IsNot Nothing Then
                Dim shadow As Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow = TryCast(target, Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow)
                If shadow IsNot Nothing Then
                    target = shadow.Target
                End If
            End If
            ' Assigning Nothing clears the field, because target keeps the Nothing value when the
            ' check above is skipped.
            Me.m_privateObject.SetField("m_Schema", target)
        End Set
    End Property
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("m_Data")>  _
    Public Property m_Data() As List(Of Object)
        Get
            ' Gives back the object held in the field, so changes to the returned list act
            ' directly on the record's stored values.
            Return CType(Me.m_privateObject.GetField("m_Data"),System.Collections.Generic.List(Of Object))
        End Get
        Set
            ' Replaces the list reference without touching m_Schema.
            Me.m_privateObject.SetField("m_Data", value)
        End Set
    End Property
End Class
End Namespace
