' Lets unit tests reach the SystemErrorCode enum of the ClrExtensions library through the MSTest
' private-access helpers. The shared constructor resolves the enum once into a PrivateType. Every
' shared property reads one named member through that PrivateType by reflection and unboxes the
' result to SystemErrorCode. An instance instead wraps a single enum value in a PrivateObject
' handed to BaseShadow, and value__ reads or writes that value's underlying number. Instances come
' from the parameterless constructor, the PrivateObject constructor or AttachShadow, and all three
' depend on the shared constructor having found the type.
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
    <Shadowing("ClrExtensions.Win32.SystemErrorCode")>
    Partial Public Class SystemErrorCode_Accessor
        Inherits BaseShadow

        ''' <summary>
        ''' Runs once, before any instance is made or any shared member is read. Every static
        ''' property below can therefore assume m_privateType is already set.
        ''' </summary>
        Shared Sub New()
            ' The type is found by its full name inside the assembly with the display name given
            ' here, and that name includes a fixed version. If the library is rebuilt under
            ' another version or assembly name, this lookup fails the first time the class is
            ' touched. From then on every member of the accessor throws a
            ' TypeInitializationException rather than a clear missing-type error. The namespace
            ' and type name in the second string must match the library's SystemErrorCode exactly,
            ' because nothing checks them at compile time.
            m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Win32.SystemErrorCode")
        End Sub

        ''' <summary>
        ''' Nothing here checks that the PrivateObject wraps a SystemErrorCode. The constructor
        ''' succeeds with any PrivateObject, and a mismatch shows only when value__ first reads or
        ''' writes through it.
        ''' </summary>
        Public Sub New(ByVal shadowedObject As PrivateObject)
            ' Use this when a PrivateObject for a SystemErrorCode already exists. AttachShadow
            ' builds one from a plain object instead.
            MyBase.New(shadowedObject)
        End Sub

        ''' <summary>
        ''' Each call boxes a fresh value, so two accessors built this way never share state.
        ''' Setting value__ on one leaves the other at zero.
        ''' </summary>
        Public Sub New()
            ' The cast makes Nothing bind as the whole argument array, meaning "call with no
            ' constructor arguments", instead of being passed as one null argument. Because
            ' value__ marks an enum, the instance made here is the type's default value, so
            ' value__ reads as zero until it is set.
            MyBase.New(New PrivateObject(m_privateType.ReferencedType, DirectCast(Nothing, Object())))
        End Sub

        ''' <summary>
        ''' Returns the same PrivateType the properties use. A test can call GetStaticField on it
        ''' with any other member name of SystemErrorCode that has no wrapper here.
        ''' </summary>
        Public Shared ReadOnly Property ShadowedType As PrivateType
            Get
                ' The shared constructor sets the field before this getter can run, and nothing
                ' below assigns it again, so every caller gets the same PrivateType object back.
                ' Reading this property is enough to run the shared constructor, so a test can use
                ' it to check early that the library type can be found.
                Return m_privateType
            End Get
        End Property

        ''' <summary>
        ''' The two-argument PrivateObject form reuses the PrivateType already resolved rather than
        ''' naming the assembly again. Example:
        ''' AttachShadow(SystemErrorCode_Accessor.ERROR_SEEK).value__ returns the same number as
        ''' CUInt(SystemErrorCode_Accessor.ERROR_SEEK). Setting value__ to CUInt(ERROR_CRC)
        ''' afterwards makes the wrapped box equal ERROR_CRC, while any variable that held
        ''' ERROR_SEEK still does.
        ''' </summary>
        Public Shared Function AttachShadow(ByVal target As Object) As SystemErrorCode_Accessor
            ' The target is wrapped as it is, but a SystemErrorCode value passed in is boxed at
            ' the call. Writes through value__ change that box and never the caller's own
            ' variable, so read a changed value back through this accessor or through the
            ' PrivateObject's Target.
            Return New SystemErrorCode_Accessor(New PrivateObject(target, m_privateType))
        End Function

        ''' <summary>
        ''' Instance access to the number behind the one wrapped value. The shared properties below
        ''' return named values of the type itself and need no instance.
        ''' </summary>
        <Shadowing("value__")>
        Public Property value__ As UInteger
            Get
                ' value__ is the field that holds an enum's underlying number. DirectCast needs
                ' the boxed value to be exactly a UInteger. If the library changes the enum's
                ' underlying type, this getter throws InvalidCastException instead of converting.
                Return DirectCast(m_privateObject.GetField("value__"), UInteger)
            End Get
            Set(ByVal value As UInteger)
                ' Any UInteger is accepted, including one that matches no named member, since an
                ' enum does not restrict its underlying value. Tests can build unlisted codes this
                ' way.
                m_privateObject.SetField("value__", value)
            End Set
        End Property

        ''' <summary>
        ''' To wrap another member, copy one of these blocks and keep the Shadowing string, the
        ''' property name and the GetStaticField string identical. The compiler accepts a mismatch
        ''' among the three, and tests compile against the property name alone, so a typo in the
        ''' GetStaticField string surfaces only when that property is first read.
        ''' </summary>
        <Shadowing("NO_ERROR")>
        Public Shared ReadOnly Property NO_ERROR As SystemErrorCode
            Get
                ' Each shared property from here on reads the library member of the same name by
                ' reflection. The name string is not checked when this file compiles. If a member
                ' is renamed or removed in the library, only the matching property fails, at run
                ' time, when a test first reads it. The Shadowing attribute above each property
                ' carries the same name so the two stay paired. Nothing is cached here, so every
                ' read repeats the reflection lookup.
                Return DirectCast(m_privateType.GetStaticField("NO_ERROR"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_INVALID_FUNCTION")>
        Public Shared ReadOnly Property ERROR_INVALID_FUNCTION As SystemErrorCode
            Get
                ' The value comes back as a plain SystemErrorCode, not as an accessor. To see its
                ' underlying number, convert it with CUInt, or wrap it with AttachShadow and read
                ' value__.
                Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_FUNCTION"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_FILE_NOT_FOUND")>
        Public Shared ReadOnly Property ERROR_FILE_NOT_FOUND As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_FILE_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_PATH_NOT_FOUND")>
        Public Shared ReadOnly Property ERROR_PATH_NOT_FOUND As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_PATH_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TOO_MANY_OPEN_FILES")>
        Public Shared ReadOnly Property ERROR_TOO_MANY_OPEN_FILES As SystemErrorCode
            Get
                ' These properties need no accessor instance. VB also lets them be reached through
                ' an instance variable, but the compiler warns, and that instance's own wrapped
                ' value plays no part in the result.
                Return DirectCast(m_privateType.GetStaticField("ERROR_TOO_MANY_OPEN_FILES"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_ACCESS_DENIED")>
        Public Shared ReadOnly Property ERROR_ACCESS_DENIED As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_ACCESS_DENIED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_INVALID_HANDLE")>
        Public Shared ReadOnly Property ERROR_INVALID_HANDLE As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_HANDLE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_ARENA_TRASHED")>
        Public Shared ReadOnly Property ERROR_ARENA_TRASHED As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_ARENA_TRASHED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NOT_ENOUGH_MEMORY")>
        Public Shared ReadOnly Property ERROR_NOT_ENOUGH_MEMORY As SystemErrorCode
            Get
                ' The return type names SystemErrorCode directly, so this file needs a
                ' compile-time reference to the enum as well as the run-time lookup by name.
                ' Renaming the enum therefore breaks this file at build time, while renaming one
                ' member breaks only the matching property at run time.
                Return DirectCast(m_privateType.GetStaticField("ERROR_NOT_ENOUGH_MEMORY"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_INVALID_BLOCK")>
        Public Shared ReadOnly Property ERROR_INVALID_BLOCK As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_BLOCK"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_BAD_ENVIRONMENT")>
        Public Shared ReadOnly Property ERROR_BAD_ENVIRONMENT As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_ENVIRONMENT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_BAD_FORMAT")>
        Public Shared ReadOnly Property ERROR_BAD_FORMAT As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_FORMAT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_INVALID_ACCESS")>
        Public Shared ReadOnly Property ERROR_INVALID_ACCESS As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_ACCESS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_INVALID_DATA")>
        Public Shared ReadOnly Property ERROR_INVALID_DATA As SystemErrorCode
            Get
                ' A value read here compares equal with = to the same member written directly as
                ' SystemErrorCode.ERROR_INVALID_DATA, since both carry the enum's underlying
                ' number. Assertions can therefore mix the two forms.
                Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_DATA"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_OUTOFMEMORY")>
        Public Shared ReadOnly Property ERROR_OUTOFMEMORY As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_OUTOFMEMORY"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_INVALID_DRIVE")>
        Public Shared ReadOnly Property ERROR_INVALID_DRIVE As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_DRIVE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CURRENT_DIRECTORY")>
        Public Shared ReadOnly Property ERROR_CURRENT_DIRECTORY As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_CURRENT_DIRECTORY"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NOT_SAME_DEVICE")>
        Public Shared ReadOnly Property ERROR_NOT_SAME_DEVICE As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_NOT_SAME_DEVICE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NO_MORE_FILES")>
        Public Shared ReadOnly Property ERROR_NO_MORE_FILES As SystemErrorCode
            Get
                ' GetStaticField returns Object, so each read boxes the constant into a new
                ' object, and the getter then unboxes it. In a loop or a large data-driven test,
                ' store the result in a local rather than reading the property on each pass.
                Return DirectCast(m_privateType.GetStaticField("ERROR_NO_MORE_FILES"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_WRITE_PROTECT")>
        Public Shared ReadOnly Property ERROR_WRITE_PROTECT As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_WRITE_PROTECT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_BAD_UNIT")>
        Public Shared ReadOnly Property ERROR_BAD_UNIT As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_UNIT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NOT_READY")>
        Public Shared ReadOnly Property ERROR_NOT_READY As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_NOT_READY"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_BAD_COMMAND")>
        Public Shared ReadOnly Property ERROR_BAD_COMMAND As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_COMMAND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CRC")>
        Public Shared ReadOnly Property ERROR_CRC As SystemErrorCode
            Get
                ' None of these shared properties has a setter, since an enum's named members are
                ' constants. To produce a code that has no name here, create an instance and
                ' assign value__ instead.
                Return DirectCast(m_privateType.GetStaticField("ERROR_CRC"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_BAD_LENGTH")>
        Public Shared ReadOnly Property ERROR_BAD_LENGTH As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_LENGTH"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_SEEK")>
        Public Shared ReadOnly Property ERROR_SEEK As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_SEEK"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NOT_DOS_DISK")>
        Public Shared ReadOnly Property ERROR_NOT_DOS_DISK As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_NOT_DOS_DISK"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_SECTOR_NOT_FOUND")>
        Public Shared ReadOnly Property ERROR_SECTOR_NOT_FOUND As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_SECTOR_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_OUT_OF_PAPER")>
        Public Shared ReadOnly Property ERROR_OUT_OF_PAPER As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_OUT_OF_PAPER"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_WRITE_FAULT")>
        Public Shared ReadOnly Property ERROR_WRITE_FAULT As SystemErrorCode
            Get
                ' The order of the properties has no effect on the values they return. Each getter
                ' reads its member by name, so a new wrapper can go anywhere in the list.
                Return DirectCast(m_privateType.GetStaticField("ERROR_WRITE_FAULT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_READ_FAULT")>
        Public Shared ReadOnly Property ERROR_READ_FAULT As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_READ_FAULT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_GEN_FAILURE")>
        Public Shared ReadOnly Property ERROR_GEN_FAILURE As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_GEN_FAILURE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_SHARING_VIOLATION")>
        Public Shared ReadOnly Property ERROR_SHARING_VIOLATION As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_SHARING_VIOLATION"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOCK_VIOLATION")>
        Public Shared ReadOnly Property ERROR_LOCK_VIOLATION As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_LOCK_VIOLATION"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_WRONG_DISK")>
        Public Shared ReadOnly Property ERROR_WRONG_DISK As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_WRONG_DISK"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_SHARING_BUFFER_EXCEEDED")>
        Public Shared ReadOnly Property ERROR_SHARING_BUFFER_EXCEEDED As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_SHARING_BUFFER_EXCEEDED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_HANDLE_EOF")>
        Public Shared ReadOnly Property ERROR_HANDLE_EOF As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_HANDLE_EOF"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_HANDLE_DISK_FULL")>
        Public Shared ReadOnly Property ERROR_HANDLE_DISK_FULL As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_HANDLE_DISK_FULL"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NOT_SUPPORTED")>
        Public Shared ReadOnly Property ERROR_NOT_SUPPORTED As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_NOT_SUPPORTED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_REM_NOT_LIST")>
        Public Shared ReadOnly Property ERROR_REM_NOT_LIST As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_REM_NOT_LIST"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_DUP_NAME")>
        Public Shared ReadOnly Property ERROR_DUP_NAME As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_DUP_NAME"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_BAD_NETPATH")>
        Public Shared ReadOnly Property ERROR_BAD_NETPATH As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_NETPATH"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NETWORK_BUSY")>
        Public Shared ReadOnly Property ERROR_NETWORK_BUSY As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_NETWORK_BUSY"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_DEV_NOT_EXIST")>
        Public Shared ReadOnly Property ERROR_DEV_NOT_EXIST As SystemErrorCode
            Get
                ' If two names in the library share one underlying number, their properties return
                ' equal values. An assertion message built from ToString may then show either
                ' name, so compare the values rather than their text.
                Return DirectCast(m_privateType.GetStaticField("ERROR_DEV_NOT_EXIST"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TOO_MANY_CMDS")>
        Public Shared ReadOnly Property ERROR_TOO_MANY_CMDS As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_TOO_MANY_CMDS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_ADAP_HDW_ERR")>
        Public Shared ReadOnly Property ERROR_ADAP_HDW_ERR As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_ADAP_HDW_ERR"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_BAD_NET_RESP")>
        Public Shared ReadOnly Property ERROR_BAD_NET_RESP As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_NET_RESP"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_UNEXP_NET_ERR")>
        Public Shared ReadOnly Property ERROR_UNEXP_NET_ERR As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_UNEXP_NET_ERR"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_BAD_REM_ADAP")>
        Public Shared ReadOnly Property ERROR_BAD_REM_ADAP As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_REM_ADAP"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_PRINTQ_FULL")>
        Public Shared ReadOnly Property ERROR_PRINTQ_FULL As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_PRINTQ_FULL"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NO_SPOOL_SPACE")>
        Public Shared ReadOnly Property ERROR_NO_SPOOL_SPACE As SystemErrorCode
            Get
                ' The shared constructor runs once per application domain, and the CLR makes other
                ' threads wait until it finishes. A read from any thread therefore finds
                ' m_privateType already set.
                Return DirectCast(m_privateType.GetStaticField("ERROR_NO_SPOOL_SPACE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_PRINT_CANCELLED")>
        Public Shared ReadOnly Property ERROR_PRINT_CANCELLED As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_PRINT_CANCELLED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NETNAME_DELETED")>
        Public Shared ReadOnly Property ERROR_NETNAME_DELETED As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_NETNAME_DELETED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NETWORK_ACCESS_DENIED")>
        Public Shared ReadOnly Property ERROR_NETWORK_ACCESS_DENIED As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_NETWORK_ACCESS_DENIED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_BAD_DEV_TYPE")>
        Public Shared ReadOnly Property ERROR_BAD_DEV_TYPE As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_DEV_TYPE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_BAD_NET_NAME")>
        Public Shared ReadOnly Property ERROR_BAD_NET_NAME As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_NET_NAME"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TOO_MANY_NAMES")>
        Public Shared ReadOnly Property ERROR_TOO_MANY_NAMES As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_TOO_MANY_NAMES"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TOO_MANY_SESS")>
        Public Shared ReadOnly Property ERROR_TOO_MANY_SESS As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_TOO_MANY_SESS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_SHARING_PAUSED")>
        Public Shared ReadOnly Property ERROR_SHARING_PAUSED As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_SHARING_PAUSED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_REQ_NOT_ACCEP")>
        Public Shared ReadOnly Property ERROR_REQ_NOT_ACCEP As SystemErrorCode
            Get
                ' The names here are used exactly as the library spells them, abbreviations
                ' included, because GetStaticField finds the field by that name. Expanding an
                ' abbreviation or changing its case in the string makes the lookup fail.
                Return DirectCast(m_privateType.GetStaticField("ERROR_REQ_NOT_ACCEP"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_REDIR_PAUSED")>
        Public Shared ReadOnly Property ERROR_REDIR_PAUSED As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_REDIR_PAUSED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_FILE_EXISTS")>
        Public Shared ReadOnly Property ERROR_FILE_EXISTS As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_FILE_EXISTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CANNOT_MAKE")>
        Public Shared ReadOnly Property ERROR_CANNOT_MAKE As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_CANNOT_MAKE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_FAIL_I24")>
        Public Shared ReadOnly Property ERROR_FAIL_I24 As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_FAIL_I24"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_OUT_OF_STRUCTURES")>
        Public Shared ReadOnly Property ERROR_OUT_OF_STRUCTURES As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_OUT_OF_STRUCTURES"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_ALREADY_ASSIGNED")>
        Public Shared ReadOnly Property ERROR_ALREADY_ASSIGNED As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_ALREADY_ASSIGNED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_INVALID_PASSWORD")>
        Public Shared ReadOnly Property ERROR_INVALID_PASSWORD As SystemErrorCode
            Get
                ' Deleting a wrapper such as this one turns every test that uses it into a build
                ' error rather than a run-time failure. This makes a removal easy to trace through
                ' the test project.
                Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_PASSWORD"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_INVALID_PARAMETER")>
        Public Shared ReadOnly Property ERROR_INVALID_PARAMETER As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_PARAMETER"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NET_WRITE_FAULT")>
        Public Shared ReadOnly Property ERROR_NET_WRITE_FAULT As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_NET_WRITE_FAULT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NO_PROC_SLOTS")>
        Public Shared ReadOnly Property ERROR_NO_PROC_SLOTS As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_NO_PROC_SLOTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TOO_MANY_SEMAPHORES")>
        Public Shared ReadOnly Property ERROR_TOO_MANY_SEMAPHORES As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_TOO_MANY_SEMAPHORES"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_EXCL_SEM_ALREADY_OWNED")>
        Public Shared ReadOnly Property ERROR_EXCL_SEM_ALREADY_OWNED As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_EXCL_SEM_ALREADY_OWNED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_SEM_IS_SET")>
        Public Shared ReadOnly Property ERROR_SEM_IS_SET As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_SEM_IS_SET"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TOO_MANY_SEM_REQUESTS")>
        Public Shared ReadOnly Property ERROR_TOO_MANY_SEM_REQUESTS As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_TOO_MANY_SEM_REQUESTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_INVALID_AT_INTERRUPT_TIME")>
        Public Shared ReadOnly Property ERROR_INVALID_AT_INTERRUPT_TIME As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_AT_INTERRUPT_TIME"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_SEM_OWNER_DIED")>
        Public Shared ReadOnly Property ERROR_SEM_OWNER_DIED As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_SEM_OWNER_DIED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_SEM_USER_LIMIT")>
        Public Shared ReadOnly Property ERROR_SEM_USER_LIMIT As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_SEM_USER_LIMIT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_DISK_CHANGE")>
        Public Shared ReadOnly Property ERROR_DISK_CHANGE As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_DISK_CHANGE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_DRIVE_LOCKED")>
        Public Shared ReadOnly Property ERROR_DRIVE_LOCKED As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_DRIVE_LOCKED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_BROKEN_PIPE")>
        Public Shared ReadOnly Property ERROR_BROKEN_PIPE As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_BROKEN_PIPE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_OPEN_FAILED")>
        Public Shared ReadOnly Property ERROR_OPEN_FAILED As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_OPEN_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_BUFFER_OVERFLOW")>
        Public Shared ReadOnly Property ERROR_BUFFER_OVERFLOW As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_BUFFER_OVERFLOW"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_DISK_FULL")>
        Public Shared ReadOnly Property ERROR_DISK_FULL As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_DISK_FULL"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NO_MORE_SEARCH_HANDLES")>
        Public Shared ReadOnly Property ERROR_NO_MORE_SEARCH_HANDLES As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_NO_MORE_SEARCH_HANDLES"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_INVALID_TARGET_HANDLE")>
        Public Shared ReadOnly Property ERROR_INVALID_TARGET_HANDLE As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_TARGET_HANDLE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_INVALID_CATEGORY")>
        Public Shared ReadOnly Property ERROR_INVALID_CATEGORY As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_CATEGORY"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_INVALID_VERIFY_SWITCH")>
        Public Shared ReadOnly Property ERROR_INVALID_VERIFY_SWITCH As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_VERIFY_SWITCH"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_BAD_DRIVER_LEVEL")>
        Public Shared ReadOnly Property ERROR_BAD_DRIVER_LEVEL As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_DRIVER_LEVEL"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' Last wrapped member. Names that exist in the library but are not listed here are
        ''' reachable only through ShadowedType.
        ''' </summary>
        <Shadowing("ERROR_CALL_NOT_IMPLEMENTED")>
        Public Shared ReadOnly Property ERROR_CALL_NOT_IMPLEMENTED As SystemErrorCode
            Get
                ' A member with no wrapper can be read with
                ' DirectCast(ShadowedType.GetStaticField(name), SystemErrorCode). This is the same
                ' call this getter makes, with the name fixed.
                Return DirectCast(m_privateType.GetStaticField("ERROR_CALL_NOT_IMPLEMENTED"), SystemErrorCode)
            End Get
        End Property
    End Class
End Namespace
