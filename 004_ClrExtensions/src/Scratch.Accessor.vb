' Exposes the parameterless shared test method of ClrExtensions.Scratch to tests through
' reflection. The target type is resolved once in the shared constructor, and test forwards to
' InvokeStatic with no arguments.
Option Strict Off
Option Explicit On

Namespace ClrExtensions

<Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.Scratch")>  _
Public Class Scratch_Accessor
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
    
    Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
    
    Shared Sub New()
        m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Scratch")
    End Sub
    
    Public Shared ReadOnly Property ShadowedType() As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property
    
    Public Shared Function AttachShadow(ByVal a As Object) As Scratch_Accessor
        Return New Scratch_Accessor(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("test@0")>  _
    Public Shared Sub test()
        Dim vargs() As Object = New Object() {}
        ' New Type(-1) {} is an empty Type array. Together with the empty argument array, it makes
        ' the lookup select the test overload that takes no parameters.
        Dim vtypeArgs() As Type = New Type(-1) {}
        ' The call returns Object, which is discarded because the target is invoked as a Sub.
        m_privateType.InvokeStatic("test", vtypeArgs, vargs)
    End Sub
    
    Public Sub New(ByVal a As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub
    
End Class
End Namespace
