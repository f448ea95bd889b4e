' Gives tests reflective access to the static Sleep member of ClrExtensions.ThreadExtension. The
' shared constructor resolves the target type once from its assembly and type names. Sleep then
' pairs its two integers with matching parameter types, so InvokeStatic can find the two-integer
' member by name.
Option Strict Off
Option Explicit On

Namespace ClrExtensions
<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.ThreadExtension")> _
Public Class ThreadExtension_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

    ''' <summary>
    ''' Shared by all instances and set by the shared constructor before any shared member here
    ''' runs; Sleep reads it on every call.
    ''' </summary>
    Protected Shared m_privateType As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType

    Shared Sub New()
        m_privateType = New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.ThreadExtension")
    End Sub

    Public Sub New(ByVal a As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub

    Public Shared ReadOnly Property ShadowedType() As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property

    Public Shared Function AttachShadow(ByVal a As Object) As ThreadExtension_Accessor
        Return New ThreadExtension_Accessor(New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Sleep@2")> _
    Public Shared Sub Sleep(ByVal minutes As Integer, ByVal seconds As Integer)
        Dim a() As System.Type = New System.Type(1) {}
        Dim b() As Object = New Object(1) {}
        a(0) = GetType(Integer)
        a(1) = GetType(Integer)
        ' Arguments go into b in the same order as their types in a, minutes first, so each value
        ' lines up with its declared Integer slot.
        b(0) = minutes
        b(1) = seconds
        m_privateType.InvokeStatic("Sleep", a, b)
    End Sub
End Class
End Namespace
