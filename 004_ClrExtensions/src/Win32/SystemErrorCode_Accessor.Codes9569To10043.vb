' Exposes a series of SystemErrorCode values, held in static fields of another type, as Shared
' ReadOnly properties that read those fields by name at run time. Every getter passes its own name
' as a string to m_privateType.GetStaticField and casts the returned Object back to
' SystemErrorCode with DirectCast. The properties share no state besides m_privateType. They keep
' nothing between calls and need no call order. Because the field names are plain strings, a
' misspelled or renamed field still compiles and fails only when its property is read.
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
    Partial Public Class SystemErrorCode_Accessor
        Inherits BaseShadow

        ''' <summary>
        ''' The attribute string, the property name and the GetStaticField argument all carry the
        ''' same text, and all three must spell the target field's name exactly. The compiler checks
        ''' none of them against that field.
        ''' </summary>
        <Shadowing("DNS_ERROR_NOT_ALLOWED_ON_RODC")>
        Public Shared ReadOnly Property DNS_ERROR_NOT_ALLOWED_ON_RODC() As SystemErrorCode
            Get
                ' Traced for one read: GetStaticField receives the text
                ' DNS_ERROR_NOT_ALLOWED_ON_RODC and returns that static field's value boxed as
                ' Object. DirectCast then only unboxes or re-types it and performs no conversion,
                ' so a field of another type throws InvalidCastException here rather than yielding
                ' a converted value.
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_NOT_ALLOWED_ON_RODC"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' Every property in this class is Shared and ReadOnly, so callers need no instance and get
        ''' no setter. Nothing here can write a new value into the target field.
        ''' </summary>
        <Shadowing("DNS_ERROR_NOT_ALLOWED_UNDER_DNAME")>
        Public Shared ReadOnly Property DNS_ERROR_NOT_ALLOWED_UNDER_DNAME() As SystemErrorCode
            Get
                ' Nothing stores the fetched value, so each read of this property repeats the
                ' lookup by name. A caller reading it inside a loop pays that lookup on every
                ' pass.
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_NOT_ALLOWED_UNDER_DNAME"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' A name ending in _BASE is read exactly like the codes around it. This class does no
        ''' arithmetic with it and derives no other property from it.
        ''' </summary>
        <Shadowing("DNS_ERROR_ZONE_BASE")>
        Public Shared ReadOnly Property DNS_ERROR_ZONE_BASE() As SystemErrorCode
            Get
                ' A stale name throws only when this getter actually runs, so tests that never
                ' read a given property never notice that its field has been renamed or removed.
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_ZONE_BASE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The properties are independent of one another. Their order in the file has no effect,
        ''' and reading one never requires reading another first.
        ''' </summary>
        <Shadowing("DNS_ERROR_ZONE_DOES_NOT_EXIST")>
        Public Shared ReadOnly Property DNS_ERROR_ZONE_DOES_NOT_EXIST() As SystemErrorCode
            Get
                ' m_privateType is used by every getter here and must already refer to the target
                ' type when the first property is read. Nothing in these getters assigns or checks
                ' it.
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_ZONE_DOES_NOT_EXIST"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_NO_ZONE_INFO")>
        Public Shared ReadOnly Property DNS_ERROR_NO_ZONE_INFO() As SystemErrorCode
            Get
                ' No Try block surrounds the lookup, so any exception from GetStaticField or from
                ' the cast reaches the caller unchanged.
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_NO_ZONE_INFO"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_INVALID_ZONE_OPERATION")>
        Public Shared ReadOnly Property DNS_ERROR_INVALID_ZONE_OPERATION() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_INVALID_ZONE_OPERATION"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_ZONE_CONFIGURATION_ERROR")>
        Public Shared ReadOnly Property DNS_ERROR_ZONE_CONFIGURATION_ERROR() As SystemErrorCode
            Get
                ' The getter holds no lock and writes no field of this class, so concurrent reads
                ' of different properties do not touch any shared state here.
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_ZONE_CONFIGURATION_ERROR"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_ZONE_HAS_NO_SOA_RECORD")>
        Public Shared ReadOnly Property DNS_ERROR_ZONE_HAS_NO_SOA_RECORD() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_ZONE_HAS_NO_SOA_RECORD"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_ZONE_HAS_NO_NS_RECORDS")>
        Public Shared ReadOnly Property DNS_ERROR_ZONE_HAS_NO_NS_RECORDS() As SystemErrorCode
            Get
                ' The returned value is passed through after the cast without any range or
                ' validity check. Whatever the target field holds is what the caller receives.
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_ZONE_HAS_NO_NS_RECORDS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_ZONE_LOCKED")>
        Public Shared ReadOnly Property DNS_ERROR_ZONE_LOCKED() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_ZONE_LOCKED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_ZONE_CREATION_FAILED")>
        Public Shared ReadOnly Property DNS_ERROR_ZONE_CREATION_FAILED() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_ZONE_CREATION_FAILED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' DNS_ERROR_ZONE_ALREADY_EXISTS, DNS_ERROR_AUTOZONE_ALREADY_EXISTS and
        ''' DNS_ERROR_DS_ZONE_ALREADY_EXISTS differ by a few letters. A block copied to make
        ''' another, without editing every string, returns the wrong field's value with no error.
        ''' </summary>
        <Shadowing("DNS_ERROR_ZONE_ALREADY_EXISTS")>
        Public Shared ReadOnly Property DNS_ERROR_ZONE_ALREADY_EXISTS() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_ZONE_ALREADY_EXISTS"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The compiler rejects two properties with the same name, but not two getters whose
        ''' strings name the same field. Such a slip would make both properties return one value.
        ''' </summary>
        <Shadowing("DNS_ERROR_AUTOZONE_ALREADY_EXISTS")>
        Public Shared ReadOnly Property DNS_ERROR_AUTOZONE_ALREADY_EXISTS() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_AUTOZONE_ALREADY_EXISTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_INVALID_ZONE_TYPE")>
        Public Shared ReadOnly Property DNS_ERROR_INVALID_ZONE_TYPE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_INVALID_ZONE_TYPE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' DNS_ERROR_SECONDARY_REQUIRES_MASTER_IP and DNS_ERROR_ZONE_REQUIRES_MASTER_IP share their
        ''' ending, so check the whole string when editing either one.
        ''' </summary>
        <Shadowing("DNS_ERROR_SECONDARY_REQUIRES_MASTER_IP")>
        Public Shared ReadOnly Property DNS_ERROR_SECONDARY_REQUIRES_MASTER_IP() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_SECONDARY_REQUIRES_MASTER_IP"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_ZONE_NOT_SECONDARY")>
        Public Shared ReadOnly Property DNS_ERROR_ZONE_NOT_SECONDARY() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_ZONE_NOT_SECONDARY"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_NEED_SECONDARY_ADDRESSES")>
        Public Shared ReadOnly Property DNS_ERROR_NEED_SECONDARY_ADDRESSES() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_NEED_SECONDARY_ADDRESSES"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' Properties are grouped only by name in this file. The grouping changes nothing about how
        ''' a value is fetched or typed.
        ''' </summary>
        <Shadowing("DNS_ERROR_WINS_INIT_FAILED")>
        Public Shared ReadOnly Property DNS_ERROR_WINS_INIT_FAILED() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_WINS_INIT_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_NEED_WINS_SERVERS")>
        Public Shared ReadOnly Property DNS_ERROR_NEED_WINS_SERVERS() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_NEED_WINS_SERVERS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_NBSTAT_INIT_FAILED")>
        Public Shared ReadOnly Property DNS_ERROR_NBSTAT_INIT_FAILED() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_NBSTAT_INIT_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_SOA_DELETE_INVALID")>
        Public Shared ReadOnly Property DNS_ERROR_SOA_DELETE_INVALID() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_SOA_DELETE_INVALID"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_FORWARDER_ALREADY_EXISTS")>
        Public Shared ReadOnly Property DNS_ERROR_FORWARDER_ALREADY_EXISTS() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_FORWARDER_ALREADY_EXISTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_ZONE_REQUIRES_MASTER_IP")>
        Public Shared ReadOnly Property DNS_ERROR_ZONE_REQUIRES_MASTER_IP() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_ZONE_REQUIRES_MASTER_IP"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_ZONE_IS_SHUTDOWN")>
        Public Shared ReadOnly Property DNS_ERROR_ZONE_IS_SHUTDOWN() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_ZONE_IS_SHUTDOWN"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' From here the names move from the ZONE prefix to the DATAFILE prefix. This _BASE
        ''' property, like DNS_ERROR_ZONE_BASE, is a plain field read with no special handling.
        ''' </summary>
        <Shadowing("DNS_ERROR_DATAFILE_BASE")>
        Public Shared ReadOnly Property DNS_ERROR_DATAFILE_BASE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_DATAFILE_BASE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_PRIMARY_REQUIRES_DATAFILE")>
        Public Shared ReadOnly Property DNS_ERROR_PRIMARY_REQUIRES_DATAFILE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_PRIMARY_REQUIRES_DATAFILE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_INVALID_DATAFILE_NAME")>
        Public Shared ReadOnly Property DNS_ERROR_INVALID_DATAFILE_NAME() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_INVALID_DATAFILE_NAME"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_DATAFILE_OPEN_FAILURE")>
        Public Shared ReadOnly Property DNS_ERROR_DATAFILE_OPEN_FAILURE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_DATAFILE_OPEN_FAILURE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_FILE_WRITEBACK_FAILED")>
        Public Shared ReadOnly Property DNS_ERROR_FILE_WRITEBACK_FAILED() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_FILE_WRITEBACK_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_DATAFILE_PARSING")>
        Public Shared ReadOnly Property DNS_ERROR_DATAFILE_PARSING() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_DATAFILE_PARSING"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' DATABASE and DATAFILE differ by four letters, and each group has its own _BASE property.
        ''' A typo between them still compiles and can resolve to the other existing field.
        ''' </summary>
        <Shadowing("DNS_ERROR_DATABASE_BASE")>
        Public Shared ReadOnly Property DNS_ERROR_DATABASE_BASE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_DATABASE_BASE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_RECORD_DOES_NOT_EXIST")>
        Public Shared ReadOnly Property DNS_ERROR_RECORD_DOES_NOT_EXIST() As SystemErrorCode
            Get
                ' Each read returns the field's current value rather than a value captured when
                ' the class was loaded. Two reads return different results only if the target
                ' field itself changed between them.
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_RECORD_DOES_NOT_EXIST"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_RECORD_FORMAT")>
        Public Shared ReadOnly Property DNS_ERROR_RECORD_FORMAT() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_RECORD_FORMAT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_NODE_CREATION_FAILED")>
        Public Shared ReadOnly Property DNS_ERROR_NODE_CREATION_FAILED() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_NODE_CREATION_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_UNKNOWN_RECORD_TYPE")>
        Public Shared ReadOnly Property DNS_ERROR_UNKNOWN_RECORD_TYPE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_UNKNOWN_RECORD_TYPE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_RECORD_TIMED_OUT")>
        Public Shared ReadOnly Property DNS_ERROR_RECORD_TIMED_OUT() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_RECORD_TIMED_OUT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_NAME_NOT_IN_ZONE")>
        Public Shared ReadOnly Property DNS_ERROR_NAME_NOT_IN_ZONE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_NAME_NOT_IN_ZONE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' DNS_ERROR_CNAME_LOOP and DNS_ERROR_ALIAS_LOOP are separate fields read separately.
        ''' Nothing here relates one to the other, so a test expecting one will not match the other.
        ''' </summary>
        <Shadowing("DNS_ERROR_CNAME_LOOP")>
        Public Shared ReadOnly Property DNS_ERROR_CNAME_LOOP() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_CNAME_LOOP"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' NODE_IS_CNAME and NODE_IS_DNAME, like CNAME_COLLISION and DNAME_COLLISION, differ by a
        ''' single letter in their strings. An exact match is required, so a one-letter slip either
        ''' throws or reads the sibling field.
        ''' </summary>
        <Shadowing("DNS_ERROR_NODE_IS_CNAME")>
        Public Shared ReadOnly Property DNS_ERROR_NODE_IS_CNAME() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_NODE_IS_CNAME"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_CNAME_COLLISION")>
        Public Shared ReadOnly Property DNS_ERROR_CNAME_COLLISION() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_CNAME_COLLISION"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_RECORD_ONLY_AT_ZONE_ROOT")>
        Public Shared ReadOnly Property DNS_ERROR_RECORD_ONLY_AT_ZONE_ROOT() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_RECORD_ONLY_AT_ZONE_ROOT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_RECORD_ALREADY_EXISTS")>
        Public Shared ReadOnly Property DNS_ERROR_RECORD_ALREADY_EXISTS() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_RECORD_ALREADY_EXISTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_SECONDARY_DATA")>
        Public Shared ReadOnly Property DNS_ERROR_SECONDARY_DATA() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_SECONDARY_DATA"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_NO_CREATE_CACHE_DATA")>
        Public Shared ReadOnly Property DNS_ERROR_NO_CREATE_CACHE_DATA() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_NO_CREATE_CACHE_DATA"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_NAME_DOES_NOT_EXIST")>
        Public Shared ReadOnly Property DNS_ERROR_NAME_DOES_NOT_EXIST() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_NAME_DOES_NOT_EXIST"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' A name with the DNS_WARNING_ prefix is cast to the same SystemErrorCode type as the
        ''' error names. The accessor itself does not mark which kind a value is.
        ''' </summary>
        <Shadowing("DNS_WARNING_PTR_CREATE_FAILED")>
        Public Shared ReadOnly Property DNS_WARNING_PTR_CREATE_FAILED() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_WARNING_PTR_CREATE_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_WARNING_DOMAIN_UNDELETED")>
        Public Shared ReadOnly Property DNS_WARNING_DOMAIN_UNDELETED() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_WARNING_DOMAIN_UNDELETED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_DS_UNAVAILABLE")>
        Public Shared ReadOnly Property DNS_ERROR_DS_UNAVAILABLE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_DS_UNAVAILABLE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_DS_ZONE_ALREADY_EXISTS")>
        Public Shared ReadOnly Property DNS_ERROR_DS_ZONE_ALREADY_EXISTS() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_DS_ZONE_ALREADY_EXISTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_NO_BOOTFILE_IF_DS_ZONE")>
        Public Shared ReadOnly Property DNS_ERROR_NO_BOOTFILE_IF_DS_ZONE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_NO_BOOTFILE_IF_DS_ZONE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The property name matches the field name unchanged, so a text search for the field's
        ''' name finds its attribute, property and lookup string together.
        ''' </summary>
        <Shadowing("DNS_ERROR_NODE_IS_DNAME")>
        Public Shared ReadOnly Property DNS_ERROR_NODE_IS_DNAME() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_NODE_IS_DNAME"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_DNAME_COLLISION")>
        Public Shared ReadOnly Property DNS_ERROR_DNAME_COLLISION() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_DNAME_COLLISION"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_ALIAS_LOOP")>
        Public Shared ReadOnly Property DNS_ERROR_ALIAS_LOOP() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_ALIAS_LOOP"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_OPERATION_BASE")>
        Public Shared ReadOnly Property DNS_ERROR_OPERATION_BASE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_OPERATION_BASE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' DNS_INFO_ names, like the DNS_WARNING_ and DNS_STATUS_ ones, go through the identical
        ''' getter pattern. Only the returned value, not its type, tells them apart.
        ''' </summary>
        <Shadowing("DNS_INFO_AXFR_COMPLETE")>
        Public Shared ReadOnly Property DNS_INFO_AXFR_COMPLETE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_INFO_AXFR_COMPLETE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_AXFR")>
        Public Shared ReadOnly Property DNS_ERROR_AXFR() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_AXFR"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_INFO_ADDED_LOCAL_WINS")>
        Public Shared ReadOnly Property DNS_INFO_ADDED_LOCAL_WINS() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_INFO_ADDED_LOCAL_WINS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_SECURE_BASE")>
        Public Shared ReadOnly Property DNS_ERROR_SECURE_BASE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_SECURE_BASE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' DNS_STATUS_CONTINUE_NEEDED is looked up and cast just like its neighbours. Its different
        ''' prefix does not alter the lookup.
        ''' </summary>
        <Shadowing("DNS_STATUS_CONTINUE_NEEDED")>
        Public Shared ReadOnly Property DNS_STATUS_CONTINUE_NEEDED() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_STATUS_CONTINUE_NEEDED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The SETUP_BASE and DP_BASE names follow the same rule as the other _BASE names. Each is
        ''' an ordinary static field fetched by its full name.
        ''' </summary>
        <Shadowing("DNS_ERROR_SETUP_BASE")>
        Public Shared ReadOnly Property DNS_ERROR_SETUP_BASE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_SETUP_BASE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_NO_TCPIP")>
        Public Shared ReadOnly Property DNS_ERROR_NO_TCPIP() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_NO_TCPIP"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_NO_DNS_SERVERS")>
        Public Shared ReadOnly Property DNS_ERROR_NO_DNS_SERVERS() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_NO_DNS_SERVERS"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The DP_ group below repeats the pattern with no shared helper. Changing how values are
        ''' fetched means editing every getter one by one.
        ''' </summary>
        <Shadowing("DNS_ERROR_DP_BASE")>
        Public Shared ReadOnly Property DNS_ERROR_DP_BASE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_DP_BASE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_DP_DOES_NOT_EXIST")>
        Public Shared ReadOnly Property DNS_ERROR_DP_DOES_NOT_EXIST() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_DP_DOES_NOT_EXIST"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_DP_ALREADY_EXISTS")>
        Public Shared ReadOnly Property DNS_ERROR_DP_ALREADY_EXISTS() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_DP_ALREADY_EXISTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_DP_NOT_ENLISTED")>
        Public Shared ReadOnly Property DNS_ERROR_DP_NOT_ENLISTED() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_DP_NOT_ENLISTED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_DP_ALREADY_ENLISTED")>
        Public Shared ReadOnly Property DNS_ERROR_DP_ALREADY_ENLISTED() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_DP_ALREADY_ENLISTED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_DP_NOT_AVAILABLE")>
        Public Shared ReadOnly Property DNS_ERROR_DP_NOT_AVAILABLE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_DP_NOT_AVAILABLE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("DNS_ERROR_DP_FSMO_ERROR")>
        Public Shared ReadOnly Property DNS_ERROR_DP_FSMO_ERROR() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("DNS_ERROR_DP_FSMO_ERROR"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' WSABASEERR starts the names with the WSA prefix. The lookup uses the full field name
        ''' with no prefix stripping or offset, exactly as for the DNS names.
        ''' </summary>
        <Shadowing("WSABASEERR")>
        Public Shared ReadOnly Property WSABASEERR() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("WSABASEERR"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The WSA properties sit in the same class and read through the same m_privateType. The
        ''' DNS and WSA names are therefore expected to be static fields of one target type.
        ''' </summary>
        <Shadowing("WSAEINTR")>
        Public Shared ReadOnly Property WSAEINTR() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("WSAEINTR"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("WSAEBADF")>
        Public Shared ReadOnly Property WSAEBADF() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("WSAEBADF"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("WSAEACCES")>
        Public Shared ReadOnly Property WSAEACCES() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("WSAEACCES"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("WSAEFAULT")>
        Public Shared ReadOnly Property WSAEFAULT() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("WSAEFAULT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("WSAEINVAL")>
        Public Shared ReadOnly Property WSAEINVAL() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("WSAEINVAL"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("WSAEMFILE")>
        Public Shared ReadOnly Property WSAEMFILE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("WSAEMFILE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' Reading this property is a plain fetch of a constant-like field, so it has no effect on
        ''' sockets or on any state outside the target field.
        ''' </summary>
        <Shadowing("WSAEWOULDBLOCK")>
        Public Shared ReadOnly Property WSAEWOULDBLOCK() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("WSAEWOULDBLOCK"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("WSAEINPROGRESS")>
        Public Shared ReadOnly Property WSAEINPROGRESS() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("WSAEINPROGRESS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("WSAEALREADY")>
        Public Shared ReadOnly Property WSAEALREADY() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("WSAEALREADY"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("WSAENOTSOCK")>
        Public Shared ReadOnly Property WSAENOTSOCK() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("WSAENOTSOCK"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("WSAEDESTADDRREQ")>
        Public Shared ReadOnly Property WSAEDESTADDRREQ() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("WSAEDESTADDRREQ"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("WSAEMSGSIZE")>
        Public Shared ReadOnly Property WSAEMSGSIZE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("WSAEMSGSIZE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' WSAEPROTOTYPE, WSAENOPROTOOPT and WSAEPROTONOSUPPORT look alike. Each block's three
        ''' strings must name the same one of them.
        ''' </summary>
        <Shadowing("WSAEPROTOTYPE")>
        Public Shared ReadOnly Property WSAEPROTOTYPE() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("WSAEPROTOTYPE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("WSAENOPROTOOPT")>
        Public Shared ReadOnly Property WSAENOPROTOOPT() As SystemErrorCode
            Get
                Return DirectCast(m_privateType.GetStaticField("WSAENOPROTOOPT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' To add a code, copy a whole block and change the name in the attribute, the property and
        ''' the string together. Nothing else in this class lists the properties, so no other line
        ''' has to change.
        ''' </summary>
        <Shadowing("WSAEPROTONOSUPPORT")>
        Public Shared ReadOnly Property WSAEPROTONOSUPPORT() As SystemErrorCode
            Get
                ' If this string names a field whose value is not a SystemErrorCode, the
                ' InvalidCastException comes from this line and not from GetStaticField, which
                ' only fetches the value.
                Return DirectCast(m_privateType.GetStaticField("WSAEPROTONOSUPPORT"), SystemErrorCode)
            End Get
        End Property

    End Class
End Namespace
