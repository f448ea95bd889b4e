' Gives unit tests typed, read-only access to a block of static SystemErrorCode fields on a target
' type, with one Shared property per field. Each getter passes the field's name as a string to
' GetStaticField on m_privateType, then narrows the returned Object to SystemErrorCode with
' DirectCast. The getters share only m_privateType and keep no state of their own, so they can be
' read in any order and any number of times. The region headers and the ShadowingAttribute repeat
' each field name beside the property, but only the string argument decides which field is read.
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
    Inherits BaseShadow

#Region "Shadowing Infrastructure"

#End Region

#Region "Fields"

#Region "ERROR_IPSEC_IKE_INVALID_HASH"

    ''' <summary>
    ''' The name in the attribute, the property name and the string passed to GetStaticField are the
    ''' same text in every property of this class. A rename of the target field has to be made in
    ''' all three places, because nothing checks these strings when the project compiles.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_HASH")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_HASH() As SystemErrorCode
        Get
            ' The lookup is by name through reflection. A misspelled or removed field therefore
            ' shows up only when a test reads this property, as an exception from GetStaticField
            ' rather than a build error. DirectCast performs no conversion: the stored value must
            ' already be a SystemErrorCode, and a field of an unrelated type raises
            ' InvalidCastException here. Nothing is cached, so each read repeats the reflection
            ' lookup and returns the field's value at that moment.
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_HASH"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_INVALID_HASH_ALG"

    ''' <summary>
    ''' HASH_ALG is looked up as its own field. The region header above is only an editor label, so
    ''' a header that disagreed with the string would change nothing when the code runs.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_HASH_ALG")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_HASH_ALG() As SystemErrorCode
        Get
            ' This string differs from the one above only by its last segment. A copy-and-paste
            ' slip that left the previous name here would still compile and would return the other
            ' field's value without any error.
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_HASH_ALG"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_INVALID_HASH_SIZE"

    ''' <summary>
    ''' The reflection lookup matches the complete name, not a prefix of it. A shortened string such
    ''' as the first HASH entry's name would resolve to that first field rather than fail.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_HASH_SIZE")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_HASH_SIZE() As SystemErrorCode
        Get
            ' The same rule applies to this third HASH entry: only the suffix tells the three
            ' apart, so check the string against the property name when editing.
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_HASH_SIZE"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_INVALID_ENCRYPT_ALG"

    ''' <summary>
    ''' Because this getter is Shared, a test reads it on the class itself without creating a
    ''' SystemErrorCode_Accessor. That also means m_privateType has to be a shared member, one that
    ''' every property in this class reads.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_ENCRYPT_ALG")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_ENCRYPT_ALG() As SystemErrorCode
        Get
            ' If m_privateType is Nothing when this runs, the call raises NullReferenceException
            ' before any field name is looked at. That failure points at the shared setup, not at
            ' this string.
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_ENCRYPT_ALG"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_INVALID_AUTH_ALG"

    ''' <summary>
    ''' ENCRYPT_ALG and AUTH_ALG share their last segment with HASH_ALG. When adding another _ALG
    ''' entry, copy a whole region and change the name in every spot, not just in the attribute.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_AUTH_ALG")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_AUTH_ALG() As SystemErrorCode
        Get
            ' The property type fixes what callers receive. A test gets a SystemErrorCode directly
            ' and can compare it with other values of that type without a cast of its own.
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_AUTH_ALG"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_INVALID_SIG"

    ''' <summary>
    ''' Visual Basic ignores letter case in the property name, but the string goes to a reflection
    ''' lookup that compares names exactly. Keep the string's case identical to the field's
    ''' declaration.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_SIG")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_SIG() As SystemErrorCode
        Get
            ' A failed lookup or cast is raised inside this getter. The failing test's stack trace
            ' therefore names this property, which shows at once which string to check.
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_SIG"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_LOAD_FAILED"

    ''' <summary>
    ''' There is no Set accessor, so tests can read this field's value through the class but cannot
    ''' assign to it here.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_LOAD_FAILED")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_LOAD_FAILED() As SystemErrorCode
        Get
            ' Nothing in the getter depends on the code's actual value. It returns whatever the
            ' field holds, so a change to the value on the target type is picked up without
            ' editing this file.
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_LOAD_FAILED"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_RPC_DELETE"

    ''' <summary>
    ''' Here the region header, the attribute argument, the property name and the lookup string are
    ''' four copies of one text. A search-and-replace that misses one of them leaves the entry
    ''' inconsistent, and only a mismatch in the string or the property name affects callers.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_RPC_DELETE")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_RPC_DELETE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_RPC_DELETE"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_BENIGN_REINIT"

    ''' <summary>
    ''' The accessor does not interpret codes. This one is returned exactly like the failure codes
    ''' around it, and any meaning a test draws from it is left to the test.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_BENIGN_REINIT")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_BENIGN_REINIT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_BENIGN_REINIT"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_INVALID_RESPONDER_LIFETIME_NOTIFY"

    ''' <summary>
    ''' Long names like this one make a typo easy to miss. Compare the string with the property name
    ''' character by character, because one dropped underscore turns the read into a lookup that
    ''' fails when it runs.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_RESPONDER_LIFETIME_NOTIFY")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_RESPONDER_LIFETIME_NOTIFY() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_RESPONDER_LIFETIME_NOTIFY"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_INVALID_CERT_KEYLEN"

    ''' <summary>
    ''' KEYLEN is written as one segment in all four copies. Splitting it into KEY_LEN in the string
    ''' alone would compile and then fail on the first read.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_CERT_KEYLEN")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_CERT_KEYLEN() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_CERT_KEYLEN"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_MM_LIMIT"

    ''' <summary>
    ''' MM_LIMIT and QM_LIMIT below differ in a single letter. A mistyped M or Q still names the
    ''' other property's field and returns that code without any error.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_MM_LIMIT")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_MM_LIMIT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_MM_LIMIT"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_NEGOTIATION_DISABLED"

    ''' <summary>
    ''' The lookup result depends only on the string, not on where this region sits. Moving the
    ''' block elsewhere inside Fields changes no behavior.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_NEGOTIATION_DISABLED")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_NEGOTIATION_DISABLED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_NEGOTIATION_DISABLED"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_QM_LIMIT"

    ''' <summary>
    ''' This string must keep the Q. Changing it to M would make this property return the same value
    ''' as ERROR_IPSEC_IKE_MM_LIMIT above, and no check would catch it.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_QM_LIMIT")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_QM_LIMIT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_QM_LIMIT"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_MM_EXPIRED"

    ''' <summary>
    ''' MM_EXPIRED pairs with QM_EXPIRED further down in the same one-letter way as the LIMIT pair,
    ''' so check that letter when copying either block.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_MM_EXPIRED")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_MM_EXPIRED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_MM_EXPIRED"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_PEER_MM_ASSUMED_INVALID"

    ''' <summary>
    ''' MM appears in the middle of this name rather than at the start. A search for the MM_ prefix
    ''' will not find it when renaming a group of related entries.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_PEER_MM_ASSUMED_INVALID")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PEER_MM_ASSUMED_INVALID() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PEER_MM_ASSUMED_INVALID"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_CERT_CHAIN_POLICY_MISMATCH"

    ''' <summary>
    ''' A wrong cast target would fail only at run time, because DirectCast is checked against the
    ''' object GetStaticField returns, and that result is typed as Object at compile time.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_CERT_CHAIN_POLICY_MISMATCH")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_CERT_CHAIN_POLICY_MISMATCH() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_CERT_CHAIN_POLICY_MISMATCH"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_UNEXPECTED_MESSAGE_ID"

    ''' <summary>
    ''' Every getter in this class follows the same one-statement form. A new entry that needs extra
    ''' logic breaks that pattern and should say why in a comment.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_UNEXPECTED_MESSAGE_ID")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_UNEXPECTED_MESSAGE_ID() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_UNEXPECTED_MESSAGE_ID"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_INVALID_AUTH_PAYLOAD"

    ''' <summary>
    ''' AUTH_PAYLOAD and AUTH_ALG share the AUTH segment. Copying one region to create the other
    ''' needs the tail changed in the attribute, the property and the string together.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_AUTH_PAYLOAD")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_AUTH_PAYLOAD() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_AUTH_PAYLOAD"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_DOS_COOKIE_SENT"

    ''' <summary>
    ''' The whole name, however many segments it has, goes through unchanged as one string. The
    ''' lookup does not split it or treat the underscores specially.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_DOS_COOKIE_SENT")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_DOS_COOKIE_SENT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_DOS_COOKIE_SENT"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_SHUTTING_DOWN"

    ''' <summary>
    ''' Reading this property makes no call on the target beyond the field read. No method or
    ''' constructor of the target runs because of this getter.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_SHUTTING_DOWN")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_SHUTTING_DOWN() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_SHUTTING_DOWN"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_CGA_AUTH_FAILED"

    ''' <summary>
    ''' CGA is kept exactly as it stands in the field name. Its letters need the same case in the
    ''' string as in the declaration.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_CGA_AUTH_FAILED")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_CGA_AUTH_FAILED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_CGA_AUTH_FAILED"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_PROCESS_ERR_NATOA"

    ''' <summary>
    ''' NATOA is a single segment of the name. Inserting an underscore into it in only one copy
    ''' would make the string and the property disagree.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_PROCESS_ERR_NATOA")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_PROCESS_ERR_NATOA() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_PROCESS_ERR_NATOA"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_INVALID_MM_FOR_QM"

    ''' <summary>
    ''' Both MM and QM appear in this name. Swapping them produces a different string, and whether
    ''' that fails or quietly reads another field depends on the target type, so keep the order as
    ''' declared.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_INVALID_MM_FOR_QM")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_INVALID_MM_FOR_QM() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_INVALID_MM_FOR_QM"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_QM_EXPIRED"

    ''' <summary>
    ''' This is the QM half of the EXPIRED pair. Its string must carry the Q, or it returns the
    ''' MM_EXPIRED value.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_QM_EXPIRED")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_QM_EXPIRED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_QM_EXPIRED"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_TOO_MANY_FILTERS"

    ''' <summary>
    ''' The getter returns one value per read and never a collection. A test that needs several
    ''' codes reads several properties.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_TOO_MANY_FILTERS")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_TOO_MANY_FILTERS() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_TOO_MANY_FILTERS"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_IKE_NEG_STATUS_END"

    ''' <summary>
    ''' This value is read like all the others. The accessor adds no range logic, so any test that
    ''' uses it as a bound makes that comparison itself.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_IKE_NEG_STATUS_END")> _
    Public Shared ReadOnly Property ERROR_IPSEC_IKE_NEG_STATUS_END() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_IKE_NEG_STATUS_END"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_BAD_SPI"

    ''' <summary>
    ''' These names have no IKE segment. The string must still be spelled exactly as the field is
    ''' declared, prefix included, or the lookup fails when the property is read.
    ''' </summary>
    <ShadowingAttribute("ERROR_IPSEC_BAD_SPI")> _
    Public Shared ReadOnly Property ERROR_IPSEC_BAD_SPI() As SystemErrorCode
        Get
            ' Dropping IKE from a name copied out of the blocks above is required for these
            ' entries. Leaving IKE_ in this string would look up a different field name.
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_BAD_SPI"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_SA_LIFETIME_EXPIRED"

    <ShadowingAttribute("ERROR_IPSEC_SA_LIFETIME_EXPIRED")> _
    Public Shared ReadOnly Property ERROR_IPSEC_SA_LIFETIME_EXPIRED() As SystemErrorCode
        Get
            ' The SA segment sits in the middle of this name and is the last one in WRONG_SA
            ' below. Neither position affects the lookup, which uses the text as a whole.
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_SA_LIFETIME_EXPIRED"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_WRONG_SA"

    <ShadowingAttribute("ERROR_IPSEC_WRONG_SA")> _
    Public Shared ReadOnly Property ERROR_IPSEC_WRONG_SA() As SystemErrorCode
        Get
            ' If the target field is removed while this property stays, the project still builds.
            ' The break appears only when a test reads ERROR_IPSEC_WRONG_SA.
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_WRONG_SA"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_REPLAY_CHECK_FAILED"

    <ShadowingAttribute("ERROR_IPSEC_REPLAY_CHECK_FAILED")> _
    Public Shared ReadOnly Property ERROR_IPSEC_REPLAY_CHECK_FAILED() As SystemErrorCode
        Get
            ' The returned value reflects the field at the moment of the read. A test that swaps
            ' the target's value through other means sees the new value on its next read.
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_REPLAY_CHECK_FAILED"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_INVALID_PACKET"

    <ShadowingAttribute("ERROR_IPSEC_INVALID_PACKET")> _
    Public Shared ReadOnly Property ERROR_IPSEC_INVALID_PACKET() As SystemErrorCode
        Get
            ' INVALID_PACKET here and the INVALID_ names in the IKE group differ by the missing
            ' IKE_ segment, so the two sets cannot share a string even where their tails match.
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_INVALID_PACKET"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_INTEGRITY_CHECK_FAILED"

    <ShadowingAttribute("ERROR_IPSEC_INTEGRITY_CHECK_FAILED")> _
    Public Shared ReadOnly Property ERROR_IPSEC_INTEGRITY_CHECK_FAILED() As SystemErrorCode
        Get
            ' The same CHECK_FAILED tail ends REPLAY_CHECK_FAILED above. Only the first segment
            ' after IPSEC_ tells these two apart.
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_INTEGRITY_CHECK_FAILED"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_IPSEC_CLEAR_TEXT_DROP"

    <ShadowingAttribute("ERROR_IPSEC_CLEAR_TEXT_DROP")> _
    Public Shared ReadOnly Property ERROR_IPSEC_CLEAR_TEXT_DROP() As SystemErrorCode
        Get
            ' This is the last entry of the IPsec group. New IPsec entries can go before or after
            ' it, since grouping is only an editor convenience.
            Return DirectCast(m_privateType.GetStaticField("ERROR_IPSEC_CLEAR_TEXT_DROP"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_SECTION_NOT_FOUND"

    ''' <summary>
    ''' The side-by-side assembly codes use the same lookup. An entry added here needs its
    ''' attribute, property and string kept identical, as in the IPsec entries above.
    ''' </summary>
    <ShadowingAttribute("ERROR_SXS_SECTION_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_SXS_SECTION_NOT_FOUND() As SystemErrorCode
        Get
            ' The SXS entries begin here and use the same m_privateType as the IPsec ones. All of
            ' them therefore read from one target type.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_SECTION_NOT_FOUND"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_CANT_GEN_ACTCTX"

    <ShadowingAttribute("ERROR_SXS_CANT_GEN_ACTCTX")> _
    Public Shared ReadOnly Property ERROR_SXS_CANT_GEN_ACTCTX() As SystemErrorCode
        Get
            ' ACTCTX is one segment in this name and a fragment of ACTCTXDATA in the next. A
            ' search for one finds the other as well.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_CANT_GEN_ACTCTX"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_INVALID_ACTCTXDATA_FORMAT"

    <ShadowingAttribute("ERROR_SXS_INVALID_ACTCTXDATA_FORMAT")> _
    Public Shared ReadOnly Property ERROR_SXS_INVALID_ACTCTXDATA_FORMAT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_INVALID_ACTCTXDATA_FORMAT"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_ASSEMBLY_NOT_FOUND"

    <ShadowingAttribute("ERROR_SXS_ASSEMBLY_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_SXS_ASSEMBLY_NOT_FOUND() As SystemErrorCode
        Get
            ' Failures show up per property. A wrong string in one entry does not stop the others
            ' from working, because each getter does its own lookup.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_ASSEMBLY_NOT_FOUND"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_MANIFEST_FORMAT_ERROR"

    <ShadowingAttribute("ERROR_SXS_MANIFEST_FORMAT_ERROR")> _
    Public Shared ReadOnly Property ERROR_SXS_MANIFEST_FORMAT_ERROR() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_MANIFEST_FORMAT_ERROR"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_MANIFEST_PARSE_ERROR"

    <ShadowingAttribute("ERROR_SXS_MANIFEST_PARSE_ERROR")> _
    Public Shared ReadOnly Property ERROR_SXS_MANIFEST_PARSE_ERROR() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_MANIFEST_PARSE_ERROR"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_ACTIVATION_CONTEXT_DISABLED"

    <ShadowingAttribute("ERROR_SXS_ACTIVATION_CONTEXT_DISABLED")> _
    Public Shared ReadOnly Property ERROR_SXS_ACTIVATION_CONTEXT_DISABLED() As SystemErrorCode
        Get
            ' ACTIVATION_CONTEXT is written out in full in this field name, while ACTCTX is used
            ' in the earlier ones. Keep each string as the field declares it rather than making
            ' them consistent.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_ACTIVATION_CONTEXT_DISABLED"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_KEY_NOT_FOUND"

    <ShadowingAttribute("ERROR_SXS_KEY_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_SXS_KEY_NOT_FOUND() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_KEY_NOT_FOUND"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_VERSION_CONFLICT"

    <ShadowingAttribute("ERROR_SXS_VERSION_CONFLICT")> _
    Public Shared ReadOnly Property ERROR_SXS_VERSION_CONFLICT() As SystemErrorCode
        Get
            ' VERSION_CONFLICT is returned as a SystemErrorCode like any other entry. The accessor
            ' makes no comparison between codes.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_VERSION_CONFLICT"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_WRONG_SECTION_TYPE"

    <ShadowingAttribute("ERROR_SXS_WRONG_SECTION_TYPE")> _
    Public Shared ReadOnly Property ERROR_SXS_WRONG_SECTION_TYPE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_WRONG_SECTION_TYPE"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_THREAD_QUERIES_DISABLED"

    <ShadowingAttribute("ERROR_SXS_THREAD_QUERIES_DISABLED")> _
    Public Shared ReadOnly Property ERROR_SXS_THREAD_QUERIES_DISABLED() As SystemErrorCode
        Get
            ' THREAD_QUERIES_DISABLED and ACTIVATION_CONTEXT_DISABLED end with the same segment. A
            ' copy that keeps the wrong front half still compiles.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_THREAD_QUERIES_DISABLED"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_PROCESS_DEFAULT_ALREADY_SET"

    <ShadowingAttribute("ERROR_SXS_PROCESS_DEFAULT_ALREADY_SET")> _
    Public Shared ReadOnly Property ERROR_SXS_PROCESS_DEFAULT_ALREADY_SET() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_PROCESS_DEFAULT_ALREADY_SET"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_UNKNOWN_ENCODING_GROUP"

    <ShadowingAttribute("ERROR_SXS_UNKNOWN_ENCODING_GROUP")> _
    Public Shared ReadOnly Property ERROR_SXS_UNKNOWN_ENCODING_GROUP() As SystemErrorCode
        Get
            ' UNKNOWN_ENCODING_GROUP extends the name of the next entry, UNKNOWN_ENCODING.
            ' Trimming this string by one segment would read that other field instead of failing.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_UNKNOWN_ENCODING_GROUP"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_UNKNOWN_ENCODING"

    <ShadowingAttribute("ERROR_SXS_UNKNOWN_ENCODING")> _
    Public Shared ReadOnly Property ERROR_SXS_UNKNOWN_ENCODING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_UNKNOWN_ENCODING"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_INVALID_XML_NAMESPACE_URI"

    <ShadowingAttribute("ERROR_SXS_INVALID_XML_NAMESPACE_URI")> _
    Public Shared ReadOnly Property ERROR_SXS_INVALID_XML_NAMESPACE_URI() As SystemErrorCode
        Get
            ' URI is a segment of the field name here, not a value. The string holds no address
            ' and is never parsed.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_INVALID_XML_NAMESPACE_URI"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_ROOT_MANIFEST_DEPENDENCY_NOT_INSTALLED"

    <ShadowingAttribute("ERROR_SXS_ROOT_MANIFEST_DEPENDENCY_NOT_INSTALLED")> _
    Public Shared ReadOnly Property ERROR_SXS_ROOT_MANIFEST_DEPENDENCY_NOT_INSTALLED() As SystemErrorCode
        Get
            ' ROOT and LEAF in this entry and the next are the only difference between the two
            ' strings. Swapping them returns the other code silently.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_ROOT_MANIFEST_DEPENDENCY_NOT_INSTALLED"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_LEAF_MANIFEST_DEPENDENCY_NOT_INSTALLED"

    <ShadowingAttribute("ERROR_SXS_LEAF_MANIFEST_DEPENDENCY_NOT_INSTALLED")> _
    Public Shared ReadOnly Property ERROR_SXS_LEAF_MANIFEST_DEPENDENCY_NOT_INSTALLED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_LEAF_MANIFEST_DEPENDENCY_NOT_INSTALLED"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_INVALID_ASSEMBLY_IDENTITY_ATTRIBUTE"

    <ShadowingAttribute("ERROR_SXS_INVALID_ASSEMBLY_IDENTITY_ATTRIBUTE")> _
    Public Shared ReadOnly Property ERROR_SXS_INVALID_ASSEMBLY_IDENTITY_ATTRIBUTE() As SystemErrorCode
        Get
            ' A longer name does not cost more than a short one in any way that matters here. Each
            ' read is one reflection lookup whatever the length.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_INVALID_ASSEMBLY_IDENTITY_ATTRIBUTE"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_MANIFEST_MISSING_REQUIRED_DEFAULT_NAMESPACE"

    <ShadowingAttribute("ERROR_SXS_MANIFEST_MISSING_REQUIRED_DEFAULT_NAMESPACE")> _
    Public Shared ReadOnly Property ERROR_SXS_MANIFEST_MISSING_REQUIRED_DEFAULT_NAMESPACE() As SystemErrorCode
        Get
            ' MISSING and INVALID at the start of this name and the next are all that separates
            ' them. The rest of both strings is identical.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_MANIFEST_MISSING_REQUIRED_DEFAULT_NAMESPACE"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_MANIFEST_INVALID_REQUIRED_DEFAULT_NAMESPACE"

    <ShadowingAttribute("ERROR_SXS_MANIFEST_INVALID_REQUIRED_DEFAULT_NAMESPACE")> _
    Public Shared ReadOnly Property ERROR_SXS_MANIFEST_INVALID_REQUIRED_DEFAULT_NAMESPACE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_MANIFEST_INVALID_REQUIRED_DEFAULT_NAMESPACE"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_PRIVATE_MANIFEST_CROSS_PATH_WITH_REPARSE_POINT"

    <ShadowingAttribute("ERROR_SXS_PRIVATE_MANIFEST_CROSS_PATH_WITH_REPARSE_POINT")> _
    Public Shared ReadOnly Property ERROR_SXS_PRIVATE_MANIFEST_CROSS_PATH_WITH_REPARSE_POINT() As SystemErrorCode
        Get
            ' Nothing beyond the field name crosses into the target. The lookup string is the only
            ' input this getter sends.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_PRIVATE_MANIFEST_CROSS_PATH_WITH_REPARSE_POINT"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_DUPLICATE_DLL_NAME"

    ''' <summary>
    ''' The DUPLICATE_ entries differ only in their final segment, so a wrong string here still
    ''' compiles and returns a different code rather than failing.
    ''' </summary>
    <ShadowingAttribute("ERROR_SXS_DUPLICATE_DLL_NAME")> _
    Public Shared ReadOnly Property ERROR_SXS_DUPLICATE_DLL_NAME() As SystemErrorCode
        Get
            ' This is the first DUPLICATE_ entry. A new one belongs in this run only for
            ' readability, since its position has no effect.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_DUPLICATE_DLL_NAME"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_DUPLICATE_WINDOWCLASS_NAME"

    <ShadowingAttribute("ERROR_SXS_DUPLICATE_WINDOWCLASS_NAME")> _
    Public Shared ReadOnly Property ERROR_SXS_DUPLICATE_WINDOWCLASS_NAME() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_DUPLICATE_WINDOWCLASS_NAME"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_DUPLICATE_CLSID"

    <ShadowingAttribute("ERROR_SXS_DUPLICATE_CLSID")> _
    Public Shared ReadOnly Property ERROR_SXS_DUPLICATE_CLSID() As SystemErrorCode
        Get
            ' CLSID, IID and TLBID are short tails. One wrong letter in them still compiles and
            ' reads a neighboring field.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_DUPLICATE_CLSID"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_DUPLICATE_IID"

    <ShadowingAttribute("ERROR_SXS_DUPLICATE_IID")> _
    Public Shared ReadOnly Property ERROR_SXS_DUPLICATE_IID() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_DUPLICATE_IID"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_DUPLICATE_TLBID"

    <ShadowingAttribute("ERROR_SXS_DUPLICATE_TLBID")> _
    Public Shared ReadOnly Property ERROR_SXS_DUPLICATE_TLBID() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_DUPLICATE_TLBID"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_DUPLICATE_PROGID"

    <ShadowingAttribute("ERROR_SXS_DUPLICATE_PROGID")> _
    Public Shared ReadOnly Property ERROR_SXS_DUPLICATE_PROGID() As SystemErrorCode
        Get
            ' PROGID follows the same single-segment form. Keep it unbroken in all four copies.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_DUPLICATE_PROGID"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_DUPLICATE_ASSEMBLY_NAME"

    <ShadowingAttribute("ERROR_SXS_DUPLICATE_ASSEMBLY_NAME")> _
    Public Shared ReadOnly Property ERROR_SXS_DUPLICATE_ASSEMBLY_NAME() As SystemErrorCode
        Get
            ' ASSEMBLY_NAME and DLL_NAME share the NAME tail. Copying one to make the other means
            ' replacing the middle segment everywhere.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_DUPLICATE_ASSEMBLY_NAME"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_FILE_HASH_MISMATCH"

    <ShadowingAttribute("ERROR_SXS_FILE_HASH_MISMATCH")> _
    Public Shared ReadOnly Property ERROR_SXS_FILE_HASH_MISMATCH() As SystemErrorCode
        Get
            ' HASH appears here as well as in the IPsec HASH entries. The ERROR_SXS_ prefix keeps
            ' the strings distinct, so the prefix must not be dropped.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_FILE_HASH_MISMATCH"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_POLICY_PARSE_ERROR"

    <ShadowingAttribute("ERROR_SXS_POLICY_PARSE_ERROR")> _
    Public Shared ReadOnly Property ERROR_SXS_POLICY_PARSE_ERROR() As SystemErrorCode
        Get
            ' POLICY_PARSE_ERROR and MANIFEST_PARSE_ERROR share their last two segments. Only
            ' POLICY versus MANIFEST selects the field.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_POLICY_PARSE_ERROR"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_XML_E_MISSINGQUOTE"

    ''' <summary>
    ''' The XML parse-error names carry a second prefix after ERROR_SXS_. The whole text, both
    ''' prefixes included, is what GetStaticField looks up.
    ''' </summary>
    <ShadowingAttribute("ERROR_SXS_XML_E_MISSINGQUOTE")> _
    Public Shared ReadOnly Property ERROR_SXS_XML_E_MISSINGQUOTE() As SystemErrorCode
        Get
            ' The E segment is a single capital letter between two underscores. Dropping it or
            ' changing its case gives a string that no longer matches the field.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_MISSINGQUOTE"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_XML_E_COMMENTSYNTAX"

    <ShadowingAttribute("ERROR_SXS_XML_E_COMMENTSYNTAX")> _
    Public Shared ReadOnly Property ERROR_SXS_XML_E_COMMENTSYNTAX() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_COMMENTSYNTAX"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_XML_E_BADSTARTNAMECHAR"

    <ShadowingAttribute("ERROR_SXS_XML_E_BADSTARTNAMECHAR")> _
    Public Shared ReadOnly Property ERROR_SXS_XML_E_BADSTARTNAMECHAR() As SystemErrorCode
        Get
            ' BADSTARTNAMECHAR contains BADNAMECHAR with START inserted. A string missing those
            ' five letters reads the next entry's field instead.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_BADSTARTNAMECHAR"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_XML_E_BADNAMECHAR"

    <ShadowingAttribute("ERROR_SXS_XML_E_BADNAMECHAR")> _
    Public Shared ReadOnly Property ERROR_SXS_XML_E_BADNAMECHAR() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_BADNAMECHAR"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_XML_E_BADCHARINSTRING"

    <ShadowingAttribute("ERROR_SXS_XML_E_BADCHARINSTRING")> _
    Public Shared ReadOnly Property ERROR_SXS_XML_E_BADCHARINSTRING() As SystemErrorCode
        Get
            ' The run-together words in these names are one segment each. Adding underscores for
            ' readability in one copy breaks the match with the field.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_BADCHARINSTRING"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_XML_E_XMLDECLSYNTAX"

    <ShadowingAttribute("ERROR_SXS_XML_E_XMLDECLSYNTAX")> _
    Public Shared ReadOnly Property ERROR_SXS_XML_E_XMLDECLSYNTAX() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_XMLDECLSYNTAX"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_XML_E_BADCHARDATA"

    <ShadowingAttribute("ERROR_SXS_XML_E_BADCHARDATA")> _
    Public Shared ReadOnly Property ERROR_SXS_XML_E_BADCHARDATA() As SystemErrorCode
        Get
            ' BADCHARDATA and BADCHARINSTRING share their start. Check the tail when copying
            ' between them.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_BADCHARDATA"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_XML_E_MISSINGWHITESPACE"

    <ShadowingAttribute("ERROR_SXS_XML_E_MISSINGWHITESPACE")> _
    Public Shared ReadOnly Property ERROR_SXS_XML_E_MISSINGWHITESPACE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_MISSINGWHITESPACE"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_XML_E_EXPECTINGTAGEND"

    <ShadowingAttribute("ERROR_SXS_XML_E_EXPECTINGTAGEND")> _
    Public Shared ReadOnly Property ERROR_SXS_XML_E_EXPECTINGTAGEND() As SystemErrorCode
        Get
            ' These getters can be read from any test in any order. None depends on another having
            ' been read first.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_EXPECTINGTAGEND"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_XML_E_MISSINGSEMICOLON"

    <ShadowingAttribute("ERROR_SXS_XML_E_MISSINGSEMICOLON")> _
    Public Shared ReadOnly Property ERROR_SXS_XML_E_MISSINGSEMICOLON() As SystemErrorCode
        Get
            ' MISSINGSEMICOLON, MISSINGQUOTE and MISSINGWHITESPACE share their start. Only the end
            ' of the segment picks the field.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_MISSINGSEMICOLON"), SystemErrorCode)
        End Get
    End Property

#End Region

#Region "ERROR_SXS_XML_E_UNBALANCEDPAREN"

    <ShadowingAttribute("ERROR_SXS_XML_E_UNBALANCEDPAREN")> _
    Public Shared ReadOnly Property ERROR_SXS_XML_E_UNBALANCEDPAREN() As SystemErrorCode
        Get
            ' This block closes the Fields region as well as its own. A new entry added after it
            ' must sit before the outer End Region so the region markers stay paired.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_UNBALANCEDPAREN"), SystemErrorCode)
        End Get
    End Property

#End Region

#End Region

End Class
End Namespace
