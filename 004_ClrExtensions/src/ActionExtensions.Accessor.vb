' Lets tests call the shared Repeat overloads of ClrExtensions.ActionExtensions through
' reflection, from outside that type. The shared constructor resolves the target type once, by
' assembly name and type name. Each wrapper then packs its arguments and their declared types into
' two parallel arrays and hands both to InvokeStatic, which uses the types to choose the matching
' target overload.
Option Strict Off
Option Explicit On

Namespace ClrExtensions

<Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.ActionExtensions")>  _
Public Class ActionExtensions_Accessor
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
    
    Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
    
    Shared Sub New()
        m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.ActionExtensions")
    End Sub
    
    Public Shared ReadOnly Property ShadowedType() As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property
    
    ''' <summary>
    ''' Binds any object to the shadowed type through a PrivateObject. The accessor exposes only
    ''' shared members, so the result has nothing to call.
    ''' </summary>
    Public Shared Function AttachShadow(ByVal a As Object) As ActionExtensions_Accessor
        Return New ActionExtensions_Accessor(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Repeat@2")>  _
    Public Shared Sub Repeat(ByVal action As Global.System.Action, ByVal occurances As Integer)
        Dim vargs() As Object = New Object() {action, occurances}
        ' The type array is the only thing that tells the two Repeat overloads apart. Both take an
        ' Integer second argument and differ only in the delegate type.
        Dim vtypeArgs() As Type = New Type() {GetType(Global.System.Action), GetType(Integer)}
        m_privateType.InvokeStatic("Repeat", vtypeArgs, vargs)
    End Sub
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Repeat@2")>  _
    Public Shared Sub Repeat(ByVal action As Global.System.Action(Of Integer), ByVal occurances As Integer)
        Dim vargs() As Object = New Object() {action, occurances}
        ' Action(Of Integer) here sends the call to the overload whose delegate receives an
        ' Integer, not to the parameterless Action one above.
        Dim vtypeArgs() As Type = New Type() {GetType(Global.System.Action(Of Integer)), GetType(Integer)}
        m_privateType.InvokeStatic("Repeat", vtypeArgs, vargs)
    End Sub
    
    Public Sub New(ByVal a As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub
    
End Class
End Namespace
