' Lets tests call the shared members of ClrExtensions.LongExtension through reflection. ToByteSize
' and ParseByteSize are forwarded with InvokeStatic, and GB, MB, KB and B are read with
' GetStaticField. Everything goes through the one shared PrivateType set up in the type
' initializer, so no instance of the target is needed and none is created here.
Option Strict On
Option Explicit On

Namespace ClrExtensions
<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.LongExtension")> _
Public Class LongExtension_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

#Region "Shadowing Implementation"
    'The following members are exposed to allow you flexibility in shadowing 
    'when declaring shadows in test .vb code.  Feel free to make changes to 
    'these members to better suit your needs.

    Protected Shared m_privateType As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType

    ''' <summary>
    ''' Resolves the target type once; every shared member below depends on m_privateType having
    ''' been set here.
    ''' </summary>
    Shared Sub New()
        m_privateType = New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.LongExtension")
    End Sub

    Public Sub New(ByVal targetInstance As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(targetInstance)
    End Sub

    Public Shared ReadOnly Property ShadowedType() As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property

    Public Shared Shadows Function AttachShadow(ByVal instance As Object) As LongExtension_Accessor
        Return New LongExtension_Accessor(New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(instance, m_privateType))
    End Function
#End Region


    ''' <summary>
    ''' The single parameter type Long fixes which ToByteSize is called. The String result is
    ''' returned as the target produced it, Nothing included.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToByteSize@1")> _
    Public Shared Function ToByteSize(ByVal bytes As Long) As String
        Dim TypeArgs(0) As System.Type, Args(0) As System.Object
        TypeArgs(0) = GetType(Long)
        Args(0) = bytes
        Return CType(m_privateType.InvokeStatic("ToByteSize", TypeArgs, Args), String)
    End Function


    ''' <summary>
    ''' Passes the string as given; how empty or malformed input is treated is up to the target, and
    ''' the result is unboxed to Long with CType.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ParseByteSize@1")> _
    Public Shared Function ParseByteSize(ByVal value As String) As Long
        Dim TypeArgs(0) As System.Type, Args(0) As System.Object
        TypeArgs(0) = GetType(String)
        Args(0) = value
        Return CType(m_privateType.InvokeStatic("ParseByteSize", TypeArgs, Args), Long)
    End Function


    ''' <summary>
    ''' Each size constant is read as a static field rather than called as a property, so these
    ''' return whatever values the target stores.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GB")> _
    Public Shared ReadOnly Property GB() As Long
        Get
            Return CType(m_privateType.GetStaticField("GB"), Long)
        End Get
    End Property


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("MB")> _
    Public Shared ReadOnly Property MB() As Long
        Get
            Return CType(m_privateType.GetStaticField("MB"), Long)
        End Get
    End Property


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("KB")> _
    Public Shared ReadOnly Property KB() As Long
        Get
            Return CType(m_privateType.GetStaticField("KB"), Long)
        End Get
    End Property


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("B")> _
    Public Shared ReadOnly Property B() As Long
        Get
            Return CType(m_privateType.GetStaticField("B"), Long)
        End Get
    End Property


End Class
End Namespace
