Namespace Win32

    ''' <summary>
    ''' Thrown for a failed Win32 call; ErrorCode holds the code the call returned.
    ''' </summary>
    Public Class Win32Exception
        Inherits Exception

        Private m_ErrorCode As SystemErrorCode

        Public Sub New(ByVal errorCode As SystemErrorCode)
            MyBase.New(String.Format("{0} ({1})", errorCode, CUInt(errorCode)))
            m_ErrorCode = errorCode
        End Sub

        Public ReadOnly Property ErrorCode() As SystemErrorCode
            Get
                Return m_ErrorCode
            End Get
        End Property

    End Class

End Namespace
