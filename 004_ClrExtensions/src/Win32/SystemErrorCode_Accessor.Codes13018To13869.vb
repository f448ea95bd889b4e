' Gives test code typed, read-only access to static fields that it names by string, through the
' reflection wrapper held in m_privateType. Each shared property reads its field again on every
' Get by calling m_privateType.GetStaticField with the field's name, then converts the returned
' Object to SystemErrorCode with CType. No property keeps state of its own. The only thing they
' share is m_privateType, which must already refer to the type that declares these fields before
' any property is read. The ShadowingAttribute on each property carries the same name string,
' which ties the accessor member to the field it stands in for.
Option Strict On
Option Explicit On
Option Infer Off

Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
    Inherits BaseShadow

#Region "Class Variables"

#End Region

#Region " Fields "

    ''' <summary>
    ''' The attribute's string is the name of the field this property shadows. It is a plain
    ''' literal, so the compiler never checks it against the target type. If the field is renamed
    ''' there, the new name must be copied both here and into the GetStaticField call below, which
    ''' repeats the same text.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_MM_FILTER_PENDING_DELETION")> _
    Public Shared ReadOnly Property ERROR_IPSEC_MM_FILTER_PENDING_DELETION() As SystemErrorCode
        Get
            ' GetStaticField finds the field by name at run time and returns it as Object. Option
            ' Strict On makes the explicit CType necessary, and the conversion fails with an
            ' InvalidCastException if the stored value cannot become a SystemErrorCode. Nothing is
            ' cached, so every read repeats the reflection lookup.
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_MM_FILTER_PENDING_DELETION"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' This name and its two neighbours differ only in the middle word: MM, TRANSPORT or TUNNEL. A
    ''' copied block whose word was left unchanged still compiles and runs, but it returns the
    ''' neighbour's value instead of this field's.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_TRANSPORT_FILTER_PENDING_DELETION")> _
    Public Shared ReadOnly Property ERROR_IPSEC_TRANSPORT_FILTER_PENDING_DELETION() As SystemErrorCode
        Get
            ' The property is Shared and has no setter. Reading it needs no accessor instance, and
            ' test code cannot write to the field through it. A Shared body can only use shared
            ' members, so m_privateType is itself shared.
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_TRANSPORT_FILTER_PENDING_DELETION"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_TUNNEL_FILTER_PENDING_DELETION")> _
    Public Shared ReadOnly Property ERROR_IPSEC_TUNNEL_FILTER_PENDING_DELETION() As SystemErrorCode
        Get
            ' If the target type has no field with this name, the error appears only when the
            ' property is read. It does not appear when the accessor class is compiled or loaded,
            ' so a stale name is caught only by a test that actually touches it.
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_TUNNEL_FILTER_PENDING_DELETION"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' This property reads its field the same way the filter properties above do, and only the name
    ''' literal changes. The two copies must stay identical: if they differ, the attribute describes
    ''' one field while the Get returns another.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_MM_POLICY_PENDING_DELETION")> _
    Public Shared ReadOnly Property ERROR_IPSEC_MM_POLICY_PENDING_DELETION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_MM_POLICY_PENDING_DELETION"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_MM_AUTH_PENDING_DELETION")> _
    Public Shared ReadOnly Property ERROR_IPSEC_MM_AUTH_PENDING_DELETION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_MM_AUTH_PENDING_DELETION"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_QM_POLICY_PENDING_DELETION")> _
    Public Shared ReadOnly Property ERROR_IPSEC_QM_POLICY_PENDING_DELETION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_QM_POLICY_PENDING_DELETION"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' Unlike the entries around it, this name begins with WARNING_ rather than ERROR_. The lookup
    ''' uses the whole string exactly as written, so the prefix is part of the key and cannot be
    ''' made to match the others.
    ''' </summary>
    <ShadowingAttribute("WARNING_IPSEC_MM_POLICY_PRUNED")> _
    Public Shared ReadOnly Property WARNING_IPSEC_MM_POLICY_PRUNED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("WARNING_IPSEC_MM_POLICY_PRUNED"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("WARNING_IPSEC_QM_POLICY_PRUNED")> _
    Public Shared ReadOnly Property WARNING_IPSEC_QM_POLICY_PRUNED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("WARNING_IPSEC_QM_POLICY_PRUNED"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' The name ends in _BEGIN, but the property is read like every other one. The accessor does no
    ''' arithmetic on it and returns the value exactly as the field holds it.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_NEG_STATUS_BEGIN")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_NEG_STATUS_BEGIN() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_NEG_STATUS_BEGIN"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_AUTH_FAIL")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_AUTH_FAIL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_AUTH_FAIL"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_ATTRIB_FAIL")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_ATTRIB_FAIL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_ATTRIB_FAIL"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_NEGOTIATION_PENDING")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_NEGOTIATION_PENDING() As SystemErrorCode
        Get
            ' This literal ends in _PENDING alone, unlike the earlier ones that end in
            ' _PENDING_DELETION. Each spelling selects a different field, so the suffix has to be
            ' copied in full.
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_NEGOTIATION_PENDING"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_GENERAL_PROCESSING_ERROR")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_GENERAL_PROCESSING_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_GENERAL_PROCESSING_ERROR"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_TIMED_OUT")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_TIMED_OUT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_TIMED_OUT"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' Another property further down reads ERROR_IPSEC_IKE_NO_PEER_CERT. Because the lookup is by
    ''' string, a stray or missing word finds another valid field and silently returns a different
    ''' value instead of raising an error.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_NO_CERT")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_NO_CERT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_NO_CERT"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_SA_DELETED")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_SA_DELETED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_SA_DELETED"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_SA_REAPED")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_SA_REAPED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_SA_REAPED"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' This property and the next differ only by MM versus QM in both of their literals. Each pair
    ''' of strings must be changed together, or the attribute and the returned value will refer to
    ''' different fields.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_MM_ACQUIRE_DROP")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_MM_ACQUIRE_DROP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_MM_ACQUIRE_DROP"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_QM_ACQUIRE_DROP")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_QM_ACQUIRE_DROP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_QM_ACQUIRE_DROP"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' This name and the next one differ only by _NO before MM. Both are real names that the lookup
    ''' accepts, so if the word is lost or added the property reads the other field without any
    ''' error.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_QUEUE_DROP_MM")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_QUEUE_DROP_MM() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_QUEUE_DROP_MM"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_QUEUE_DROP_NO_MM")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_QUEUE_DROP_NO_MM() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_QUEUE_DROP_NO_MM"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_DROP_NO_RESPONSE")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_DROP_NO_RESPONSE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_DROP_NO_RESPONSE"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_MM_DELAY_DROP")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_MM_DELAY_DROP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_MM_DELAY_DROP"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_QM_DELAY_DROP")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_QM_DELAY_DROP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_QM_DELAY_DROP"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_ERROR")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_ERROR"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' ERROR_IPSEC_IKE_PEER_CRL_FAILED, read further down, adds PEER_ to this name. GetStaticField
    ''' matches whole field names, so this property never picks up that one unless the text here is
    ''' changed.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_CRL_FAILED")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_CRL_FAILED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_CRL_FAILED"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_KEY_USAGE")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_KEY_USAGE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_KEY_USAGE"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_CERT_TYPE")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_CERT_TYPE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_CERT_TYPE"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' This name has a counterpart, ERROR_IPSEC_IKE_NO_PUBLIC_KEY, that differs by a single word.
    ''' Keep each property's attribute literal and Get literal in step so the two properties cannot
    ''' be crossed.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_NO_PRIVATE_KEY")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_NO_PRIVATE_KEY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_NO_PRIVATE_KEY"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' ERROR_IPSEC_IKE_DH_FAIL is a prefix of ERROR_IPSEC_IKE_DH_FAILURE, which is read further
    ''' down. Matching is by whole name, so truncating that later literal to this text would make it
    ''' return this field.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_DH_FAIL")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_DH_FAIL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_DH_FAIL"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_HEADER")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_HEADER() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_HEADER"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_NO_POLICY")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_NO_POLICY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_NO_POLICY"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_SIGNATURE")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_SIGNATURE() As SystemErrorCode
        Get
            ' Each Get is independent of the others. Reading one property does not change what any
            ' other returns, so tests may read them in any order and any number of times.
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_SIGNATURE"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_KERBEROS_ERROR")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_KERBEROS_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_KERBEROS_ERROR"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_NO_PUBLIC_KEY")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_NO_PUBLIC_KEY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_NO_PUBLIC_KEY"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' The bare PROCESS_ERR name heads a run of properties whose literals add a suffix such as _SA,
    ''' _PROP or _TRANS. Each suffix selects a separate field, and dropping one makes that property
    ''' return this base field's value.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_PROCESS_ERR")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PROCESS_ERR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PROCESS_ERR"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_PROCESS_ERR_SA")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PROCESS_ERR_SA() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PROCESS_ERR_SA"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_PROCESS_ERR_PROP")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PROCESS_ERR_PROP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PROCESS_ERR_PROP"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_PROCESS_ERR_TRANS")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PROCESS_ERR_TRANS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PROCESS_ERR_TRANS"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_PROCESS_ERR_KE")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PROCESS_ERR_KE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PROCESS_ERR_KE"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_PROCESS_ERR_ID")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PROCESS_ERR_ID() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PROCESS_ERR_ID"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_PROCESS_ERR_CERT")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PROCESS_ERR_CERT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PROCESS_ERR_CERT"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' This name extends ERROR_IPSEC_IKE_PROCESS_ERR_CERT, the property just above, by _REQ. It
    ''' reads its own field only while the full suffix is kept in both literals.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_PROCESS_ERR_CERT_REQ")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PROCESS_ERR_CERT_REQ() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PROCESS_ERR_CERT_REQ"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_PROCESS_ERR_HASH")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PROCESS_ERR_HASH() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PROCESS_ERR_HASH"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_PROCESS_ERR_SIG")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PROCESS_ERR_SIG() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PROCESS_ERR_SIG"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_PROCESS_ERR_NONCE")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PROCESS_ERR_NONCE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PROCESS_ERR_NONCE"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_PROCESS_ERR_NOTIFY")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PROCESS_ERR_NOTIFY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PROCESS_ERR_NOTIFY"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_PROCESS_ERR_DELETE")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PROCESS_ERR_DELETE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PROCESS_ERR_DELETE"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_PROCESS_ERR_VENDOR")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PROCESS_ERR_VENDOR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PROCESS_ERR_VENDOR"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_PAYLOAD")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_PAYLOAD() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_PAYLOAD"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' This name and ERROR_IPSEC_IKE_SOFT_SA_TORN_DOWN, just below, share the words SOFT_SA in a
    ''' different order. Only the exact string decides which field is read.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_LOAD_SOFT_SA")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_LOAD_SOFT_SA() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_LOAD_SOFT_SA"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_SOFT_SA_TORN_DOWN")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_SOFT_SA_TORN_DOWN() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_SOFT_SA_TORN_DOWN"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_COOKIE")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_COOKIE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_COOKIE"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_NO_PEER_CERT")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_NO_PEER_CERT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_NO_PEER_CERT"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_PEER_CRL_FAILED")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PEER_CRL_FAILED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PEER_CRL_FAILED"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_POLICY_CHANGE")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_POLICY_CHANGE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_POLICY_CHANGE"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' Three properties in this block look up names built around POLICY: ERROR_IPSEC_IKE_NO_POLICY,
    ''' this one, and ERROR_IPSEC_IKE_INVALID_POLICY. Each one reads a distinct field and must keep
    ''' its own words.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_NO_MM_POLICY")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_NO_MM_POLICY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_NO_MM_POLICY"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' This name and the few after it are run together with fewer underscores than the rest. They
    ''' must be reproduced exactly as declared on the target type, because adding separators would
    ''' produce a name that has no field.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_NOTCBPRIV")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_NOTCBPRIV() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_NOTCBPRIV"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_SECLOADFAIL")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_SECLOADFAIL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_SECLOADFAIL"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_FAILSSPINIT")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_FAILSSPINIT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_FAILSSPINIT"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_FAILQUERYSSP")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_FAILQUERYSSP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_FAILQUERYSSP"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_SRVACQFAIL")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_SRVACQFAIL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_SRVACQFAIL"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_SRVQUERYCRED")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_SRVQUERYCRED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_SRVQUERYCRED"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_GETSPIFAIL")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_GETSPIFAIL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_GETSPIFAIL"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_FILTER")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_FILTER() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_FILTER"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' The property only reports the field's value. Reading it calls no allocation or network code
    ''' beyond the reflection lookup itself.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_OUT_OF_MEMORY")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_OUT_OF_MEMORY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_OUT_OF_MEMORY"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_ADD_UPDATE_KEY_FAILED")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_ADD_UPDATE_KEY_FAILED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_ADD_UPDATE_KEY_FAILED"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_POLICY")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_POLICY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_POLICY"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_UNKNOWN_DOI")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_UNKNOWN_DOI() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_UNKNOWN_DOI"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_SITUATION")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_SITUATION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_SITUATION"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' This is the longer of the two DH names; the shorter one appears earlier. A property that
    ''' returns the same value as ERROR_IPSEC_IKE_DH_FAIL would point to a literal that has been
    ''' trimmed.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_DH_FAILURE")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_DH_FAILURE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_DH_FAILURE"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_GROUP")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_GROUP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_GROUP"),SystemErrorCode)
        End Get
    End Property
    
    ''' <summary>
    ''' This property and the next differ only by ENCRYPT versus DECRYPT. The first letters are easy
    ''' to swap when copying a block, and the mistake would go unnoticed because both names exist.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_ENCRYPT")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_ENCRYPT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_ENCRYPT"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_DECRYPT")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_DECRYPT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_DECRYPT"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_POLICY_MATCH")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_POLICY_MATCH() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_POLICY_MATCH"),SystemErrorCode)
        End Get
    End Property
    
    <ShadowingAttribute("ERROR_IPSEC_IKE_UNSUPPORTED_ID")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_UNSUPPORTED_ID() As SystemErrorCode
        Get
            ' A new field added after this one follows the same pattern. The attribute literal and
            ' the GetStaticField literal must both equal the field's name, and the property name
            ' is kept equal to them so that callers use the field's own name.
            Return CType(m_privateType.GetStaticField("ERROR_IPSEC_IKE_UNSUPPORTED_ID"),SystemErrorCode)
        End Get
    End Property

#End Region

End Class
End Namespace
