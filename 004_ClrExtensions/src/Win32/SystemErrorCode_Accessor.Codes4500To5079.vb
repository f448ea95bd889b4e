' Exposes a block of named SystemErrorCode values as shared, read-only properties on the partial
' SystemErrorCode_Accessor class, which inherits BaseShadow. Every property follows one pattern: a
' Shadowing attribute carrying a name, a property with that same name, and a getter that passes
' the identical string to m_privateType.GetStaticField and converts the result with CType. The
' getters share one piece of state, m_privateType, and nothing else, so they can be read in any
' order and none depends on another. No value is cached: each read performs a fresh lookup by
' name. Option Strict On is why each getter spells out the CType conversion.
Option Strict On
Option Explicit On
Option Infer Off


Imports Microsoft.VisualStudio.TestTools.UnitTesting
Imports ClrExtensions

Namespace ClrExtensions.Win32

    Partial Public Class SystemErrorCode_Accessor
        Inherits BaseShadow

#Region "Fields (1) "

#End Region ' Fields

#Region "Properties "

        ''' <summary>
        ''' The attribute string, the property name and the string passed to GetStaticField are
        ''' three copies of one identifier. Nothing in the shown code checks that they agree, so a
        ''' rename has to touch all three. The trailing underscore joins the attribute to the
        ''' property declaration below it.
        ''' </summary>
        <Shadowing("ERROR_VOLUME_NOT_SIS_ENABLED")> _
        Public Shared ReadOnly Property ERROR_VOLUME_NOT_SIS_ENABLED() As SystemErrorCode
            Get
                ' There is no backing field: each Get goes to m_privateType again and returns
                ' whatever the named field holds at that moment. This is a Shared property, so
                ' m_privateType must itself be a shared member reachable without an instance. It
                ' must already refer to its lookup object before the first getter runs.
                Return CType(m_privateType.GetStaticField("ERROR_VOLUME_NOT_SIS_ENABLED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The property is ReadOnly, so callers can read this value but never assign it through the
        ''' accessor. Writing the underlying field would need a different call than the
        ''' GetStaticField used here.
        ''' </summary>
        <Shadowing("ERROR_DEPENDENT_RESOURCE_EXISTS")> _
        Public Shared ReadOnly Property ERROR_DEPENDENT_RESOURCE_EXISTS() As SystemErrorCode
            Get
                ' The field name is an ordinary string, so the compiler never checks it against
                ' the target type. A misspelling shows up only when this getter runs, not at build
                ' time.
                Return CType(m_privateType.GetStaticField("ERROR_DEPENDENT_RESOURCE_EXISTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_DEPENDENCY_NOT_FOUND")> _
        Public Shared ReadOnly Property ERROR_DEPENDENCY_NOT_FOUND() As SystemErrorCode
            Get
                ' If the object returned by the lookup cannot be converted to SystemErrorCode,
                ' CType raises InvalidCastException inside this getter. The caller then sees the
                ' failure at the moment it reads the property.
                Return CType(m_privateType.GetStaticField("ERROR_DEPENDENCY_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_DEPENDENCY_ALREADY_EXISTS")> _
        Public Shared ReadOnly Property ERROR_DEPENDENCY_ALREADY_EXISTS() As SystemErrorCode
            Get
                ' DEPENDENCY_ALREADY_EXISTS and DEPENDENT_RESOURCE_EXISTS above differ only in a
                ' few letters, so keep each lookup string exactly as the field is spelled.
                Return CType(m_privateType.GetStaticField("ERROR_DEPENDENCY_ALREADY_EXISTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_RESOURCE_NOT_ONLINE")> _
        Public Shared ReadOnly Property ERROR_RESOURCE_NOT_ONLINE() As SystemErrorCode
            Get
                ' Here the string is RESOURCE_NOT_ONLINE, while a later property uses
                ' RESOURCE_ONLINE. Dropping NOT_ from this string would still compile, and the
                ' getter would silently return the other value.
                Return CType(m_privateType.GetStaticField("ERROR_RESOURCE_NOT_ONLINE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_HOST_NODE_NOT_AVAILABLE")> _
        Public Shared ReadOnly Property ERROR_HOST_NODE_NOT_AVAILABLE() As SystemErrorCode
            Get
                ' The empty parentheses after the property name declare no parameters. Callers
                ' therefore read it as ERROR_HOST_NODE_NOT_AVAILABLE with no arguments, like every
                ' other property in this region.
                Return CType(m_privateType.GetStaticField("ERROR_HOST_NODE_NOT_AVAILABLE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_RESOURCE_NOT_AVAILABLE")> _
        Public Shared ReadOnly Property ERROR_RESOURCE_NOT_AVAILABLE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_RESOURCE_NOT_AVAILABLE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_RESOURCE_NOT_FOUND")> _
        Public Shared ReadOnly Property ERROR_RESOURCE_NOT_FOUND() As SystemErrorCode
            Get
                ' RESOURCE_NOT_FOUND and RESOURCE_NOT_AVAILABLE sit next to each other and differ
                ' only in their last word. When one block is copied to make another, the string
                ' inside GetStaticField is the part that is easy to leave unchanged.
                Return CType(m_privateType.GetStaticField("ERROR_RESOURCE_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_SHUTDOWN_CLUSTER")> _
        Public Shared ReadOnly Property ERROR_SHUTDOWN_CLUSTER() As SystemErrorCode
            Get
                ' Properties in this region are independent of each other, so their order in the
                ' file does not affect behaviour. A new one can be inserted anywhere before the
                ' end of the region.
                Return CType(m_privateType.GetStaticField("ERROR_SHUTDOWN_CLUSTER"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CANT_EVICT_ACTIVE_NODE")> _
        Public Shared ReadOnly Property ERROR_CANT_EVICT_ACTIVE_NODE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CANT_EVICT_ACTIVE_NODE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_OBJECT_ALREADY_EXISTS")> _
        Public Shared ReadOnly Property ERROR_OBJECT_ALREADY_EXISTS() As SystemErrorCode
            Get
                ' Each getter returns a new conversion result on every read, and nothing is
                ' memoised. Code that reads the same property in a tight loop repeats the lookup
                ' each time.
                Return CType(m_privateType.GetStaticField("ERROR_OBJECT_ALREADY_EXISTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_OBJECT_IN_LIST")> _
        Public Shared ReadOnly Property ERROR_OBJECT_IN_LIST() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_OBJECT_IN_LIST"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_GROUP_NOT_AVAILABLE")> _
        Public Shared ReadOnly Property ERROR_GROUP_NOT_AVAILABLE() As SystemErrorCode
            Get
                ' GROUP_NOT_AVAILABLE, GROUP_NOT_FOUND and GROUP_NOT_ONLINE form a run of
                ' near-identical names. Each getter must name its own field, or two properties
                ' would return the same value.
                Return CType(m_privateType.GetStaticField("ERROR_GROUP_NOT_AVAILABLE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_GROUP_NOT_FOUND")> _
        Public Shared ReadOnly Property ERROR_GROUP_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_GROUP_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_GROUP_NOT_ONLINE")> _
        Public Shared ReadOnly Property ERROR_GROUP_NOT_ONLINE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_GROUP_NOT_ONLINE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_HOST_NODE_NOT_RESOURCE_OWNER")> _
        Public Shared ReadOnly Property ERROR_HOST_NODE_NOT_RESOURCE_OWNER() As SystemErrorCode
            Get
                ' HOST_NODE_NOT_RESOURCE_OWNER and HOST_NODE_NOT_GROUP_OWNER differ in one word.
                ' Compare the attribute, the property and the lookup string together when editing
                ' either of them.
                Return CType(m_privateType.GetStaticField("ERROR_HOST_NODE_NOT_RESOURCE_OWNER"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_HOST_NODE_NOT_GROUP_OWNER")> _
        Public Shared ReadOnly Property ERROR_HOST_NODE_NOT_GROUP_OWNER() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_HOST_NODE_NOT_GROUP_OWNER"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_RESMON_CREATE_FAILED")> _
        Public Shared ReadOnly Property ERROR_RESMON_CREATE_FAILED() As SystemErrorCode
            Get
                ' The abbreviation RESMON is part of the field name as spelled. Leave it
                ' unexpanded in the string, because the lookup matches the text literally.
                Return CType(m_privateType.GetStaticField("ERROR_RESMON_CREATE_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_RESMON_ONLINE_FAILED")> _
        Public Shared ReadOnly Property ERROR_RESMON_ONLINE_FAILED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_RESMON_ONLINE_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_RESOURCE_ONLINE")> _
        Public Shared ReadOnly Property ERROR_RESOURCE_ONLINE() As SystemErrorCode
            Get
                ' This is the counterpart of ERROR_RESOURCE_NOT_ONLINE above. A string pointing at
                ' the wrong one of the pair gives no error; it just returns the opposite code.
                Return CType(m_privateType.GetStaticField("ERROR_RESOURCE_ONLINE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_QUORUM_RESOURCE")> _
        Public Shared ReadOnly Property ERROR_QUORUM_RESOURCE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_QUORUM_RESOURCE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NOT_QUORUM_CAPABLE")> _
        Public Shared ReadOnly Property ERROR_NOT_QUORUM_CAPABLE() As SystemErrorCode
            Get
                ' NOT_QUORUM_CAPABLE here and NOT_QUORUM_CLASS further down share a prefix. Their
                ' lookup strings must stay distinct for the two properties to return different
                ' values.
                Return CType(m_privateType.GetStaticField("ERROR_NOT_QUORUM_CAPABLE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_SHUTTING_DOWN")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_SHUTTING_DOWN() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_SHUTTING_DOWN"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_INVALID_STATE")> _
        Public Shared ReadOnly Property ERROR_INVALID_STATE() As SystemErrorCode
            Get
                ' Unlike most names nearby, this one has no CLUSTER or QUORUM prefix. Nothing in
                ' the accessor groups properties by prefix, so the bare name is looked up verbatim
                ' like the rest.
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_STATE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_RESOURCE_PROPERTIES_STORED")> _
        Public Shared ReadOnly Property ERROR_RESOURCE_PROPERTIES_STORED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_RESOURCE_PROPERTIES_STORED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NOT_QUORUM_CLASS")> _
        Public Shared ReadOnly Property ERROR_NOT_QUORUM_CLASS() As SystemErrorCode
            Get
                ' All strings in this region are written in upper case with underscores. Keep new
                ' ones in the same form as the field names, since the compiler offers no help with
                ' a string's contents.
                Return CType(m_privateType.GetStaticField("ERROR_NOT_QUORUM_CLASS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CORE_RESOURCE")> _
        Public Shared ReadOnly Property ERROR_CORE_RESOURCE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CORE_RESOURCE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_QUORUM_RESOURCE_ONLINE_FAILED")> _
        Public Shared ReadOnly Property ERROR_QUORUM_RESOURCE_ONLINE_FAILED() As SystemErrorCode
            Get
                ' The string is long and made of words that also appear in ERROR_QUORUM_RESOURCE
                ' and ERROR_RESMON_ONLINE_FAILED. A partial edit could turn it into one of those
                ' names.
                Return CType(m_privateType.GetStaticField("ERROR_QUORUM_RESOURCE_ONLINE_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_QUORUMLOG_OPEN_FAILED")> _
        Public Shared ReadOnly Property ERROR_QUORUMLOG_OPEN_FAILED() As SystemErrorCode
            Get
                ' QUORUMLOG is written as one word with no underscore, while QUORUM_RESOURCE above
                ' has one. Keep the string exactly as shown.
                Return CType(m_privateType.GetStaticField("ERROR_QUORUMLOG_OPEN_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTERLOG_CORRUPT")> _
        Public Shared ReadOnly Property ERROR_CLUSTERLOG_CORRUPT() As SystemErrorCode
            Get
                ' CLUSTERLOG is likewise one word in this and the next four names. Inserting an
                ' underscore to match the CLUSTER_ names below would make the lookup miss.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTERLOG_CORRUPT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTERLOG_RECORD_EXCEEDS_MAXSIZE")> _
        Public Shared ReadOnly Property ERROR_CLUSTERLOG_RECORD_EXCEEDS_MAXSIZE() As SystemErrorCode
            Get
                ' RECORD_EXCEEDS_MAXSIZE and the following EXCEEDS_MAXSIZE overlap heavily. Check
                ' that this getter still names the RECORD_ field after any edit.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTERLOG_RECORD_EXCEEDS_MAXSIZE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTERLOG_EXCEEDS_MAXSIZE")> _
        Public Shared ReadOnly Property ERROR_CLUSTERLOG_EXCEEDS_MAXSIZE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTERLOG_EXCEEDS_MAXSIZE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTERLOG_CHKPOINT_NOT_FOUND")> _
        Public Shared ReadOnly Property ERROR_CLUSTERLOG_CHKPOINT_NOT_FOUND() As SystemErrorCode
            Get
                ' CHKPOINT is abbreviated in the field name, and the lookup string must keep that
                ' abbreviation.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTERLOG_CHKPOINT_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTERLOG_NOT_ENOUGH_SPACE")> _
        Public Shared ReadOnly Property ERROR_CLUSTERLOG_NOT_ENOUGH_SPACE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTERLOG_NOT_ENOUGH_SPACE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_QUORUM_OWNER_ALIVE")> _
        Public Shared ReadOnly Property ERROR_QUORUM_OWNER_ALIVE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_QUORUM_OWNER_ALIVE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NETWORK_NOT_AVAILABLE")> _
        Public Shared ReadOnly Property ERROR_NETWORK_NOT_AVAILABLE() As SystemErrorCode
            Get
                ' NETWORK_NOT_AVAILABLE, NODE_NOT_AVAILABLE and ALL_NODES_NOT_AVAILABLE follow one
                ' another. Each getter's string must match its own attribute, not its neighbour's.
                Return CType(m_privateType.GetStaticField("ERROR_NETWORK_NOT_AVAILABLE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NODE_NOT_AVAILABLE")> _
        Public Shared ReadOnly Property ERROR_NODE_NOT_AVAILABLE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_NODE_NOT_AVAILABLE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_ALL_NODES_NOT_AVAILABLE")> _
        Public Shared ReadOnly Property ERROR_ALL_NODES_NOT_AVAILABLE() As SystemErrorCode
            Get
                ' Here the name uses the plural NODES, while the property just above uses NODE.
                ' The letter S is part of what the lookup matches.
                Return CType(m_privateType.GetStaticField("ERROR_ALL_NODES_NOT_AVAILABLE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_RESOURCE_FAILED")> _
        Public Shared ReadOnly Property ERROR_RESOURCE_FAILED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_RESOURCE_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_INVALID_NODE")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_INVALID_NODE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_INVALID_NODE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NODE_EXISTS")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NODE_EXISTS() As SystemErrorCode
            Get
                ' NODE_EXISTS here and NODE_NOT_FOUND two properties down mirror each other. For
                ' example, copying this block to create the NOT_FOUND property and changing only
                ' the attribute and property name would leave the getter returning the EXISTS
                ' value.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NODE_EXISTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_JOIN_IN_PROGRESS")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_JOIN_IN_PROGRESS() As SystemErrorCode
            Get
                ' JOIN_IN_PROGRESS has a negated twin, JOIN_NOT_IN_PROGRESS, further down. Neither
                ' getter refers to the other, so a wrong string is not caught at run time either.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_JOIN_IN_PROGRESS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NODE_NOT_FOUND")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NODE_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NODE_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_LOCAL_NODE_NOT_FOUND")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_LOCAL_NODE_NOT_FOUND() As SystemErrorCode
            Get
                ' LOCAL_NODE_NOT_FOUND contains NODE_NOT_FOUND from the property above as a
                ' substring. Both strings must be passed whole.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_LOCAL_NODE_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NETWORK_EXISTS")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NETWORK_EXISTS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NETWORK_EXISTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NETWORK_NOT_FOUND")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NETWORK_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NETWORK_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NETINTERFACE_EXISTS")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NETINTERFACE_EXISTS() As SystemErrorCode
            Get
                ' NETINTERFACE is one word in these two names, unlike NETWORK_ elsewhere. Keep the
                ' spelling when adding or editing related properties.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NETINTERFACE_EXISTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NETINTERFACE_NOT_FOUND")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NETINTERFACE_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NETINTERFACE_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_INVALID_REQUEST")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_INVALID_REQUEST() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_INVALID_REQUEST"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_INVALID_NETWORK_PROVIDER")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_INVALID_NETWORK_PROVIDER() As SystemErrorCode
            Get
                ' INVALID_NETWORK_PROVIDER and the later INVALID_NETWORK differ only by a suffix.
                ' Each lookup must name its own field.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_INVALID_NETWORK_PROVIDER"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NODE_DOWN")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NODE_DOWN() As SystemErrorCode
            Get
                ' NODE_DOWN here pairs with NODE_UP below, and NODE_ALREADY_DOWN with
                ' NODE_ALREADY_UP later still. This makes four closely spelled strings to keep
                ' apart.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NODE_DOWN"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NODE_UNREACHABLE")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NODE_UNREACHABLE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NODE_UNREACHABLE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NODE_NOT_MEMBER")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NODE_NOT_MEMBER() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NODE_NOT_MEMBER"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_JOIN_NOT_IN_PROGRESS")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_JOIN_NOT_IN_PROGRESS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_JOIN_NOT_IN_PROGRESS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_INVALID_NETWORK")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_INVALID_NETWORK() As SystemErrorCode
            Get
                ' This getter names INVALID_NETWORK without the PROVIDER suffix. Completing it to
                ' the longer name would make the two properties return the same value.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_INVALID_NETWORK"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NODE_UP")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NODE_UP() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NODE_UP"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_IPADDR_IN_USE")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_IPADDR_IN_USE() As SystemErrorCode
            Get
                ' IPADDR is abbreviated in the field name, and the string must match it as
                ' written.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_IPADDR_IN_USE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NODE_NOT_PAUSED")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NODE_NOT_PAUSED() As SystemErrorCode
            Get
                ' NODE_NOT_PAUSED here and NODE_PAUSED later differ by NOT_, the same trap as
                ' RESOURCE_ONLINE and RESOURCE_NOT_ONLINE.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NODE_NOT_PAUSED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NO_SECURITY_CONTEXT")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NO_SECURITY_CONTEXT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NO_SECURITY_CONTEXT"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NETWORK_NOT_INTERNAL")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NETWORK_NOT_INTERNAL() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NETWORK_NOT_INTERNAL"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NODE_ALREADY_UP")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NODE_ALREADY_UP() As SystemErrorCode
            Get
                ' ALREADY_UP and ALREADY_DOWN are consecutive. A copied block with only the
                ' attribute changed would still look up the UP field.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NODE_ALREADY_UP"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NODE_ALREADY_DOWN")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NODE_ALREADY_DOWN() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NODE_ALREADY_DOWN"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NETWORK_ALREADY_ONLINE")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NETWORK_ALREADY_ONLINE() As SystemErrorCode
            Get
                ' NETWORK_ALREADY_ONLINE and NETWORK_ALREADY_OFFLINE differ by three letters.
                ' Compare the attribute and the string side by side when editing either.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NETWORK_ALREADY_ONLINE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NETWORK_ALREADY_OFFLINE")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NETWORK_ALREADY_OFFLINE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NETWORK_ALREADY_OFFLINE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NODE_ALREADY_MEMBER")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NODE_ALREADY_MEMBER() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NODE_ALREADY_MEMBER"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_LAST_INTERNAL_NETWORK")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_LAST_INTERNAL_NETWORK() As SystemErrorCode
            Get
                ' LAST_INTERNAL_NETWORK shares words with NETWORK_NOT_INTERNAL above. The order of
                ' the words in the string is significant.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_LAST_INTERNAL_NETWORK"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NETWORK_HAS_DEPENDENTS")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NETWORK_HAS_DEPENDENTS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NETWORK_HAS_DEPENDENTS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_INVALID_OPERATION_ON_QUORUM")> _
        Public Shared ReadOnly Property ERROR_INVALID_OPERATION_ON_QUORUM() As SystemErrorCode
            Get
                ' This name begins with INVALID_OPERATION rather than a CLUSTER_ prefix. As
                ' elsewhere, the lookup does not depend on any prefix convention.
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_OPERATION_ON_QUORUM"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_DEPENDENCY_NOT_ALLOWED")> _
        Public Shared ReadOnly Property ERROR_DEPENDENCY_NOT_ALLOWED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_DEPENDENCY_NOT_ALLOWED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NODE_PAUSED")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NODE_PAUSED() As SystemErrorCode
            Get
                ' This is the counterpart of ERROR_CLUSTER_NODE_NOT_PAUSED, and the strings must
                ' not be swapped.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NODE_PAUSED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_NODE_CANT_HOST_RESOURCE")> _
        Public Shared ReadOnly Property ERROR_NODE_CANT_HOST_RESOURCE() As SystemErrorCode
            Get
                ' The name begins NODE_CANT rather than CLUSTER_NODE, so it sits apart from the
                ' surrounding CLUSTER_NODE_ names. Search for it by its exact spelling.
                Return CType(m_privateType.GetStaticField("ERROR_NODE_CANT_HOST_RESOURCE"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NODE_NOT_READY")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NODE_NOT_READY() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NODE_NOT_READY"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_NODE_SHUTTING_DOWN")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_NODE_SHUTTING_DOWN() As SystemErrorCode
            Get
                ' NODE_SHUTTING_DOWN and the earlier CLUSTER_SHUTTING_DOWN differ only by NODE_.
                ' Each getter must name the field that matches its own attribute.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NODE_SHUTTING_DOWN"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_JOIN_ABORTED")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_JOIN_ABORTED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_JOIN_ABORTED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_INCOMPATIBLE_VERSIONS")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_INCOMPATIBLE_VERSIONS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_INCOMPATIBLE_VERSIONS"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_MAXNUM_OF_RESOURCES_EXCEEDED")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_MAXNUM_OF_RESOURCES_EXCEEDED() As SystemErrorCode
            Get
                ' MAXNUM is written without separators in the field name, and the lookup string
                ' keeps it that way.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_MAXNUM_OF_RESOURCES_EXCEEDED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_SYSTEM_CONFIG_CHANGED")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_SYSTEM_CONFIG_CHANGED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_SYSTEM_CONFIG_CHANGED"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_RESOURCE_TYPE_NOT_FOUND")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_RESOURCE_TYPE_NOT_FOUND() As SystemErrorCode
            Get
                ' RESOURCE_TYPE_NOT_FOUND spells out RESOURCE_TYPE, while the next property
                ' abbreviates it to RESTYPE. The two forms are different field names.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_RESOURCE_TYPE_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        <Shadowing("ERROR_CLUSTER_RESTYPE_NOT_SUPPORTED")> _
        Public Shared ReadOnly Property ERROR_CLUSTER_RESTYPE_NOT_SUPPORTED() As SystemErrorCode
            Get
                ' RESTYPE is abbreviated here, unlike the property just above. This is the last
                ' property in the region; new ones go before the end of the region, following the
                ' same three-part pattern.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_RESTYPE_NOT_SUPPORTED"), SystemErrorCode)
            End Get
        End Property

#End Region ' Properties

    End Class ' SystemErrorCode_Accessor

End Namespace
