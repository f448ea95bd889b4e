' Exposes, through a test accessor deriving from BaseShadow, a block of shared read-only
' properties. Each one fetches a single named static field from the class under test by reflection
' and hands it back typed as SystemErrorCode. Every getter follows the same path: the shared
' m_privateType looks up the field whose name is given as a string literal, CType converts the
' boxed Object it returns, and the result goes straight to the caller. Nothing is cached or
' written here, so each read repeats the lookup and reflects the field as it stands at that
' moment. The properties share no call order and can be read in any sequence.
Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

#Region "Shadows"

    ''' <summary>
    ''' The ShadowingAttribute string, the property name and the GetStaticField argument all carry
    ''' the same identifier. The lookup goes by the literal alone, so renaming the target field
    ''' without updating the literal still compiles, but the getter then fails when a test runs it.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_UNKNOWN_OPERATION"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_UNKNOWN_OPERATION() As SystemErrorCode
        Get
            ' GetStaticField returns Object, so CType is needed to give callers a SystemErrorCode
            ' they can compare directly with other values of that type. If the field held some
            ' other type, this conversion would fail at run time instead of at compile time.
            Return CType(m_privateType.GetStaticField("ERROR_DS_UNKNOWN_OPERATION"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The property is Shared and ReadOnly. Tests read the value without constructing an accessor
    ''' instance, and with no setter this accessor never writes the target's field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_INVALID_ROLE_OWNER"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_INVALID_ROLE_OWNER() As SystemErrorCode
        Get
            ' Each call performs a fresh reflection lookup with no caching. A test that reads this
            ' property inside a loop pays that cost on every iteration.
            Return CType(m_privateType.GetStaticField("ERROR_DS_INVALID_ROLE_OWNER"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Shadows hides any inherited member of the same name. A call made through the accessor type
    ''' therefore resolves to this property and not to something declared on BaseShadow.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_COULDNT_CONTACT_FSMO"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_COULDNT_CONTACT_FSMO() As SystemErrorCode
        Get
            ' The getter has no error handling. Any exception raised by the lookup or by the
            ' conversion propagates unchanged to the calling test.
            Return CType(m_privateType.GetStaticField("ERROR_DS_COULDNT_CONTACT_FSMO"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The SuppressMessageAttribute only silences a code analysis rule for this member. It has no
    ''' run-time effect and does not change what the getter returns.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CROSS_NC_DN_RENAME"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CROSS_NC_DN_RENAME() As SystemErrorCode
        Get
            ' Example: a test asserting that a method returns ERROR_DS_CROSS_NC_DN_RENAME compares
            ' that result with the value this getter reads. The assertion therefore follows the
            ' target's static field, not a constant copied into the test.
            Return CType(m_privateType.GetStaticField("ERROR_DS_CROSS_NC_DN_RENAME"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Adding a new shadow means copying this pattern and keeping the attribute string, the
    ''' property name and the field literal identical. A mismatch in the literal is caught only when
    ''' the property is read.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_MOD_SYSTEM_ONLY"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CANT_MOD_SYSTEM_ONLY() As SystemErrorCode
        Get
            ' The declared type of the property and the CType target must stay the same. Changing
            ' one without the other either fails to compile or changes what callers receive.
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_MOD_SYSTEM_ONLY"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Reading this property does not touch any other shadow in the class. Each getter depends only
    ''' on its own field in the target type.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_REPLICATOR_ONLY"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_REPLICATOR_ONLY() As SystemErrorCode
        Get
            ' The position of this block inside the region has no effect. The field is found by
            ' name, not by its order in either this file or the target class.
            Return CType(m_privateType.GetStaticField("ERROR_DS_REPLICATOR_ONLY"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' With no parameters, the result depends only on the target's field. Two reads with nothing
    ''' changing that field in between give equal values.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_OBJ_CLASS_NOT_DEFINED"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_OBJ_CLASS_NOT_DEFINED() As SystemErrorCode
        Get
            ' If the target class drops this field, only tests that read this property fail, and
            ' they fail at the point of reading. Other shadows in the block keep working.
            Return CType(m_privateType.GetStaticField("ERROR_DS_OBJ_CLASS_NOT_DEFINED"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The attribute records which member of the target this shadow stands in for. Here that is the
    ''' static field named in the same literal the getter passes to the lookup.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_OBJ_CLASS_NOT_SUBCLASS"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_OBJ_CLASS_NOT_SUBCLASS() As SystemErrorCode
        Get
            ' The conversion unwraps the Object produced by reflection. Callers never see the
            ' boxed form, only a typed SystemErrorCode.
            Return CType(m_privateType.GetStaticField("ERROR_DS_OBJ_CLASS_NOT_SUBCLASS"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This is a static-field read, so no target instance is involved. The value is the one the
    ''' target type holds, shared by all code that reads that field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NAME_REFERENCE_INVALID"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_NAME_REFERENCE_INVALID() As SystemErrorCode
        Get
            ' The literal is the only link between this getter and the target's field. Searches
            ' for the field by symbol will not find this usage, so text search is needed when
            ' renaming.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NAME_REFERENCE_INVALID"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Because ERROR_DS_CROSS_REF_EXISTS is read live, a test sees a change made to the target's
    ''' field during the run. It does not keep a snapshot taken when the accessor type loaded.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CROSS_REF_EXISTS"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CROSS_REF_EXISTS() As SystemErrorCode
        Get
            ' All getters in this file funnel through the same m_privateType. That object must
            ' already refer to the target type before any of these properties can succeed.
            Return CType(m_privateType.GetStaticField("ERROR_DS_CROSS_REF_EXISTS"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The name ERROR_DS_CANT_DEL_MASTER_CROSSREF appears three times in this block. All three
    ''' copies must change together if the target's field is renamed.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_DEL_MASTER_CROSSREF"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CANT_DEL_MASTER_CROSSREF() As SystemErrorCode
        Get
            ' The getter returns directly from the conversion. There is no fallback value, so a
            ' failed lookup never silently yields a default SystemErrorCode.
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_DEL_MASTER_CROSSREF"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This shadow, like the rest, gives tests typed access to a field they could not otherwise
    ''' name from outside the target class.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_SUBTREE_NOTIFY_NOT_NC_HEAD"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_SUBTREE_NOTIFY_NOT_NC_HEAD() As SystemErrorCode
        Get
            ' A misspelled literal here would not be reported by the compiler, since the argument
            ' is just a string. It surfaces only as a run-time failure in whichever test first
            ' reads the property.
            Return CType(m_privateType.GetStaticField("ERROR_DS_SUBTREE_NOTIFY_NOT_NC_HEAD"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Reads of this property have no side effects on the target. The getter only queries the field
    ''' and never invokes target methods.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NOTIFY_FILTER_TOO_COMPLEX"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_NOTIFY_FILTER_TOO_COMPLEX() As SystemErrorCode
        Get
            ' The result type lets tests use ordinary equality with other SystemErrorCode values.
            ' For example, a returned code can be compared against this property in an assertion
            ' without any further casting.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NOTIFY_FILTER_TOO_COMPLEX"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Several adjacent shadows share a DUP prefix, but each reads its own field. Nothing in the
    ''' accessor relates them to one another.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DUP_RDN"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DUP_RDN() As SystemErrorCode
        Get
            ' If two tests read this property concurrently, each performs its own lookup. There is
            ' no shared mutable state in the getter for them to contend over.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DUP_RDN"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The attribute and the literal both name ERROR_DS_DUP_OID. Tooling that regenerates accessors
    ''' keys on the attribute, while the getter keys on the literal.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DUP_OID"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DUP_OID() As SystemErrorCode
        Get
            ' The same CType pattern is used by every getter here. A change to how the value is
            ' converted would need to be applied to each property in the region.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DUP_OID"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This property is available without any setup beyond the type's own shared state. A test can
    ''' read it as its first action.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DUP_MAPI_ID"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DUP_MAPI_ID() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DUP_MAPI_ID"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Shadows are listed one after another with no grouping logic. Reordering them changes nothing
    ''' at run time.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DUP_SCHEMA_ID_GUID"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DUP_SCHEMA_ID_GUID() As SystemErrorCode
        Get
            ' The getter reads the field each time rather than storing it. Assigning a new value
            ' to the target field in a test setup step is therefore visible on the next read.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DUP_SCHEMA_ID_GUID"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Renaming the property alone breaks tests that call it by its old name. Renaming the literal
    ''' alone breaks the lookup, so the two must move together.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DUP_LDAP_DISPLAY_NAME"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DUP_LDAP_DISPLAY_NAME() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DUP_LDAP_DISPLAY_NAME"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' As with the other getters, there is no validation of the returned value. Whatever the field
    ''' holds after conversion is what the caller receives.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_SEMANTIC_ATT_TEST"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_SEMANTIC_ATT_TEST() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_SEMANTIC_ATT_TEST"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The ShadowingAttribute argument is a plain string, not a symbol reference. Keeping it equal
    ''' to the property name is a convention this file follows throughout.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_SYNTAX_MISMATCH"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_SYNTAX_MISMATCH() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_SYNTAX_MISMATCH"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' A test that needs ERROR_DS_EXISTS_IN_MUST_HAVE reads it here instead of hard-coding a value.
    ''' If the target's field changes, expectations built on this property follow automatically.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_EXISTS_IN_MUST_HAVE"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_EXISTS_IN_MUST_HAVE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_EXISTS_IN_MUST_HAVE"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This property and its MUST_HAVE neighbour are independent lookups. Reading one does not load
    ''' or validate the other.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_EXISTS_IN_MAY_HAVE"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_EXISTS_IN_MAY_HAVE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_EXISTS_IN_MAY_HAVE"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Each access resolves the field afresh through m_privateType. The accessor does not hold a
    ''' reference to the field metadata between calls.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NONEXISTENT_MAY_HAVE"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_NONEXISTENT_MAY_HAVE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NONEXISTENT_MAY_HAVE"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The getter's only work is the lookup and the conversion. Any cost or failure comes from
    ''' those two steps.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NONEXISTENT_MUST_HAVE"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_NONEXISTENT_MUST_HAVE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NONEXISTENT_MUST_HAVE"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' A test reading ERROR_DS_AUX_CLS_TEST_FAIL gets exactly the target's field value, converted.
    ''' No mapping or translation is applied on the way.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_AUX_CLS_TEST_FAIL"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_AUX_CLS_TEST_FAIL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_AUX_CLS_TEST_FAIL"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Because the property is Shared, there is a single value per target type. It is not a
    ''' per-accessor-instance copy.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NONEXISTENT_POSS_SUP"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_NONEXISTENT_POSS_SUP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NONEXISTENT_POSS_SUP"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' If the target type is not loaded or cannot be reflected, every getter in this block fails
    ''' the same way, since each relies on the same m_privateType.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_SUB_CLS_TEST_FAIL"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_SUB_CLS_TEST_FAIL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_SUB_CLS_TEST_FAIL"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The literal here matches the property name exactly. Keeping that one-to-one correspondence
    ''' is what lets a reader map each shadow to its field at a glance.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_BAD_RDN_ATT_ID_SYNTAX"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_BAD_RDN_ATT_ID_SYNTAX() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_BAD_RDN_ATT_ID_SYNTAX"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This is one of several EXISTS_IN shadows. Each targets a separate static field, and none
    ''' falls back to another when its own lookup fails.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_EXISTS_IN_AUX_CLS"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_EXISTS_IN_AUX_CLS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_EXISTS_IN_AUX_CLS"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The getter never writes to the target. Tests that need to change the field must do so
    ''' through other means, since this property has no setter.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_EXISTS_IN_SUB_CLS"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_EXISTS_IN_SUB_CLS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_EXISTS_IN_SUB_CLS"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' As elsewhere, the result is produced by conversion from Object. A field of an unexpected
    ''' type would make this line throw instead of returning.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_EXISTS_IN_POSS_SUP"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_EXISTS_IN_POSS_SUP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_EXISTS_IN_POSS_SUP"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Tests can pass this property wherever a SystemErrorCode is expected, such as an
    ''' expected-value argument in an assertion.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_RECALCSCHEMA_FAILED"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_RECALCSCHEMA_FAILED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_RECALCSCHEMA_FAILED"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The shadow is keyed purely by the field name in the literal. Its textual position between
    ''' neighbouring codes carries no meaning.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_TREE_DELETE_NOT_FINISHED"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_TREE_DELETE_NOT_FINISHED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_TREE_DELETE_NOT_FINISHED"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Reading ERROR_DS_CANT_DELETE performs one lookup and one conversion. Nothing else happens,
    ''' so the call is repeatable without consequences.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_DELETE"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CANT_DELETE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_DELETE"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The three identical names in this block form the contract between accessor and target.
    ''' Breaking any one of them breaks the shadow.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_ATT_SCHEMA_REQ_ID"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_ATT_SCHEMA_REQ_ID() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ATT_SCHEMA_REQ_ID"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This getter, like its neighbours, relies on the target exposing a static field of this name.
    ''' An instance field of the same name would not satisfy GetStaticField.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_BAD_ATT_SCHEMA_SYNTAX"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_BAD_ATT_SCHEMA_SYNTAX() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_BAD_ATT_SCHEMA_SYNTAX"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Failures here come only from the reflection call or the cast. There is no branching that
    ''' could return a different field's value.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_CACHE_ATT"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CANT_CACHE_ATT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_CACHE_ATT"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This shadow is independent of the CANT_CACHE_ATT shadow just above. The two read separate
    ''' fields even though their names differ by one word.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_CACHE_CLASS"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CANT_CACHE_CLASS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_CACHE_CLASS"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Each read reflects the current field value. If a test modifies the target's shared state,
    ''' later reads of this property see the change.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_REMOVE_ATT_CACHE"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CANT_REMOVE_ATT_CACHE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_REMOVE_ATT_CACHE"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The literal duplicates the property name by design. A find-and-replace on the name should
    ''' cover the attribute, the property and this argument together.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_REMOVE_CLASS_CACHE"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CANT_REMOVE_CLASS_CACHE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_REMOVE_CLASS_CACHE"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' A caller receives a SystemErrorCode and never the boxed Object. That keeps test code free of
    ''' its own casts.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_RETRIEVE_DN"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CANT_RETRIEVE_DN() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_RETRIEVE_DN"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' No default is supplied if the field cannot be found. The exception from the lookup reaches
    ''' the test directly, which makes a stale name easy to spot.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_MISSING_SUPREF"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_MISSING_SUPREF() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_MISSING_SUPREF"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This property can be read from any test without an accessor instance. The Shared modifier
    ''' ties it to the type rather than to an object.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_RETRIEVE_INSTANCE"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CANT_RETRIEVE_INSTANCE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_RETRIEVE_INSTANCE"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The getter treats the target's field as the single source of truth. Tests comparing against
    ''' ERROR_DS_CODE_INCONSISTENCY stay consistent with it.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CODE_INCONSISTENCY"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CODE_INCONSISTENCY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CODE_INCONSISTENCY"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Like every shadow here, this one is read-only. Tests cannot use it to inject a different
    ''' value into the target.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DATABASE_ERROR"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DATABASE_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DATABASE_ERROR"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The lookup string and the attribute string are separate literals. Both must be updated if
    ''' the field name changes, because nothing checks that they agree.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_GOVERNSID_MISSING"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_GOVERNSID_MISSING() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_GOVERNSID_MISSING"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Reading this property has the same cost as any other in the file: one reflection lookup
    ''' followed by one conversion.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_MISSING_EXPECTED_ATT"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_MISSING_EXPECTED_ATT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_MISSING_EXPECTED_ATT"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Tests that build expectations from this property avoid duplicating the target's value. A
    ''' change in the target therefore needs no matching edit in those tests.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NCNAME_MISSING_CR_REF"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_NCNAME_MISSING_CR_REF() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NCNAME_MISSING_CR_REF"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The conversion target matches the declared return type. Keeping them equal is what allows
    ''' the getter to compile under strict typing.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_SECURITY_CHECKING_ERROR"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_SECURITY_CHECKING_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_SECURITY_CHECKING_ERROR"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' No state from earlier reads influences this one. Each call starts from the name in the
    ''' literal and ends with the converted value.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_SCHEMA_NOT_LOADED"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_SCHEMA_NOT_LOADED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_SCHEMA_NOT_LOADED"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This shadow covers a single field. Any related codes are reached through their own
    ''' properties, never through this one.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_SCHEMA_ALLOC_FAILED"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_SCHEMA_ALLOC_FAILED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_SCHEMA_ALLOC_FAILED"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The attribute names the shadowed member for the test tooling. The getter body does not read
    ''' the attribute, so the two can drift apart if edited separately.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_ATT_SCHEMA_REQ_SYNTAX"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_ATT_SCHEMA_REQ_SYNTAX() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ATT_SCHEMA_REQ_SYNTAX"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_DS_GCVERIFY_ERROR is fetched on demand. Nothing is computed or stored when the
    ''' accessor type is first used.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_GCVERIFY_ERROR"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_GCVERIFY_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_GCVERIFY_ERROR"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' If the field's type changed in the target, this getter would still compile. The mismatch
    ''' would show up only as a conversion failure at run time.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_SCHEMA_MISMATCH"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DRA_SCHEMA_MISMATCH() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_SCHEMA_MISMATCH"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The FIND shadows that start here each read a different field. A failure in one does not
    ''' prevent the others from succeeding.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_FIND_DSA_OBJ"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CANT_FIND_DSA_OBJ() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_FIND_DSA_OBJ"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Tests reading this property see the target's static value directly. No intermediate copy
    ''' exists in the accessor.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_FIND_EXPECTED_NC"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CANT_FIND_EXPECTED_NC() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_FIND_EXPECTED_NC"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The getter is a straight pass-through of the field. Any behaviour attached to the value
    ''' lives in the target type, not here.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_FIND_NC_IN_CACHE"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CANT_FIND_NC_IN_CACHE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_FIND_NC_IN_CACHE"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Calling this property repeatedly is harmless. It only reads, and each read returns the
    ''' field's value at that time.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_RETRIEVE_CHILD"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CANT_RETRIEVE_CHILD() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_RETRIEVE_CHILD"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' As throughout the region, the name in the literal must exist as a static field on the target
    ''' for the call to succeed.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_SECURITY_ILLEGAL_MODIFY"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_SECURITY_ILLEGAL_MODIFY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_SECURITY_ILLEGAL_MODIFY"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The property has no parameters and no overloads. Tests name it directly, and the compiler
    ''' checks that name even though it cannot check the literal.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_REPLACE_HIDDEN_REC"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CANT_REPLACE_HIDDEN_REC() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_REPLACE_HIDDEN_REC"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This block follows the identical three-name pattern. Adding or removing shadows elsewhere
    ''' does not affect it.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_BAD_HIERARCHY_FILE"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_BAD_HIERARCHY_FILE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_BAD_HIERARCHY_FILE"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The long field name is passed verbatim to the lookup. Any truncation or typo in the literal
    ''' would stop the field from being found.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_BUILD_HIERARCHY_TABLE_FAILED"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_BUILD_HIERARCHY_TABLE_FAILED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_BUILD_HIERARCHY_TABLE_FAILED"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Because nothing is cached, the first read and later reads behave the same. There is no
    ''' warm-up state to account for in tests.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CONFIG_PARAM_MISSING"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_CONFIG_PARAM_MISSING() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CONFIG_PARAM_MISSING"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Each getter in this file is self-contained. Reading ERROR_DS_COUNTING_AB_INDICES_FAILED
    ''' requires no earlier call to any other member.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_COUNTING_AB_INDICES_FAILED"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_COUNTING_AB_INDICES_FAILED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_COUNTING_AB_INDICES_FAILED"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The conversion yields the same type as every other shadow in the class. Values from
    ''' different properties can therefore be compared with one another directly.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_HIERARCHY_TABLE_MALLOC_FAILED"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_HIERARCHY_TABLE_MALLOC_FAILED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_HIERARCHY_TABLE_MALLOC_FAILED"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Tests asserting on ERROR_DS_INTERNAL_FAILURE read it here so the expected value stays tied
    ''' to the target's field definition.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_INTERNAL_FAILURE"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_INTERNAL_FAILURE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_INTERNAL_FAILURE"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The getter never substitutes a fallback value. If the field is missing, the test fails
    ''' loudly instead of comparing against a wrong default.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_UNKNOWN_ERROR"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_UNKNOWN_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_UNKNOWN_ERROR"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This property, like the others, exposes a field the test project could not otherwise reach
    ''' by name from outside the target type.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_ROOT_REQUIRES_CLASS_TOP"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_ROOT_REQUIRES_CLASS_TOP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ROOT_REQUIRES_CLASS_TOP"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The FSMO-related shadows here are separate lookups. Their shared wording implies no grouping
    ''' in the code.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_REFUSING_FSMO_ROLES"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_REFUSING_FSMO_ROLES() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_REFUSING_FSMO_ROLES"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The read happens when the property is accessed, not when the class loads. Tests that never
    ''' touch this property never trigger its lookup.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_MISSING_FSMO_SETTINGS"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_MISSING_FSMO_SETTINGS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_MISSING_FSMO_SETTINGS"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Keeping the literal in step with the target field is the only maintenance this getter needs.
    ''' Its body has no other logic to update.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_UNABLE_TO_SURRENDER_ROLES"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_UNABLE_TO_SURRENDER_ROLES() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_UNABLE_TO_SURRENDER_ROLES"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The DRA shadows that begin here follow the same pattern as the rest. Each one reads exactly
    ''' one static field by its own name.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_GENERIC"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DRA_GENERIC() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_GENERIC"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The value returned is whatever the target's field holds, converted to SystemErrorCode. No
    ''' range check is applied by the accessor.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_INVALID_PARAMETER"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DRA_INVALID_PARAMETER() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_INVALID_PARAMETER"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Concurrent reads of ERROR_DS_DRA_BUSY do not interfere with each other. The getter holds no
    ''' state between calls that could be shared.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_BUSY"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DRA_BUSY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_BUSY"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Renaming this property would require updating the attribute string as well, so that the
    ''' tooling still links the shadow to the right member.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_BAD_DN"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DRA_BAD_DN() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_BAD_DN"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This getter differs from ERROR_DS_DRA_BAD_DN only in the name it looks up. The mechanism is
    ''' identical.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_BAD_NC"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DRA_BAD_NC() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_BAD_NC"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Tests can rely on this property reflecting the target's current value. Nothing in the
    ''' accessor pins an earlier one.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_DN_EXISTS"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DRA_DN_EXISTS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_DN_EXISTS"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exceptions from the lookup or the conversion are not wrapped. A test sees the original
    ''' failure, which keeps diagnosis direct.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_INTERNAL_ERROR"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DRA_INTERNAL_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_INTERNAL_ERROR"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' As with its neighbours, the field must be static on the target. A non-shared member of this
    ''' name would not be found by GetStaticField.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_INCONSISTENT_DIT"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DRA_INCONSISTENT_DIT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_INCONSISTENT_DIT"),SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This is the last shadow in the region. Any new shadow added after it must repeat the same
    ''' name in the attribute, the property and the lookup literal.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_CONNECTION_FAILED"),  _
     System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Security", "CA2122")>  _
    Public Shared Shadows ReadOnly Property ERROR_DS_DRA_CONNECTION_FAILED() As SystemErrorCode
        Get
            ' The final getter uses the same conversion as all the others. Changing how values are
            ' converted here alone would make this property inconsistent with the rest of the
            ' class.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_CONNECTION_FAILED"),SystemErrorCode)
        End Get
    End Property


#End Region


End Class
End Namespace
