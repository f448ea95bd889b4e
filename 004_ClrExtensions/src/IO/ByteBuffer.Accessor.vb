' Lets unit tests drive a ClrExtensions.IO.StreamProtector object, including its non-public
' members, through the unit-testing library's PrivateObject and PrivateType. Each member builds
' two matching arrays, one of parameter types and one of argument values. It hands them to the
' wrapped PrivateObject along with the target member's name, then casts the Object result back to
' the declared type. The shared PrivateType is bound once in the type initializer, and
' AttachShadow uses it to wrap an existing instance. There is no parameterless constructor, so a
' test must already hold a target object. All instance members act on that one wrapped object, so
' changes made through one member, such as Position, SetLength or m_BaseStream, are what later
' calls see.
Option Strict On
Option Explicit On

Namespace ClrExtensions.IO
<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.IO.StreamProtector")> _
Public Class StreamProtector_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

#Region "Shadowing Implementation"
    'The following members are exposed to allow you flexibility in shadowing 
    'when declaring shadows in test .vb code.  Feel free to make changes to 
    'these members to better suit your needs.

    Protected Shared m_privateType As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType

    ''' <summary>
    ''' Runs once, before the first use of any shared member or the first instance, and locates the
    ''' shadowed type by assembly display name and full type name. An exception thrown while
    ''' resolving them surfaces as a TypeInitializationException on that first use, and the class
    ''' cannot be used for the rest of the run.
    ''' </summary>
    Shared Sub New()
        m_privateType = New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.IO.StreamProtector")
    End Sub

    ''' <summary>
    ''' Takes a PrivateObject that already points at a target; the base class keeps it as
    ''' m_privateObject, which every instance member below calls through.
    ''' </summary>
    Public Sub New(ByVal targetInstance As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(targetInstance)
    End Sub

    ''' <summary>
    ''' Exposes the same PrivateType the type initializer created, so tests can reach shared members
    ''' of the target type without an instance.
    ''' </summary>
    Public Shared ReadOnly Property ShadowedType() As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property

    ''' <summary>
    ''' Shadows the base member of the same name. Pairs the given object with m_privateType, so
    ''' member lookups use the shadowed type; nothing here checks that the object is actually of
    ''' that type.
    ''' </summary>
    Public Shared Shadows Function AttachShadow(ByVal instance As Object) As StreamProtector_Accessor
        Return New StreamProtector_Accessor(New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(instance, m_privateType))
    End Function
#End Region


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("CanRead")> _
    Public ReadOnly Property CanRead() As Boolean
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("get_CanRead@0")> Get
            ' An array declared with upper bound -1 has zero elements, so these empty type and
            ' argument arrays select the member with no parameters; every parameterless member
            ' below uses the same pattern.
            Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
            ' A property getter is reached through its runtime accessor name, get_CanRead. The
            ' Object result is converted with CType because Option Strict forbids the implicit
            ' narrowing.
            Return CType(m_privateObject.Invoke("get_CanRead", TypeArgs, Args), Boolean)
        End Get
    End Property


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("CanSeek")> _
    Public ReadOnly Property CanSeek() As Boolean
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("get_CanSeek@0")> Get
            Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
            Return CType(m_privateObject.Invoke("get_CanSeek", TypeArgs, Args), Boolean)
        End Get
    End Property


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("CanWrite")> _
    Public ReadOnly Property CanWrite() As Boolean
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("get_CanWrite@0")> Get
            Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
            Return CType(m_privateObject.Invoke("get_CanWrite", TypeArgs, Args), Boolean)
        End Get
    End Property


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Flush@0")> _
    Public Sub Flush()
        ' Flush takes no arguments and returns nothing, so the Invoke result is discarded.
        Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
        m_privateObject.Invoke("Flush", TypeArgs, Args)
    End Sub


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Length")> _
    Public ReadOnly Property Length() As Long
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("get_Length@0")> Get
            ' The Long result is unboxed with CType, so a target returning another numeric type
            ' would fail the conversion here rather than in the test.
            Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
            Return CType(m_privateObject.Invoke("get_Length", TypeArgs, Args), Long)
        End Get
    End Property


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Position")> _
    Public Property Position() As Long
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("get_Position@0")> Get
            Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
            Return CType(m_privateObject.Invoke("get_Position", TypeArgs, Args), Long)
        End Get
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("set_Position@1")> Set(ByVal value As Long)
            ' The setter passes one argument together with its exact type Long, so the
            ' set_Position accessor is matched by signature. What an out-of-range position does is
            ' left to the target.
            Dim TypeArgs(0) As System.Type, Args(0) As System.Object
            TypeArgs(0) = GetType(Long)
            Args(0) = value
            m_privateObject.Invoke("set_Position", TypeArgs, Args)
        End Set
    End Property


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Read@3")> _
    Public Function Read(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer) As Integer
        ' The three parameter types are listed in declaration order. Invoke matches them against
        ' the target's Read signature, so reordering them or using a different type such as Long
        ' would describe another signature.
        Dim TypeArgs(2) As System.Type, Args(2) As System.Object
        TypeArgs(0) = GetType(Byte())
        TypeArgs(1) = GetType(Integer)
        TypeArgs(2) = GetType(Integer)
        Args(0) = buffer
        Args(1) = offset
        Args(2) = count
        ' Returns whatever count the target's Read produced, cast to Integer; no check is made
        ' here on offset or count before forwarding.
        Return CType(m_privateObject.Invoke("Read", TypeArgs, Args), Integer)
    End Function


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Seek@2")> _
    Public Function Seek(ByVal offset As Long, ByVal origin As System.IO.SeekOrigin) As Long
        ' SeekOrigin is given as its own enum type rather than Integer, so the target's Seek is
        ' matched by its exact parameter types.
        Dim TypeArgs(1) As System.Type, Args(1) As System.Object
        TypeArgs(0) = GetType(Long)
        TypeArgs(1) = GetType(System.IO.SeekOrigin)
        Args(0) = offset
        Args(1) = origin
        Return CType(m_privateObject.Invoke("Seek", TypeArgs, Args), Long)
    End Function


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("SetLength@1")> _
    Public Sub SetLength(ByVal value As Long)
        Dim TypeArgs(0) As System.Type, Args(0) As System.Object
        TypeArgs(0) = GetType(Long)
        Args(0) = value
        m_privateObject.Invoke("SetLength", TypeArgs, Args)
    End Sub


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Write@3")> _
    Public Sub Write(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer)
        Dim TypeArgs(2) As System.Type, Args(2) As System.Object
        TypeArgs(0) = GetType(Byte())
        TypeArgs(1) = GetType(Integer)
        TypeArgs(2) = GetType(Integer)
        Args(0) = buffer
        Args(1) = offset
        Args(2) = count
        m_privateObject.Invoke("Write", TypeArgs, Args)
    End Sub


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("BeginRead@5")> _
    Public Function BeginRead(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer, ByVal callback As System.AsyncCallback, ByVal state As Object) As System.IAsyncResult
        ' Five slots are used: buffer, offset, count, callback and state, in the same order as the
        ' target's BeginRead.
        Dim TypeArgs(4) As System.Type, Args(4) As System.Object
        TypeArgs(0) = GetType(Byte())
        TypeArgs(1) = GetType(Integer)
        TypeArgs(2) = GetType(Integer)
        TypeArgs(3) = GetType(System.AsyncCallback)
        TypeArgs(4) = GetType(Object)
        Args(0) = buffer
        Args(1) = offset
        Args(2) = count
        Args(3) = callback
        ' When a test passes another accessor as the state, the underlying Target object is
        ' forwarded instead of the wrapper, so the target sees the real object. Any other value,
        ' including Nothing, fails the TypeOf test and goes through unchanged.
        If TypeOf state Is Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow Then
            Args(4) = CType(state, Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow).Target
        Else
            Args(4) = state
        End If
        Return CType(m_privateObject.Invoke("BeginRead", TypeArgs, Args), System.IAsyncResult)
    End Function


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("BeginWrite@5")> _
    Public Function BeginWrite(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer, ByVal callback As System.AsyncCallback, ByVal state As Object) As System.IAsyncResult
        Dim TypeArgs(4) As System.Type, Args(4) As System.Object
        TypeArgs(0) = GetType(Byte())
        TypeArgs(1) = GetType(Integer)
        TypeArgs(2) = GetType(Integer)
        TypeArgs(3) = GetType(System.AsyncCallback)
        TypeArgs(4) = GetType(Object)
        Args(0) = buffer
        Args(1) = offset
        Args(2) = count
        Args(3) = callback
        ' Applies the same unwrapping as BeginRead: an accessor passed as state is replaced by its
        ' Target before the call.
        If TypeOf state Is Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow Then
            Args(4) = CType(state, Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow).Target
        Else
            Args(4) = state
        End If
        Return CType(m_privateObject.Invoke("BeginWrite", TypeArgs, Args), System.IAsyncResult)
    End Function


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("CanTimeout")> _
    Public ReadOnly Property CanTimeout() As Boolean
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("get_CanTimeout@0")> Get
            Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
            Return CType(m_privateObject.Invoke("get_CanTimeout", TypeArgs, Args), Boolean)
        End Get
    End Property


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Close@0")> _
    Public Sub Close()
        ' Close has no parameters and is forwarded like Flush; the accessor itself keeps no state
        ' to release.
        Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
        m_privateObject.Invoke("Close", TypeArgs, Args)
    End Sub


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("CreateObjRef@1")> _
    Public Function CreateObjRef(ByVal requestedType As System.Type) As System.Runtime.Remoting.ObjRef
        ' CreateObjRef's only parameter is declared as System.Type, so that is the type recorded
        ' for the lookup.
        Dim TypeArgs(0) As System.Type, Args(0) As System.Object
        TypeArgs(0) = GetType(System.Type)
        Args(0) = requestedType
        Return CType(m_privateObject.Invoke("CreateObjRef", TypeArgs, Args), System.Runtime.Remoting.ObjRef)
    End Function


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("EndRead@1")> _
    Public Function EndRead(ByVal asyncResult As System.IAsyncResult) As Integer
        ' The IAsyncResult returned by BeginRead is passed straight back to the same target
        ' object, with its parameter type fixed to the interface.
        Dim TypeArgs(0) As System.Type, Args(0) As System.Object
        TypeArgs(0) = GetType(System.IAsyncResult)
        Args(0) = asyncResult
        Return CType(m_privateObject.Invoke("EndRead", TypeArgs, Args), Integer)
    End Function


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("EndWrite@1")> _
    Public Sub EndWrite(ByVal asyncResult As System.IAsyncResult)
        Dim TypeArgs(0) As System.Type, Args(0) As System.Object
        TypeArgs(0) = GetType(System.IAsyncResult)
        Args(0) = asyncResult
        m_privateObject.Invoke("EndWrite", TypeArgs, Args)
    End Sub


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ReadByte@0")> _
    Public Function ReadByte() As Integer
        ' An Integer return lets the target report values outside 0 to 255, such as the -1
        ' end-of-stream value that Stream.ReadByte uses; the value is passed through unchanged.
        Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
        Return CType(m_privateObject.Invoke("ReadByte", TypeArgs, Args), Integer)
    End Function


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ReadTimeout")> _
    Public Property ReadTimeout() As Integer
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("get_ReadTimeout@0")> Get
            Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
            Return CType(m_privateObject.Invoke("get_ReadTimeout", TypeArgs, Args), Integer)
        End Get
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("set_ReadTimeout@1")> Set(ByVal value As Integer)
            ' The timeout setters pass the value as Integer; whether the target accepts it or
            ' throws is decided by the target.
            Dim TypeArgs(0) As System.Type, Args(0) As System.Object
            TypeArgs(0) = GetType(Integer)
            Args(0) = value
            m_privateObject.Invoke("set_ReadTimeout", TypeArgs, Args)
        End Set
    End Property


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("WriteByte@1")> _
    Public Sub WriteByte(ByVal value As Byte)
        ' The parameter type is recorded as Byte, not Integer, so the call matches the target's
        ' WriteByte signature.
        Dim TypeArgs(0) As System.Type, Args(0) As System.Object
        TypeArgs(0) = GetType(Byte)
        Args(0) = value
        m_privateObject.Invoke("WriteByte", TypeArgs, Args)
    End Sub


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("WriteTimeout")> _
    Public Property WriteTimeout() As Integer
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("get_WriteTimeout@0")> Get
            Dim TypeArgs(-1) As System.Type, Args(-1) As System.Object
            Return CType(m_privateObject.Invoke("get_WriteTimeout", TypeArgs, Args), Integer)
        End Get
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("set_WriteTimeout@1")> Set(ByVal value As Integer)
            Dim TypeArgs(0) As System.Type, Args(0) As System.Object
            TypeArgs(0) = GetType(Integer)
            Args(0) = value
            m_privateObject.Invoke("set_WriteTimeout", TypeArgs, Args)
        End Set
    End Property


    ''' <summary>
    ''' Declared Overloads so it sits beside the inherited members; the single Boolean parameter
    ''' type selects the target's Dispose(Boolean) rather than a parameterless Dispose.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Dispose@1")> _
    Public Overloads Sub Dispose(ByVal disposing As Boolean)
        Dim TypeArgs(0) As System.Type, Args(0) As System.Object
        TypeArgs(0) = GetType(Boolean)
        Args(0) = disposing
        m_privateObject.Invoke("Dispose", TypeArgs, Args)
    End Sub


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("m_BaseStream")> _
        Public Property m_BaseStream() As System.IO.Stream
        Get
            ' Reads the private field by name through the PrivateObject instead of invoking a
            ' member.
            Dim field As Object = m_privateObject.GetField("m_BaseStream")
            ' If the field's declared type were itself an accessor class, that class's shared
            ' AttachShadow would wrap the raw value. Stream does not derive from BaseShadow, so
            ' this test is False and the value is returned as read.
            If GetType(System.IO.Stream).IsSubclassOf(GetType(Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow)) Then
                Dim shadowType As System.Type = GetType(System.IO.Stream)
                Dim shadower As System.Reflection.MethodInfo = shadowType.GetMethod("AttachShadow")
                Dim args(0) As Object
                args(0) = field
                field = CType(shadower.Invoke(Nothing, args), Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow)
            End If
            Return CType(field, System.IO.Stream)
        End Get
        Set(ByVal value As System.IO.Stream)
            ' Writes the field on the target directly, without running any target property or
            ' method, so a test can replace the stored stream; Nothing is stored as given.
            m_privateObject.SetField("m_BaseStream", value)
        End Set
    End Property
End Class
End Namespace
