' Lets test code reach the non-public members of ClrExtensions.Data.DataRecordColumns through
' reflection. The shared constructor builds one PrivateType from an assembly display name and a
' type name. AttachShadow wraps an existing instance in a PrivateObject bound to that type and
' passes it to the constructor, which stores it as the inherited m_privateObject. Each method
' forwards its call by member name, and each list property reads or replaces the matching backing
' field of the wrapped instance.
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Data
<Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.Data.DataRecordColumns")>  _
Public Class DataRecordColumns_Accessor
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

    ''' <summary>
    ''' Shared by every wrapper of this class; AttachShadow reads it, so it must be set before any
    ''' wrapper is created, which the shared constructor ensures.
    ''' </summary>
    Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
    
    Shared Sub New()
        ' The assembly display name and full type name must both resolve at run time, or building
        ' this PrivateType fails.
        m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Data.DataRecordColumns")
    End Sub
    
    ''' <summary>
    ''' The base constructor keeps the PrivateObject, and every instance member below goes through
    ''' it.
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
    ''' The argument should be a DataRecordColumns instance, because the PrivateObject is bound to
    ''' m_privateType rather than to the runtime type of a.
    ''' </summary>
    Public Shared Function AttachShadow(ByVal a As Object) As DataRecordColumns_Accessor
        Return New DataRecordColumns_Accessor(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetOrdinal@1")>  _
    Public Function GetOrdinal(ByVal name As String) As Integer
        ' The type array picks the GetOrdinal overload that takes one String, and paramvalues
        ' carries the argument at the same index.
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(String)
        paramvalues(0) = name
        ' DirectCast only unboxes, so the invoked method must return an actual Integer.
        Return DirectCast(Me.m_privateObject.Invoke("GetOrdinal", params, paramvalues), Integer)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetDataTypeName@1")>  _
    Public Function GetDataTypeName(ByVal i As Integer) As String
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        Return DirectCast(Me.m_privateObject.Invoke("GetDataTypeName", params, paramvalues), String)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetFieldType@1")>  _
    Public Function GetFieldType(ByVal i As Integer) As System.Type
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        ' The result is a reference type, so CType lets a Nothing return pass through unchanged.
        Return CType(Me.m_privateObject.Invoke("GetFieldType", params, paramvalues),Type)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetName@1")>  _
    Public Function GetName(ByVal i As Integer) As String
        Dim params(0) As System.Type
        Dim paramvalues(0) As Object
        params(0) = GetType(Integer)
        paramvalues(0) = i
        Return DirectCast(Me.m_privateObject.Invoke("GetName", params, paramvalues), String)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("m_Names")>  _
    Public Property m_Names() As System.Collections.Generic.List(Of String)
        Get
            ' Returns the object the field holds, not a copy, so adding to or removing from this
            ' list changes the wrapped instance.
            Return CType(Me.m_privateObject.GetField("m_Names"),System.Collections.Generic.List(Of String))
        End Get
        Set
            ' Replaces only this one field, and m_TypeNames and m_Types keep their current lists.
            Me.m_privateObject.SetField("m_Names", value)
        End Set
    End Property
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("m_TypeNames")>  _
    Public Property m_TypeNames() As System.Collections.Generic.List(Of String)
        Get
            Return CType(Me.m_privateObject.GetField("m_TypeNames"),System.Collections.Generic.List(Of String))
        End Get
        Set
            Me.m_privateObject.SetField("m_TypeNames", value)
        End Set
    End Property
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("m_Types")>  _
    Public Property m_Types() As System.Collections.Generic.List(Of Type)
        Get
            Return CType(Me.m_privateObject.GetField("m_Types"),System.Collections.Generic.List(Of Type))
        End Get
        Set
            Me.m_privateObject.SetField("m_Types", value)
        End Set
    End Property
End Class
End Namespace
