' Forwards a generic enum check to the non-public ClrExtensions.EnumExtension.EnumIsDefined
' through a shared MSTest PrivateType. Because the target is generic, the call passes both
' parameter types and generic type arguments, and unwraps shadow objects so the target receives
' real instances.
Option Strict Off
Option Explicit On

Imports ClrExtensions
Namespace ClrExtensions
<Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.EnumExtension")> _
Public Class EnumExtension_Accessor
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
    Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
    Shared Sub New()
        m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.EnumExtension")
    End Sub
    Public Sub New(ByVal a As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub
    Public Shared ReadOnly Property ShadowedType() As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property
    Public Shared Function AttachShadow(ByVal a As Object) As EnumExtension_Accessor
        Return New EnumExtension_Accessor(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("EnumIsDefined@1")> _
    Public Shared Function EnumIsDefined(Of T)(ByVal value As T) As Boolean
        Dim args(0) As System.Type
        Dim paras(0) As Object
        ' GetTargetType, inherited from BaseShadow, maps T to the type used for parameter lookup;
        ' typeArgs below keeps T itself as the generic argument.
        args(0) = GetTargetType(GetType(T))
        Dim argument As Object = CType(value, Object)
        If argument IsNot Nothing Then
            Dim candidate As Object = argument
            ' TryCast yields Nothing for non-shadow values; the TypeOf test below decides whether
            ' shadow.Target is read, so a Nothing shadow is never dereferenced.
            Dim shadow As Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow = TryCast(candidate, Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow)
            If TypeOf candidate Is Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow Then
                argument = shadow.Target
            Else
                argument = candidate
            End If
        End If
        ' For EnumIsDefined(Of DayOfWeek)(DayOfWeek.Monday) the boxed Monday is not a shadow and
        ' passes through unchanged; a Nothing value also passes through as Nothing.
        paras(0) = argument
        Dim typeArgs(0) As System.Type
        typeArgs(0) = GetType(T)
        Return CType(m_privateType.InvokeStatic("EnumIsDefined", args, paras, typeArgs), System.Boolean)
    End Function
End Class
End Namespace
