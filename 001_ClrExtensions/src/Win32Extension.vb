Imports ClrExtensions.Win32

Public Module Win32Extension

    ''' <summary>
    ''' Throws a Win32Exception unless errorCode is NO_ERROR.
    ''' </summary>
    <Extension()>
    Public Sub ThrowOnError(ByVal errorCode As SystemErrorCode)
        ThrowOnError(errorCode, New SystemErrorCode() {})
    End Sub

    ''' <summary>
    ''' Throws a Win32Exception unless errorCode is NO_ERROR or one of validResults.
    ''' </summary>
    <Extension()>
    Public Sub ThrowOnError(ByVal errorCode As SystemErrorCode, ByVal ParamArray validResults() As SystemErrorCode)
        If errorCode = SystemErrorCode.NO_ERROR OrElse Array.IndexOf(validResults, errorCode) >= 0 Then Return
        Throw New Win32Exception(errorCode)
    End Sub

End Module
