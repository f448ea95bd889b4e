Imports System.Security.Principal

Namespace Win32.Http

    ''' <summary>
    ''' A URL namespace reservation: the url prefix, the account it is granted to and what that
    ''' account may do with it.
    ''' </summary>
    Public Class UrlAcl

        Private m_Url As String
        Private m_Account As String
        Private m_Permission As UrlPermission

        Public Sub New(ByVal url As String, ByVal account As String, ByVal permission As UrlPermission)
            m_Url = url
            m_Account = account
            m_Permission = permission
        End Sub

        Public ReadOnly Property Url() As String
            Get
                Return m_Url
            End Get
        End Property

        Public ReadOnly Property Account() As String
            Get
                Return m_Account
            End Get
        End Property

        Public ReadOnly Property Permission() As UrlPermission
            Get
                Return m_Permission
            End Get
        End Property

        ''' <summary>
        ''' The security descriptor, in SDDL, that grants the account its permission: GX to
        ''' register, GW to delegate, GA for both. None grants nothing (an empty DACL).
        ''' </summary>
        Public Function ToSddl() As String
            If m_Permission = UrlPermission.None Then Return "D:"

            Dim rights = ""
            If m_Permission.HasFlag(UrlPermission.Registration) Then rights &= "GX"
            If m_Permission.HasFlag(UrlPermission.Delegation) Then rights &= "GW"
            If m_Permission.HasFlag(UrlPermission.All) Then rights = "GA"

            Dim sid = New NTAccount(m_Account).Translate(GetType(SecurityIdentifier)).Value
            Return String.Format("D:(A;;{0};;;{1})", rights, sid)
        End Function

    End Class

End Namespace
