' Exposes a block of error-code fields as Shared ReadOnly properties typed SystemErrorCode, for
' use from code built on the unit-testing library whose namespace is imported here. Every property
' has the same shape: its Shadowing attribute and its getter both name a static field by string.
' The getter passes that string to m_privateType.GetStaticField and returns the result. No member
' in this part of the class keeps state of its own, and all reads go through the shared
' m_privateType, so the properties can be read in any order.
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
    Partial Public Class SystemErrorCode_Accessor
        Inherits BaseShadow

#Region " Constant Codes "

        ''' <summary>
        ''' The attribute's string, the property name and the GetStaticField literal below all spell
        ''' the same field name. When this block is copied to add another code, all three must be
        ''' edited, because the compiler checks none of the strings against any field.
        ''' </summary>
        <Shadowing("ERROR_INVALID_MESSAGENAME")>
        Public Shared ReadOnly Property ERROR_INVALID_MESSAGENAME() As SystemErrorCode
            Get
                ' The field is found from this string only when the getter runs. A renamed or
                ' deleted field still builds and fails only on the first read. No result is kept,
                ' so each read calls GetStaticField again.
                Return m_privateType.GetStaticField("ERROR_INVALID_MESSAGENAME")
            End Get
        End Property

        ''' <summary>
        ''' Because the property is Shared, it is read through the class name with no accessor
        ''' instance. Every caller reaches the field through the same m_privateType.
        ''' </summary>
        <Shadowing("ERROR_INVALID_MESSAGEDEST")>
        Public Shared ReadOnly Property ERROR_INVALID_MESSAGEDEST() As SystemErrorCode
            Get
                ' Whatever GetStaticField yields becomes the SystemErrorCode result of the
                ' property, so the named field's value has to fit that declared type for the read
                ' to succeed.
                Return m_privateType.GetStaticField("ERROR_INVALID_MESSAGEDEST")
            End Get
        End Property

        ''' <summary>
        ''' Only a Get block exists and the property is ReadOnly, so callers can observe this field
        ''' through the accessor but have no way here to assign to it.
        ''' </summary>
        <Shadowing("ERROR_SESSION_CREDENTIAL_CONFLICT")>
        Public Shared ReadOnly Property ERROR_SESSION_CREDENTIAL_CONFLICT() As SystemErrorCode
            Get
                ' This literal is longer than most in the region. A dropped or swapped character
                ' still compiles, and the mistake appears only when a test first reads the
                ' property.
                Return m_privateType.GetStaticField("ERROR_SESSION_CREDENTIAL_CONFLICT")
            End Get
        End Property

        <Shadowing("ERROR_REMOTE_SESSION_LIMIT_EXCEEDED")>
        Public Shared ReadOnly Property ERROR_REMOTE_SESSION_LIMIT_EXCEEDED() As SystemErrorCode
            Get
                ' If this string named a different field that also exists, the getter would
                ' quietly return that other code with no exception. A wrong but valid name is
                ' therefore harder to notice than a misspelled one.
                Return m_privateType.GetStaticField("ERROR_REMOTE_SESSION_LIMIT_EXCEEDED")
            End Get
        End Property

        <Shadowing("ERROR_DUP_DOMAINNAME")>
        Public Shared ReadOnly Property ERROR_DUP_DOMAINNAME() As SystemErrorCode
            Get
                ' The shortened name is kept exactly as spelled on the property. The field is
                ' reached only through this text, so changing the spelling in the string alone
                ' would break the read.
                Return m_privateType.GetStaticField("ERROR_DUP_DOMAINNAME")
            End Get
        End Property

        <Shadowing("ERROR_NO_NETWORK")>
        Public Shared ReadOnly Property ERROR_NO_NETWORK() As SystemErrorCode
            Get
                ' Like every getter in this region, this one does no checking or defaulting of its
                ' own. Any failure raised by GetStaticField passes straight out to the test that
                ' read the property.
                Return m_privateType.GetStaticField("ERROR_NO_NETWORK")
            End Get
        End Property

        <Shadowing("ERROR_CANCELLED")>
        Public Shared ReadOnly Property ERROR_CANCELLED() As SystemErrorCode
            Get
                ' The doubled L must match the field's spelling letter for letter, since the name
                ' reaches the field only as a string.
                Return m_privateType.GetStaticField("ERROR_CANCELLED")
            End Get
        End Property

        <Shadowing("ERROR_USER_MAPPED_FILE")>
        Public Shared ReadOnly Property ERROR_USER_MAPPED_FILE() As SystemErrorCode
            Get
                ' Tests that compare this value with one produced elsewhere rely on
                ' SystemErrorCode's own equality, because the getter adds nothing to what
                ' GetStaticField yields.
                Return m_privateType.GetStaticField("ERROR_USER_MAPPED_FILE")
            End Get
        End Property

        <Shadowing("ERROR_CONNECTION_REFUSED")>
        Public Shared ReadOnly Property ERROR_CONNECTION_REFUSED() As SystemErrorCode
            Get
                ' Nothing in the getter depends on which test is running. Every reader gets
                ' whatever the named field holds at the moment of the read.
                Return m_privateType.GetStaticField("ERROR_CONNECTION_REFUSED")
            End Get
        End Property

        <Shadowing("ERROR_GRACEFUL_DISCONNECT")>
        Public Shared ReadOnly Property ERROR_GRACEFUL_DISCONNECT() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_GRACEFUL_DISCONNECT")
            End Get
        End Property

        <Shadowing("ERROR_ADDRESS_ALREADY_ASSOCIATED")>
        Public Shared ReadOnly Property ERROR_ADDRESS_ALREADY_ASSOCIATED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_ADDRESS_ALREADY_ASSOCIATED")
            End Get
        End Property

        <Shadowing("ERROR_ADDRESS_NOT_ASSOCIATED")>
        Public Shared ReadOnly Property ERROR_ADDRESS_NOT_ASSOCIATED() As SystemErrorCode
            Get
                ' This name differs from ERROR_ADDRESS_ALREADY_ASSOCIATED above by one word.
                ' Swapping the two literals would still compile and run, and each property would
                ' return the other field's code.
                Return m_privateType.GetStaticField("ERROR_ADDRESS_NOT_ASSOCIATED")
            End Get
        End Property

        <Shadowing("ERROR_CONNECTION_INVALID")>
        Public Shared ReadOnly Property ERROR_CONNECTION_INVALID() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_CONNECTION_INVALID")
            End Get
        End Property

        <Shadowing("ERROR_CONNECTION_ACTIVE")>
        Public Shared ReadOnly Property ERROR_CONNECTION_ACTIVE() As SystemErrorCode
            Get
                ' ERROR_CONNECTION_ACTIVE and ERROR_CONNECTION_INVALID sit next to each other with
                ' the same prefix. When editing or reordering these blocks, keep each literal
                ' paired with its own property name.
                Return m_privateType.GetStaticField("ERROR_CONNECTION_ACTIVE")
            End Get
        End Property

        <Shadowing("ERROR_NETWORK_UNREACHABLE")>
        Public Shared ReadOnly Property ERROR_NETWORK_UNREACHABLE() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_NETWORK_UNREACHABLE")
            End Get
        End Property

        <Shadowing("ERROR_HOST_UNREACHABLE")>
        Public Shared ReadOnly Property ERROR_HOST_UNREACHABLE() As SystemErrorCode
            Get
                ' No property here carries an ordering dependency. Each getter reads only its own
                ' named field and writes nothing, so reading this one before or after any other
                ' does not change what the others return.
                Return m_privateType.GetStaticField("ERROR_HOST_UNREACHABLE")
            End Get
        End Property

        <Shadowing("ERROR_PROTOCOL_UNREACHABLE")>
        Public Shared ReadOnly Property ERROR_PROTOCOL_UNREACHABLE() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_PROTOCOL_UNREACHABLE")
            End Get
        End Property

        <Shadowing("ERROR_PORT_UNREACHABLE")>
        Public Shared ReadOnly Property ERROR_PORT_UNREACHABLE() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_PORT_UNREACHABLE")
            End Get
        End Property

        <Shadowing("ERROR_REQUEST_ABORTED")>
        Public Shared ReadOnly Property ERROR_REQUEST_ABORTED() As SystemErrorCode
            Get
                ' ERROR_REQUEST_ABORTED here and ERROR_CONNECTION_ABORTED below share a suffix.
                ' Each getter must keep the literal that matches its own property.
                Return m_privateType.GetStaticField("ERROR_REQUEST_ABORTED")
            End Get
        End Property

        <Shadowing("ERROR_CONNECTION_ABORTED")>
        Public Shared ReadOnly Property ERROR_CONNECTION_ABORTED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_CONNECTION_ABORTED")
            End Get
        End Property

        <Shadowing("ERROR_RETRY")>
        Public Shared ReadOnly Property ERROR_RETRY() As SystemErrorCode
            Get
                ' A short name like this one is easy to mistype when copying from a longer
                ' neighbour. The three copies of it in this block must stay identical.
                Return m_privateType.GetStaticField("ERROR_RETRY")
            End Get
        End Property

        <Shadowing("ERROR_CONNECTION_COUNT_LIMIT")>
        Public Shared ReadOnly Property ERROR_CONNECTION_COUNT_LIMIT() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_CONNECTION_COUNT_LIMIT")
            End Get
        End Property

        <Shadowing("ERROR_LOGIN_TIME_RESTRICTION")>
        Public Shared ReadOnly Property ERROR_LOGIN_TIME_RESTRICTION() As SystemErrorCode
            Get
                ' The time and workstation variants of the login restriction follow one another.
                ' The string here must keep the TIME form, not the WKSTA form used in the next
                ' property.
                Return m_privateType.GetStaticField("ERROR_LOGIN_TIME_RESTRICTION")
            End Get
        End Property

        <Shadowing("ERROR_LOGIN_WKSTA_RESTRICTION")>
        Public Shared ReadOnly Property ERROR_LOGIN_WKSTA_RESTRICTION() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_LOGIN_WKSTA_RESTRICTION")
            End Get
        End Property

        <Shadowing("ERROR_INCORRECT_ADDRESS")>
        Public Shared ReadOnly Property ERROR_INCORRECT_ADDRESS() As SystemErrorCode
            Get
                ' Rename tools that follow symbols do not update string literals. Renaming the
                ' field therefore needs a text search to find this getter and its attribute.
                Return m_privateType.GetStaticField("ERROR_INCORRECT_ADDRESS")
            End Get
        End Property

        <Shadowing("ERROR_ALREADY_REGISTERED")>
        Public Shared ReadOnly Property ERROR_ALREADY_REGISTERED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_ALREADY_REGISTERED")
            End Get
        End Property

        <Shadowing("ERROR_SERVICE_NOT_FOUND")>
        Public Shared ReadOnly Property ERROR_SERVICE_NOT_FOUND() As SystemErrorCode
            Get
                ' A property name repeated in another part of this partial class would not
                ' compile, so a code already exposed elsewhere in the class must not be added
                ' again here.
                Return m_privateType.GetStaticField("ERROR_SERVICE_NOT_FOUND")
            End Get
        End Property

        <Shadowing("ERROR_NOT_AUTHENTICATED")>
        Public Shared ReadOnly Property ERROR_NOT_AUTHENTICATED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_NOT_AUTHENTICATED")
            End Get
        End Property

        <Shadowing("ERROR_NOT_LOGGED_ON")>
        Public Shared ReadOnly Property ERROR_NOT_LOGGED_ON() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_NOT_LOGGED_ON")
            End Get
        End Property

        <Shadowing("ERROR_CONTINUE")>
        Public Shared ReadOnly Property ERROR_CONTINUE() As SystemErrorCode
            Get
                ' A getter runs on every access, including when a debugger evaluates the property
                ' for display. Even inspecting it in the debugger triggers a GetStaticField call.
                Return m_privateType.GetStaticField("ERROR_CONTINUE")
            End Get
        End Property

        <Shadowing("ERROR_ALREADY_INITIALIZED")>
        Public Shared ReadOnly Property ERROR_ALREADY_INITIALIZED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_ALREADY_INITIALIZED")
            End Get
        End Property

        <Shadowing("ERROR_NO_MORE_DEVICES")>
        Public Shared ReadOnly Property ERROR_NO_MORE_DEVICES() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_NO_MORE_DEVICES")
            End Get
        End Property

        <Shadowing("ERROR_NO_SUCH_SITE")>
        Public Shared ReadOnly Property ERROR_NO_SUCH_SITE() As SystemErrorCode
            Get
                ' The Shadowing attribute is metadata only. What the getter returns comes entirely
                ' from the GetStaticField call, so editing the attribute alone does not change the
                ' result.
                Return m_privateType.GetStaticField("ERROR_NO_SUCH_SITE")
            End Get
        End Property

        <Shadowing("ERROR_DOMAIN_CONTROLLER_EXISTS")>
        Public Shared ReadOnly Property ERROR_DOMAIN_CONTROLLER_EXISTS() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_DOMAIN_CONTROLLER_EXISTS")
            End Get
        End Property

        <Shadowing("ERROR_ONLY_IF_CONNECTED")>
        Public Shared ReadOnly Property ERROR_ONLY_IF_CONNECTED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_ONLY_IF_CONNECTED")
            End Get
        End Property

        <Shadowing("ERROR_OVERRIDE_NOCHANGES")>
        Public Shared ReadOnly Property ERROR_OVERRIDE_NOCHANGES() As SystemErrorCode
            Get
                ' The NOCHANGES part of this name is run together without an underscore. The
                ' literal must keep that form for the lookup to find the field.
                Return m_privateType.GetStaticField("ERROR_OVERRIDE_NOCHANGES")
            End Get
        End Property

        <Shadowing("ERROR_BAD_USER_PROFILE")>
        Public Shared ReadOnly Property ERROR_BAD_USER_PROFILE() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_BAD_USER_PROFILE")
            End Get
        End Property

        <Shadowing("ERROR_NOT_SUPPORTED_ON_SBS")>
        Public Shared ReadOnly Property ERROR_NOT_SUPPORTED_ON_SBS() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_NOT_SUPPORTED_ON_SBS")
            End Get
        End Property

        <Shadowing("ERROR_SERVER_SHUTDOWN_IN_PROGRESS")>
        Public Shared ReadOnly Property ERROR_SERVER_SHUTDOWN_IN_PROGRESS() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_SERVER_SHUTDOWN_IN_PROGRESS")
            End Get
        End Property

        <Shadowing("ERROR_HOST_DOWN")>
        Public Shared ReadOnly Property ERROR_HOST_DOWN() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_HOST_DOWN")
            End Get
        End Property

        <Shadowing("ERROR_NON_ACCOUNT_SID")>
        Public Shared ReadOnly Property ERROR_NON_ACCOUNT_SID() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_NON_ACCOUNT_SID")
            End Get
        End Property

        <Shadowing("ERROR_NON_DOMAIN_SID")>
        Public Shared ReadOnly Property ERROR_NON_DOMAIN_SID() As SystemErrorCode
            Get
                ' ERROR_NON_ACCOUNT_SID above and this ERROR_NON_DOMAIN_SID differ in one word. A
                ' swap between their literals would return the other's code silently.
                Return m_privateType.GetStaticField("ERROR_NON_DOMAIN_SID")
            End Get
        End Property

        <Shadowing("ERROR_APPHELP_BLOCK")>
        Public Shared ReadOnly Property ERROR_APPHELP_BLOCK() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_APPHELP_BLOCK")
            End Get
        End Property

        <Shadowing("ERROR_ACCESS_DISABLED_BY_POLICY")>
        Public Shared ReadOnly Property ERROR_ACCESS_DISABLED_BY_POLICY() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_ACCESS_DISABLED_BY_POLICY")
            End Get
        End Property

        <Shadowing("ERROR_REG_NAT_CONSUMPTION")>
        Public Shared ReadOnly Property ERROR_REG_NAT_CONSUMPTION() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_REG_NAT_CONSUMPTION")
            End Get
        End Property

        <Shadowing("ERROR_CSCSHARE_OFFLINE")>
        Public Shared ReadOnly Property ERROR_CSCSHARE_OFFLINE() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_CSCSHARE_OFFLINE")
            End Get
        End Property

        <Shadowing("ERROR_PKINIT_FAILURE")>
        Public Shared ReadOnly Property ERROR_PKINIT_FAILURE() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_PKINIT_FAILURE")
            End Get
        End Property

        <Shadowing("ERROR_SMARTCARD_SUBSYSTEM_FAILURE")>
        Public Shared ReadOnly Property ERROR_SMARTCARD_SUBSYSTEM_FAILURE() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_SMARTCARD_SUBSYSTEM_FAILURE")
            End Get
        End Property

        <Shadowing("ERROR_DOWNGRADE_DETECTED")>
        Public Shared ReadOnly Property ERROR_DOWNGRADE_DETECTED() As SystemErrorCode
            Get
                ' The value leaves the property already typed as SystemErrorCode, so callers need
                ' no cast of their own before comparing it or passing it on.
                Return m_privateType.GetStaticField("ERROR_DOWNGRADE_DETECTED")
            End Get
        End Property

        <Shadowing("ERROR_MACHINE_LOCKED")>
        Public Shared ReadOnly Property ERROR_MACHINE_LOCKED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_MACHINE_LOCKED")
            End Get
        End Property

        <Shadowing("ERROR_CALLBACK_SUPPLIED_INVALID_DATA")>
        Public Shared ReadOnly Property ERROR_CALLBACK_SUPPLIED_INVALID_DATA() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_CALLBACK_SUPPLIED_INVALID_DATA")
            End Get
        End Property

        <Shadowing("ERROR_SYNC_FOREGROUND_REFRESH_REQUIRED")>
        Public Shared ReadOnly Property ERROR_SYNC_FOREGROUND_REFRESH_REQUIRED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_SYNC_FOREGROUND_REFRESH_REQUIRED")
            End Get
        End Property

        <Shadowing("ERROR_DRIVER_BLOCKED")>
        Public Shared ReadOnly Property ERROR_DRIVER_BLOCKED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_DRIVER_BLOCKED")
            End Get
        End Property

        <Shadowing("ERROR_INVALID_IMPORT_OF_NON_DLL")>
        Public Shared ReadOnly Property ERROR_INVALID_IMPORT_OF_NON_DLL() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_INVALID_IMPORT_OF_NON_DLL")
            End Get
        End Property

        <Shadowing("ERROR_ACCESS_DISABLED_WEBBLADE")>
        Public Shared ReadOnly Property ERROR_ACCESS_DISABLED_WEBBLADE() As SystemErrorCode
            Get
                ' ERROR_ACCESS_DISABLED_WEBBLADE is a prefix of the name in the next property.
                ' When copying between the two blocks, the _TAMPER suffix must be added or removed
                ' in all three places together.
                Return m_privateType.GetStaticField("ERROR_ACCESS_DISABLED_WEBBLADE")
            End Get
        End Property

        <Shadowing("ERROR_ACCESS_DISABLED_WEBBLADE_TAMPER")>
        Public Shared ReadOnly Property ERROR_ACCESS_DISABLED_WEBBLADE_TAMPER() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_ACCESS_DISABLED_WEBBLADE_TAMPER")
            End Get
        End Property

        <Shadowing("ERROR_RECOVERY_FAILURE")>
        Public Shared ReadOnly Property ERROR_RECOVERY_FAILURE() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_RECOVERY_FAILURE")
            End Get
        End Property

        <Shadowing("ERROR_ALREADY_FIBER")>
        Public Shared ReadOnly Property ERROR_ALREADY_FIBER() As SystemErrorCode
            Get
                ' ERROR_ALREADY_FIBER and ERROR_ALREADY_THREAD follow the same pattern. Each
                ' literal must carry its own last word.
                Return m_privateType.GetStaticField("ERROR_ALREADY_FIBER")
            End Get
        End Property

        <Shadowing("ERROR_ALREADY_THREAD")>
        Public Shared ReadOnly Property ERROR_ALREADY_THREAD() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_ALREADY_THREAD")
            End Get
        End Property

        <Shadowing("ERROR_STACK_BUFFER_OVERRUN")>
        Public Shared ReadOnly Property ERROR_STACK_BUFFER_OVERRUN() As SystemErrorCode
            Get
                ' Each property here is independent of the others. Removing this block affects
                ' only callers that read ERROR_STACK_BUFFER_OVERRUN and leaves every other getter
                ' in the region working.
                Return m_privateType.GetStaticField("ERROR_STACK_BUFFER_OVERRUN")
            End Get
        End Property

        <Shadowing("ERROR_PARAMETER_QUOTA_EXCEEDED")>
        Public Shared ReadOnly Property ERROR_PARAMETER_QUOTA_EXCEEDED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_PARAMETER_QUOTA_EXCEEDED")
            End Get
        End Property

        <Shadowing("ERROR_DEBUGGER_INACTIVE")>
        Public Shared ReadOnly Property ERROR_DEBUGGER_INACTIVE() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_DEBUGGER_INACTIVE")
            End Get
        End Property

        <Shadowing("ERROR_DELAY_LOAD_FAILED")>
        Public Shared ReadOnly Property ERROR_DELAY_LOAD_FAILED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_DELAY_LOAD_FAILED")
            End Get
        End Property

        <Shadowing("ERROR_VDM_DISALLOWED")>
        Public Shared ReadOnly Property ERROR_VDM_DISALLOWED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_VDM_DISALLOWED")
            End Get
        End Property

        <Shadowing("ERROR_UNIDENTIFIED_ERROR")>
        Public Shared ReadOnly Property ERROR_UNIDENTIFIED_ERROR() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_UNIDENTIFIED_ERROR")
            End Get
        End Property

        <Shadowing("ERROR_INVALID_CRUNTIME_PARAMETER")>
        Public Shared ReadOnly Property ERROR_INVALID_CRUNTIME_PARAMETER() As SystemErrorCode
            Get
                ' CRUNTIME is written as one word in the property, the attribute and the literal.
                ' All three must agree for the accessor to reach the field.
                Return m_privateType.GetStaticField("ERROR_INVALID_CRUNTIME_PARAMETER")
            End Get
        End Property

        <Shadowing("ERROR_BEYOND_VDL")>
        Public Shared ReadOnly Property ERROR_BEYOND_VDL() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_BEYOND_VDL")
            End Get
        End Property

        <Shadowing("ERROR_INCOMPATIBLE_SERVICE_SID_TYPE")>
        Public Shared ReadOnly Property ERROR_INCOMPATIBLE_SERVICE_SID_TYPE() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_INCOMPATIBLE_SERVICE_SID_TYPE")
            End Get
        End Property

        <Shadowing("ERROR_DRIVER_PROCESS_TERMINATED")>
        Public Shared ReadOnly Property ERROR_DRIVER_PROCESS_TERMINATED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_DRIVER_PROCESS_TERMINATED")
            End Get
        End Property

        <Shadowing("ERROR_IMPLEMENTATION_LIMIT")>
        Public Shared ReadOnly Property ERROR_IMPLEMENTATION_LIMIT() As SystemErrorCode
            Get
                ' Reading this property repeatedly in a loop repeats the string lookup each time.
                ' A test that needs the value many times can read it once into a local.
                Return m_privateType.GetStaticField("ERROR_IMPLEMENTATION_LIMIT")
            End Get
        End Property

        <Shadowing("ERROR_PROCESS_IS_PROTECTED")>
        Public Shared ReadOnly Property ERROR_PROCESS_IS_PROTECTED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_PROCESS_IS_PROTECTED")
            End Get
        End Property

        <Shadowing("ERROR_SERVICE_NOTIFY_CLIENT_LAGGING")>
        Public Shared ReadOnly Property ERROR_SERVICE_NOTIFY_CLIENT_LAGGING() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_SERVICE_NOTIFY_CLIENT_LAGGING")
            End Get
        End Property

        <Shadowing("ERROR_DISK_QUOTA_EXCEEDED")>
        Public Shared ReadOnly Property ERROR_DISK_QUOTA_EXCEEDED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_DISK_QUOTA_EXCEEDED")
            End Get
        End Property

        <Shadowing("ERROR_CONTENT_BLOCKED")>
        Public Shared ReadOnly Property ERROR_CONTENT_BLOCKED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_CONTENT_BLOCKED")
            End Get
        End Property

        <Shadowing("ERROR_INCOMPATIBLE_SERVICE_PRIVILEGE")>
        Public Shared ReadOnly Property ERROR_INCOMPATIBLE_SERVICE_PRIVILEGE() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_INCOMPATIBLE_SERVICE_PRIVILEGE")
            End Get
        End Property

        <Shadowing("ERROR_INVALID_LABEL")>
        Public Shared ReadOnly Property ERROR_INVALID_LABEL() As SystemErrorCode
            Get
                ' ERROR_INVALID_LABEL sits among other ERROR_INVALID names in this class, such as
                ' ERROR_INVALID_OWNER further down. Only the suffix tells these lookups apart.
                Return m_privateType.GetStaticField("ERROR_INVALID_LABEL")
            End Get
        End Property

        <Shadowing("ERROR_NOT_ALL_ASSIGNED")>
        Public Shared ReadOnly Property ERROR_NOT_ALL_ASSIGNED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_NOT_ALL_ASSIGNED")
            End Get
        End Property

        <Shadowing("ERROR_SOME_NOT_MAPPED")>
        Public Shared ReadOnly Property ERROR_SOME_NOT_MAPPED() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_SOME_NOT_MAPPED")
            End Get
        End Property

        <Shadowing("ERROR_NO_QUOTAS_FOR_ACCOUNT")>
        Public Shared ReadOnly Property ERROR_NO_QUOTAS_FOR_ACCOUNT() As SystemErrorCode
            Get
                ' The plural QUOTAS in this name differs from the singular QUOTA in
                ' ERROR_PARAMETER_QUOTA_EXCEEDED earlier. The literal has to keep the plural for
                ' the lookup to land on this field.
                Return m_privateType.GetStaticField("ERROR_NO_QUOTAS_FOR_ACCOUNT")
            End Get
        End Property

        <Shadowing("ERROR_LOCAL_USER_SESSION_KEY")>
        Public Shared ReadOnly Property ERROR_LOCAL_USER_SESSION_KEY() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_LOCAL_USER_SESSION_KEY")
            End Get
        End Property

        <Shadowing("ERROR_NULL_LM_PASSWORD")>
        Public Shared ReadOnly Property ERROR_NULL_LM_PASSWORD() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_NULL_LM_PASSWORD")
            End Get
        End Property

        <Shadowing("ERROR_UNKNOWN_REVISION")>
        Public Shared ReadOnly Property ERROR_UNKNOWN_REVISION() As SystemErrorCode
            Get
                ' ERROR_UNKNOWN_REVISION and ERROR_REVISION_MISMATCH below both contain REVISION,
                ' in different positions. Keep each literal matched to its own property.
                Return m_privateType.GetStaticField("ERROR_UNKNOWN_REVISION")
            End Get
        End Property

        <Shadowing("ERROR_REVISION_MISMATCH")>
        Public Shared ReadOnly Property ERROR_REVISION_MISMATCH() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_REVISION_MISMATCH")
            End Get
        End Property

        <Shadowing("ERROR_INVALID_OWNER")>
        Public Shared ReadOnly Property ERROR_INVALID_OWNER() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_INVALID_OWNER")
            End Get
        End Property

        <Shadowing("ERROR_INVALID_PRIMARY_GROUP")>
        Public Shared ReadOnly Property ERROR_INVALID_PRIMARY_GROUP() As SystemErrorCode
            Get
                Return m_privateType.GetStaticField("ERROR_INVALID_PRIMARY_GROUP")
            End Get
        End Property

        <Shadowing("ERROR_NO_IMPERSONATION_TOKEN")>
        Public Shared ReadOnly Property ERROR_NO_IMPERSONATION_TOKEN() As SystemErrorCode
            Get
                ' This is the last entry of the region. Further codes go above #End Region in the
                ' same three-name shape, each reading its field through
                ' m_privateType.GetStaticField.
                Return m_privateType.GetStaticField("ERROR_NO_IMPERSONATION_TOKEN")
            End Get
        End Property

#End Region

    End Class
End Namespace
