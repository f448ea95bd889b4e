' Exposes hidden static SystemErrorCode fields to unit tests as public shared read-only
' properties, one property per code, grouped into a few stray codes, the ERROR_LOG_ group and the
' transaction group. Every getter takes the same path: it passes the member's name as a string to
' GetStaticField on the shared m_privateType, which reads the current value by reflection, and
' then converts the returned Object with CType. The getters share no state besides m_privateType,
' which must be non-null before any property here is read, or each read fails with a
' NullReferenceException. No property calls another, so tests can read them in any order.
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
    Partial Public Class SystemErrorCode_Accessor
        Inherits BaseShadow

        ''' <summary>
        ''' The name in the Shadowing attribute and the string passed to GetStaticField below refer
        ''' to the same hidden member. They must match each other and that member exactly. The
        ''' compiler checks neither, so a renamed or removed member still builds and fails only when
        ''' a test reads this property.
        ''' </summary>
        <Shadowing("ERROR_NO_BROWSER_SERVERS_FOUND")> _
        Public Shared ReadOnly Property ERROR_NO_BROWSER_SERVERS_FOUND() As SystemErrorCode
            Get
                ' GetStaticField hands the field back as Object, and CType converts it to
                ' SystemErrorCode. A field of another type would make the conversion fail at run
                ' time rather than at compile time. Nothing is cached, so every read does a fresh
                ' reflection lookup, and a test that reads the same code in a loop pays that cost
                ' each time. There is no setter, so tests can read the shadowed codes through this
                ' class but never replace them.
                Return CType(m_privateType.GetStaticField("ERROR_NO_BROWSER_SERVERS_FOUND"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The lookup string is used exactly as written. The SCHED_E_ prefix therefore has to stay
        ''' in the attribute, the property name and the string alike, even though the entries around
        ''' it use ERROR_.
        ''' </summary>
        <Shadowing("SCHED_E_SERVICE_NOT_LOCALSYSTEM")> _
        Public Shared ReadOnly Property SCHED_E_SERVICE_NOT_LOCALSYSTEM() As SystemErrorCode
            Get
                ' No getter here catches anything, so an exception raised by the lookup or by the
                ' CType conversion reaches the calling test unchanged, and the test fails at the
                ' line that read the property.
                Return CType(m_privateType.GetStaticField("SCHED_E_SERVICE_NOT_LOCALSYSTEM"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' From here to ERROR_LOG_PINNED_RESERVATION the properties cover the log-file codes. Their
        ''' order has no effect, because each property is resolved by its name and not by its
        ''' position. A new code can go anywhere in the class as long as its three names agree.
        ''' </summary>
        <Shadowing("ERROR_LOG_SECTOR_INVALID")> _
        Public Shared ReadOnly Property ERROR_LOG_SECTOR_INVALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_SECTOR_INVALID"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' ERROR_LOG_SECTOR_INVALID above and this entry differ only by the PARITY part. A getter
        ''' copied from one and only partly edited would still compile and quietly return the other
        ''' code.
        ''' </summary>
        <Shadowing("ERROR_LOG_SECTOR_PARITY_INVALID")> _
        Public Shared ReadOnly Property ERROR_LOG_SECTOR_PARITY_INVALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_SECTOR_PARITY_INVALID"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' VB ignores case in identifiers, so the property would still compile if the casing of its
        ''' string drifted from the property name. The string is plain data, though, and the
        ''' compiler never compares it with anything, so keep it in upper case exactly as the member
        ''' is declared.
        ''' </summary>
        <Shadowing("ERROR_LOG_SECTOR_REMAPPED")> _
        Public Shared ReadOnly Property ERROR_LOG_SECTOR_REMAPPED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_SECTOR_REMAPPED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' Four nearby names start with ERROR_LOG_BLOCK: INCOMPLETE here, then BLOCKS_EXHAUSTED
        ''' with a plural S, BLOCK_VERSION and BLOCK_INVALID. Adding or dropping that S produces a
        ''' different name that still compiles and is caught only when a test reads the property.
        ''' </summary>
        <Shadowing("ERROR_LOG_BLOCK_INCOMPLETE")> _
        Public Shared ReadOnly Property ERROR_LOG_BLOCK_INCOMPLETE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_BLOCK_INCOMPLETE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' INVALID comes before RANGE here, while most neighbours put INVALID last, as in
        ''' ERROR_LOG_SECTOR_INVALID. Writing this string in the more common order gives a name the
        ''' lookup cannot find.
        ''' </summary>
        <Shadowing("ERROR_LOG_INVALID_RANGE")> _
        Public Shared ReadOnly Property ERROR_LOG_INVALID_RANGE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_INVALID_RANGE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_BLOCKS_EXHAUSTED")> _
        Public Shared ReadOnly Property ERROR_LOG_BLOCKS_EXHAUSTED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_BLOCKS_EXHAUSTED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' This entry and ERROR_LOG_READ_MODE_INVALID further down differ only in CONTEXT versus
        ''' MODE. The attribute, the property and the string of each must all carry the same one of
        ''' the two words.
        ''' </summary>
        <Shadowing("ERROR_LOG_READ_CONTEXT_INVALID")> _
        Public Shared ReadOnly Property ERROR_LOG_READ_CONTEXT_INVALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_READ_CONTEXT_INVALID"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' ERROR_LOG_NO_RESTART further down is a separate member, with NO placed before RESTART,
        ''' and not a variant of this name. The two getters are independent, and either can change
        ''' without touching the other.
        ''' </summary>
        <Shadowing("ERROR_LOG_RESTART_INVALID")> _
        Public Shared ReadOnly Property ERROR_LOG_RESTART_INVALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_RESTART_INVALID"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_BLOCK_VERSION")> _
        Public Shared ReadOnly Property ERROR_LOG_BLOCK_VERSION() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_BLOCK_VERSION"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_BLOCK_INVALID")> _
        Public Shared ReadOnly Property ERROR_LOG_BLOCK_INVALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_BLOCK_INVALID"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_READ_MODE_INVALID")> _
        Public Shared ReadOnly Property ERROR_LOG_READ_MODE_INVALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_READ_MODE_INVALID"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_NO_RESTART")> _
        Public Shared ReadOnly Property ERROR_LOG_NO_RESTART() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_NO_RESTART"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' ERROR_RM_METADATA_CORRUPT at the end of the class ends with the same words. Only the LOG
        ''' or RM part separates the two lookups, so a getter copied from one group to the other
        ''' must have that part changed in all three places.
        ''' </summary>
        <Shadowing("ERROR_LOG_METADATA_CORRUPT")> _
        Public Shared ReadOnly Property ERROR_LOG_METADATA_CORRUPT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_METADATA_CORRUPT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_METADATA_INVALID")> _
        Public Shared ReadOnly Property ERROR_LOG_METADATA_INVALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_METADATA_INVALID"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' ERROR_LOG_METADATA_ begins four separate members: CORRUPT, INVALID, this one, and
        ''' FLUSH_FAILED further down. Each getter reads only its own field, and nothing here links
        ''' their values.
        ''' </summary>
        <Shadowing("ERROR_LOG_METADATA_INCONSISTENT")> _
        Public Shared ReadOnly Property ERROR_LOG_METADATA_INCONSISTENT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_METADATA_INCONSISTENT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' RESERVATION also appears in ERROR_LOG_PINNED_RESERVATION near the end, and RESERVED
        ''' appears in ERROR_LOG_RECORDS_RESERVED_INVALID and ERROR_LOG_SPACE_RESERVED_INVALID. Each
        ''' string has to keep the form its own member uses.
        ''' </summary>
        <Shadowing("ERROR_LOG_RESERVATION_INVALID")> _
        Public Shared ReadOnly Property ERROR_LOG_RESERVATION_INVALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_RESERVATION_INVALID"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' CANT is written without an apostrophe, because an identifier cannot contain one, and the
        ''' lookup string uses the identifier's spelling and not the ordinary English word.
        ''' </summary>
        <Shadowing("ERROR_LOG_CANT_DELETE")> _
        Public Shared ReadOnly Property ERROR_LOG_CANT_DELETE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_CANT_DELETE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_CONTAINER_LIMIT_EXCEEDED")> _
        Public Shared ReadOnly Property ERROR_LOG_CONTAINER_LIMIT_EXCEEDED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_CONTAINER_LIMIT_EXCEEDED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_START_OF_LOG")> _
        Public Shared ReadOnly Property ERROR_LOG_START_OF_LOG() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_START_OF_LOG"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' This entry and ERROR_LOG_POLICY_NOT_INSTALLED are paired names that differ by ALREADY
        ''' versus NOT. Reading one in place of the other still yields a valid SystemErrorCode, so a
        ''' swap raises no exception and shows up only as a wrong value in a test assertion.
        ''' </summary>
        <Shadowing("ERROR_LOG_POLICY_ALREADY_INSTALLED")> _
        Public Shared ReadOnly Property ERROR_LOG_POLICY_ALREADY_INSTALLED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_POLICY_ALREADY_INSTALLED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_POLICY_NOT_INSTALLED")> _
        Public Shared ReadOnly Property ERROR_LOG_POLICY_NOT_INSTALLED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_POLICY_NOT_INSTALLED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_POLICY_INVALID")> _
        Public Shared ReadOnly Property ERROR_LOG_POLICY_INVALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_POLICY_INVALID"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_POLICY_CONFLICT")> _
        Public Shared ReadOnly Property ERROR_LOG_POLICY_CONFLICT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_POLICY_CONFLICT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' ERROR_LOG_PINNED, lower down, is the start of this name and of
        ''' ERROR_LOG_PINNED_RESERVATION. A string cut back to that shared start reads
        ''' ERROR_LOG_PINNED and raises no error.
        ''' </summary>
        <Shadowing("ERROR_LOG_PINNED_ARCHIVE_TAIL")> _
        Public Shared ReadOnly Property ERROR_LOG_PINNED_ARCHIVE_TAIL() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_PINNED_ARCHIVE_TAIL"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' NONEXISTENT is a single word here, while the transaction group spells a similar ending
        ''' as NOT_FOUND. The string follows this member's own form.
        ''' </summary>
        <Shadowing("ERROR_LOG_RECORD_NONEXISTENT")> _
        Public Shared ReadOnly Property ERROR_LOG_RECORD_NONEXISTENT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_RECORD_NONEXISTENT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' RECORDS is plural here, while ERROR_LOG_RECORD_NONEXISTENT just above uses RECORD. The
        ''' two spellings are not interchangeable in a lookup.
        ''' </summary>
        <Shadowing("ERROR_LOG_RECORDS_RESERVED_INVALID")> _
        Public Shared ReadOnly Property ERROR_LOG_RECORDS_RESERVED_INVALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_RECORDS_RESERVED_INVALID"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_SPACE_RESERVED_INVALID")> _
        Public Shared ReadOnly Property ERROR_LOG_SPACE_RESERVED_INVALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_SPACE_RESERVED_INVALID"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_TAIL_INVALID")> _
        Public Shared ReadOnly Property ERROR_LOG_TAIL_INVALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_TAIL_INVALID"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' ERROR_LOG_FULL is the start of ERROR_LOG_FULL_HANDLER_IN_PROGRESS further down.
        ''' GetStaticField matches the whole name and not a prefix, so each property returns its own
        ''' code. If a copied getter keeps the shorter string, it silently returns ERROR_LOG_FULL
        ''' instead of the intended code.
        ''' </summary>
        <Shadowing("ERROR_LOG_FULL")> _
        Public Shared ReadOnly Property ERROR_LOG_FULL() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_FULL"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' This code sits among the log codes but has no ERROR_LOG_ prefix. The grouping exists
        ''' only in where the property is placed. The lookup string must still be the member's full
        ''' name as the library declares it.
        ''' </summary>
        <Shadowing("ERROR_COULD_NOT_RESIZE_LOG")> _
        Public Shared ReadOnly Property ERROR_COULD_NOT_RESIZE_LOG() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_COULD_NOT_RESIZE_LOG"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' A code name can appear only once in this class. VB rejects two properties whose names
        ''' differ only in case, so adding an entry that already exists fails at compile time, even
        ''' though the lookup strings themselves are never checked.
        ''' </summary>
        <Shadowing("ERROR_LOG_MULTIPLEXED")> _
        Public Shared ReadOnly Property ERROR_LOG_MULTIPLEXED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_MULTIPLEXED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_DEDICATED")> _
        Public Shared ReadOnly Property ERROR_LOG_DEDICATED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_DEDICATED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' ERROR_LOG_ARCHIVE_IN_PROGRESS, next, is this name without NOT_. Because NOT_ sits in the
        ''' middle, neither string is a prefix of the other, and that one word is all that tells the
        ''' two lookups apart.
        ''' </summary>
        <Shadowing("ERROR_LOG_ARCHIVE_NOT_IN_PROGRESS")> _
        Public Shared ReadOnly Property ERROR_LOG_ARCHIVE_NOT_IN_PROGRESS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_ARCHIVE_NOT_IN_PROGRESS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_ARCHIVE_IN_PROGRESS")> _
        Public Shared ReadOnly Property ERROR_LOG_ARCHIVE_IN_PROGRESS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_ARCHIVE_IN_PROGRESS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_EPHEMERAL")> _
        Public Shared ReadOnly Property ERROR_LOG_EPHEMERAL() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_EPHEMERAL"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' CONTAINERS is plural and comes last here, whereas the ERROR_LOG_CONTAINER_ names put the
        ''' singular word straight after LOG.
        ''' </summary>
        <Shadowing("ERROR_LOG_NOT_ENOUGH_CONTAINERS")> _
        Public Shared ReadOnly Property ERROR_LOG_NOT_ENOUGH_CONTAINERS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_NOT_ENOUGH_CONTAINERS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_CLIENT_ALREADY_REGISTERED")> _
        Public Shared ReadOnly Property ERROR_LOG_CLIENT_ALREADY_REGISTERED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_CLIENT_ALREADY_REGISTERED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_CLIENT_NOT_REGISTERED")> _
        Public Shared ReadOnly Property ERROR_LOG_CLIENT_NOT_REGISTERED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_CLIENT_NOT_REGISTERED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_FULL_HANDLER_IN_PROGRESS")> _
        Public Shared ReadOnly Property ERROR_LOG_FULL_HANDLER_IN_PROGRESS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_FULL_HANDLER_IN_PROGRESS"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' READ, WRITE and OPEN are the only differences between this member and the next two
        ''' ERROR_LOG_CONTAINER_ members, which otherwise share the same shape. Each getter names
        ''' only its own member.
        ''' </summary>
        <Shadowing("ERROR_LOG_CONTAINER_READ_FAILED")> _
        Public Shared ReadOnly Property ERROR_LOG_CONTAINER_READ_FAILED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_CONTAINER_READ_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_CONTAINER_WRITE_FAILED")> _
        Public Shared ReadOnly Property ERROR_LOG_CONTAINER_WRITE_FAILED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_CONTAINER_WRITE_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_CONTAINER_OPEN_FAILED")> _
        Public Shared ReadOnly Property ERROR_LOG_CONTAINER_OPEN_FAILED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_CONTAINER_OPEN_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_CONTAINER_STATE_INVALID")> _
        Public Shared ReadOnly Property ERROR_LOG_CONTAINER_STATE_INVALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_CONTAINER_STATE_INVALID"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' ERROR_LOG_STATE_INVALID is ERROR_LOG_CONTAINER_STATE_INVALID without CONTAINER_.
        ''' Removing that word from a copied string silently turns one lookup into the other.
        ''' </summary>
        <Shadowing("ERROR_LOG_STATE_INVALID")> _
        Public Shared ReadOnly Property ERROR_LOG_STATE_INVALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_STATE_INVALID"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_PINNED")> _
        Public Shared ReadOnly Property ERROR_LOG_PINNED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_PINNED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_METADATA_FLUSH_FAILED")> _
        Public Shared ReadOnly Property ERROR_LOG_METADATA_FLUSH_FAILED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_METADATA_FLUSH_FAILED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' INCONSISTENT comes before SECURITY here but after METADATA in
        ''' ERROR_LOG_METADATA_INCONSISTENT. The word order inside each string is part of the name
        ''' being looked up.
        ''' </summary>
        <Shadowing("ERROR_LOG_INCONSISTENT_SECURITY")> _
        Public Shared ReadOnly Property ERROR_LOG_INCONSISTENT_SECURITY() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_INCONSISTENT_SECURITY"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' FLUSH_FAILED also ends ERROR_LOG_METADATA_FLUSH_FAILED above. The word before it,
        ''' APPENDED or METADATA, is what picks the member.
        ''' </summary>
        <Shadowing("ERROR_LOG_APPENDED_FLUSH_FAILED")> _
        Public Shared ReadOnly Property ERROR_LOG_APPENDED_FLUSH_FAILED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_APPENDED_FLUSH_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_LOG_PINNED_RESERVATION")> _
        Public Shared ReadOnly Property ERROR_LOG_PINNED_RESERVATION() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_PINNED_RESERVATION"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The transaction codes start here. Each getter has the same shape as the log-code getters
        ''' above, with the attribute name, property name and lookup string all equal.
        ''' </summary>
        <Shadowing("ERROR_INVALID_TRANSACTION")> _
        Public Shared ReadOnly Property ERROR_INVALID_TRANSACTION() As SystemErrorCode
            Get
                ' INVALID leads this name, while ERROR_CURRENT_TRANSACTION_NOT_VALID and
                ' ERROR_TRANSACTION_REQUEST_NOT_VALID further down end in NOT_VALID. Each string
                ' keeps its own member's wording.
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_TRANSACTION"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTION_NOT_ACTIVE")> _
        Public Shared ReadOnly Property ERROR_TRANSACTION_NOT_ACTIVE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_NOT_ACTIVE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTION_REQUEST_NOT_VALID")> _
        Public Shared ReadOnly Property ERROR_TRANSACTION_REQUEST_NOT_VALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_REQUEST_NOT_VALID"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTION_NOT_REQUESTED")> _
        Public Shared ReadOnly Property ERROR_TRANSACTION_NOT_REQUESTED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_NOT_REQUESTED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTION_ALREADY_ABORTED")> _
        Public Shared ReadOnly Property ERROR_TRANSACTION_ALREADY_ABORTED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_ALREADY_ABORTED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTION_ALREADY_COMMITTED")> _
        Public Shared ReadOnly Property ERROR_TRANSACTION_ALREADY_COMMITTED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_ALREADY_COMMITTED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' TM stays as the same two letters in the attribute, the property name and the lookup
        ''' string. Any longer spelling names a member the lookup cannot find.
        ''' </summary>
        <Shadowing("ERROR_TM_INITIALIZATION_FAILED")> _
        Public Shared ReadOnly Property ERROR_TM_INITIALIZATION_FAILED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TM_INITIALIZATION_FAILED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' RESOURCEMANAGER is one run of letters with no underscore, as it is in
        ''' ERROR_RESOURCEMANAGER_NOT_FOUND below. Inserting an underscore changes the name the
        ''' lookup searches for.
        ''' </summary>
        <Shadowing("ERROR_RESOURCEMANAGER_READ_ONLY")> _
        Public Shared ReadOnly Property ERROR_RESOURCEMANAGER_READ_ONLY() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_RESOURCEMANAGER_READ_ONLY"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTION_NOT_JOINED")> _
        Public Shared ReadOnly Property ERROR_TRANSACTION_NOT_JOINED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_NOT_JOINED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTION_SUPERIOR_EXISTS")> _
        Public Shared ReadOnly Property ERROR_TRANSACTION_SUPERIOR_EXISTS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_SUPERIOR_EXISTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CRM_PROTOCOL_ALREADY_EXISTS")> _
        Public Shared ReadOnly Property ERROR_CRM_PROTOCOL_ALREADY_EXISTS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CRM_PROTOCOL_ALREADY_EXISTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTION_PROPAGATION_FAILED")> _
        Public Shared ReadOnly Property ERROR_TRANSACTION_PROPAGATION_FAILED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_PROPAGATION_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CRM_PROTOCOL_NOT_FOUND")> _
        Public Shared ReadOnly Property ERROR_CRM_PROTOCOL_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CRM_PROTOCOL_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The lookup string must keep the member's spelling letter for letter, including MARSHALL
        ''' with two Ls. Reflection by name does not accept a near match, so "correcting" the
        ''' spelling in only one of the three places breaks the lookup at run time.
        ''' </summary>
        <Shadowing("ERROR_TRANSACTION_INVALID_MARSHALL_BUFFER")> _
        Public Shared ReadOnly Property ERROR_TRANSACTION_INVALID_MARSHALL_BUFFER() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_INVALID_MARSHALL_BUFFER"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CURRENT_TRANSACTION_NOT_VALID")> _
        Public Shared ReadOnly Property ERROR_CURRENT_TRANSACTION_NOT_VALID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CURRENT_TRANSACTION_NOT_VALID"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTION_NOT_FOUND")> _
        Public Shared ReadOnly Property ERROR_TRANSACTION_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_RESOURCEMANAGER_NOT_FOUND")> _
        Public Shared ReadOnly Property ERROR_RESOURCEMANAGER_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_RESOURCEMANAGER_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_ENLISTMENT_NOT_FOUND")> _
        Public Shared ReadOnly Property ERROR_ENLISTMENT_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_ENLISTMENT_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' TRANSACTIONMANAGER is likewise written without an inner underscore in this entry and the
        ''' two after it.
        ''' </summary>
        <Shadowing("ERROR_TRANSACTIONMANAGER_NOT_FOUND")> _
        Public Shared ReadOnly Property ERROR_TRANSACTIONMANAGER_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTIONMANAGER_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTIONMANAGER_NOT_ONLINE")> _
        Public Shared ReadOnly Property ERROR_TRANSACTIONMANAGER_NOT_ONLINE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTIONMANAGER_NOT_ONLINE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTIONMANAGER_RECOVERY_NAME_COLLISION")> _
        Public Shared ReadOnly Property ERROR_TRANSACTIONMANAGER_RECOVERY_NAME_COLLISION() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTIONMANAGER_RECOVERY_NAME_COLLISION"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTION_NOT_ROOT")> _
        Public Shared ReadOnly Property ERROR_TRANSACTION_NOT_ROOT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_NOT_ROOT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTION_OBJECT_EXPIRED")> _
        Public Shared ReadOnly Property ERROR_TRANSACTION_OBJECT_EXPIRED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_OBJECT_EXPIRED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTION_RESPONSE_NOT_ENLISTED")> _
        Public Shared ReadOnly Property ERROR_TRANSACTION_RESPONSE_NOT_ENLISTED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_RESPONSE_NOT_ENLISTED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTION_RECORD_TOO_LONG")> _
        Public Shared ReadOnly Property ERROR_TRANSACTION_RECORD_TOO_LONG() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_RECORD_TOO_LONG"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' TRANSACTION sits in the middle of this name, so searching the class for names that begin
        ''' with ERROR_TRANSACTION_ misses this entry.
        ''' </summary>
        <Shadowing("ERROR_IMPLICIT_TRANSACTION_NOT_SUPPORTED")> _
        Public Shared ReadOnly Property ERROR_IMPLICIT_TRANSACTION_NOT_SUPPORTED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_IMPLICIT_TRANSACTION_NOT_SUPPORTED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_TRANSACTION_INTEGRITY_VIOLATED")> _
        Public Shared ReadOnly Property ERROR_TRANSACTION_INTEGRITY_VIOLATED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTION_INTEGRITY_VIOLATED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' TRANSACTIONAL ends in AL, unlike the ERROR_TRANSACTION_ names around it, and the string
        ''' must keep those two letters.
        ''' </summary>
        <Shadowing("ERROR_TRANSACTIONAL_CONFLICT")> _
        Public Shared ReadOnly Property ERROR_TRANSACTIONAL_CONFLICT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TRANSACTIONAL_CONFLICT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The last two lookups use the ERROR_RM_ names exactly as written. As with every entry
        ''' here, a mismatch between the string and the library's member is reported only when a
        ''' test reads the property, not when the project builds.
        ''' </summary>
        <Shadowing("ERROR_RM_NOT_ACTIVE")> _
        Public Shared ReadOnly Property ERROR_RM_NOT_ACTIVE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_RM_NOT_ACTIVE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_RM_METADATA_CORRUPT")> _
        Public Shared ReadOnly Property ERROR_RM_METADATA_CORRUPT() As SystemErrorCode
            Get
                ' RM stays as two letters. The ERROR_RESOURCEMANAGER_ entries above are separate
                ' members, and this getter reads only ERROR_RM_METADATA_CORRUPT.
                Return CType(m_privateType.GetStaticField("ERROR_RM_METADATA_CORRUPT"), SystemErrorCode)
            End Get
        End Property

    End Class
End Namespace
