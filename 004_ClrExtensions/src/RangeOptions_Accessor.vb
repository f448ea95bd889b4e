' Gives unit tests reflective access to the enum ClrExtensions.RangeOptions through MSTest's
' PrivateType and PrivateObject helpers. The shared constructor resolves the target type once, and
' every other member depends on that lookup. Instances wrap a PrivateObject holding either a new
' default value or an existing value passed to AttachShadow. Each property reads or writes a
' member by its name string, so those strings must match the enum's field names exactly.
Option Strict On
Option Infer Off
Option Explicit On

Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.RangeOptions")> _
Public Class RangeOptions_Accessor
        Inherits BaseShadow

        Shared Sub New()
            ' The type is found by assembly display name plus full type name; if that assembly
            ' identity cannot be resolved, the type initializer fails and no member of this class
            ' can be used.
            m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.RangeOptions")
        End Sub

        Public Sub New(ByVal a As PrivateObject)
            MyBase.New(a)
        End Sub

        Public Sub New()
            ' A Nothing argument array asks for parameterless construction, so the wrapped value
            ' is the enum's zero value.
            MyBase.New(New PrivateObject(m_privateType.ReferencedType, CType(Nothing, Object())))
        End Sub

        Protected Shared m_privateType As PrivateType

        Public Shared ReadOnly Property ShadowedType() As PrivateType
            Get
                Return m_privateType
            End Get
        End Property

        Public Shared Function AttachShadow(ByVal a As Object) As RangeOptions_Accessor
            ' Wraps a value the caller already has instead of creating one, so it should be of the
            ' shadowed enum type for field lookups to succeed.
            Return New RangeOptions_Accessor(New PrivateObject(a, m_privateType))
        End Function

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("value__")> _
Public Property value__() As Integer
            Get
                ' value__ is the CLR's instance field holding an enum's underlying integer, so
                ' this returns the raw number behind the wrapped value.
                Return CType(m_privateObject.GetField("value__"),Integer)
            End Get
            Set(ByVal value As Integer)
                m_privateObject.SetField("value__", value)
            End Set
        End Property

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("IncludeBoth")> _
Public Shared ReadOnly Property IncludeBoth() As RangeOptions
            Get
                ' Enum members are static literal fields, so each one is read by name through
                ' reflection and cast back to RangeOptions, as the three properties below also do.
                Return CType(m_privateType.GetStaticField("IncludeBoth"),RangeOptions)
            End Get
        End Property

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ExcludeStart")> _
Public Shared ReadOnly Property ExcludeStart() As RangeOptions
            Get
                Return CType(m_privateType.GetStaticField("ExcludeStart"),RangeOptions)
            End Get
        End Property

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ExcludeEnd")> _
Public Shared ReadOnly Property ExcludeEnd() As RangeOptions
            Get
                Return CType(m_privateType.GetStaticField("ExcludeEnd"),RangeOptions)
            End Get
        End Property

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ExcludeBoth")> _
Public Shared ReadOnly Property ExcludeBoth() As RangeOptions
            Get
                Return CType(m_privateType.GetStaticField("ExcludeBoth"),RangeOptions)
            End Get
        End Property

    End Class

End Namespace
