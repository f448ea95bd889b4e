' Exposes the generic shared Reverse method of ClrExtensions.ComparerExtension to tests through
' reflection. Reverse passes three things to InvokeStatic: the base comparer, its declared
' parameter type, and T as the method's generic argument. It then returns the result typed as
' IComparer(Of T).
Option Strict Off
Option Explicit On

Namespace ClrExtensions

<Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.ComparerExtension")>  _
Public Class ComparerExtension_Accessor
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
    
    Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
    
    Shared Sub New()
        m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.ComparerExtension")
    End Sub
    
    Public Shared ReadOnly Property ShadowedType() As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property
    
    Public Shared Function AttachShadow(ByVal a As Object) As ComparerExtension_Accessor
        Return New ComparerExtension_Accessor(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Reverse@1")>  _
    Public Shared Function Reverse(Of T)(ByVal base As Global.System.Collections.Generic.IComparer(Of T)) As Global.System.Collections.Generic.IComparer(Of T)
        Dim vargs() As Object = New Object() {base}
        Dim vtypeArgs() As Type = New Type() {GetType(Global.System.Collections.Generic.IComparer(Of T))}
        ' This array lets InvokeStatic close the target's generic method over the same T before
        ' invoking it. Without it there would be no concrete method to call.
        Dim vmethodGenericArgs() As Type = New Type() {GetType(T)}
        Dim vret As Object = m_privateType.InvokeStatic("Reverse", vtypeArgs, vargs, vmethodGenericArgs)
        Dim vretType As Type = GetType(Global.System.Collections.Generic.IComparer(Of T))
        ' IComparer(Of T) is an interface, so IsSubclassOf is False. The comparer built by the
        ' target is returned directly rather than wrapped in an accessor.
        If vretType.IsSubclassOf(GetType(Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow)) Then
            Dim vattachShadow As Global.System.Reflection.MethodInfo = vretType.GetMethod("AttachShadow")
            vret = vattachShadow.Invoke(Nothing, New Object() {vret})
        End If
        Return CType(vret,Global.System.Collections.Generic.IComparer(Of T))
    End Function
    
    Public Sub New(ByVal a As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub
    
End Class
End Namespace
