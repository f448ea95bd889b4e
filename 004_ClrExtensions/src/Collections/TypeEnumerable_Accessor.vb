' Wraps the target's TypeEnumerable and TypeEnumerator generic classes so tests can enumerate,
' reset and dispose them and read or replace their private fields by reflection. The enumerable
' wrapper's GetEnumerator invokes the target's GetEnumerator and casts the result to
' IEnumerator(Of T), wrapping it through AttachShadow only when the declared type derives from
' BaseShadow. The enumerator wrapper forwards MoveNext, Reset and both Dispose overloads by name,
' so any rule about call order is whatever the target itself enforces.
Option Strict On
Option Explicit On

Imports System
Imports System.Collections
Imports System.Collections.Generic

Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Collections
''' <summary>
''' Implementing both the generic and the non-generic IEnumerable lets a wrapper stand in wherever
''' the target is enumerated, including in For Each.
''' </summary>
<ShadowingAttribute("ClrExtensions.Collections.TypeEnumerable`1")>  _
Public Class TypeEnumerable_Accessor(Of T)
    Inherits BaseShadow
    Implements System.Collections.Generic.IEnumerable(Of T)
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' One PrivateType per closed T, set by the shared constructor below.
    ''' </summary>
    Protected Shared m_privateType As PrivateType

#Region "Static Constructor"
    Shared Sub New()
        Dim ot As Type = GetType(TypeEnumerable_Accessor(Of ))
        ' The open definition is closed over T, then GetTargetType maps it to the type it shadows.
        Dim targetType As Type = GetTargetType(ot.MakeGenericType(GetType(T)))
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
    Public Shared Function AttachShadow(ByVal instance As Object) As TypeEnumerable_Accessor(Of T)
        Return New TypeEnumerable_Accessor(Of T)(New PrivateObject(instance, m_privateType))
    End Function
#End Region

#Region "TypeMethod Method"
    ''' <summary>
    ''' In every attribute in this class, the number after @ matches the member's parameter count,
    ''' here zero.
    ''' </summary>
    <ShadowingAttribute("GetEnumerator@0")> _
    Public Function GetEnumerator As System.Collections.Generic.IEnumerator(Of T) _
            Implements System.Collections.Generic.IEnumerable(Of T).GetEnumerator
            
        Dim paramTypes As Type() = New Type() {}
        Dim paramValues As Object() = New Object() {}
        
        ' Invoke returns Object; an interface such as IEnumerator(Of T) never derives from
        ' BaseShadow, so the wrap step below is skipped and the target's enumerator is returned as
        ' is.
        Dim returnValue_SH As Object = Me.m_privateObject.Invoke("GetEnumerator", paramTypes, paramValues)
        
        Dim origType As Type = GetType(System.Collections.Generic.IEnumerator(Of T))
        If (origType.IsSubclassOf(GetType(BaseShadow))) Then
  
            ' AttachShadow is Shared, so it is invoked with Nothing as the instance and the raw
            ' result as its only argument.
            Dim attachMethod As Reflection.MethodInfo = origType.GetMethod("AttachShadow")
            Dim returnParams(0) As Object
            returnParams(0) = returnValue_SH
            returnValue_SH = attachMethod.Invoke(Nothing, returnParams)
        End If
    
        ' CType throws InvalidCastException if the object the target returns does not implement
        ' IEnumerator(Of T) for this T.
        Return CType(returnValue_SH, System.Collections.Generic.IEnumerator(Of T))
                
    End Function
#End Region

#Region "IEnumerable GetEnumerator"
''' <summary>
''' The non-generic interface is forwarded to a target member named GetEnumerator1, and the result
''' is cast directly, without the AttachShadow check used above.
''' </summary>
<ShadowingAttribute("GetEnumerator1@0")> _
Public Function GetEnumerator1 As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
    Return CType(Me.m_privateObject.Invoke("GetEnumerator1", New System.Type() {}, New Object() {}),  _
        System.Collections.IEnumerator)
End Function
#End Region

#Region "m_Source Property"
    <ShadowingAttribute("m_Source")> _
    Public Property m_Source As System.Collections.IEnumerable
    Get
        ' The field is read and written by name; unlike the tuple setters, a value assigned here
        ' is given to SetField as is, with no unwrapping.
        Return CType(Me.m_privateObject.GetField("m_Source"), System.Collections.IEnumerable)
    End Get
    Set (ByVal Value As System.Collections.IEnumerable)
        Me.m_privateObject.SetField("m_Source",Value)
    End Set
    End Property
#End Region

End Class


<ShadowingAttribute("ClrExtensions.Collections.TypeEnumerator`1")>  _
Partial Public Class TypeEnumerator_Accessor(Of T)
    Inherits BaseShadow
    Implements System.Collections.Generic.IEnumerator(Of T)
    Implements System.IDisposable
    Implements System.Collections.IEnumerator

    Protected Shared m_privateType As PrivateType
    
#Region "Static Constructor"
    Shared Sub New()
    Dim ot As Type = GetType(TypeEnumerator_Accessor(Of ))
    Dim targetType As Type = GetTargetType(ot.MakeGenericType(GetType(T)))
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
    Public Shared Function AttachShadow(ByVal instance As Object) As TypeEnumerator_Accessor(Of T)
        Return New TypeEnumerator_Accessor(Of T)(New PrivateObject(instance, m_privateType))
    End Function
#End Region
    
#Region "TypeMethod Method"
    
    ''' <summary>
    ''' Declared against the non-generic IEnumerator, which IEnumerator(Of T) inherits, and returns
    ''' the target's own answer.
    ''' </summary>
    <ShadowingAttribute("MoveNext@0")> _
    Public Function MoveNext() As Boolean Implements System.Collections.IEnumerator.MoveNext
        Dim paramTypes As Type() = New Type() {}
        Dim paramValues As Object() = New Object() {}
        
        Return CType(Me.m_privateObject.Invoke("MoveNext", paramTypes, paramValues),  _
            Boolean)
    End Function
    
    <ShadowingAttribute("Reset@0")> _
    Public Sub Reset() Implements System.Collections.IEnumerator.Reset
        Dim paramTypes As Type() = New Type() {}
        Dim paramValues As Object() = New Object() {}
        Me.m_privateObject.Invoke("Reset", paramTypes, paramValues)

    End Sub
    
    ''' <summary>
    ''' This overload is not part of IDisposable; the Boolean entry in paramTypes picks the
    ''' one-argument Dispose on the target, and the flag is boxed into paramValues.
    ''' </summary>
    <ShadowingAttribute("Dispose@1")> _
    Public Overridable Sub Dispose(ByVal disposing As Boolean)
        Dim paramTypes As Type() = New Type() {GetType(Boolean)}
        Dim paramValues As Object() = New Object() {disposing}
        Me.m_privateObject.Invoke("Dispose", paramTypes, paramValues)
    End Sub

    ''' <summary>
    ''' The empty type array selects the parameterless Dispose, keeping it apart from the overload
    ''' above.
    ''' </summary>
    <ShadowingAttribute("Dispose@0")> _
    Public Sub Dispose() Implements System.IDisposable.Dispose
        Dim paramTypes As Type() = New Type() {}
        Dim paramValues As Object() = New Object() {}
        Me.m_privateObject.Invoke("Dispose", paramTypes, paramValues)
        
    End Sub
#End Region
    
    
#Region "m_Source Property"
    <ShadowingAttribute("m_Source")> _
    Public Property m_Source As System.Collections.IEnumerator
    Get
        Return CType(Me.m_privateObject.GetField("m_Source"), System.Collections.IEnumerator)
    End Get
    Set (ByVal Value As System.Collections.IEnumerator)
        Me.m_privateObject.SetField("m_Source",Value)
    End Set
    End Property
#End Region
    
#Region "m_Disposed Property"
    <ShadowingAttribute("m_Disposed")> _
    Public Property m_Disposed As Boolean
    Get
        ' Reads the target's private flag by name and casts the boxed value to Boolean; the setter
        ' writes it back the same way.
        Return CType(Me.m_privateObject.GetField("m_Disposed"), Boolean)
    End Get
    Set (ByVal Value As Boolean)
        Me.m_privateObject.SetField("m_Disposed",Value)
    End Set
    End Property
#End Region
    
    
End Class

End Namespace
