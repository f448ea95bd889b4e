' Reaches a non-public static AddRange on ClrExtensions.CollectionExtension by reflection, through
' a PrivateType built once in the shared constructor. Callers use the static AddRange wrapper,
' which packs the arguments and parameter types and forwards them to InvokeStatic. AttachShadow
' and the instance constructor wrap an object in a PrivateObject over the same type.
Option Strict Off
Option Explicit On

Imports System.Collections.Generic

Namespace ClrExtensions

''' <summary>
''' Shadows the hidden CollectionExtension type. Only AddRange is reachable through it.
''' </summary>
<Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.CollectionExtension")>  _
Public Class CollectionExtension_Accessor
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
    
    ''' <summary>
    ''' Shared by every call and set only in the shared constructor, so it is ready before any
    ''' member runs.
    ''' </summary>
    Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
    
    Shared Sub New()
        ' The type is resolved by assembly display name and type name; if either cannot be found,
        ' type initialization fails and every member of this class throws.
        m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.CollectionExtension")
    End Sub
    
    Public Shared ReadOnly Property ShadowedType() As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property
    
    Public Shared Function AttachShadow(ByVal a As Object) As CollectionExtension_Accessor
        Return New CollectionExtension_Accessor(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("AddRange@2")>  _
    Public Shared Sub AddRange(Of T)(ByVal target As Global.System.Collections.Generic.ICollection(Of T), ByVal source As Global.System.Collections.Generic.IEnumerable(Of T))
        ' The argument order must match vtypeArgs position by position: target first, then source.
        Dim vargs() As Object = New Object() {target, source}
        ' These parameter types select the AddRange overload by signature, so a method with
        ' another parameter list is not matched.
        Dim vtypeArgs() As Type = New Type() {GetType(Global.System.Collections.Generic.ICollection(Of T)), GetType(Global.System.Collections.Generic.IEnumerable(Of T))}
        ' T is passed again as a method type argument. This closes the hidden generic AddRange
        ' over the same T used by both parameters.
        Dim vmethodGenericArgs() As Type = New Type() {GetType(T)}
        m_privateType.InvokeStatic("AddRange", vtypeArgs, vargs, vmethodGenericArgs)
    End Sub
    
    Public Sub New(ByVal a As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub
    
End Class
End Namespace
