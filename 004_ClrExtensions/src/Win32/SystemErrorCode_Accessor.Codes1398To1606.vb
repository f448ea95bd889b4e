Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
    Partial Public Class SystemErrorCode_Accessor
        Inherits BaseShadow

#Region "Class Variables"

#End Region

#Region "Property to provide access to private static variables through reflection"

        ''' <summary>
        ''' The ShadowingAttribute string names the field in the helper library that this property
        ''' stands for. It must stay identical to the name passed to GetStaticField below, because
        ''' nothing links the two strings at compile time.
        ''' </summary>
        <ShadowingAttribute("ERROR_TIME_SKEW")>
        Public Shared ReadOnly Property ERROR_TIME_SKEW() As SystemErrorCode
            Get
                ' GetStaticField looks the field up by name through reflection on every call. A
                ' renamed or removed field therefore fails only when a test runs this getter, not
                ' when the project builds. Nothing is cached here, so each read returns whatever
                ' the field holds at that moment.
                Return CType(m_privateType.GetStaticField("ERROR_TIME_SKEW"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' This property has no summary, so the attribute string is the only record of which field
        ''' it reads.
        ''' </summary>
        <ShadowingAttribute("ERROR_CURRENT_DOMAIN_NOT_ALLOWED")>
        Public Shared ReadOnly Property ERROR_CURRENT_DOMAIN_NOT_ALLOWED() As SystemErrorCode
            Get
                ' GetStaticField returns Object. CType converts it to SystemErrorCode and throws
                ' InvalidCastException at run time if the field holds something that cannot be
                ' converted.
                Return CType(m_privateType.GetStaticField("ERROR_CURRENT_DOMAIN_NOT_ALLOWED"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid window handle.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_WINDOW_HANDLE")>
        Public Shared ReadOnly Property ERROR_INVALID_WINDOW_HANDLE() As SystemErrorCode
            Get
                ' Every property from here on follows the same two steps: the attribute names the
                ' field, and the getter reads it by that name and converts the result. Adding a
                ' code means copying the name into both places exactly. A typo in the
                ' GetStaticField string still compiles and surfaces only when the getter runs.
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_WINDOW_HANDLE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid menu handle.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_MENU_HANDLE")>
        Public Shared ReadOnly Property ERROR_INVALID_MENU_HANDLE() As SystemErrorCode
            Get
                ' There is no setter, so tests can read this field through the accessor but cannot
                ' change it.
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_MENU_HANDLE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid cursor handle.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_CURSOR_HANDLE")>
        Public Shared ReadOnly Property ERROR_INVALID_CURSOR_HANDLE() As SystemErrorCode
            Get
                ' Because the property is Shared, a test reads it on the class itself without
                ' creating an accessor instance.
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_CURSOR_HANDLE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid accelerator table handle.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_ACCEL_HANDLE")>
        Public Shared ReadOnly Property ERROR_INVALID_ACCEL_HANDLE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_ACCEL_HANDLE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid hook handle.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_HOOK_HANDLE")>
        Public Shared ReadOnly Property ERROR_INVALID_HOOK_HANDLE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_HOOK_HANDLE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid handle to a multiple-window position structure.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_DWP_HANDLE")>
        Public Shared ReadOnly Property ERROR_INVALID_DWP_HANDLE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_DWP_HANDLE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Cannot create a top-level child window.
        '''</summary>
        <ShadowingAttribute("ERROR_TLW_WITH_WSCHILD")>
        Public Shared ReadOnly Property ERROR_TLW_WITH_WSCHILD() As SystemErrorCode
            Get
                ' The property name, the attribute string and the field name are kept the same. A
                ' test that refers to ERROR_TLW_WITH_WSCHILD therefore reads the field of that
                ' exact name and no other.
                Return CType(m_privateType.GetStaticField("ERROR_TLW_WITH_WSCHILD"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Cannot find window class.
        '''</summary>
        <ShadowingAttribute("ERROR_CANNOT_FIND_WND_CLASS")>
        Public Shared ReadOnly Property ERROR_CANNOT_FIND_WND_CLASS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CANNOT_FIND_WND_CLASS"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid window; it belongs to other thread.
        '''</summary>
        <ShadowingAttribute("ERROR_WINDOW_OF_OTHER_THREAD")>
        Public Shared ReadOnly Property ERROR_WINDOW_OF_OTHER_THREAD() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_WINDOW_OF_OTHER_THREAD"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Hot key is already registered.
        '''</summary>
        <ShadowingAttribute("ERROR_HOTKEY_ALREADY_REGISTERED")>
        Public Shared ReadOnly Property ERROR_HOTKEY_ALREADY_REGISTERED() As SystemErrorCode
            Get
                ' This property and ERROR_HOTKEY_NOT_REGISTERED further down read two separate
                ' fields. The similar names do not make the accessor relate their values in any
                ' way.
                Return CType(m_privateType.GetStaticField("ERROR_HOTKEY_ALREADY_REGISTERED"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Class already exists.
        '''</summary>
        <ShadowingAttribute("ERROR_CLASS_ALREADY_EXISTS")>
        Public Shared ReadOnly Property ERROR_CLASS_ALREADY_EXISTS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLASS_ALREADY_EXISTS"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Class does not exist.
        '''</summary>
        <ShadowingAttribute("ERROR_CLASS_DOES_NOT_EXIST")>
        Public Shared ReadOnly Property ERROR_CLASS_DOES_NOT_EXIST() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLASS_DOES_NOT_EXIST"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Class still has open windows.
        '''</summary>
        <ShadowingAttribute("ERROR_CLASS_HAS_WINDOWS")>
        Public Shared ReadOnly Property ERROR_CLASS_HAS_WINDOWS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLASS_HAS_WINDOWS"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid index.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_INDEX")>
        Public Shared ReadOnly Property ERROR_INVALID_INDEX() As SystemErrorCode
            Get
                ' The summary describes the error the code stands for, not anything this getter
                ' checks. The getter returns the field value unchanged apart from the type
                ' conversion.
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_INDEX"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid icon handle.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_ICON_HANDLE")>
        Public Shared ReadOnly Property ERROR_INVALID_ICON_HANDLE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_ICON_HANDLE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Using private DIALOGINDEX.
        '''</summary>
        <ShadowingAttribute("ERROR_PRIVATE_DIALOG_INDEX")>
        Public Shared ReadOnly Property ERROR_PRIVATE_DIALOG_INDEX() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_PRIVATE_DIALOG_INDEX"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  The list box identifier was not found.
        '''</summary>
        <ShadowingAttribute("ERROR_LISTBOX_ID_NOT_FOUND")>
        Public Shared ReadOnly Property ERROR_LISTBOX_ID_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LISTBOX_ID_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  No wildcard characters found.
        '''</summary>
        <ShadowingAttribute("ERROR_NO_WILDCARD_CHARACTERS")>
        Public Shared ReadOnly Property ERROR_NO_WILDCARD_CHARACTERS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_NO_WILDCARD_CHARACTERS"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Thread does not have a clipboard open.
        '''</summary>
        <ShadowingAttribute("ERROR_CLIPBOARD_NOT_OPEN")>
        Public Shared ReadOnly Property ERROR_CLIPBOARD_NOT_OPEN() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLIPBOARD_NOT_OPEN"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Hot key is not registered.
        '''</summary>
        <ShadowingAttribute("ERROR_HOTKEY_NOT_REGISTERED")>
        Public Shared ReadOnly Property ERROR_HOTKEY_NOT_REGISTERED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_HOTKEY_NOT_REGISTERED"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  The window is not a valid dialog window.
        '''</summary>
        <ShadowingAttribute("ERROR_WINDOW_NOT_DIALOG")>
        Public Shared ReadOnly Property ERROR_WINDOW_NOT_DIALOG() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_WINDOW_NOT_DIALOG"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Control ID not found.
        '''</summary>
        <ShadowingAttribute("ERROR_CONTROL_ID_NOT_FOUND")>
        Public Shared ReadOnly Property ERROR_CONTROL_ID_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CONTROL_ID_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid message for a combo box because it does not have an edit control.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_COMBOBOX_MESSAGE")>
        Public Shared ReadOnly Property ERROR_INVALID_COMBOBOX_MESSAGE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_COMBOBOX_MESSAGE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  The window is not a combo box.
        '''</summary>
        <ShadowingAttribute("ERROR_WINDOW_NOT_COMBOBOX")>
        Public Shared ReadOnly Property ERROR_WINDOW_NOT_COMBOBOX() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_WINDOW_NOT_COMBOBOX"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Height must be less than 256.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_EDIT_HEIGHT")>
        Public Shared ReadOnly Property ERROR_INVALID_EDIT_HEIGHT() As SystemErrorCode
            Get
                ' The limit of 256 in the summary belongs to the error's message text. Nothing in
                ' this class compares or enforces a height.
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_EDIT_HEIGHT"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Device context (DC) not found.
        '''</summary>
        <ShadowingAttribute("ERROR_DC_NOT_FOUND")>
        Public Shared ReadOnly Property ERROR_DC_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_DC_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid hook filter.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_HOOK_FILTER")>
        Public Shared ReadOnly Property ERROR_INVALID_HOOK_FILTER() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_HOOK_FILTER"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid filter procedure.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_FILTER_PROC")>
        Public Shared ReadOnly Property ERROR_INVALID_FILTER_PROC() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_FILTER_PROC"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Cannot set nonlocal hook without a module handle.
        '''</summary>
        <ShadowingAttribute("ERROR_HOOK_NEEDS_HMOD")>
        Public Shared ReadOnly Property ERROR_HOOK_NEEDS_HMOD() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_HOOK_NEEDS_HMOD"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  This hook procedure can only be set globally.
        '''</summary>
        <ShadowingAttribute("ERROR_GLOBAL_ONLY_HOOK")>
        Public Shared ReadOnly Property ERROR_GLOBAL_ONLY_HOOK() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_GLOBAL_ONLY_HOOK"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  The journal hook procedure is already installed.
        '''</summary>
        <ShadowingAttribute("ERROR_JOURNAL_HOOK_SET")>
        Public Shared ReadOnly Property ERROR_JOURNAL_HOOK_SET() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_JOURNAL_HOOK_SET"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  The hook procedure is not installed.
        '''</summary>
        <ShadowingAttribute("ERROR_HOOK_NOT_INSTALLED")>
        Public Shared ReadOnly Property ERROR_HOOK_NOT_INSTALLED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_HOOK_NOT_INSTALLED"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid message for single-selection list box.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_LB_MESSAGE")>
        Public Shared ReadOnly Property ERROR_INVALID_LB_MESSAGE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_LB_MESSAGE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  LB_SETCOUNT sent to a nonextended list box that was not created with the LBS_NODATA
        '''style.
        '''</summary>
        <ShadowingAttribute("ERROR_SETCOUNT_ON_BAD_LB")>
        Public Shared ReadOnly Property ERROR_SETCOUNT_ON_BAD_LB() As SystemErrorCode
            Get
                ' The summary wraps onto a second line, but the field name is still one token. The
                ' string passed to GetStaticField must match it without spaces or breaks.
                Return CType(m_privateType.GetStaticField("ERROR_SETCOUNT_ON_BAD_LB"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  This list box does not support tab stops.
        '''</summary>
        <ShadowingAttribute("ERROR_LB_WITHOUT_TABSTOPS")>
        Public Shared ReadOnly Property ERROR_LB_WITHOUT_TABSTOPS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LB_WITHOUT_TABSTOPS"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Cannot destroy an object created by a different thread.
        '''</summary>
        <ShadowingAttribute("ERROR_DESTROY_OBJECT_OF_OTHER_THREAD")>
        Public Shared ReadOnly Property ERROR_DESTROY_OBJECT_OF_OTHER_THREAD() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_DESTROY_OBJECT_OF_OTHER_THREAD"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Child windows cannot have menus.
        '''</summary>
        <ShadowingAttribute("ERROR_CHILD_WINDOW_MENU")>
        Public Shared ReadOnly Property ERROR_CHILD_WINDOW_MENU() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CHILD_WINDOW_MENU"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  The window does not have a system menu.
        '''</summary>
        <ShadowingAttribute("ERROR_NO_SYSTEM_MENU")>
        Public Shared ReadOnly Property ERROR_NO_SYSTEM_MENU() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_NO_SYSTEM_MENU"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid message box style.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_MSGBOX_STYLE")>
        Public Shared ReadOnly Property ERROR_INVALID_MSGBOX_STYLE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_MSGBOX_STYLE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid system-wide (SPI_*) parameter.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_SPI_VALUE")>
        Public Shared ReadOnly Property ERROR_INVALID_SPI_VALUE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_SPI_VALUE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Screen already locked.
        '''</summary>
        <ShadowingAttribute("ERROR_SCREEN_ALREADY_LOCKED")>
        Public Shared ReadOnly Property ERROR_SCREEN_ALREADY_LOCKED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_SCREEN_ALREADY_LOCKED"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  All handles to windows in a multiple-window position structure must have the same parent.
        '''</summary>
        <ShadowingAttribute("ERROR_HWNDS_HAVE_DIFF_PARENT")>
        Public Shared ReadOnly Property ERROR_HWNDS_HAVE_DIFF_PARENT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_HWNDS_HAVE_DIFF_PARENT"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  The window is not a child window.
        '''</summary>
        <ShadowingAttribute("ERROR_NOT_CHILD_WINDOW")>
        Public Shared ReadOnly Property ERROR_NOT_CHILD_WINDOW() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_NOT_CHILD_WINDOW"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid GW_* command.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_GW_COMMAND")>
        Public Shared ReadOnly Property ERROR_INVALID_GW_COMMAND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_GW_COMMAND"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid thread identifier.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_THREAD_ID")>
        Public Shared ReadOnly Property ERROR_INVALID_THREAD_ID() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_THREAD_ID"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Cannot process a message from a window that is not a multiple document interface (MDI)
        '''window.
        '''</summary>
        <ShadowingAttribute("ERROR_NON_MDICHILD_WINDOW")>
        Public Shared ReadOnly Property ERROR_NON_MDICHILD_WINDOW() As SystemErrorCode
            Get
                ' As above, the wrapped summary has no effect on the lookup; only the quoted name
                ' does.
                Return CType(m_privateType.GetStaticField("ERROR_NON_MDICHILD_WINDOW"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Popup menu already active.
        '''</summary>
        <ShadowingAttribute("ERROR_POPUP_ALREADY_ACTIVE")>
        Public Shared ReadOnly Property ERROR_POPUP_ALREADY_ACTIVE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_POPUP_ALREADY_ACTIVE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  The window does not have scroll bars.
        '''</summary>
        <ShadowingAttribute("ERROR_NO_SCROLLBARS")>
        Public Shared ReadOnly Property ERROR_NO_SCROLLBARS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_NO_SCROLLBARS"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Scroll bar range cannot be greater than MAXLONG.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_SCROLLBAR_RANGE")>
        Public Shared ReadOnly Property ERROR_INVALID_SCROLLBAR_RANGE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_SCROLLBAR_RANGE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Cannot show or remove a window in the way specified.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_SHOWWIN_COMMAND")>
        Public Shared ReadOnly Property ERROR_INVALID_SHOWWIN_COMMAND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_SHOWWIN_COMMAND"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Insufficient system resources exist to complete the requested service.
        '''</summary>
        <ShadowingAttribute("ERROR_NO_SYSTEM_RESOURCES")>
        Public Shared ReadOnly Property ERROR_NO_SYSTEM_RESOURCES() As SystemErrorCode
            Get
                ' This summary is word for word the same as the next two. Only the field name
                ' tells the three codes apart, so a test expecting a particular one must use this
                ' exact property.
                Return CType(m_privateType.GetStaticField("ERROR_NO_SYSTEM_RESOURCES"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Insufficient system resources exist to complete the requested service.
        '''</summary>
        <ShadowingAttribute("ERROR_NONPAGED_SYSTEM_RESOURCES")>
        Public Shared ReadOnly Property ERROR_NONPAGED_SYSTEM_RESOURCES() As SystemErrorCode
            Get
                ' Same summary as ERROR_NO_SYSTEM_RESOURCES, but a separate field is read. Nothing
                ' here forces the two results to be equal or different.
                Return CType(m_privateType.GetStaticField("ERROR_NONPAGED_SYSTEM_RESOURCES"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Insufficient system resources exist to complete the requested service.
        '''</summary>
        <ShadowingAttribute("ERROR_PAGED_SYSTEM_RESOURCES")>
        Public Shared ReadOnly Property ERROR_PAGED_SYSTEM_RESOURCES() As SystemErrorCode
            Get
                ' Third of the fields that share one summary. The name passed here alone decides
                ' which value is returned.
                Return CType(m_privateType.GetStaticField("ERROR_PAGED_SYSTEM_RESOURCES"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' No summary here; the field name is the only description this code has in the accessor.
        ''' The getter behaves like the others, reading by name on each call and converting the
        ''' result.
        ''' </summary>
        <ShadowingAttribute("ERROR_WORKING_SET_QUOTA")>
        Public Shared ReadOnly Property ERROR_WORKING_SET_QUOTA() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_WORKING_SET_QUOTA"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' Also without a summary. If the helper library drops this field, only tests that read
        ''' this property fail, and only when they run.
        ''' </summary>
        <ShadowingAttribute("ERROR_PAGEFILE_QUOTA")>
        Public Shared ReadOnly Property ERROR_PAGEFILE_QUOTA() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_PAGEFILE_QUOTA"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  The paging file is too small for this operation to complete.
        '''</summary>
        <ShadowingAttribute("ERROR_COMMITMENT_LIMIT")>
        Public Shared ReadOnly Property ERROR_COMMITMENT_LIMIT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_COMMITMENT_LIMIT"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  A menu item was not found.
        '''</summary>
        <ShadowingAttribute("ERROR_MENU_ITEM_NOT_FOUND")>
        Public Shared ReadOnly Property ERROR_MENU_ITEM_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_MENU_ITEM_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid keyboard layout handle.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_KEYBOARD_HANDLE")>
        Public Shared ReadOnly Property ERROR_INVALID_KEYBOARD_HANDLE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_KEYBOARD_HANDLE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Hook type not allowed.
        '''</summary>
        <ShadowingAttribute("ERROR_HOOK_TYPE_NOT_ALLOWED")>
        Public Shared ReadOnly Property ERROR_HOOK_TYPE_NOT_ALLOWED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_HOOK_TYPE_NOT_ALLOWED"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  This operation requires an interactive window station.
        '''</summary>
        <ShadowingAttribute("ERROR_REQUIRES_INTERACTIVE_WINDOWSTATION")>
        Public Shared ReadOnly Property ERROR_REQUIRES_INTERACTIVE_WINDOWSTATION() As SystemErrorCode
            Get
                ' The long field name has to be copied in full into both strings. Reflection
                ' lookup by name does not accept abbreviations or partial matches.
                Return CType(m_privateType.GetStaticField("ERROR_REQUIRES_INTERACTIVE_WINDOWSTATION"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  This operation returned because the timeout period expired.
        '''</summary>
        <ShadowingAttribute("ERROR_TIMEOUT")>
        Public Shared ReadOnly Property ERROR_TIMEOUT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_TIMEOUT"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Invalid monitor handle.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_MONITOR_HANDLE")>
        Public Shared ReadOnly Property ERROR_INVALID_MONITOR_HANDLE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_MONITOR_HANDLE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Incorrect size argument.
        '''</summary>
        <ShadowingAttribute("ERROR_INCORRECT_SIZE")>
        Public Shared ReadOnly Property ERROR_INCORRECT_SIZE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INCORRECT_SIZE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  The symbolic link cannot be followed because its type is disabled.
        '''</summary>
        <ShadowingAttribute("ERROR_SYMLINK_CLASS_DISABLED")>
        Public Shared ReadOnly Property ERROR_SYMLINK_CLASS_DISABLED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_SYMLINK_CLASS_DISABLED"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Symbolic link class not supported.
        '''</summary>
        <ShadowingAttribute("ERROR_SYMLINK_NOT_SUPPORTED")>
        Public Shared ReadOnly Property ERROR_SYMLINK_NOT_SUPPORTED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_SYMLINK_NOT_SUPPORTED"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Unable to read an XML document.
        '''</summary>
        <ShadowingAttribute("ERROR_XML_PARSE_ERROR")>
        Public Shared ReadOnly Property ERROR_XML_PARSE_ERROR() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_XML_PARSE_ERROR"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The properties from here to the event log codes carry no summary. Each still depends on
        ''' its quoted name matching a static field in the helper library.
        ''' </summary>
        <ShadowingAttribute("ERROR_XMLDSIG_ERROR")>
        Public Shared ReadOnly Property ERROR_XMLDSIG_ERROR() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_XMLDSIG_ERROR"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' No summary. The getter returns the stored SystemErrorCode value; it does not act on what
        ''' the name suggests.
        ''' </summary>
        <ShadowingAttribute("ERROR_RESTART_APPLICATION")>
        Public Shared ReadOnly Property ERROR_RESTART_APPLICATION() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_RESTART_APPLICATION"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' No summary; this is read and converted like every other entry.
        ''' </summary>
        <ShadowingAttribute("ERROR_WRONG_COMPARTMENT")>
        Public Shared ReadOnly Property ERROR_WRONG_COMPARTMENT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_WRONG_COMPARTMENT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' No summary. The quoted name must match the field's casing exactly, since the lookup goes
        ''' by the string given.
        ''' </summary>
        <ShadowingAttribute("ERROR_AUTHIP_FAILURE")>
        Public Shared ReadOnly Property ERROR_AUTHIP_FAILURE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_AUTHIP_FAILURE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  The file is corrupt.
        '''</summary>
        <ShadowingAttribute("ERROR_EVENTLOG_FILE_CORRUPT")>
        Public Shared ReadOnly Property ERROR_EVENTLOG_FILE_CORRUPT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVENTLOG_FILE_CORRUPT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' No summary. This property sits between two event log codes that do have one, but it is
        ''' read the same way as they are.
        ''' </summary>
        <ShadowingAttribute("ERROR_EVENTLOG_CANT_START")>
        Public Shared ReadOnly Property ERROR_EVENTLOG_CANT_START() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVENTLOG_CANT_START"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' No summary. The getter returns the stored value as it is and performs no check on a log
        ''' or file.
        ''' </summary>
        <ShadowingAttribute("ERROR_LOG_FILE_FULL")>
        Public Shared ReadOnly Property ERROR_LOG_FILE_FULL() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_LOG_FILE_FULL"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  File was changed during the time the event log was accessed.
        '''</summary>
        <ShadowingAttribute("ERROR_EVENTLOG_FILE_CHANGED")>
        Public Shared ReadOnly Property ERROR_EVENTLOG_FILE_CHANGED() As SystemErrorCode
            Get
                ' The summary describes the event log condition. The getter only returns the field
                ' that holds the code.
                Return CType(m_privateType.GetStaticField("ERROR_EVENTLOG_FILE_CHANGED"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  The task name is invalid.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_TASK_NAME")>
        Public Shared ReadOnly Property ERROR_INVALID_TASK_NAME() As SystemErrorCode
            Get
                ' The task codes below are read one field per property. No property derives its
                ' value from another.
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_TASK_NAME"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  The task index is invalid.
        '''</summary>
        <ShadowingAttribute("ERROR_INVALID_TASK_INDEX")>
        Public Shared ReadOnly Property ERROR_INVALID_TASK_INDEX() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_TASK_INDEX"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  The thread is already in a task.
        '''</summary>
        <ShadowingAttribute("ERROR_THREAD_ALREADY_IN_TASK")>
        Public Shared ReadOnly Property ERROR_THREAD_ALREADY_IN_TASK() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_THREAD_ALREADY_IN_TASK"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Installation failure: The Windows Installer service cannot start. Contact your support
        '''personnel.
        '''</summary>
        <ShadowingAttribute("ERROR_INSTALL_SERVICE_FAILURE")>
        Public Shared ReadOnly Property ERROR_INSTALL_SERVICE_FAILURE() As SystemErrorCode
            Get
                ' The advice in the summary is part of the error's description. The getter returns
                ' the code and takes no action on it.
                Return CType(m_privateType.GetStaticField("ERROR_INSTALL_SERVICE_FAILURE"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Installation suspended: The user canceled the installation process.
        '''</summary>
        <ShadowingAttribute("ERROR_INSTALL_USEREXIT")>
        Public Shared ReadOnly Property ERROR_INSTALL_USEREXIT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INSTALL_USEREXIT"), SystemErrorCode)
            End Get
        End Property

        '''<summary>
        '''Error Code:  Installation failure: Windows Installer cannot complete the installation. Contact your
        '''support personnel. For information about installation failures, see Configuring Logging for
        '''Advanced Installation.
        '''</summary>
        <ShadowingAttribute("ERROR_INSTALL_FAILURE")>
        Public Shared ReadOnly Property ERROR_INSTALL_FAILURE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INSTALL_FAILURE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' No summary. This installer code is read exactly like the ones documented above it.
        ''' </summary>
        <ShadowingAttribute("ERROR_INSTALL_SUSPEND")>
        Public Shared ReadOnly Property ERROR_INSTALL_SUSPEND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INSTALL_SUSPEND"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' No summary. A missing or renamed field of this name fails only when the getter runs.
        ''' </summary>
        <ShadowingAttribute("ERROR_UNKNOWN_PRODUCT")>
        Public Shared ReadOnly Property ERROR_UNKNOWN_PRODUCT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_UNKNOWN_PRODUCT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' Last property in the region, also without a summary. A code added after it needs both
        ''' the attribute string and the GetStaticField string set to the field's exact name.
        ''' </summary>
        <ShadowingAttribute("ERROR_UNKNOWN_FEATURE")>
        Public Shared ReadOnly Property ERROR_UNKNOWN_FEATURE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_UNKNOWN_FEATURE"), SystemErrorCode)
            End Get
        End Property

#End Region

    End Class
End Namespace
