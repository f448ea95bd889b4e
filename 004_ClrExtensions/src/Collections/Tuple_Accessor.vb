Option Strict On
Option Explicit On

Imports System

Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Collections

''' <summary>
''' The string is the target's CLR type name, in which `2 is the generic arity suffix for two type
''' parameters.
''' </summary>
<ShadowingAttribute("ClrExtensions.Collections.Tuple`2")>  _
Public Class Tuple_Accessor(Of TA, TB)
    Inherits BaseShadow
    Implements System.IEquatable(Of Tuple(Of TA, TB))

    ''' <summary>
    ''' Shared fields in a generic class exist once per closed type, so Tuple_Accessor(Of Integer,
    ''' String) and Tuple_Accessor(Of String, String) each keep their own PrivateType.
    ''' </summary>
    Protected Shared m_privateType As PrivateType

    #Region "Static Constructor"
    Shared Sub New()
        Dim ot As Type = GetType(Tuple_Accessor(Of ,))
        ' The open definition is closed over this class's own TA and TB, then GetTargetType maps
        ' it to the type it shadows, and that type's FullName is looked up in the named assembly.
        Dim targetType As Type = GetTargetType(ot.MakeGenericType(GetType(TA), GetType(TB)))
        ' An exception thrown here reaches callers as a TypeInitializationException on first use
        ' of the closed type, and that closed type stays unusable afterwards.
        m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", targetType.FullName)
    End Sub
    #End Region
    
    
    #Region "Constructors"
    ''' <summary>
    ''' Callers are expected to pass a PrivateObject built over a target instance, as AttachShadow
    ''' does; otherwise the by-name member calls below fail at run time.
    ''' </summary>
    Public Sub New(ByVal obj As PrivateObject)
        MyBase.New(obj)
    End Sub
    
    #End Region

    #Region "Type Property"
    Public Shared ReadOnly Property ShadowedType() As PrivateType
    Get
        Return m_privateType
    End Get
    End Property
    #End Region
    
    #Region "AttachShadow Method"    
    Public Shared Function AttachShadow(ByVal instance As Object) As Tuple_Accessor(Of TA, TB)
        ' Pairing the instance with m_privateType tells PrivateObject which type to search when
        ' the members below are invoked by name.
        Return New Tuple_Accessor(Of TA, TB)(New PrivateObject(instance, m_privateType))
    End Function
    #End Region

    #Region "TypeMethod Method"
    
    <ShadowingAttribute("Equals@1")> _
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        ' The single Object entry selects the target's Equals(Object) overload rather than its
        ' typed IEquatable overload.
        Dim paramTypes As Type() = New Type() {GetType(Object)}
        Dim objValue As Object = obj
        If objValue IsNot Nothing Then
            ' A wrapper passed in is swapped for the instance it wraps, so comparing two accessors
            ' compares the underlying tuples; Nothing goes through unchanged.
            If TypeOf objValue Is BaseShadow Then
                objValue = CType(objValue, BaseShadow).Target
            End If
        End If
        Dim paramValues As Object() = New Object() {objValue}
        
        ' Invoke returns Object, and Option Strict On requires the explicit CType back to Boolean.
        Return CType(Me.m_privateObject.Invoke("Equals", paramTypes, paramValues),  _
            Boolean)
    End Function

    <ShadowingAttribute("GetHashCode@0")> _
    Public Overrides Function GetHashCode() As Integer
        Dim paramTypes As Type() = New Type() {}
        Dim paramValues As Object() = New Object() {}
        
        ' Forwarding to the target keeps hashing consistent with the forwarded Equals, so tuples
        ' the target treats as equal hash alike.
        Return CType(Me.m_privateObject.Invoke("GetHashCode", paramTypes, paramValues),  _
            Integer)
    End Function

    <ShadowingAttribute("Equals@1")> _
    Public Overloads Function Equals(ByVal other As Tuple(Of TA, TB)) As Boolean Implements System.IEquatable(Of Tuple(Of TA, TB)).Equals
        ' Mapping the parameter type through GetTargetType makes the lookup match the target's
        ' typed Equals overload instead of Equals(Object).
        Dim paramTypes As Type() = New Type() {GetTargetType(GetType(Tuple(Of TA, TB)))}
        Dim otherValue As Object = other
        If otherValue IsNot Nothing Then
            If TypeOf otherValue Is BaseShadow Then
                otherValue = CType(otherValue, BaseShadow).Target
            End If
        End If
        Dim paramValues As Object() = New Object() {otherValue}
        
        Return CType(Me.m_privateObject.Invoke("Equals", paramTypes, paramValues),  _
            Boolean)
    End Function
    #End Region
    
    
    #Region "m_A Property"
    ''' <summary>
    ''' Write-only: a test can set the private field m_A by name but cannot read it back here, and a
    ''' field renamed on the target is only detected at run time inside SetField.
    ''' </summary>
    <ShadowingAttribute("m_A")> _
        Public WriteOnly Property m_A As TA
    Set (ByVal Value As TA)
        Dim fieldValue As Object = Value
        If fieldValue IsNot Nothing Then
            If TypeOf fieldValue Is BaseShadow Then
                fieldValue = CType(fieldValue, BaseShadow).Target
            End If
        End If
        Me.m_privateObject.SetField("m_A", fieldValue)
    End Set
    End Property
    #End Region
    
    #Region "m_B Property"
    ''' <summary>
    ''' Uses the same unwrapping and by-name write as m_A, applied to the second element.
    ''' </summary>
    <ShadowingAttribute("m_B")> _
        Public WriteOnly Property m_B As TB
    Set (ByVal Value As TB)
        Dim fieldValue As Object = Value
        If fieldValue IsNot Nothing Then
            If TypeOf fieldValue Is BaseShadow Then
                fieldValue = CType(fieldValue, BaseShadow).Target
            End If
        End If
        Me.m_privateObject.SetField("m_B", fieldValue)
    End Set
    End Property
    #End Region
End Class

''' <summary>
''' Three-element counterpart of the class above; its shared m_privateType is separate from that one
''' because the two generic definitions differ in arity.
''' </summary>
<ShadowingAttribute("ClrExtensions.Collections.Tuple`3")>  _
Public Class Tuple_Accessor(Of TA, TB, TC)
    Inherits BaseShadow
    Implements System.IEquatable(Of Tuple(Of TA, TB, TC))

    Protected Shared m_privateType As PrivateType

    #Region "Static Constructor"
    Shared Sub New()
        Dim ot As Type = GetType(Tuple_Accessor(Of ,,))
        Dim targetType As Type = GetTargetType(ot.MakeGenericType(GetType(TA), GetType(TB), GetType(TC)))
        m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", targetType.FullName)
    End Sub
    #End Region
    
    
    #Region "Constructors"
    Public Sub New(ByVal obj As PrivateObject)
        MyBase.New(obj)
    End Sub
    
    #End Region

    #Region "Type Property"
    Public Shared ReadOnly Property ShadowedType() As PrivateType
    Get
        Return m_privateType
    End Get
    End Property
    #End Region
    
    #Region "AttachShadow Method"    
    Public Shared Function AttachShadow(ByVal instance As Object) As Tuple_Accessor(Of TA, TB, TC)
        Return New Tuple_Accessor(Of TA, TB, TC)(New PrivateObject(instance, m_privateType))
    End Function
    #End Region

    #Region "TypeMethod Method"
    
    <ShadowingAttribute("Equals@1")> _
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Dim paramTypes As Type() = New Type() {GetType(Object)}
        Dim objValue As Object = obj
        If objValue IsNot Nothing Then
            If TypeOf objValue Is BaseShadow Then
                objValue = CType(objValue, BaseShadow).Target
            End If
        End If
        Dim paramValues As Object() = New Object() {objValue}
        
        Return CType(Me.m_privateObject.Invoke("Equals", paramTypes, paramValues),  _
            Boolean)
    End Function

    <ShadowingAttribute("GetHashCode@0")> _
    Public Overrides Function GetHashCode() As Integer
        Dim paramTypes As Type() = New Type() {}
        Dim paramValues As Object() = New Object() {}
        
        Return CType(Me.m_privateObject.Invoke("GetHashCode", paramTypes, paramValues),  _
            Integer)
    End Function

    <ShadowingAttribute("Equals@1")> _
    Public Overloads Function Equals(ByVal other As Tuple(Of TA, TB, TC)) As Boolean Implements System.IEquatable(Of Tuple(Of TA, TB, TC)).Equals
        ' Uses the same overload selection as the two-element Equals, here with the
        ' three-parameter tuple type.
        Dim paramTypes As Type() = New Type() {GetTargetType(GetType(Tuple(Of TA, TB, TC)))}
        Dim otherValue As Object = other
        If otherValue IsNot Nothing Then
            If TypeOf otherValue Is BaseShadow Then
                otherValue = CType(otherValue, BaseShadow).Target
            End If
        End If
        Dim paramValues As Object() = New Object() {otherValue}
        
        Return CType(Me.m_privateObject.Invoke("Equals", paramTypes, paramValues),  _
            Boolean)
    End Function
    #End Region
    
    
    #Region "m_A Property"
    <ShadowingAttribute("m_A")> _
    Public WriteOnly Property m_A As TA
    Set (ByVal Value As TA)
        Dim fieldValue As Object = Value
        If fieldValue IsNot Nothing Then
            If TypeOf fieldValue Is BaseShadow Then
                fieldValue = CType(fieldValue, BaseShadow).Target
            End If
        End If
        Me.m_privateObject.SetField("m_A", fieldValue)
    End Set
    End Property
    #End Region

    #Region "m_B Property"
    <ShadowingAttribute("m_B")> _
    Public WriteOnly Property m_B As TB
    Set (ByVal Value As TB)
        Dim fieldValue As Object = Value
        If fieldValue IsNot Nothing Then
            If TypeOf fieldValue Is BaseShadow Then
                fieldValue = CType(fieldValue, BaseShadow).Target
            End If
        End If
        Me.m_privateObject.SetField("m_B", fieldValue)
    End Set
    End Property
    #End Region
    
    #Region "m_C Property"
    ''' <summary>
    ''' Third field, written like m_A and m_B; a wrapper passed as the value is stored as its
    ''' Target.
    ''' </summary>
    <ShadowingAttribute("m_C")> _
    Public WriteOnly Property m_C As TC
    Set (ByVal Value As TC)
        Dim fieldValue As Object = Value
        If fieldValue IsNot Nothing Then
            If TypeOf fieldValue Is BaseShadow Then
                fieldValue = CType(fieldValue, BaseShadow).Target
            End If
        End If
        Me.m_privateObject.SetField("m_C", fieldValue)
    End Set
    End Property
    #End Region

End Class


End Namespace
