' Lets tests read SystemErrorCode values held in static fields of another type that they cannot
' reach directly. The class inherits the MSTest BaseShadow type, and every property is Shared, so
' tests call it through the class name without creating an instance. Each property uses the same
' two pieces: a Shadowing attribute that names the member it stands for, and a getter that asks
' the shared m_privateType for the static field of that name and converts the returned Object to
' SystemErrorCode. No property keeps state of its own or depends on another, so they can be read
' in any order. Names are matched only as strings at run time, so each name must be spelled the
' same in all three places.
Namespace ClrExtensions.Win32
	Partial Public Class SystemErrorCode_Accessor
		Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

		''' <summary>
		''' The Shadowing string names the member this property stands for. Keep it, the property
		''' name and the GetStaticField argument spelled alike, because the compiler checks none of
		''' these strings against the type being accessed.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SEM_TIMEOUT")> _
		Public Shared ReadOnly Property ERROR_SEM_TIMEOUT() As SystemErrorCode
			Get
				' The field is looked up by name on every read and nothing is cached, so each call
				' repeats the lookup and returns whatever the field holds at that moment. CType
				' then converts the Object result to SystemErrorCode. A value that cannot be
				' converted raises InvalidCastException here, inside the test, rather than in the
				' code under test.
				Return CType(m_privateType.GetStaticField("ERROR_SEM_TIMEOUT"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' The property is ReadOnly and has no setter, so a test can observe this field through the
		''' accessor but never assign it.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INSUFFICIENT_BUFFER")> _
		Public Shared ReadOnly Property ERROR_INSUFFICIENT_BUFFER() As SystemErrorCode
			Get
				' A misspelled or renamed field still compiles. The mistake only appears when a
				' test reads this property and the lookup by name fails.
				Return CType(m_privateType.GetStaticField("ERROR_INSUFFICIENT_BUFFER"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' Because the getter returns a typed SystemErrorCode, a test can compare the result
		''' directly with another SystemErrorCode value without converting it.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_NAME")> _
		Public Shared ReadOnly Property ERROR_INVALID_NAME() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_NAME"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_LEVEL")> _
		Public Shared ReadOnly Property ERROR_INVALID_LEVEL() As SystemErrorCode
			Get
				' The only thing that differs between this block and its neighbours is the name
				' string. Adding a code means copying one block and changing the attribute string,
				' the property name and the field string together.
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_LEVEL"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_NO_VOLUME_LABEL")> _
		Public Shared ReadOnly Property ERROR_NO_VOLUME_LABEL() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_NO_VOLUME_LABEL"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' Each property reads a field of its own. If a copied block keeps an old field string, two
		''' properties return the same value and nothing reports it. Check the string against the
		''' property name whenever a block is duplicated.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_MOD_NOT_FOUND")> _
		Public Shared ReadOnly Property ERROR_MOD_NOT_FOUND() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_MOD_NOT_FOUND"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_PROC_NOT_FOUND")> _
		Public Shared ReadOnly Property ERROR_PROC_NOT_FOUND() As SystemErrorCode
			Get
				' The lookup passes only a name, with no instance, so it reads a static field. A
				' field that exists on the type but is not Shared cannot be reached by this call.
				Return CType(m_privateType.GetStaticField("ERROR_PROC_NOT_FOUND"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_WAIT_NO_CHILDREN")> _
		Public Shared ReadOnly Property ERROR_WAIT_NO_CHILDREN() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WAIT_NO_CHILDREN"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_CHILD_NOT_COMPLETE")> _
		Public Shared ReadOnly Property ERROR_CHILD_NOT_COMPLETE() As SystemErrorCode
			Get
				' Reading this property has no side effect on the accessed type; the getter only
				' fetches and converts, so calling it repeatedly in one test is harmless apart
				' from the repeated lookup.
				Return CType(m_privateType.GetStaticField("ERROR_CHILD_NOT_COMPLETE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_DIRECT_ACCESS_HANDLE")> _
		Public Shared ReadOnly Property ERROR_DIRECT_ACCESS_HANDLE() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_DIRECT_ACCESS_HANDLE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_NEGATIVE_SEEK")> _
		Public Shared ReadOnly Property ERROR_NEGATIVE_SEEK() As SystemErrorCode
			Get
				' Tests that need several of these codes read each property separately. The
				' properties share nothing except m_privateType, which has to refer to the
				' accessed type before any of them is read.
				Return CType(m_privateType.GetStaticField("ERROR_NEGATIVE_SEEK"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SEEK_ON_DEVICE")> _
		Public Shared ReadOnly Property ERROR_SEEK_ON_DEVICE() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_SEEK_ON_DEVICE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_IS_JOIN_TARGET")> _
		Public Shared ReadOnly Property ERROR_IS_JOIN_TARGET() As SystemErrorCode
			Get
				' This block and the JOIN and SUBST blocks that follow are independent of one
				' another, even though their names are similar. Each resolves its own string, and
				' their order in the class does not affect the values returned.
				Return CType(m_privateType.GetStaticField("ERROR_IS_JOIN_TARGET"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_IS_JOINED")> _
		Public Shared ReadOnly Property ERROR_IS_JOINED() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_IS_JOINED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_IS_SUBSTED")> _
		Public Shared ReadOnly Property ERROR_IS_SUBSTED() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_IS_SUBSTED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_NOT_JOINED")> _
		Public Shared ReadOnly Property ERROR_NOT_JOINED() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_NOT_JOINED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_NOT_SUBSTED")> _
		Public Shared ReadOnly Property ERROR_NOT_SUBSTED() As SystemErrorCode
			Get
				' The field string here must stay exactly NOT_SUBSTED. A near-miss spelling that
				' matches another field in the run would silently return that other code instead
				' of failing.
				Return CType(m_privateType.GetStaticField("ERROR_NOT_SUBSTED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_JOIN_TO_JOIN")> _
		Public Shared ReadOnly Property ERROR_JOIN_TO_JOIN() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_JOIN_TO_JOIN"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SUBST_TO_SUBST")> _
		Public Shared ReadOnly Property ERROR_SUBST_TO_SUBST() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_SUBST_TO_SUBST"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_JOIN_TO_SUBST")> _
		Public Shared ReadOnly Property ERROR_JOIN_TO_SUBST() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_JOIN_TO_SUBST"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SUBST_TO_JOIN")> _
		Public Shared ReadOnly Property ERROR_SUBST_TO_JOIN() As SystemErrorCode
			Get
				' SUBST_TO_JOIN and JOIN_TO_SUBST differ only in word order. Swapping the two
				' strings would still compile and run, yet each property would return the other's
				' code, so tests that compare them would pass or fail for the wrong reason.
				Return CType(m_privateType.GetStaticField("ERROR_SUBST_TO_JOIN"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_BUSY_DRIVE")> _
		Public Shared ReadOnly Property ERROR_BUSY_DRIVE() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_BUSY_DRIVE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SAME_DRIVE")> _
		Public Shared ReadOnly Property ERROR_SAME_DRIVE() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_SAME_DRIVE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_DIR_NOT_ROOT")> _
		Public Shared ReadOnly Property ERROR_DIR_NOT_ROOT() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_DIR_NOT_ROOT"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_DIR_NOT_EMPTY")> _
		Public Shared ReadOnly Property ERROR_DIR_NOT_EMPTY() As SystemErrorCode
			Get
				' When a test compares a result with this property, the comparison uses whatever
				' value the static field holds at that moment. Any change to that field's value is
				' picked up here without touching the accessor.
				Return CType(m_privateType.GetStaticField("ERROR_DIR_NOT_EMPTY"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_IS_SUBST_PATH")> _
		Public Shared ReadOnly Property ERROR_IS_SUBST_PATH() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_IS_SUBST_PATH"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_IS_JOIN_PATH")> _
		Public Shared ReadOnly Property ERROR_IS_JOIN_PATH() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_IS_JOIN_PATH"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_PATH_BUSY")> _
		Public Shared ReadOnly Property ERROR_PATH_BUSY() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_PATH_BUSY"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_IS_SUBST_TARGET")> _
		Public Shared ReadOnly Property ERROR_IS_SUBST_TARGET() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_IS_SUBST_TARGET"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SYSTEM_TRACE")> _
		Public Shared ReadOnly Property ERROR_SYSTEM_TRACE() As SystemErrorCode
			Get
				' The conversion is the same one every getter uses. If SystemErrorCode's
				' underlying form changes, every block changes together, and the field must still
				' hold something CType can turn into SystemErrorCode.
				Return CType(m_privateType.GetStaticField("ERROR_SYSTEM_TRACE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_EVENT_COUNT")> _
		Public Shared ReadOnly Property ERROR_INVALID_EVENT_COUNT() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_EVENT_COUNT"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_TOO_MANY_MUXWAITERS")> _
		Public Shared ReadOnly Property ERROR_TOO_MANY_MUXWAITERS() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_TOO_MANY_MUXWAITERS"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_LIST_FORMAT")> _
		Public Shared ReadOnly Property ERROR_INVALID_LIST_FORMAT() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_LIST_FORMAT"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_LABEL_TOO_LONG")> _
		Public Shared ReadOnly Property ERROR_LABEL_TOO_LONG() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_LABEL_TOO_LONG"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_TOO_MANY_TCBS")> _
		Public Shared ReadOnly Property ERROR_TOO_MANY_TCBS() As SystemErrorCode
			Get
				' Names may carry abbreviations such as TCBS. Copy them exactly as the accessed
				' type declares them and do not expand them, since the lookup compares the
				' characters as written.
				Return CType(m_privateType.GetStaticField("ERROR_TOO_MANY_TCBS"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SIGNAL_REFUSED")> _
		Public Shared ReadOnly Property ERROR_SIGNAL_REFUSED() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_SIGNAL_REFUSED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_DISCARDED")> _
		Public Shared ReadOnly Property ERROR_DISCARDED() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_DISCARDED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_NOT_LOCKED")> _
		Public Shared ReadOnly Property ERROR_NOT_LOCKED() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_NOT_LOCKED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_BAD_THREADID_ADDR")> _
		Public Shared ReadOnly Property ERROR_BAD_THREADID_ADDR() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_BAD_THREADID_ADDR"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_BAD_ARGUMENTS")> _
		Public Shared ReadOnly Property ERROR_BAD_ARGUMENTS() As SystemErrorCode
			Get
				' The Shared modifier means the accessor is never instantiated for these reads.
				' The value comes from the type itself, not from any particular object a test may
				' have built.
				Return CType(m_privateType.GetStaticField("ERROR_BAD_ARGUMENTS"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_BAD_PATHNAME")> _
		Public Shared ReadOnly Property ERROR_BAD_PATHNAME() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_BAD_PATHNAME"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SIGNAL_PENDING")> _
		Public Shared ReadOnly Property ERROR_SIGNAL_PENDING() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_SIGNAL_PENDING"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_MAX_THRDS_REACHED")> _
		Public Shared ReadOnly Property ERROR_MAX_THRDS_REACHED() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_MAX_THRDS_REACHED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_LOCK_FAILED")> _
		Public Shared ReadOnly Property ERROR_LOCK_FAILED() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_LOCK_FAILED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_BUSY")> _
		Public Shared ReadOnly Property ERROR_BUSY() As SystemErrorCode
			Get
				' ERROR_BUSY is a prefix of ERROR_BUSY_DRIVE above. The lookup needs the complete
				' name, so the shorter string selects only this field and never the longer one.
				Return CType(m_privateType.GetStaticField("ERROR_BUSY"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_CANCEL_VIOLATION")> _
		Public Shared ReadOnly Property ERROR_CANCEL_VIOLATION() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_CANCEL_VIOLATION"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_ATOMIC_LOCKS_NOT_SUPPORTED")> _
		Public Shared ReadOnly Property ERROR_ATOMIC_LOCKS_NOT_SUPPORTED() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_ATOMIC_LOCKS_NOT_SUPPORTED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_SEGMENT_NUMBER")> _
		Public Shared ReadOnly Property ERROR_INVALID_SEGMENT_NUMBER() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_SEGMENT_NUMBER"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_ORDINAL")> _
		Public Shared ReadOnly Property ERROR_INVALID_ORDINAL() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_ORDINAL"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_ALREADY_EXISTS")> _
		Public Shared ReadOnly Property ERROR_ALREADY_EXISTS() As SystemErrorCode
			Get
				' Tests often check this code after creating something twice. The property only
				' supplies the expected value; it performs no creation or check itself.
				Return CType(m_privateType.GetStaticField("ERROR_ALREADY_EXISTS"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_FLAG_NUMBER")> _
		Public Shared ReadOnly Property ERROR_INVALID_FLAG_NUMBER() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_FLAG_NUMBER"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SEM_NOT_FOUND")> _
		Public Shared ReadOnly Property ERROR_SEM_NOT_FOUND() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_SEM_NOT_FOUND"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_STARTING_CODESEG")> _
		Public Shared ReadOnly Property ERROR_INVALID_STARTING_CODESEG() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_STARTING_CODESEG"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_STACKSEG")> _
		Public Shared ReadOnly Property ERROR_INVALID_STACKSEG() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_STACKSEG"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_MODULETYPE")> _
		Public Shared ReadOnly Property ERROR_INVALID_MODULETYPE() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_MODULETYPE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_EXE_SIGNATURE")> _
		Public Shared ReadOnly Property ERROR_INVALID_EXE_SIGNATURE() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_EXE_SIGNATURE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_EXE_MARKED_INVALID")> _
		Public Shared ReadOnly Property ERROR_EXE_MARKED_INVALID() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_EXE_MARKED_INVALID"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_BAD_EXE_FORMAT")> _
		Public Shared ReadOnly Property ERROR_BAD_EXE_FORMAT() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_BAD_EXE_FORMAT"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_ITERATED_DATA_EXCEEDS_64k")> _
		Public Shared ReadOnly Property ERROR_ITERATED_DATA_EXCEEDS_64k() As SystemErrorCode
			Get
				' The property and both strings keep the lowercase k at the end. Leave that casing
				' as it is, so that all three copies still match the field's declared name.
				Return CType(m_privateType.GetStaticField("ERROR_ITERATED_DATA_EXCEEDS_64k"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_MINALLOCSIZE")> _
		Public Shared ReadOnly Property ERROR_INVALID_MINALLOCSIZE() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_MINALLOCSIZE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_DYNLINK_FROM_INVALID_RING")> _
		Public Shared ReadOnly Property ERROR_DYNLINK_FROM_INVALID_RING() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_DYNLINK_FROM_INVALID_RING"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_IOPL_NOT_ENABLED")> _
		Public Shared ReadOnly Property ERROR_IOPL_NOT_ENABLED() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_IOPL_NOT_ENABLED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_SEGDPL")> _
		Public Shared ReadOnly Property ERROR_INVALID_SEGDPL() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_SEGDPL"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_AUTODATASEG_EXCEEDS_64k")> _
		Public Shared ReadOnly Property ERROR_AUTODATASEG_EXCEEDS_64k() As SystemErrorCode
			Get
				' This is the second name in the run that ends in a lowercase k. The same rule
				' applies: do not normalise its casing in any of the three places it appears.
				Return CType(m_privateType.GetStaticField("ERROR_AUTODATASEG_EXCEEDS_64k"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_RING2SEG_MUST_BE_MOVABLE")> _
		Public Shared ReadOnly Property ERROR_RING2SEG_MUST_BE_MOVABLE() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_RING2SEG_MUST_BE_MOVABLE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_RELOC_CHAIN_XEEDS_SEGLIM")> _
		Public Shared ReadOnly Property ERROR_RELOC_CHAIN_XEEDS_SEGLIM() As SystemErrorCode
			Get
				' XEEDS is spelled as the field is named. Correcting it in only one place would
				' break the match between the attribute, the property and the field string.
				Return CType(m_privateType.GetStaticField("ERROR_RELOC_CHAIN_XEEDS_SEGLIM"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INFLOOP_IN_RELOC_CHAIN")> _
		Public Shared ReadOnly Property ERROR_INFLOOP_IN_RELOC_CHAIN() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INFLOOP_IN_RELOC_CHAIN"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_ENVVAR_NOT_FOUND")> _
		Public Shared ReadOnly Property ERROR_ENVVAR_NOT_FOUND() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_ENVVAR_NOT_FOUND"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_NO_SIGNAL_SENT")> _
		Public Shared ReadOnly Property ERROR_NO_SIGNAL_SENT() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_NO_SIGNAL_SENT"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_FILENAME_EXCED_RANGE")> _
		Public Shared ReadOnly Property ERROR_FILENAME_EXCED_RANGE() As SystemErrorCode
			Get
				' EXCED is also kept as it stands. Only the string passed to GetStaticField
				' decides which field is read, so it must match the declaration exactly.
				Return CType(m_privateType.GetStaticField("ERROR_FILENAME_EXCED_RANGE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_RING2_STACK_IN_USE")> _
		Public Shared ReadOnly Property ERROR_RING2_STACK_IN_USE() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_RING2_STACK_IN_USE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_META_EXPANSION_TOO_LONG")> _
		Public Shared ReadOnly Property ERROR_META_EXPANSION_TOO_LONG() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_META_EXPANSION_TOO_LONG"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_SIGNAL_NUMBER")> _
		Public Shared ReadOnly Property ERROR_INVALID_SIGNAL_NUMBER() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_SIGNAL_NUMBER"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_THREAD_1_INACTIVE")> _
		Public Shared ReadOnly Property ERROR_THREAD_1_INACTIVE() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_THREAD_1_INACTIVE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_LOCKED")> _
		Public Shared ReadOnly Property ERROR_LOCKED() As SystemErrorCode
			Get
				' ERROR_LOCKED, ERROR_NOT_LOCKED and ERROR_LOCK_FAILED are separate fields with
				' separate strings. A test that tells these outcomes apart depends on each block
				' keeping its own name.
				Return CType(m_privateType.GetStaticField("ERROR_LOCKED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_TOO_MANY_MODULES")> _
		Public Shared ReadOnly Property ERROR_TOO_MANY_MODULES() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_TOO_MANY_MODULES"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_NESTING_NOT_ALLOWED")> _
		Public Shared ReadOnly Property ERROR_NESTING_NOT_ALLOWED() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_NESTING_NOT_ALLOWED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_EXE_MACHINE_TYPE_MISMATCH")> _
		Public Shared ReadOnly Property ERROR_EXE_MACHINE_TYPE_MISMATCH() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_EXE_MACHINE_TYPE_MISMATCH"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_EXE_CANNOT_MODIFY_SIGNED_BINARY")> _
		Public Shared ReadOnly Property ERROR_EXE_CANNOT_MODIFY_SIGNED_BINARY() As SystemErrorCode
			Get
				' The longest names in the run sit here and in the next block. Copy them whole
				' into the attribute and the field string; any dropped or added character turns
				' into a lookup failure at read time.
				Return CType(m_privateType.GetStaticField("ERROR_EXE_CANNOT_MODIFY_SIGNED_BINARY"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_EXE_CANNOT_MODIFY_STRONG_SIGNED_BINARY")> _
		Public Shared ReadOnly Property ERROR_EXE_CANNOT_MODIFY_STRONG_SIGNED_BINARY() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_EXE_CANNOT_MODIFY_STRONG_SIGNED_BINARY"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_FILE_CHECKED_OUT")> _
		Public Shared ReadOnly Property ERROR_FILE_CHECKED_OUT() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_FILE_CHECKED_OUT"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_CHECKOUT_REQUIRED")> _
		Public Shared ReadOnly Property ERROR_CHECKOUT_REQUIRED() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_CHECKOUT_REQUIRED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_BAD_FILE_TYPE")> _
		Public Shared ReadOnly Property ERROR_BAD_FILE_TYPE() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_BAD_FILE_TYPE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_FILE_TOO_LARGE")> _
		Public Shared ReadOnly Property ERROR_FILE_TOO_LARGE() As SystemErrorCode
			Get
				' The value read here is only as current as the static field. If the accessed type
				' sets it late, a test that reads the property before that point sees the earlier
				' contents.
				Return CType(m_privateType.GetStaticField("ERROR_FILE_TOO_LARGE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_FORMS_AUTH_REQUIRED")> _
		Public Shared ReadOnly Property ERROR_FORMS_AUTH_REQUIRED() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_FORMS_AUTH_REQUIRED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_VIRUS_INFECTED")> _
		Public Shared ReadOnly Property ERROR_VIRUS_INFECTED() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_VIRUS_INFECTED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_VIRUS_DELETED")> _
		Public Shared ReadOnly Property ERROR_VIRUS_DELETED() As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_VIRUS_DELETED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_PIPE_LOCAL")> _
		Public Shared ReadOnly Property ERROR_PIPE_LOCAL() As SystemErrorCode
			Get
				' A property returns the right code only when its Shadowing string, its name and
				' its field string all agree. Checking that agreement is the quickest review for
				' any block in this run.
				Return CType(m_privateType.GetStaticField("ERROR_PIPE_LOCAL"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_BAD_PIPE")> _
		Public Shared ReadOnly Property ERROR_BAD_PIPE() As SystemErrorCode
			Get
				' This is the last block of the run. Append new codes after it in the same
				' three-part shape, and keep each field string unique within the class.
				Return CType(m_privateType.GetStaticField("ERROR_BAD_PIPE"), SystemErrorCode)
			End Get
		End Property

    End Class
End Namespace
