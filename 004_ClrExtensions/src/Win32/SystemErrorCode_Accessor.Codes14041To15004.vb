' Gives test code read access to named static fields of SystemErrorCode without referring to them
' directly. Each shared read-only property passes a field name string to m_privateType, which
' comes by way of BaseShadow, and DirectCasts the Object that GetStaticField returns back to
' SystemErrorCode. The properties share only m_privateType. None of them keeps state, calls
' another property or depends on the order of reads. A wrong name string still compiles and shows
' up only when the property runs: either the lookup fails, or, if the string names a different
' existing field, the property returns the wrong value.
Namespace ClrExtensions.Win32

Partial Public Class SystemErrorCode_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

    ''' <summary>
    ''' The Shadowing name and the string passed to GetStaticField must stay identical to each other
    ''' and to the field name in SystemErrorCode. Both are plain strings, so the compiler does not
    ''' check them, and renaming the field breaks this accessor only when the property is read at
    ''' run time.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_INTERNALERROR")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_INTERNALERROR() As SystemErrorCode
        Get
            ' GetStaticField looks the field up by reflection on every read. Nothing is cached, so
            ' each call returns whatever the field holds at that moment. DirectCast does no
            ' conversion, so the field's value must already be a SystemErrorCode at run time. A
            ' field of any other type, such as a raw integer, makes this throw
            ' InvalidCastException instead of converting.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_INTERNALERROR"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Each property below follows the same three-part pattern: attribute name, property name and
    ''' field string. Adding or renaming one means changing all three together. Changing only the
    ''' property name leaves the lookup working, but the Shadowing name no longer matches it.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_UNEXPECTED_WHITESPACE")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_UNEXPECTED_WHITESPACE() As SystemErrorCode
        Get
            ' The properties are independent of each other, so their order in this file does not
            ' affect any lookup.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_UNEXPECTED_WHITESPACE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' INCOMPLETE_ENCODING and INVALIDENCODING, further down, are both real names here. A string
    ''' pasted from one into the other still finds a field, so the property returns the other code
    ''' instead of failing.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_INCOMPLETE_ENCODING")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_INCOMPLETE_ENCODING() As SystemErrorCode
        Get
            ' The property has no setter, so a test can read this code through the accessor but
            ' cannot assign it here; the lookup below is the only route to the value.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_INCOMPLETE_ENCODING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' A caller reads this as SystemErrorCode_Accessor.ERROR_SXS_XML_E_MISSING_PAREN; because the
    ''' property is Shared, no accessor object is constructed before the read.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_MISSING_PAREN")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_MISSING_PAREN() As SystemErrorCode
        Get
            ' Shared code cannot reach an instance member without an object, so m_privateType must
            ' itself be shared, and every property in the class reads through that one object.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_MISSING_PAREN"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The attribute argument and the GetStaticField argument are two independent literals, so
    ''' editing one in place leaves the other naming the old field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_EXPECTINGCLOSEQUOTE")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_EXPECTINGCLOSEQUOTE() As SystemErrorCode
        Get
            ' Traced case: with "ERROR_SXS_XML_E_EXPECTINGCLOSEQUOT" as the string, GetStaticField
            ' finds no such field and the getter throws instead of returning; nothing in this
            ' getter catches that.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_EXPECTINGCLOSEQUOTE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The underscores and words inside the string carry no meaning to the lookup; the whole string
    ''' is matched against field names as one name.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_MULTIPLE_COLONS")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_MULTIPLE_COLONS() As SystemErrorCode
        Get
            ' No argument check or fallback value runs before or after the lookup, so the getter's
            ' result is exactly what GetStaticField yields, or the exception it raises.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_MULTIPLE_COLONS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' INVALID_DECIMAL and the next name, INVALID_HEXIDECIMAL, are close enough that swapping their
    ''' strings still compiles and still resolves, and each property then returns the other's code.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_INVALID_DECIMAL")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_INVALID_DECIMAL() As SystemErrorCode
        Get
            ' The value goes straight to the caller; the accessor neither compares it with other
            ' codes nor checks it against a range.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_INVALID_DECIMAL"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This name is spelled exactly as the field in SystemErrorCode is spelled. Changing the
    ''' spelling here without changing the field makes GetStaticField fail to find it.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_INVALID_HEXIDECIMAL")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_INVALID_HEXIDECIMAL() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_INVALID_HEXIDECIMAL"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' INVALID_UNICODE shares the INVALID_ prefix with the two names above it, so only the part
    ''' after the prefix tells the three lookups apart.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_INVALID_UNICODE")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_INVALID_UNICODE() As SystemErrorCode
        Get
            ' The reflected value is cast, not converted, so the caller receives the field's own
            ' SystemErrorCode and nothing is computed from the name.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_INVALID_UNICODE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' WHITESPACEORQUESTIONMARK runs its words together, while UNEXPECTED_WHITESPACE near the top
    ''' splits them. Each string must follow its own field's spelling, not the pattern of its
    ''' neighbours.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_WHITESPACEORQUESTIONMARK")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_WHITESPACEORQUESTIONMARK() As SystemErrorCode
        Get
            ' Inserting underscores here to match the style of other names would make the string
            ' name a different field than the one declared, and the read would no longer resolve
            ' to it.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_WHITESPACEORQUESTIONMARK"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' UNEXPECTEDENDTAG and UNCLOSEDENDTAG, further down, differ only in their first word; a string
    ''' copied between them returns the wrong code with no error.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_UNEXPECTEDENDTAG")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_UNEXPECTEDENDTAG() As SystemErrorCode
        Get
            ' Every read repeats the reflection lookup, so a test that reads this property in a
            ' loop pays that cost on each pass rather than once.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_UNEXPECTEDENDTAG"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' UNCLOSEDTAG begins a family of UNCLOSED names spread through this section; each must keep
    ''' its own full suffix, because any two of them are valid lookups.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_UNCLOSEDTAG")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_UNCLOSEDTAG() As SystemErrorCode
        Get
            ' The property name and the looked-up field name are the same text, so a test that
            ' reads this accessor reads the SystemErrorCode field of that same name.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_UNCLOSEDTAG"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' DUPLICATEATTRIBUTE here and IDENTITY_DUPLICATE_ATTRIBUTE later are separate fields with
    ''' different word breaks, and each lookup must use its own form.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_DUPLICATEATTRIBUTE")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_DUPLICATEATTRIBUTE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_DUPLICATEATTRIBUTE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' MULTIPLEROOTS is plural while MISSINGROOT below is singular; adding or dropping the trailing
    ''' S changes which field is requested.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_MULTIPLEROOTS")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_MULTIPLEROOTS() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_MULTIPLEROOTS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' INVALIDATROOTLEVEL is one unbroken word, and the string must keep it unbroken to match the
    ''' declared field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_INVALIDATROOTLEVEL")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_INVALIDATROOTLEVEL() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_INVALIDATROOTLEVEL"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' BADXMLDECL and BADXMLCASE, further down, share everything but the last word, so that word
    ''' alone separates the two lookups.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_BADXMLDECL")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_BADXMLDECL() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_BADXMLDECL"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' MISSINGROOT and MULTIPLEROOTS above are both present, so confusing the two gives a wrong
    ''' value rather than a failure.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_MISSINGROOT")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_MISSINGROOT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_MISSINGROOT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The lookup happens when the getter runs, not when the class loads. A missing field leaves
    ''' every other property usable and breaks only the tests that read this one.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_UNEXPECTEDEOF")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_UNEXPECTEDEOF() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_UNEXPECTEDEOF"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' BADPEREFINSUBSET is used verbatim; the lookup does not split, expand or reinterpret its
    ''' letters in any way.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_BADPEREFINSUBSET")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_BADPEREFINSUBSET() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_BADPEREFINSUBSET"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' UNCLOSEDSTARTTAG and UNCLOSEDENDTAG differ in one embedded word, so a copy between them
    ''' still resolves and quietly returns the neighbour's code.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_UNCLOSEDSTARTTAG")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_UNCLOSEDSTARTTAG() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_UNCLOSEDSTARTTAG"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Property name, attribute argument and field string all read UNCLOSEDENDTAG; a rename must
    ''' change all three to keep them in step.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_UNCLOSEDENDTAG")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_UNCLOSEDENDTAG() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_UNCLOSEDENDTAG"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' UNCLOSEDSTRING continues the UNCLOSED run; as with the others, only the text after UNCLOSED
    ''' distinguishes this field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_UNCLOSEDSTRING")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_UNCLOSEDSTRING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_UNCLOSEDSTRING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' UNCLOSEDCOMMENT is looked up on each read, so a test that reads it twice gets two separate
    ''' lookups of the same field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_UNCLOSEDCOMMENT")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_UNCLOSEDCOMMENT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_UNCLOSEDCOMMENT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' UNCLOSEDDECL and BADXMLDECL both end in DECL, and a string edited at the wrong end would
    ''' land on the other field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_UNCLOSEDDECL")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_UNCLOSEDDECL() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_UNCLOSEDDECL"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' UNCLOSEDCDATA closes the run of UNCLOSED names; the next properties return to other prefixes
    ''' within the same XML_E group.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_UNCLOSEDCDATA")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_UNCLOSEDCDATA() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_UNCLOSEDCDATA"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' RESERVEDNAMESPACE is a single joined word, matched exactly as the field declares it.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_RESERVEDNAMESPACE")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_RESERVEDNAMESPACE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_RESERVEDNAMESPACE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' INVALIDENCODING is joined, while INCOMPLETE_ENCODING near the top is split. The two follow
    ''' different spelling styles, and each string must keep its own.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_INVALIDENCODING")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_INVALIDENCODING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_INVALIDENCODING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' INVALIDSWITCH, like INVALIDENCODING just above, has no underscore after INVALID, unlike
    ''' INVALID_DECIMAL and INVALID_UNICODE earlier.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_INVALIDSWITCH")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_INVALIDSWITCH() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_INVALIDSWITCH"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' BADXMLCASE is the partner of BADXMLDECL above; only the last word differs between the two
    ''' lookups.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_BADXMLCASE")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_BADXMLCASE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_BADXMLCASE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' INVALID_STANDALONE and the next property, UNEXPECTED_STANDALONE, differ only in their first
    ''' word, so a swapped string returns the other code without any error.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_INVALID_STANDALONE")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_INVALID_STANDALONE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_INVALID_STANDALONE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Both STANDALONE names use an underscore before STANDALONE, so a joined form of either would
    ''' not match the declared field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_UNEXPECTED_STANDALONE")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_UNEXPECTED_STANDALONE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_UNEXPECTED_STANDALONE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' INVALID_VERSION uses the split INVALID_ form, so the underscore must stay for the lookup to
    ''' find it.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_INVALID_VERSION")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_INVALID_VERSION() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_INVALID_VERSION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' MISSINGEQUALS is the last name in this file that carries the XML_E part.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_XML_E_MISSINGEQUALS")>
    Public Shared ReadOnly Property ERROR_SXS_XML_E_MISSINGEQUALS() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_XML_E_MISSINGEQUALS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' From here the properties read the non-XML side-by-side codes. They use the same lookup, so
    ''' the same rule applies: each string must match its field name exactly.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_PROTECTION_RECOVERY_FAILED")>
    Public Shared ReadOnly Property ERROR_SXS_PROTECTION_RECOVERY_FAILED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_PROTECTION_RECOVERY_FAILED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' PUBLIC_KEY_TOO_SHORT and INCORRECT_PUBLIC_KEY_TOKEN, further down, both contain PUBLIC_KEY
    ''' but are separate fields with separate lookups.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_PROTECTION_PUBLIC_KEY_TOO_SHORT")>
    Public Shared ReadOnly Property ERROR_SXS_PROTECTION_PUBLIC_KEY_TOO_SHORT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_PROTECTION_PUBLIC_KEY_TOO_SHORT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' CATALOG_NOT_VALID and CATALOG_FILE_MISSING, below it, share the PROTECTION_CATALOG part, so
    ''' their endings alone keep the two lookups apart.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_PROTECTION_CATALOG_NOT_VALID")>
    Public Shared ReadOnly Property ERROR_SXS_PROTECTION_CATALOG_NOT_VALID() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_PROTECTION_CATALOG_NOT_VALID"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The field name is passed through unchanged. The accessor does not read or interpret the
    ''' error value, it only hands back the SystemErrorCode the field holds.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_UNTRANSLATABLE_HRESULT")>
    Public Shared ReadOnly Property ERROR_SXS_UNTRANSLATABLE_HRESULT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_UNTRANSLATABLE_HRESULT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The four PROTECTION names are not adjacent, because UNTRANSLATABLE_HRESULT sits between
    ''' them; order here has no effect on which field each property reads.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_PROTECTION_CATALOG_FILE_MISSING")>
    Public Shared ReadOnly Property ERROR_SXS_PROTECTION_CATALOG_FILE_MISSING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_PROTECTION_CATALOG_FILE_MISSING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' MISSING_ASSEMBLY_IDENTITY_ATTRIBUTE puts MISSING first, while ASSEMBLY_MISSING below puts it
    ''' last. Both are real names, so word order matters to the match.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_MISSING_ASSEMBLY_IDENTITY_ATTRIBUTE")>
    Public Shared ReadOnly Property ERROR_SXS_MISSING_ASSEMBLY_IDENTITY_ATTRIBUTE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_MISSING_ASSEMBLY_IDENTITY_ATTRIBUTE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' INVALID_ASSEMBLY_IDENTITY_ATTRIBUTE_NAME and INVALID_IDENTITY_ATTRIBUTE_NAME, further down,
    ''' differ only by ASSEMBLY_, and dropping that word still resolves to a real field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_INVALID_ASSEMBLY_IDENTITY_ATTRIBUTE_NAME")>
    Public Shared ReadOnly Property ERROR_SXS_INVALID_ASSEMBLY_IDENTITY_ATTRIBUTE_NAME() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_INVALID_ASSEMBLY_IDENTITY_ATTRIBUTE_NAME"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ASSEMBLY_MISSING is short and close to other ASSEMBLY names, so the full string must be kept
    ''' as declared.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_ASSEMBLY_MISSING")>
    Public Shared ReadOnly Property ERROR_SXS_ASSEMBLY_MISSING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_ASSEMBLY_MISSING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' CORRUPT_ACTIVATION_STACK and the next name, CORRUPTION, share a stem but are distinct fields
    ''' with distinct strings.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_CORRUPT_ACTIVATION_STACK")>
    Public Shared ReadOnly Property ERROR_SXS_CORRUPT_ACTIVATION_STACK() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_CORRUPT_ACTIVATION_STACK"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' CORRUPTION is the bare stem, and COMPONENT_STORE_CORRUPT later uses yet another form; each
    ''' of the three is looked up only by its exact text.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_CORRUPTION")>
    Public Shared ReadOnly Property ERROR_SXS_CORRUPTION() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_CORRUPTION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' EARLY_DEACTIVATION starts a run of three DEACTIVATION names in which only the first word
    ''' differs.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_EARLY_DEACTIVATION")>
    Public Shared ReadOnly Property ERROR_SXS_EARLY_DEACTIVATION() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_EARLY_DEACTIVATION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' In the DEACTIVATION run, a string copied without editing its first word returns the
    ''' neighbouring code instead of failing.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_INVALID_DEACTIVATION")>
    Public Shared ReadOnly Property ERROR_SXS_INVALID_DEACTIVATION() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_INVALID_DEACTIVATION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' MULTIPLE_DEACTIVATION is the last of the three DEACTIVATION names; like the other two, it
    ''' shares nothing with them at run time beyond m_privateType.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_MULTIPLE_DEACTIVATION")>
    Public Shared ReadOnly Property ERROR_SXS_MULTIPLE_DEACTIVATION() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_MULTIPLE_DEACTIVATION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' PROCESS_TERMINATION_REQUESTED is read through the same shared m_privateType as every other
    ''' property here.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_PROCESS_TERMINATION_REQUESTED")>
    Public Shared ReadOnly Property ERROR_SXS_PROCESS_TERMINATION_REQUESTED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_PROCESS_TERMINATION_REQUESTED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' RELEASE_ACTIVATION_CONTEXT and the next name both contain ACTIVATION_CONTEXT, with different
    ''' text around it.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_RELEASE_ACTIVATION_CONTEXT")>
    Public Shared ReadOnly Property ERROR_SXS_RELEASE_ACTIVATION_CONTEXT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_RELEASE_ACTIVATION_CONTEXT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' SYSTEM_DEFAULT_ACTIVATION_CONTEXT_EMPTY is one of the longest strings in the file, and a
    ''' dropped character in a long literal is easy to miss until the read throws.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_SYSTEM_DEFAULT_ACTIVATION_CONTEXT_EMPTY")>
    Public Shared ReadOnly Property ERROR_SXS_SYSTEM_DEFAULT_ACTIVATION_CONTEXT_EMPTY() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_SYSTEM_DEFAULT_ACTIVATION_CONTEXT_EMPTY"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' INVALID_IDENTITY_ATTRIBUTE_VALUE and the next name end in VALUE and NAME respectively, and
    ''' that last word is the only difference between them.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_INVALID_IDENTITY_ATTRIBUTE_VALUE")>
    Public Shared ReadOnly Property ERROR_SXS_INVALID_IDENTITY_ATTRIBUTE_VALUE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_INVALID_IDENTITY_ATTRIBUTE_VALUE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' INVALID_IDENTITY_ATTRIBUTE_NAME must not be confused with the ASSEMBLY form above; both
    ''' resolve, so a mix-up returns the wrong code.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_INVALID_IDENTITY_ATTRIBUTE_NAME")>
    Public Shared ReadOnly Property ERROR_SXS_INVALID_IDENTITY_ATTRIBUTE_NAME() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_INVALID_IDENTITY_ATTRIBUTE_NAME"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' IDENTITY_DUPLICATE_ATTRIBUTE uses underscores where XML_E_DUPLICATEATTRIBUTE joins the
    ''' words, so the two strings are not interchangeable.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_IDENTITY_DUPLICATE_ATTRIBUTE")>
    Public Shared ReadOnly Property ERROR_SXS_IDENTITY_DUPLICATE_ATTRIBUTE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_IDENTITY_DUPLICATE_ATTRIBUTE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' IDENTITY_PARSE_ERROR follows the same fixed pattern of attribute, shared read-only property
    ''' and exact field string.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_IDENTITY_PARSE_ERROR")>
    Public Shared ReadOnly Property ERROR_SXS_IDENTITY_PARSE_ERROR() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_IDENTITY_PARSE_ERROR"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This name has no SXS prefix, and the lookup adds none. The string must match the field as it
    ''' is declared, even though the surrounding names share a prefix.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_MALFORMED_SUBSTITUTION_STRING")>
    Public Shared ReadOnly Property ERROR_MALFORMED_SUBSTITUTION_STRING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_MALFORMED_SUBSTITUTION_STRING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' INCORRECT_PUBLIC_KEY_TOKEN ends in TOKEN, unlike PUBLIC_KEY_TOO_SHORT earlier, and each must
    ''' keep its own ending to match.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_INCORRECT_PUBLIC_KEY_TOKEN")>
    Public Shared ReadOnly Property ERROR_SXS_INCORRECT_PUBLIC_KEY_TOKEN() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_INCORRECT_PUBLIC_KEY_TOKEN"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This is another name without the SXS prefix. As above, it is looked up exactly as written.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_UNMAPPED_SUBSTITUTION_STRING")>
    Public Shared ReadOnly Property ERROR_UNMAPPED_SUBSTITUTION_STRING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_UNMAPPED_SUBSTITUTION_STRING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ASSEMBLY_NOT_LOCKED returns SystemErrorCode like every other property in the class, so
    ''' callers can compare it directly with values obtained elsewhere.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_ASSEMBLY_NOT_LOCKED")>
    Public Shared ReadOnly Property ERROR_SXS_ASSEMBLY_NOT_LOCKED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_ASSEMBLY_NOT_LOCKED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' COMPONENT_STORE_CORRUPT ends in CORRUPT, not CORRUPTION, and the string must keep that exact
    ''' ending.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_COMPONENT_STORE_CORRUPT")>
    Public Shared ReadOnly Property ERROR_SXS_COMPONENT_STORE_CORRUPT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_COMPONENT_STORE_CORRUPT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This name also stands without the SXS prefix, and its string is used exactly as written.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_ADVANCED_INSTALLER_FAILED")>
    Public Shared ReadOnly Property ERROR_ADVANCED_INSTALLER_FAILED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_ADVANCED_INSTALLER_FAILED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This name also lacks the SXS prefix and is used exactly as written.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_XML_ENCODING_MISMATCH")>
    Public Shared ReadOnly Property ERROR_XML_ENCODING_MISMATCH() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_XML_ENCODING_MISMATCH"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' MANIFEST_IDENTITY_SAME_BUT_CONTENTS_DIFFERENT and IDENTITIES_DIFFERENT, next, both end in
    ''' DIFFERENT but share nothing else in their strings.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_MANIFEST_IDENTITY_SAME_BUT_CONTENTS_DIFFERENT")>
    Public Shared ReadOnly Property ERROR_SXS_MANIFEST_IDENTITY_SAME_BUT_CONTENTS_DIFFERENT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_MANIFEST_IDENTITY_SAME_BUT_CONTENTS_DIFFERENT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' IDENTITIES_DIFFERENT is plural, unlike the IDENTITY names earlier, and the string must keep
    ''' that form.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_IDENTITIES_DIFFERENT")>
    Public Shared ReadOnly Property ERROR_SXS_IDENTITIES_DIFFERENT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_IDENTITIES_DIFFERENT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ASSEMBLY_IS_NOT_A_DEPLOYMENT keeps its short words such as IS and A; leaving any of them out
    ''' changes which field is requested.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_ASSEMBLY_IS_NOT_A_DEPLOYMENT")>
    Public Shared ReadOnly Property ERROR_SXS_ASSEMBLY_IS_NOT_A_DEPLOYMENT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_ASSEMBLY_IS_NOT_A_DEPLOYMENT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' FILE_NOT_PART_OF_ASSEMBLY is read on demand, like every property here, with no value stored
    ''' in the accessor between reads.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_FILE_NOT_PART_OF_ASSEMBLY")>
    Public Shared ReadOnly Property ERROR_SXS_FILE_NOT_PART_OF_ASSEMBLY() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_FILE_NOT_PART_OF_ASSEMBLY"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' MANIFEST_TOO_BIG and PUBLIC_KEY_TOO_SHORT both contain TOO_, but that shared word has no
    ''' meaning to the lookup.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_MANIFEST_TOO_BIG")>
    Public Shared ReadOnly Property ERROR_SXS_MANIFEST_TOO_BIG() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_MANIFEST_TOO_BIG"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' SETTING_NOT_REGISTERED follows the same attribute, property and string pattern, and all
    ''' three must change together.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_SETTING_NOT_REGISTERED")>
    Public Shared ReadOnly Property ERROR_SXS_SETTING_NOT_REGISTERED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_SETTING_NOT_REGISTERED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' TRANSACTION_CLOSURE_INCOMPLETE is the last SXS name before two names with other prefixes.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_TRANSACTION_CLOSURE_INCOMPLETE")>
    Public Shared ReadOnly Property ERROR_SXS_TRANSACTION_CLOSURE_INCOMPLETE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_TRANSACTION_CLOSURE_INCOMPLETE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This name uses its own prefix rather than SXS. The string must still match the declared
    ''' field character for character.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SMI_PRIMITIVE_INSTALLER_FAILED")>
    Public Shared ReadOnly Property ERROR_SMI_PRIMITIVE_INSTALLER_FAILED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SMI_PRIMITIVE_INSTALLER_FAILED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This name has no group prefix at all, and the lookup relies only on the exact string.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_GENERIC_COMMAND_FAILED")>
    Public Shared ReadOnly Property ERROR_GENERIC_COMMAND_FAILED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_GENERIC_COMMAND_FAILED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' FILE_HASH_MISSING returns to the SXS prefix after two names without it; every name is
    ''' matched only by its full text, so the prefix gives no grouping.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SXS_FILE_HASH_MISSING")>
    Public Shared ReadOnly Property ERROR_SXS_FILE_HASH_MISSING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SXS_FILE_HASH_MISSING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The remaining properties read the event log codes, whose names start with EVT. They use the
    ''' same reflection lookup and cast, so a missing field or a field of the wrong type fails only
    ''' when the property is read.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_EVT_INVALID_CHANNEL_PATH")>
    Public Shared ReadOnly Property ERROR_EVT_INVALID_CHANNEL_PATH() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_EVT_INVALID_CHANNEL_PATH"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' INVALID_QUERY and INVALID_CHANNEL_PATH, above it, share the EVT_INVALID part, so only the
    ''' last word tells them apart.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_EVT_INVALID_QUERY")>
    Public Shared ReadOnly Property ERROR_EVT_INVALID_QUERY() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_EVT_INVALID_QUERY"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' PUBLISHER_METADATA_NOT_FOUND and EVENT_TEMPLATE_NOT_FOUND, next, both end in NOT_FOUND, and
    ''' a copied string keeps resolving while returning the other code.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_EVT_PUBLISHER_METADATA_NOT_FOUND")>
    Public Shared ReadOnly Property ERROR_EVT_PUBLISHER_METADATA_NOT_FOUND() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_EVT_PUBLISHER_METADATA_NOT_FOUND"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' EVENT_TEMPLATE_NOT_FOUND contains EVENT after the EVT prefix; both parts must stay as
    ''' written for the lookup to match.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_EVT_EVENT_TEMPLATE_NOT_FOUND")>
    Public Shared ReadOnly Property ERROR_EVT_EVENT_TEMPLATE_NOT_FOUND() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_EVT_EVENT_TEMPLATE_NOT_FOUND"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This is the last property in the class. A new code added after it needs its own attribute,
    ''' property and matching field string. It also needs the field to exist in SystemErrorCode, or
    ''' reading it fails at run time.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_EVT_INVALID_PUBLISHER_NAME")>
    Public Shared ReadOnly Property ERROR_EVT_INVALID_PUBLISHER_NAME() As SystemErrorCode
        Get
            ' Whether this property returns a value or throws depends only on the field named here
            ' existing in SystemErrorCode with that type.
            Return DirectCast(m_privateType.GetStaticField("ERROR_EVT_INVALID_PUBLISHER_NAME"), SystemErrorCode)
        End Get
    End Property

End Class

End Namespace
