' Exposes the static members of ClrExtensions.TimeSpanExtension to tests by forwarding each call
' through reflection. The shared constructor binds m_privateType to that type once. Each wrapper
' then builds a pair of arrays, parameter types and boxed arguments in the same order, and passes
' them with the member name to InvokeStatic. It casts the returned Object back to TimeSpan. The
' overloads of Max and Min differ only in their type arrays, and that is how reflection tells them
' apart.
Option Strict Off
Option Explicit On

Namespace ClrExtensions
<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.TimeSpanExtension")> _
Public Class TimeSpanExtension_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

    ''' <summary>
    ''' Set once by the shared constructor before any shared member runs, and read by every wrapper
    ''' below.
    ''' </summary>
    Protected Shared m_privateType As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType

    Shared Sub New()
        m_privateType = New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.TimeSpanExtension")
    End Sub

    Public Sub New(ByVal a As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub

    Public Shared ReadOnly Property ShadowedType() As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property

    ''' <summary>
    ''' Wraps an existing object in a PrivateObject tied to the shadowed type, so the instance is
    ''' viewed as ClrExtensions.TimeSpanExtension.
    ''' </summary>
    Public Shared Function AttachShadow(ByVal a As Object) As TimeSpanExtension_Accessor
        Return New TimeSpanExtension_Accessor(New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("AddDays@2")> _
    Public Shared Function AddDays(ByVal value As Global.System.TimeSpan, ByVal days As Integer) As Global.System.TimeSpan
        ' Index 0 of both arrays holds the TimeSpan and index 1 holds the Integer. InvokeStatic
        ' uses this type array, together with the name, to pick the member, so it has to match the
        ' target signature.
        Dim a() As System.Type = New System.Type(1) {}
        Dim b() As Object = New Object(1) {}
        a(0) = GetType(Global.System.TimeSpan)
        a(1) = GetType(Integer)
        ' TimeSpan is a value type, so boxing it into the Object array hands the target a copy and
        ' leaves the caller's value unchanged.
        b(0) = value
        b(1) = days
        ' CType unboxes the Object result back into a TimeSpan.
        Return CType(m_privateType.InvokeStatic("AddDays", a, b), Global.System.TimeSpan)
    End Function

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("AddHours@2")> _
    Public Shared Function AddHours(ByVal value As Global.System.TimeSpan, ByVal hours As Integer) As Global.System.TimeSpan
        Dim a() As System.Type = New System.Type(1) {}
        Dim b() As Object = New Object(1) {}
        a(0) = GetType(Global.System.TimeSpan)
        a(1) = GetType(Integer)
        b(0) = value
        b(1) = hours
        Return CType(m_privateType.InvokeStatic("AddHours", a, b), Global.System.TimeSpan)
    End Function

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("AddMinutes@2")> _
    Public Shared Function AddMinutes(ByVal value As Global.System.TimeSpan, ByVal minutes As Integer) As Global.System.TimeSpan
        Dim a() As System.Type = New System.Type(1) {}
        Dim b() As Object = New Object(1) {}
        a(0) = GetType(Global.System.TimeSpan)
        a(1) = GetType(Integer)
        b(0) = value
        b(1) = minutes
        Return CType(m_privateType.InvokeStatic("AddMinutes", a, b), Global.System.TimeSpan)
    End Function

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("AddSeconds@2")> _
    Public Shared Function AddSeconds(ByVal value As Global.System.TimeSpan, ByVal seconds As Integer) As Global.System.TimeSpan
        Dim a() As System.Type = New System.Type(1) {}
        Dim b() As Object = New Object(1) {}
        a(0) = GetType(Global.System.TimeSpan)
        a(1) = GetType(Integer)
        b(0) = value
        b(1) = seconds
        Return CType(m_privateType.InvokeStatic("AddSeconds", a, b), Global.System.TimeSpan)
    End Function

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("AddMilliseconds@2")> _
    Public Shared Function AddMilliseconds(ByVal value As Global.System.TimeSpan, ByVal milliseconds As Integer) As Global.System.TimeSpan
        Dim a() As System.Type = New System.Type(1) {}
        Dim b() As Object = New Object(1) {}
        a(0) = GetType(Global.System.TimeSpan)
        a(1) = GetType(Integer)
        b(0) = value
        b(1) = milliseconds
        Return CType(m_privateType.InvokeStatic("AddMilliseconds", a, b), Global.System.TimeSpan)
    End Function

    ''' <summary>
    ''' Both slots are typed TimeSpan, which selects the two-value member rather than the array one.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Max@2")> _
    Public Shared Function Max(ByVal valueA As Global.System.TimeSpan, ByVal valueB As Global.System.TimeSpan) As Global.System.TimeSpan
        Dim a() As System.Type = New System.Type(1) {}
        Dim b() As Object = New Object(1) {}
        a(0) = GetType(Global.System.TimeSpan)
        a(1) = GetType(Global.System.TimeSpan)
        b(0) = valueA
        b(1) = valueB
        Return CType(m_privateType.InvokeStatic("Max", a, b), Global.System.TimeSpan)
    End Function

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Max@1")> _
    Public Shared Function Max(ByVal ParamArray values() As Global.System.TimeSpan) As Global.System.TimeSpan
        ' A single slot typed TimeSpan() makes reflection bind to the array member, and the whole
        ' values array travels as one argument. An empty array or Nothing is forwarded as is. A
        ' call with exactly two TimeSpans binds to the two-parameter overload above, because VB
        ' prefers it over the ParamArray form. Three or more values, or an explicit array, land
        ' here.
        Dim a() As System.Type = New System.Type(0) {}
        Dim b() As Object = New Object(0) {}
        a(0) = GetType(Global.System.TimeSpan())
        b(0) = values
        Return CType(m_privateType.InvokeStatic("Max", a, b), Global.System.TimeSpan)
    End Function

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Min@2")> _
    Public Shared Function Min(ByVal valueA As Global.System.TimeSpan, ByVal valueB As Global.System.TimeSpan) As Global.System.TimeSpan
        Dim a() As System.Type = New System.Type(1) {}
        Dim b() As Object = New Object(1) {}
        a(0) = GetType(Global.System.TimeSpan)
        a(1) = GetType(Global.System.TimeSpan)
        b(0) = valueA
        b(1) = valueB
        Return CType(m_privateType.InvokeStatic("Min", a, b), Global.System.TimeSpan)
    End Function

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Min@1")> _
    Public Shared Function Min(ByVal ParamArray values() As Global.System.TimeSpan) As Global.System.TimeSpan
        ' Binds the same way as the array form of Max: one TimeSpan() slot carries the whole array
        ' to the target's array member.
        Dim a() As System.Type = New System.Type(0) {}
        Dim b() As Object = New Object(0) {}
        a(0) = GetType(Global.System.TimeSpan())
        b(0) = values
        Return CType(m_privateType.InvokeStatic("Min", a, b), Global.System.TimeSpan)
    End Function
End Class
End Namespace
