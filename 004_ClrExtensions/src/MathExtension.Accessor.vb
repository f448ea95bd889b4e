' Exposes ClrExtensions.MathExtension and its nested PrimeGenerator and PrimeEnumerator classes to
' tests through reflection wrappers. The outer class forwards the shared Primes call. Each nested
' class keeps its own PrivateType, bound with the plus-sign name the runtime gives nested types,
' and forwards enumeration calls to one wrapped instance. A test can walk a generator through
' GetEnumerator, MoveNext and Current, and read or overwrite the enumerator's private list and
' index between steps, because every call reaches the same target object.
Option Strict On
Option Explicit On

Namespace ClrExtensions
<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.MathExtension")> _
Partial Public Class MathExtension_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

#Region "Shadowing Implementation"
    'The following members are exposed to allow you flexibility in shadowing 
    'when declaring shadows in test .vb code.  Feel free to make changes to 
    'these members to better suit your needs.

    Protected Shared m_privateType As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType

    ''' <summary>
    ''' Binds only the outer MathExtension type; each nested class below declares its own
    ''' m_privateType, which shadows this one.
    ''' </summary>
    Shared Sub New()
        m_privateType = New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.MathExtension")
    End Sub

    Public Sub New(ByVal targetInstance As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(targetInstance)
    End Sub

    Public Shared ReadOnly Property ShadowedType() As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property

    Public Shared Shadows Function AttachShadow(ByVal instance As Object) As MathExtension_Accessor
        Return New MathExtension_Accessor(New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(instance, m_privateType))
    End Function
#End Region


    ''' <summary>
    ''' Primes takes no arguments. The returned sequence is the target's own object cast to
    ''' IEnumerable(Of Integer), not wrapped in the PrimeGenerator accessor.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Primes@0")> _
    Public Shared Function Primes() As System.Collections.Generic.IEnumerable(Of Integer)
        Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
        Return CType(m_privateType.InvokeStatic("Primes", TypeArgs, Args), System.Collections.Generic.IEnumerable(Of Integer))
    End Function


    ''' <summary>
    ''' Implements both enumerable interfaces so a test can use the accessor in For Each or LINQ;
    ''' both enumerator methods forward to the wrapped target.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.MathExtension+PrimeGenerator")> _
    Public Class PrimeGenerator
        Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
        Implements System.Collections.Generic.IEnumerable(Of Integer), System.Collections.IEnumerable

#Region "Shadowing Implementation"
        'The following members are exposed to allow you flexibility in shadowing 
        'when declaring shadows in test .vb code.  Feel free to make changes to 
        'these members to better suit your needs.

        Protected Shared m_privateType As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType

        ''' <summary>
        ''' This m_privateType shadows the outer one, so members of this class resolve against the
        ''' nested generator type rather than MathExtension.
        ''' </summary>
        Shared Sub New()
            m_privateType = New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.MathExtension+PrimeGenerator")
        End Sub

        Public Sub New(ByVal targetInstance As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
            MyBase.New(targetInstance)
        End Sub

        Public Shared ReadOnly Property ShadowedType() As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
            Get
                Return m_privateType
            End Get
        End Property

        ''' <summary>
        ''' Wraps an existing generator object, such as one obtained through reflection; nothing
        ''' here checks that the instance is of the nested type.
        ''' </summary>
        Public Shared Shadows Function AttachShadow(ByVal instance As Object) As PrimeGenerator
            Return New PrimeGenerator(New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(instance, m_privateType))
        End Function
#End Region


        ''' <summary>
        ''' The enumerator comes back as the target's own object, not as a PrimeEnumerator accessor;
        ''' pass it to PrimeEnumerator.AttachShadow to reach its private fields.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetEnumerator@0")> _
        Public Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of Integer) Implements System.Collections.Generic.IEnumerable(Of Integer).GetEnumerator
            Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
            Return CType(m_privateObject.Invoke("GetEnumerator", TypeArgs, Args), System.Collections.Generic.IEnumerator(Of Integer))
        End Function


        ''' <summary>
        ''' The non-generic interface method is bound to a target member named GetEnumerator1, so
        ''' Invoke looks for that exact name rather than GetEnumerator.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("GetEnumerator1@0")> _
        Public Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
            Return CType(m_privateObject.Invoke("GetEnumerator1", TypeArgs, Args), System.Collections.IEnumerator)
        End Function


    End Class

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.MathExtension+PrimeEnumerator")> _
    Partial Public Class PrimeEnumerator
        Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
        Implements System.Collections.Generic.IEnumerator(Of Integer), System.IDisposable, System.Collections.IEnumerator

#Region "Shadowing Implementation"
        'The following members are exposed to allow you flexibility in shadowing 
        'when declaring shadows in test .vb code.  Feel free to make changes to 
        'these members to better suit your needs.

        Protected Shared m_privateType As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType

        ''' <summary>
        ''' Bound to the nested enumerator type by its plus-sign name, independently of the
        ''' generator's PrivateType.
        ''' </summary>
        Shared Sub New()
            m_privateType = New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.MathExtension+PrimeEnumerator")
        End Sub

        Public Sub New(ByVal targetInstance As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
            MyBase.New(targetInstance)
        End Sub

        Public Shared ReadOnly Property ShadowedType() As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
            Get
                Return m_privateType
            End Get
        End Property

        Public Shared Shadows Function AttachShadow(ByVal instance As Object) As PrimeEnumerator
            Return New PrimeEnumerator(New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(instance, m_privateType))
        End Function
#End Region


        ''' <summary>
        ''' Current is forwarded on every read and not cached here, so it reflects the target's
        ''' state at the moment of the call.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Current")> _
        Public ReadOnly Property Current() As Integer Implements System.Collections.Generic.IEnumerator(Of Integer).Current
            <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("get_Current@0")> Get
                Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
                Return CType(m_privateObject.Invoke("get_Current", TypeArgs, Args), Integer)
            End Get
        End Property


        ''' <summary>
        ''' Implements the non-generic IEnumerator.MoveNext, which the generic interface inherits.
        ''' Its Boolean result decides when a For Each over this accessor stops.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("MoveNext@0")> _
        Public Function MoveNext() As Boolean Implements System.Collections.IEnumerator.MoveNext
            Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
            Return CType(m_privateObject.Invoke("MoveNext", TypeArgs, Args), Boolean)
        End Function


        ''' <summary>
        ''' Reset and Dispose are forwarded unchanged; any effect they have on the target's fields
        ''' can be observed through m_List and m_CurrentIndex below.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Reset@0")> _
        Public Sub Reset() Implements System.Collections.IEnumerator.Reset
            Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
            m_privateObject.Invoke("Reset", TypeArgs, Args)
        End Sub


        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Dispose@0")> _
        Public Sub Dispose() Implements System.IDisposable.Dispose
            Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
            m_privateObject.Invoke("Dispose", TypeArgs, Args)
        End Sub


        ''' <summary>
        ''' Returns the target's list field. The AttachShadow branch runs only if the declared field
        ''' type is itself an accessor; List(Of Integer) is not, so the list is returned as read.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("m_List")> _
            Public Property m_List() As System.Collections.Generic.List(Of Integer)
            Get
                Dim field As Object = m_privateObject.GetField("m_List")
                If GetType(System.Collections.Generic.List(Of Integer)).IsSubclassOf(GetType(Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow)) Then
                    Dim shadowType As System.Type = GetType(System.Collections.Generic.List(Of Integer))
                    Dim shadower As System.Reflection.MethodInfo = shadowType.GetMethod("AttachShadow")
                    Dim args(0) As Object
                    args(0) = field
                    field = shadower.Invoke(Nothing, args)
                End If
                Return CType(field, System.Collections.Generic.List(Of Integer))
            End Get
            Set(ByVal value As System.Collections.Generic.List(Of Integer))
                ' Replaces the list field on the target directly, letting a test install a known
                ' list before calling MoveNext; Nothing is stored as given.
                m_privateObject.SetField("m_List", value)
            End Set
        End Property


        ''' <summary>
        ''' Read and written as a boxed Integer; setting it changes the target's field directly,
        ''' without going through MoveNext or Reset.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("m_CurrentIndex")> _
        Public Property m_CurrentIndex() As Integer
            Get
                Return CType(m_privateObject.GetField("m_CurrentIndex"), Integer)
            End Get
            Set(ByVal value As Integer)
                m_privateObject.SetField("m_CurrentIndex", value)
            End Set
        End Property


    End Class

End Class
End Namespace
