' Holds the token, token secret and user id of an OAuth-style exchange. They are set either
' directly or by parsing a form-encoded reply such as
' oauth_token=a&oauth_token_secret=b&user_id=c. Only the parsing constructor keeps the raw text,
' so RawData is Nothing after the three-argument constructor.
Imports System.Web

Public Class AccessToken

    Private m_RawData As String
    Private m_Token As String
    Private m_TokenSecret As String
    Private m_UserId As String

    Public Sub New(ByVal userId As String, ByVal token As String, ByVal tokenSecret As String)
        m_UserId = userId
        m_Token = token
        m_TokenSecret = tokenSecret
    End Sub

    Public ReadOnly Property UserId() As String
        Get
            Return m_UserId
        End Get
    End Property

    Public Sub New(ByVal rawRequestToken As String)
        m_RawData = rawRequestToken
        ' A key missing from the string reads as Nothing from the parsed collection, so a partial
        ' reply leaves that field empty instead of throwing.
        Dim parsed = HttpUtility.ParseQueryString(rawRequestToken)
        m_Token = parsed("oauth_token")
        m_TokenSecret = parsed("oauth_token_secret")
        m_UserId = parsed("user_id")
    End Sub

    Public ReadOnly Property TokenSecret() As String
        Get
            Return m_TokenSecret
        End Get
    End Property

    Public ReadOnly Property Token() As String
        Get
            Return m_Token
        End Get
    End Property

    Public ReadOnly Property RawData() As String
        Get
            Return m_RawData
        End Get
    End Property
End Class
