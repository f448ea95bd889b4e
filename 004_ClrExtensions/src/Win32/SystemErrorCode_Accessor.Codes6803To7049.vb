' Gives test code a fixed set of shared, read-only SystemErrorCode properties, each reading the
' static field of the same name from the type held in m_privateType. A read passes one string to
' GetStaticField, receives an Object and converts it to SystemErrorCode before returning it to the
' test. m_privateType is the only state the getters share. It must refer to an object before the
' first read, because a member call on Nothing throws NullReferenceException. The getters do not
' call one another, so no order of reads is required.
Option Explicit On
Option Infer Off
Option Strict On

Imports Microsoft.VisualStudio.TestTools.UnitTesting
Imports System.Diagnostics.CodeAnalysis

Imports ClrExtensions.Win32

Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
    Inherits BaseShadow
#Region "Shadow"
#End Region

#Region "Shadowed Property: ERROR_DIRECTORY_NOT_RM"
    ''' <summary>
    ''' The attribute argument, the property name and the string passed to GetStaticField are the
    ''' same text here and in every region below. The lookup is by that string alone, so renaming
    ''' the property or the target field without changing the string is not caught by the compiler.
    ''' The mismatch only shows up when a test reads the property.
    ''' </summary>
    <ShadowingAttribute("ERROR_DIRECTORY_NOT_RM")> _
    Public Shared ReadOnly Property ERROR_DIRECTORY_NOT_RM() As SystemErrorCode
        Get
            ' GetStaticField finds the field by name through reflection on every call, and nothing
            ' is cached. A test therefore gets the field's value at the moment of the read, and a
            ' name that no longer exists fails at run time rather than at build time.
            ' GetStaticField returns Object, so Option Strict On forces the explicit CType. If the
            ' field holds something that cannot be converted to SystemErrorCode, the read fails
            ' inside this getter.
            Return CType(m_privateType.GetStaticField("ERROR_DIRECTORY_NOT_RM"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_TRANSACTIONS_UNSUPPORTED_REMOTE"
    ''' <summary>
    ''' To add another code, copy one whole region and change the name in the attribute, the
    ''' property and the GetStaticField string together. The regions do not depend on each other, so
    ''' their order does not matter and any one can be removed alone.
    ''' </summary>
    <ShadowingAttribute("ERROR_TRANSACTIONS_UNSUPPORTED_REMOTE")> _
    Public Shared ReadOnly Property ERROR_TRANSACTIONS_UNSUPPORTED_REMOTE() As SystemErrorCode
        Get
            ' The property is Shared and has no setter, so tests can only read the shadowed field
            ' through it. Changing the field would have to go through m_privateType directly.
            Return CType(m_privateType.GetStaticField("ERROR_TRANSACTIONS_UNSUPPORTED_REMOTE"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_LOG_RESIZE_INVALID_SIZE"
    ''' <summary>
    ''' The underscore at the end continues the declaration, so the attribute is applied to the
    ''' property on the next line rather than standing on its own.
    ''' </summary>
    <ShadowingAttribute("ERROR_LOG_RESIZE_INVALID_SIZE")> _
    Public Shared ReadOnly Property ERROR_LOG_RESIZE_INVALID_SIZE() As SystemErrorCode
        Get
            ' There is no Try block, so any exception raised inside GetStaticField reaches the
            ' calling test unchanged and fails it at this read.
            Return CType(m_privateType.GetStaticField("ERROR_LOG_RESIZE_INVALID_SIZE"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_OBJECT_NO_LONGER_EXISTS"
    ''' <summary>
    ''' Because the property is Shared, a test reads it on the class itself, as
    ''' SystemErrorCode_Accessor.ERROR_OBJECT_NO_LONGER_EXISTS, without creating an accessor
    ''' instance first.
    ''' </summary>
    <ShadowingAttribute("ERROR_OBJECT_NO_LONGER_EXISTS")> _
    Public Shared ReadOnly Property ERROR_OBJECT_NO_LONGER_EXISTS() As SystemErrorCode
        Get
            ' A test that reads this value many times repeats the reflection lookup on each read.
            ' Storing it once in a local variable does the lookup a single time.
            Return CType(m_privateType.GetStaticField("ERROR_OBJECT_NO_LONGER_EXISTS"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_STREAM_MINIVERSION_NOT_FOUND"
    ''' <summary>
    ''' Names with a long shared prefix are easy to swap. This one and
    ''' ERROR_STREAM_MINIVERSION_NOT_VALID below differ only in their last word.
    ''' </summary>
    <ShadowingAttribute("ERROR_STREAM_MINIVERSION_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_STREAM_MINIVERSION_NOT_FOUND() As SystemErrorCode
        Get
            ' If this string said NOT_VALID instead of NOT_FOUND, the code would still compile,
            ' and the property would quietly return the other field's value.
            Return CType(m_privateType.GetStaticField("ERROR_STREAM_MINIVERSION_NOT_FOUND"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_STREAM_MINIVERSION_NOT_VALID"
    ''' <summary>
    ''' The compiler rejects a second property with this name anywhere in the class, but nothing
    ''' rejects two getters that pass the same string.
    ''' </summary>
    <ShadowingAttribute("ERROR_STREAM_MINIVERSION_NOT_VALID")> _
    Public Shared ReadOnly Property ERROR_STREAM_MINIVERSION_NOT_VALID() As SystemErrorCode
        Get
            ' If this line were pasted into a new region and the string left unedited, two
            ' properties would both return this one field.
            Return CType(m_privateType.GetStaticField("ERROR_STREAM_MINIVERSION_NOT_VALID"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_MINIVERSION_INACCESSIBLE_FROM_SPECIFIED_TRANSACTION"
    ''' <summary>
    ''' At this length, both the property name and the string are typed out in full. Any shortened
    ''' form in either place breaks the match with the field.
    ''' </summary>
    <ShadowingAttribute("ERROR_MINIVERSION_INACCESSIBLE_FROM_SPECIFIED_TRANSACTION")> _
    Public Shared ReadOnly Property ERROR_MINIVERSION_INACCESSIBLE_FROM_SPECIFIED_TRANSACTION() As SystemErrorCode
        Get
            ' The string is passed exactly as written, with no trimming, so a stray space or a
            ' changed character makes the lookup miss the field.
            Return CType(m_privateType.GetStaticField("ERROR_MINIVERSION_INACCESSIBLE_FROM_SPECIFIED_TRANSACTION"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CANT_OPEN_MINIVERSION_WITH_MODIFY_INTENT"
    ''' <summary>
    ''' The #Region label is plain text for the editor. Changing it does not affect the lookup, and
    ''' a stale label left after a rename goes unnoticed.
    ''' </summary>
    <ShadowingAttribute("ERROR_CANT_OPEN_MINIVERSION_WITH_MODIFY_INTENT")> _
    Public Shared ReadOnly Property ERROR_CANT_OPEN_MINIVERSION_WITH_MODIFY_INTENT() As SystemErrorCode
        Get
            ' Reading the property leaves the target field unchanged; the getter only fetches the
            ' value and converts it.
            Return CType(m_privateType.GetStaticField("ERROR_CANT_OPEN_MINIVERSION_WITH_MODIFY_INTENT"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CANT_CREATE_MORE_STREAM_MINIVERSIONS"
    ''' <summary>
    ''' Removing this region breaks only the tests that name this property, and those fail at
    ''' compile time rather than at run time.
    ''' </summary>
    <ShadowingAttribute("ERROR_CANT_CREATE_MORE_STREAM_MINIVERSIONS")> _
    Public Shared ReadOnly Property ERROR_CANT_CREATE_MORE_STREAM_MINIVERSIONS() As SystemErrorCode
        Get
            ' The continuation after the comma keeps both CType arguments in one statement, with
            ' the target type on the second line.
            Return CType(m_privateType.GetStaticField("ERROR_CANT_CREATE_MORE_STREAM_MINIVERSIONS"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_REMOTE_FILE_VERSION_MISMATCH"
    ''' <summary>
    ''' The getter reads m_privateType but never reassigns it, so running this property has no
    ''' effect on any other getter in the class.
    ''' </summary>
    <ShadowingAttribute("ERROR_REMOTE_FILE_VERSION_MISMATCH")> _
    Public Shared ReadOnly Property ERROR_REMOTE_FILE_VERSION_MISMATCH() As SystemErrorCode
        Get
            ' If m_privateType is Nothing when this runs, the member call throws
            ' NullReferenceException before any field lookup takes place.
            Return CType(m_privateType.GetStaticField("ERROR_REMOTE_FILE_VERSION_MISMATCH"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_HANDLE_NO_LONGER_VALID"
    ''' <summary>
    ''' To rename this member, change the attribute text, the property name and the lookup string
    ''' together. Changing only the property name still compiles.
    ''' </summary>
    <ShadowingAttribute("ERROR_HANDLE_NO_LONGER_VALID")> _
    Public Shared ReadOnly Property ERROR_HANDLE_NO_LONGER_VALID() As SystemErrorCode
        Get
            ' The conversion target is the declared return type of the property. Using a different
            ' type in CType would cause a compile error under Option Strict On, not a run-time
            ' error.
            Return CType(m_privateType.GetStaticField("ERROR_HANDLE_NO_LONGER_VALID"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_NO_TXF_METADATA"
    ''' <summary>
    ''' Short names such as this one can also differ from a neighbour by a single word. Compare
    ''' ERROR_TXF_METADATA_ALREADY_PRESENT further down.
    ''' </summary>
    <ShadowingAttribute("ERROR_NO_TXF_METADATA")> _
    Public Shared ReadOnly Property ERROR_NO_TXF_METADATA() As SystemErrorCode
        Get
            ' Swapping this string with ERROR_TXF_METADATA_ALREADY_PRESENT would compile and make
            ' each property return the other's value. No test would fail unless it checked the
            ' actual value.
            Return CType(m_privateType.GetStaticField("ERROR_NO_TXF_METADATA"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_LOG_CORRUPTION_DETECTED"
    ''' <summary>
    ''' Each getter returns only the value stored in the named field. It does not check that the
    ''' value belongs to this group of codes or differs from the values of the other fields.
    ''' </summary>
    <ShadowingAttribute("ERROR_LOG_CORRUPTION_DETECTED")> _
    Public Shared ReadOnly Property ERROR_LOG_CORRUPTION_DETECTED() As SystemErrorCode
        Get
            ' The getter adds no logic around the lookup, so the value a test sees here is exactly
            ' what the target field holds once it is converted.
            Return CType(m_privateType.GetStaticField("ERROR_LOG_CORRUPTION_DETECTED"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CANT_RECOVER_WITH_HANDLE_OPEN"
    ''' <summary>
    ''' A test comparing two of these properties gets reflection-based reads on both sides of the
    ''' comparison, so each side can fail on its own.
    ''' </summary>
    <ShadowingAttribute("ERROR_CANT_RECOVER_WITH_HANDLE_OPEN")> _
    Public Shared ReadOnly Property ERROR_CANT_RECOVER_WITH_HANDLE_OPEN() As SystemErrorCode
        Get
            ' The result is not compared with or checked against any other field, so a duplicate
            ' value in the target stays invisible at this point.
            Return CType(m_privateType.GetStaticField("ERROR_CANT_RECOVER_WITH_HANDLE_OPEN"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_RM_DISCONNECTED"
    ''' <summary>
    ''' ERROR_RM_DISCONNECTED and ERROR_RM_ALREADY_STARTED below share the ERROR_RM_ prefix. Check
    ''' the suffix when copying either region.
    ''' </summary>
    <ShadowingAttribute("ERROR_RM_DISCONNECTED")> _
    Public Shared ReadOnly Property ERROR_RM_DISCONNECTED() As SystemErrorCode
        Get
            ' If the target field is renamed, this string is the place to change. The property
            ' name can stay as it is, but the attribute text should follow the string.
            Return CType(m_privateType.GetStaticField("ERROR_RM_DISCONNECTED"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_ENLISTMENT_NOT_SUPERIOR"
    ''' <summary>
    ''' The attribute only labels the property. The getter uses its own string literal, not the
    ''' attribute's, to find the field.
    ''' </summary>
    <ShadowingAttribute("ERROR_ENLISTMENT_NOT_SUPERIOR")> _
    Public Shared ReadOnly Property ERROR_ENLISTMENT_NOT_SUPERIOR() As SystemErrorCode
        Get
            ' Because of that, fixing the attribute text alone does not fix a failing read. The
            ' literal in this call must change as well.
            Return CType(m_privateType.GetStaticField("ERROR_ENLISTMENT_NOT_SUPERIOR"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_RECOVERY_NOT_NEEDED"
    ''' <summary>
    ''' Like the others, this getter takes no arguments and needs no setup other than m_privateType
    ''' being assigned.
    ''' </summary>
    <ShadowingAttribute("ERROR_RECOVERY_NOT_NEEDED")> _
    Public Shared ReadOnly Property ERROR_RECOVERY_NOT_NEEDED() As SystemErrorCode
        Get
            ' Each read performs a new lookup, so two reads of this property within one test are
            ' two separate reflection calls.
            Return CType(m_privateType.GetStaticField("ERROR_RECOVERY_NOT_NEEDED"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_RM_ALREADY_STARTED"
    ''' <summary>
    ''' Placing this region elsewhere in the class changes nothing at run time, since the lookup
    ''' depends only on the string.
    ''' </summary>
    <ShadowingAttribute("ERROR_RM_ALREADY_STARTED")> _
    Public Shared ReadOnly Property ERROR_RM_ALREADY_STARTED() As SystemErrorCode
        Get
            ' The value comes back as Object and CType unboxes or converts it. Any conversion
            ' failure is reported from this getter, not from the test line that called it.
            Return CType(m_privateType.GetStaticField("ERROR_RM_ALREADY_STARTED"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_FILE_IDENTITY_NOT_PERSISTENT"
    ''' <summary>
    ''' This property name ends in a single distinguishing word, PERSISTENT, so a partial copy of a
    ''' neighbouring name would produce a different field.
    ''' </summary>
    <ShadowingAttribute("ERROR_FILE_IDENTITY_NOT_PERSISTENT")> _
    Public Shared ReadOnly Property ERROR_FILE_IDENTITY_NOT_PERSISTENT() As SystemErrorCode
        Get
            ' A misspelled string here fails only when this property is read. Tests that never
            ' touch ERROR_FILE_IDENTITY_NOT_PERSISTENT will still pass.
            Return CType(m_privateType.GetStaticField("ERROR_FILE_IDENTITY_NOT_PERSISTENT"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CANT_BREAK_TRANSACTIONAL_DEPENDENCY"
    ''' <summary>
    ''' The ERROR_CANT_ names in this class differ only after the prefix. Compare CANT_BREAK,
    ''' CANT_CROSS and CANT_RECOVER when editing.
    ''' </summary>
    <ShadowingAttribute("ERROR_CANT_BREAK_TRANSACTIONAL_DEPENDENCY")> _
    Public Shared ReadOnly Property ERROR_CANT_BREAK_TRANSACTIONAL_DEPENDENCY() As SystemErrorCode
        Get
            ' Searching the code for this string finds the lookup, but a search on the property
            ' name finds both the declaration and every test that uses it.
            Return CType(m_privateType.GetStaticField("ERROR_CANT_BREAK_TRANSACTIONAL_DEPENDENCY"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CANT_CROSS_RM_BOUNDARY"
    ''' <summary>
    ''' Public visibility lets any test in the assembly read this property. The underlying field's
    ''' own visibility does not limit access through this path.
    ''' </summary>
    <ShadowingAttribute("ERROR_CANT_CROSS_RM_BOUNDARY")> _
    Public Shared ReadOnly Property ERROR_CANT_CROSS_RM_BOUNDARY() As SystemErrorCode
        Get
            ' The lookup goes through m_privateType, not through direct member access, so it
            ' reaches the field even when that field is not visible to the test code.
            Return CType(m_privateType.GetStaticField("ERROR_CANT_CROSS_RM_BOUNDARY"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_TXF_DIR_NOT_EMPTY"
    ''' <summary>
    ''' ERROR_TXF_DIR_NOT_EMPTY, ERROR_TXF_ATTRIBUTE_CORRUPT and ERROR_TXF_METADATA_ALREADY_PRESENT
    ''' form a group of similar names, so confirm the suffix on each copy.
    ''' </summary>
    <ShadowingAttribute("ERROR_TXF_DIR_NOT_EMPTY")> _
    Public Shared ReadOnly Property ERROR_TXF_DIR_NOT_EMPTY() As SystemErrorCode
        Get
            ' Only one argument, the name, is passed, so the field must be static on the type
            ' m_privateType refers to. An instance field of that name would not be reached this
            ' way.
            Return CType(m_privateType.GetStaticField("ERROR_TXF_DIR_NOT_EMPTY"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_INDOUBT_TRANSACTIONS_EXIST"
    ''' <summary>
    ''' Adding a getter for a field that does not exist still compiles. The first test that reads it
    ''' is where the error appears.
    ''' </summary>
    <ShadowingAttribute("ERROR_INDOUBT_TRANSACTIONS_EXIST")> _
    Public Shared ReadOnly Property ERROR_INDOUBT_TRANSACTIONS_EXIST() As SystemErrorCode
        Get
            ' Because the return type is fixed, tests can compare the result with other
            ' SystemErrorCode values without a conversion of their own.
            Return CType(m_privateType.GetStaticField("ERROR_INDOUBT_TRANSACTIONS_EXIST"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_TM_VOLATILE"
    ''' <summary>
    ''' This is the shortest name in the group, and the same three-place rule applies. Short names
    ''' are just as easy to mistype as long ones.
    ''' </summary>
    <ShadowingAttribute("ERROR_TM_VOLATILE")> _
    Public Shared ReadOnly Property ERROR_TM_VOLATILE() As SystemErrorCode
        Get
            ' No default value is substituted if the lookup fails. The read either returns the
            ' converted field value or throws.
            Return CType(m_privateType.GetStaticField("ERROR_TM_VOLATILE"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_ROLLBACK_TIMER_EXPIRED"
    ''' <summary>
    ''' Every getter in the class has the same shape, so a change to the lookup pattern has to be
    ''' made in each region one by one.
    ''' </summary>
    <ShadowingAttribute("ERROR_ROLLBACK_TIMER_EXPIRED")> _
    Public Shared ReadOnly Property ERROR_ROLLBACK_TIMER_EXPIRED() As SystemErrorCode
        Get
            ' The string literal is a compile-time constant and is evaluated fresh on each call.
            ' There is no intermediate variable that could drift from it.
            Return CType(m_privateType.GetStaticField("ERROR_ROLLBACK_TIMER_EXPIRED"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_TXF_ATTRIBUTE_CORRUPT"
    ''' <summary>
    ''' Here TXF is used as it stands in the name, with no mapping step between the property name
    ''' and the field it reads.
    ''' </summary>
    <ShadowingAttribute("ERROR_TXF_ATTRIBUTE_CORRUPT")> _
    Public Shared ReadOnly Property ERROR_TXF_ATTRIBUTE_CORRUPT() As SystemErrorCode
        Get
            ' If the field's type changes so that it no longer converts to SystemErrorCode, the
            ' build still succeeds and this line fails at run time.
            Return CType(m_privateType.GetStaticField("ERROR_TXF_ATTRIBUTE_CORRUPT"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_EFS_NOT_ALLOWED_IN_TRANSACTION"
    ''' <summary>
    ''' This is one of several _IN_TRANSACTION names. Keep the qualifier at the end of the name when
    ''' copying from its neighbours.
    ''' </summary>
    <ShadowingAttribute("ERROR_EFS_NOT_ALLOWED_IN_TRANSACTION")> _
    Public Shared ReadOnly Property ERROR_EFS_NOT_ALLOWED_IN_TRANSACTION() As SystemErrorCode
        Get
            ' A test reading this property together with ERROR_SPARSE_NOT_ALLOWED_IN_TRANSACTION
            ' does two independent lookups that share nothing but m_privateType.
            Return CType(m_privateType.GetStaticField("ERROR_EFS_NOT_ALLOWED_IN_TRANSACTION"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_TRANSACTIONAL_OPEN_NOT_ALLOWED"
    ''' <summary>
    ''' ERROR_TRANSACTIONAL_OPEN_NOT_ALLOWED and ERROR_TRANSACTED_MAPPING_UNSUPPORTED_REMOTE use
    ''' different word forms, TRANSACTIONAL and TRANSACTED. Copy the exact form each time.
    ''' </summary>
    <ShadowingAttribute("ERROR_TRANSACTIONAL_OPEN_NOT_ALLOWED")> _
    Public Shared ReadOnly Property ERROR_TRANSACTIONAL_OPEN_NOT_ALLOWED() As SystemErrorCode
        Get
            ' Changing TRANSACTIONAL to TRANSACTION in this string would compile but would point
            ' the lookup at a field name that differs by two letters.
            Return CType(m_privateType.GetStaticField("ERROR_TRANSACTIONAL_OPEN_NOT_ALLOWED"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_LOG_GROWTH_FAILED"
    ''' <summary>
    ''' The property has no parameters, so it cannot be confused with an overload. Each name in the
    ''' class maps to exactly one getter.
    ''' </summary>
    <ShadowingAttribute("ERROR_LOG_GROWTH_FAILED")> _
    Public Shared ReadOnly Property ERROR_LOG_GROWTH_FAILED() As SystemErrorCode
        Get
            ' The result of the read is not stored anywhere in the accessor, so the next read
            ' starts again from the field.
            Return CType(m_privateType.GetStaticField("ERROR_LOG_GROWTH_FAILED"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_TRANSACTED_MAPPING_UNSUPPORTED_REMOTE"
    ''' <summary>
    ''' This long name ends in _REMOTE, like ERROR_TRANSACTIONS_UNSUPPORTED_REMOTE near the top. The
    ''' middle words are what tell them apart.
    ''' </summary>
    <ShadowingAttribute("ERROR_TRANSACTED_MAPPING_UNSUPPORTED_REMOTE")> _
    Public Shared ReadOnly Property ERROR_TRANSACTED_MAPPING_UNSUPPORTED_REMOTE() As SystemErrorCode
        Get
            ' Splitting this long string across lines with concatenation would still work, because
            ' the lookup sees only the final text.
            Return CType(m_privateType.GetStaticField("ERROR_TRANSACTED_MAPPING_UNSUPPORTED_REMOTE"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_TXF_METADATA_ALREADY_PRESENT"
    ''' <summary>
    ''' As with ERROR_NO_TXF_METADATA, the words TXF_METADATA appear in both names, so confirm the
    ''' prefix and suffix together.
    ''' </summary>
    <ShadowingAttribute("ERROR_TXF_METADATA_ALREADY_PRESENT")> _
    Public Shared ReadOnly Property ERROR_TXF_METADATA_ALREADY_PRESENT() As SystemErrorCode
        Get
            ' Reversing this name and ERROR_NO_TXF_METADATA in their strings would give tests the
            ' opposite codes with no compile error.
            Return CType(m_privateType.GetStaticField("ERROR_TXF_METADATA_ALREADY_PRESENT"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_TRANSACTION_SCOPE_CALLBACKS_NOT_SET"
    ''' <summary>
    ''' The name contains CALLBACKS in the plural. Dropping the final letter in the string alone
    ''' would compile and then miss the field.
    ''' </summary>
    <ShadowingAttribute("ERROR_TRANSACTION_SCOPE_CALLBACKS_NOT_SET")> _
    Public Shared ReadOnly Property ERROR_TRANSACTION_SCOPE_CALLBACKS_NOT_SET() As SystemErrorCode
        Get
            ' The lookup and the conversion run in one expression, so the getter has no
            ' intermediate state to inspect when debugging. Splitting it into two statements would
            ' allow that.
            Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_SCOPE_CALLBACKS_NOT_SET"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_TRANSACTION_REQUIRED_PROMOTION"
    ''' <summary>
    ''' This property is independent of ERROR_TRANSACTION_SCOPE_CALLBACKS_NOT_SET above, even though
    ''' both start with ERROR_TRANSACTION_.
    ''' </summary>
    <ShadowingAttribute("ERROR_TRANSACTION_REQUIRED_PROMOTION")> _
    Public Shared ReadOnly Property ERROR_TRANSACTION_REQUIRED_PROMOTION() As SystemErrorCode
        Get
            ' Reading this property cannot change any value that another property returns, because
            ' the getter never writes.
            Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_REQUIRED_PROMOTION"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CANNOT_EXECUTE_FILE_IN_TRANSACTION"
    ''' <summary>
    ''' The CANNOT form is used here, while other names use CANT. The two spellings must not be
    ''' mixed when copying.
    ''' </summary>
    <ShadowingAttribute("ERROR_CANNOT_EXECUTE_FILE_IN_TRANSACTION")> _
    Public Shared ReadOnly Property ERROR_CANNOT_EXECUTE_FILE_IN_TRANSACTION() As SystemErrorCode
        Get
            ' Writing CANT instead of CANNOT in this string would compile and fail at run time,
            ' because the lookup must match the field name exactly.
            Return CType(m_privateType.GetStaticField("ERROR_CANNOT_EXECUTE_FILE_IN_TRANSACTION"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_TRANSACTIONS_NOT_FROZEN"
    ''' <summary>
    ''' This is the plural TRANSACTIONS, unlike the singular TRANSACTION in the next region. A copy
    ''' between them has to adjust the letter count.
    ''' </summary>
    <ShadowingAttribute("ERROR_TRANSACTIONS_NOT_FROZEN")> _
    Public Shared ReadOnly Property ERROR_TRANSACTIONS_NOT_FROZEN() As SystemErrorCode
        Get
            ' Two getters whose strings differ by one letter still perform separate lookups. The
            ' code never treats them as related.
            Return CType(m_privateType.GetStaticField("ERROR_TRANSACTIONS_NOT_FROZEN"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_TRANSACTION_FREEZE_IN_PROGRESS"
    ''' <summary>
    ''' ERROR_TRANSACTION_FREEZE_IN_PROGRESS pairs with the NOT_FROZEN name above. Each keeps its
    ''' own string and attribute text.
    ''' </summary>
    <ShadowingAttribute("ERROR_TRANSACTION_FREEZE_IN_PROGRESS")> _
    Public Shared ReadOnly Property ERROR_TRANSACTION_FREEZE_IN_PROGRESS() As SystemErrorCode
        Get
            ' A test that reads both freeze-related properties in one assertion gets two
            ' reflection calls, each with its own chance to fail.
            Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_FREEZE_IN_PROGRESS"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_NOT_SNAPSHOT_VOLUME"
    ''' <summary>
    ''' Leaving out a region like this one only removes that property. The remaining getters compile
    ''' and run as before.
    ''' </summary>
    <ShadowingAttribute("ERROR_NOT_SNAPSHOT_VOLUME")> _
    Public Shared ReadOnly Property ERROR_NOT_SNAPSHOT_VOLUME() As SystemErrorCode
        Get
            ' The getter does not check which type m_privateType refers to. It looks for a field
            ' with this name wherever m_privateType points.
            Return CType(m_privateType.GetStaticField("ERROR_NOT_SNAPSHOT_VOLUME"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_NO_SAVEPOINT_WITH_OPEN_FILES"
    ''' <summary>
    ''' The name mixes NO_ and WITH_OPEN_FILES. Keep the full phrase in all three places when
    ''' changing it.
    ''' </summary>
    <ShadowingAttribute("ERROR_NO_SAVEPOINT_WITH_OPEN_FILES")> _
    Public Shared ReadOnly Property ERROR_NO_SAVEPOINT_WITH_OPEN_FILES() As SystemErrorCode
        Get
            ' Any exception from this read interrupts the test at the statement that used the
            ' property, which is the first place to look when it fails.
            Return CType(m_privateType.GetStaticField("ERROR_NO_SAVEPOINT_WITH_OPEN_FILES"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_DATA_LOST_REPAIR"
    ''' <summary>
    ''' This short name is easy to retype by hand, but a mismatch between the property and the
    ''' string still goes unreported until run time.
    ''' </summary>
    <ShadowingAttribute("ERROR_DATA_LOST_REPAIR")> _
    Public Shared ReadOnly Property ERROR_DATA_LOST_REPAIR() As SystemErrorCode
        Get
            ' The conversion adds no range check. Whatever value the field holds is returned once
            ' CType accepts it.
            Return CType(m_privateType.GetStaticField("ERROR_DATA_LOST_REPAIR"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_SPARSE_NOT_ALLOWED_IN_TRANSACTION"
    ''' <summary>
    ''' This is another _NOT_ALLOWED_IN_TRANSACTION name, alongside the EFS and COMPRESSION ones.
    ''' Only the first word after ERROR_ differs.
    ''' </summary>
    <ShadowingAttribute("ERROR_SPARSE_NOT_ALLOWED_IN_TRANSACTION")> _
    Public Shared ReadOnly Property ERROR_SPARSE_NOT_ALLOWED_IN_TRANSACTION() As SystemErrorCode
        Get
            ' Copying the EFS region and editing just the property name would leave this call
            ' reading ERROR_EFS_NOT_ALLOWED_IN_TRANSACTION instead.
            Return CType(m_privateType.GetStaticField("ERROR_SPARSE_NOT_ALLOWED_IN_TRANSACTION"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_TM_IDENTITY_MISMATCH"
    ''' <summary>
    ''' TM appears here and in ERROR_TM_VOLATILE. It is used as it stands in both names.
    ''' </summary>
    <ShadowingAttribute("ERROR_TM_IDENTITY_MISMATCH")> _
    Public Shared ReadOnly Property ERROR_TM_IDENTITY_MISMATCH() As SystemErrorCode
        Get
            ' Because the getter is Shared, every test in a run reads the field through the same
            ' m_privateType reference.
            Return CType(m_privateType.GetStaticField("ERROR_TM_IDENTITY_MISMATCH"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_FLOATED_SECTION"
    ''' <summary>
    ''' A single-word suffix makes this name short enough to check by eye against the attribute and
    ''' the string below.
    ''' </summary>
    <ShadowingAttribute("ERROR_FLOATED_SECTION")> _
    Public Shared ReadOnly Property ERROR_FLOATED_SECTION() As SystemErrorCode
        Get
            ' A wrong string here produces no compiler warning, because the argument is an
            ' ordinary String and not a member reference.
            Return CType(m_privateType.GetStaticField("ERROR_FLOATED_SECTION"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CANNOT_ACCEPT_TRANSACTED_WORK"
    ''' <summary>
    ''' The CANNOT_ACCEPT and CANNOT_ABORT names sit next to each other and share a prefix, so a
    ''' hasty copy can return the neighbour's code.
    ''' </summary>
    <ShadowingAttribute("ERROR_CANNOT_ACCEPT_TRANSACTED_WORK")> _
    Public Shared ReadOnly Property ERROR_CANNOT_ACCEPT_TRANSACTED_WORK() As SystemErrorCode
        Get
            ' If this string and the next region's were swapped, both properties would still
            ' return valid codes, just the wrong ones, and only value checks would notice.
            Return CType(m_privateType.GetStaticField("ERROR_CANNOT_ACCEPT_TRANSACTED_WORK"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CANNOT_ABORT_TRANSACTIONS"
    ''' <summary>
    ''' The attribute, property and string for this region must all read
    ''' ERROR_CANNOT_ABORT_TRANSACTIONS, not the ACCEPT form above.
    ''' </summary>
    <ShadowingAttribute("ERROR_CANNOT_ABORT_TRANSACTIONS")> _
    Public Shared ReadOnly Property ERROR_CANNOT_ABORT_TRANSACTIONS() As SystemErrorCode
        Get
            ' The getter returns the converted value directly, with no logging or tracing around
            ' the read.
            Return CType(m_privateType.GetStaticField("ERROR_CANNOT_ABORT_TRANSACTIONS"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_BAD_CLUSTERS"
    ''' <summary>
    ''' ERROR_BAD_CLUSTERS does not follow the _IN_TRANSACTION pattern of its neighbours, which
    ''' shows the grouping comes from the field list, not from the names.
    ''' </summary>
    <ShadowingAttribute("ERROR_BAD_CLUSTERS")> _
    Public Shared ReadOnly Property ERROR_BAD_CLUSTERS() As SystemErrorCode
        Get
            ' As with every getter here, the read cost is one lookup plus one conversion. No
            ' caching makes later reads cheaper.
            Return CType(m_privateType.GetStaticField("ERROR_BAD_CLUSTERS"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_COMPRESSION_NOT_ALLOWED_IN_TRANSACTION"
    ''' <summary>
    ''' COMPRESSION is the distinguishing word in this _NOT_ALLOWED_IN_TRANSACTION name. Check it
    ''' when the EFS or SPARSE regions are used as a template.
    ''' </summary>
    <ShadowingAttribute("ERROR_COMPRESSION_NOT_ALLOWED_IN_TRANSACTION")> _
    Public Shared ReadOnly Property ERROR_COMPRESSION_NOT_ALLOWED_IN_TRANSACTION() As SystemErrorCode
        Get
            ' This call does not depend on any earlier getter having run, so a test can read it
            ' first or alone.
            Return CType(m_privateType.GetStaticField("ERROR_COMPRESSION_NOT_ALLOWED_IN_TRANSACTION"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_VOLUME_DIRTY"
    ''' <summary>
    ''' The getter is declared ReadOnly, so assigning to this property does not compile.
    ''' </summary>
    <ShadowingAttribute("ERROR_VOLUME_DIRTY")> _
    Public Shared ReadOnly Property ERROR_VOLUME_DIRTY() As SystemErrorCode
        Get
            ' If the target field is reassigned elsewhere during a run, later reads return the new
            ' value converted to SystemErrorCode.
            Return CType(m_privateType.GetStaticField("ERROR_VOLUME_DIRTY"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_NO_LINK_TRACKING_IN_TRANSACTION"
    ''' <summary>
    ''' NO_LINK_TRACKING begins with NO_, like ERROR_NO_TXF_METADATA and
    ''' ERROR_NO_SAVEPOINT_WITH_OPEN_FILES. Only the words after that distinguish them.
    ''' </summary>
    <ShadowingAttribute("ERROR_NO_LINK_TRACKING_IN_TRANSACTION")> _
    Public Shared ReadOnly Property ERROR_NO_LINK_TRACKING_IN_TRANSACTION() As SystemErrorCode
        Get
            ' Dropping the IN_TRANSACTION suffix from this string would point the lookup at a
            ' shorter name that may not exist as a field.
            Return CType(m_privateType.GetStaticField("ERROR_NO_LINK_TRACKING_IN_TRANSACTION"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_OPERATION_NOT_SUPPORTED_IN_TRANSACTION"
    ''' <summary>
    ''' OPERATION_NOT_SUPPORTED_IN_TRANSACTION is the broadest of the _IN_TRANSACTION names, but the
    ''' getter treats it like any other single field.
    ''' </summary>
    <ShadowingAttribute("ERROR_OPERATION_NOT_SUPPORTED_IN_TRANSACTION")> _
    Public Shared ReadOnly Property ERROR_OPERATION_NOT_SUPPORTED_IN_TRANSACTION() As SystemErrorCode
        Get
            ' The lookup string here is among the longest in the class. Compare it against the
            ' property name on the line above, character by character, when editing.
            Return CType(m_privateType.GetStaticField("ERROR_OPERATION_NOT_SUPPORTED_IN_TRANSACTION"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_WINSTATION_NAME_INVALID"
    ''' <summary>
    ''' The getters from here on cover the ERROR_CTX_ names. They use the same pattern and the same
    ''' shared m_privateType as the ones above, so the rules noted on the first getter apply to them
    ''' unchanged.
    ''' </summary>
    <ShadowingAttribute("ERROR_CTX_WINSTATION_NAME_INVALID")> _
    Public Shared ReadOnly Property ERROR_CTX_WINSTATION_NAME_INVALID() As SystemErrorCode
        Get
            ' The ERROR_CTX_ prefix is part of the field name as passed. Omitting it from the
            ' string would make the lookup search for a different name.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_WINSTATION_NAME_INVALID"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_INVALID_PD"
    ''' <summary>
    ''' PD is used as it stands in the name. Nothing in the getter maps it to any longer form.
    ''' </summary>
    <ShadowingAttribute("ERROR_CTX_INVALID_PD")> _
    Public Shared ReadOnly Property ERROR_CTX_INVALID_PD() As SystemErrorCode
        Get
            ' ERROR_CTX_INVALID_PD and ERROR_CTX_INVALID_WD near the end differ by one letter, so
            ' swapping them in a string compiles silently.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_INVALID_PD"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_PD_NOT_FOUND"
    ''' <summary>
    ''' This region and ERROR_CTX_WD_NOT_FOUND below differ only in PD versus WD, which makes them
    ''' an easy pair to mix up when copying.
    ''' </summary>
    <ShadowingAttribute("ERROR_CTX_PD_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_CTX_PD_NOT_FOUND() As SystemErrorCode
        Get
            ' The string must keep PD here. Reading the WD field by mistake would still return a
            ' valid SystemErrorCode.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_PD_NOT_FOUND"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_WD_NOT_FOUND"
    ''' <summary>
    ''' As above, WD is used exactly as written in the field name.
    ''' </summary>
    <ShadowingAttribute("ERROR_CTX_WD_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_CTX_WD_NOT_FOUND() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_CTX_WD_NOT_FOUND"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_CANNOT_MAKE_EVENTLOG_ENTRY"
    ''' <summary>
    ''' The attribute text is long here and must match the string below exactly, including the word
    ''' EVENTLOG written as one word.
    ''' </summary>
    <ShadowingAttribute("ERROR_CTX_CANNOT_MAKE_EVENTLOG_ENTRY")> _
    Public Shared ReadOnly Property ERROR_CTX_CANNOT_MAKE_EVENTLOG_ENTRY() As SystemErrorCode
        Get
            ' Writing EVENT_LOG with an underscore in this string would compile and then fail at
            ' run time, because the lookup does not normalise separators.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_CANNOT_MAKE_EVENTLOG_ENTRY"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_SERVICE_NAME_COLLISION"
    ''' <summary>
    ''' A name collision in the field list has no bearing on this getter. It reads the single field
    ''' named by its string.
    ''' </summary>
    <ShadowingAttribute("ERROR_CTX_SERVICE_NAME_COLLISION")> _
    Public Shared ReadOnly Property ERROR_CTX_SERVICE_NAME_COLLISION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_CTX_SERVICE_NAME_COLLISION"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_CLOSE_PENDING"
    ''' <summary>
    ''' CLOSE_PENDING is short and distinct, but the three-place naming rule still applies to it.
    ''' </summary>
    <ShadowingAttribute("ERROR_CTX_CLOSE_PENDING")> _
    Public Shared ReadOnly Property ERROR_CTX_CLOSE_PENDING() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_CTX_CLOSE_PENDING"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_NO_OUTBUF"
    ''' <summary>
    ''' OUTBUF is a run-together word in the field name. Keep it unsplit in the string below.
    ''' </summary>
    <ShadowingAttribute("ERROR_CTX_NO_OUTBUF")> _
    Public Shared ReadOnly Property ERROR_CTX_NO_OUTBUF() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_CTX_NO_OUTBUF"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_MODEM_INF_NOT_FOUND"
    ''' <summary>
    ''' The modem-related names start here and share ERROR_CTX_MODEM_, so the suffix is what
    ''' separates each region from the next.
    ''' </summary>
    <ShadowingAttribute("ERROR_CTX_MODEM_INF_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_CTX_MODEM_INF_NOT_FOUND() As SystemErrorCode
        Get
            ' INF_NOT_FOUND in this string must match the field exactly. A copy of the RESPONSE_
            ' names would keep the right prefix but the wrong field.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_MODEM_INF_NOT_FOUND"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_INVALID_MODEMNAME"
    ''' <summary>
    ''' MODEMNAME is one word here, while other names use MODEM_ with an underscore. Copying between
    ''' them has to keep this spelling.
    ''' </summary>
    <ShadowingAttribute("ERROR_CTX_INVALID_MODEMNAME")> _
    Public Shared ReadOnly Property ERROR_CTX_INVALID_MODEMNAME() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_CTX_INVALID_MODEMNAME"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_MODEM_RESPONSE_ERROR"
    ''' <summary>
    ''' The five MODEM_RESPONSE_ properties that follow differ only in their last word: ERROR,
    ''' TIMEOUT, NO_CARRIER, NO_DIALTONE, BUSY, and VOICE after them.
    ''' </summary>
    <ShadowingAttribute("ERROR_CTX_MODEM_RESPONSE_ERROR")> _
    Public Shared ReadOnly Property ERROR_CTX_MODEM_RESPONSE_ERROR() As SystemErrorCode
        Get
            ' Each of these MODEM_RESPONSE_ getters does its own lookup, so a typo in one fails
            ' only the tests that read that one property.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_MODEM_RESPONSE_ERROR"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_MODEM_RESPONSE_TIMEOUT"
    <ShadowingAttribute("ERROR_CTX_MODEM_RESPONSE_TIMEOUT")> _
    Public Shared ReadOnly Property ERROR_CTX_MODEM_RESPONSE_TIMEOUT() As SystemErrorCode
        Get
            ' Swapping TIMEOUT with another RESPONSE suffix in this string would compile and
            ' return that other field's value.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_MODEM_RESPONSE_TIMEOUT"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_MODEM_RESPONSE_NO_CARRIER"
    ''' <summary>
    ''' NO_CARRIER and NO_DIALTONE below share the NO_ part, so confirm the final word when copying
    ''' either one.
    ''' </summary>
    <ShadowingAttribute("ERROR_CTX_MODEM_RESPONSE_NO_CARRIER")> _
    Public Shared ReadOnly Property ERROR_CTX_MODEM_RESPONSE_NO_CARRIER() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_CTX_MODEM_RESPONSE_NO_CARRIER"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_MODEM_RESPONSE_NO_DIALTONE"
    <ShadowingAttribute("ERROR_CTX_MODEM_RESPONSE_NO_DIALTONE")> _
    Public Shared ReadOnly Property ERROR_CTX_MODEM_RESPONSE_NO_DIALTONE() As SystemErrorCode
        Get
            ' DIALTONE is a single word in the field name, and the string must keep it that way
            ' for the lookup to find the field.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_MODEM_RESPONSE_NO_DIALTONE"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_MODEM_RESPONSE_BUSY"
    <ShadowingAttribute("ERROR_CTX_MODEM_RESPONSE_BUSY")> _
    Public Shared ReadOnly Property ERROR_CTX_MODEM_RESPONSE_BUSY() As SystemErrorCode
        Get
            ' BUSY is the shortest suffix in the modem group. The string must still match the full
            ' field name, prefix included.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_MODEM_RESPONSE_BUSY"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_MODEM_RESPONSE_VOICE"
    <ShadowingAttribute("ERROR_CTX_MODEM_RESPONSE_VOICE")> _
    Public Shared ReadOnly Property ERROR_CTX_MODEM_RESPONSE_VOICE() As SystemErrorCode
        Get
            ' VOICE ends the modem group. The next region returns to non-modem ERROR_CTX_ names.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_MODEM_RESPONSE_VOICE"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_TD_ERROR"
    <ShadowingAttribute("ERROR_CTX_TD_ERROR")> _
    Public Shared ReadOnly Property ERROR_CTX_TD_ERROR() As SystemErrorCode
        Get
            ' TD is used as written in the name, like PD and WD above, and the getter attaches no
            ' meaning to it.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_TD_ERROR"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_WINSTATION_NOT_FOUND"
    ''' <summary>
    ''' Several WINSTATION names follow, each ending in a different phrase. The full name is the
    ''' only thing that tells their lookups apart.
    ''' </summary>
    <ShadowingAttribute("ERROR_CTX_WINSTATION_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_CTX_WINSTATION_NOT_FOUND() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_CTX_WINSTATION_NOT_FOUND"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_WINSTATION_ALREADY_EXISTS"
    <ShadowingAttribute("ERROR_CTX_WINSTATION_ALREADY_EXISTS")> _
    Public Shared ReadOnly Property ERROR_CTX_WINSTATION_ALREADY_EXISTS() As SystemErrorCode
        Get
            ' ALREADY_EXISTS in this string must not be confused with NOT_FOUND in the region
            ' above. Both compile whichever field they name.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_WINSTATION_ALREADY_EXISTS"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_WINSTATION_BUSY"
    <ShadowingAttribute("ERROR_CTX_WINSTATION_BUSY")> _
    Public Shared ReadOnly Property ERROR_CTX_WINSTATION_BUSY() As SystemErrorCode
        Get
            ' If this read fails, the exception is raised inside the getter, so the stack trace
            ' points here and not to a field declaration.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_WINSTATION_BUSY"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_BAD_VIDEO_MODE"
    <ShadowingAttribute("ERROR_CTX_BAD_VIDEO_MODE")> _
    Public Shared ReadOnly Property ERROR_CTX_BAD_VIDEO_MODE() As SystemErrorCode
        Get
            ' VIDEO_MODE is a two-word suffix. Dropping the underscore in the string would change
            ' the name being looked up.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_BAD_VIDEO_MODE"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_GRAPHICS_INVALID"
    <ShadowingAttribute("ERROR_CTX_GRAPHICS_INVALID")> _
    Public Shared ReadOnly Property ERROR_CTX_GRAPHICS_INVALID() As SystemErrorCode
        Get
            ' The lookup is an exact name match, so GRAPHICS_INVALID and INVALID_GRAPHICS would be
            ' treated as two unrelated fields.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_GRAPHICS_INVALID"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_LOGON_DISABLED"
    <ShadowingAttribute("ERROR_CTX_LOGON_DISABLED")> _
    Public Shared ReadOnly Property ERROR_CTX_LOGON_DISABLED() As SystemErrorCode
        Get
            ' Reading this property in a test does not affect logon or any other state. The getter
            ' only returns a code value.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_LOGON_DISABLED"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_NOT_CONSOLE"
    <ShadowingAttribute("ERROR_CTX_NOT_CONSOLE")> _
    Public Shared ReadOnly Property ERROR_CTX_NOT_CONSOLE() As SystemErrorCode
        Get
            ' NOT_CONSOLE and the two CONSOLE_ names below share a word but are separate fields
            ' with separate lookups.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_NOT_CONSOLE"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_CLIENT_QUERY_TIMEOUT"
    <ShadowingAttribute("ERROR_CTX_CLIENT_QUERY_TIMEOUT")> _
    Public Shared ReadOnly Property ERROR_CTX_CLIENT_QUERY_TIMEOUT() As SystemErrorCode
        Get
            ' CLIENT_QUERY_TIMEOUT is three words long. Each must appear in the string exactly as
            ' in the field name.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_CLIENT_QUERY_TIMEOUT"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_CONSOLE_DISCONNECT"
    <ShadowingAttribute("ERROR_CTX_CONSOLE_DISCONNECT")> _
    Public Shared ReadOnly Property ERROR_CTX_CONSOLE_DISCONNECT() As SystemErrorCode
        Get
            ' CONSOLE_DISCONNECT and CONSOLE_CONNECT in the next region differ by the DIS prefix
            ' alone, so a dropped prefix compiles and reads the other field.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_CONSOLE_DISCONNECT"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_CONSOLE_CONNECT"
    <ShadowingAttribute("ERROR_CTX_CONSOLE_CONNECT")> _
    Public Shared ReadOnly Property ERROR_CTX_CONSOLE_CONNECT() As SystemErrorCode
        Get
            ' This string must not gain a DIS prefix. If it did, the property would return the
            ' disconnect code instead.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_CONSOLE_CONNECT"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_SHADOW_DENIED"
    <ShadowingAttribute("ERROR_CTX_SHADOW_DENIED")> _
    Public Shared ReadOnly Property ERROR_CTX_SHADOW_DENIED() As SystemErrorCode
        Get
            ' The SHADOW in this field name has no link to the ShadowingAttribute on the line
            ' above. The attribute only records the member name.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_SHADOW_DENIED"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_WINSTATION_ACCESS_DENIED"
    <ShadowingAttribute("ERROR_CTX_WINSTATION_ACCESS_DENIED")> _
    Public Shared ReadOnly Property ERROR_CTX_WINSTATION_ACCESS_DENIED() As SystemErrorCode
        Get
            ' WINSTATION_ACCESS_DENIED and SHADOW_DENIED above both end in DENIED, so check the
            ' middle words when copying between them.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_WINSTATION_ACCESS_DENIED"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

#Region "Shadowed Property: ERROR_CTX_INVALID_WD"
    ''' <summary>
    ''' This is the last getter in this part of the class. The remaining shadowed members sit in
    ''' other parts of the same partial class and reach the target through the same m_privateType.
    ''' </summary>
    <ShadowingAttribute("ERROR_CTX_INVALID_WD")> _
    Public Shared ReadOnly Property ERROR_CTX_INVALID_WD() As SystemErrorCode
        Get
            ' Like ERROR_CTX_INVALID_PD, this lookup differs from that one by a single letter.
            ' Swapping the strings would compile and return the other code.
            Return CType(m_privateType.GetStaticField("ERROR_CTX_INVALID_WD"),  _
                    SystemErrorCode)
        End Get
    End Property
#End Region

End Class
End Namespace
