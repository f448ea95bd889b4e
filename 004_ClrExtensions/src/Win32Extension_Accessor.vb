' Lets test code call the static ThrowOnError overloads of ClrExtensions.Win32Extension through
' reflection. The shared constructor builds the PrivateType once. Both wrappers use it to invoke
' the target by name, passing parallel arrays of parameter types and argument values.
Imports Microsoft.VisualStudio.TestTools.UnitTesting
Imports ClrExtensions.Win32

Namespace ClrExtensions
    
    <Shadowing("ClrExtensions.Win32Extension")>  _
    Public Class Win32Extension_Accessor
        Inherits BaseShadow
        
        Protected Shared m_privateType As PrivateType
        
        Shared Sub New()
            m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Win32Extension")
        End Sub
        
        Public Sub New(ByVal a As PrivateObject)
            MyBase.New(a)
        End Sub
        
        Public Shared ReadOnly Property ShadowedType() As PrivateType
            Get
                Return m_privateType
            End Get
        End Property
        
        Public Shared Function AttachShadow(ByVal a As Object) As Win32Extension_Accessor
            Return New Win32Extension_Accessor(New PrivateObject(a, m_privateType))
        End Function
        
        <Shadowing("ThrowOnError@1")>  _
        Public Shared Sub ThrowOnError(ByVal errorCode As SystemErrorCode)
            Dim args(0) As System.Type
            Dim objs(0) As Object
            ' Each entry of args must line up with the same index in objs; the type list is what
            ' picks between the two same-named overloads.
            args(0) = GetType(SystemErrorCode)
            objs(0) = errorCode
            m_privateType.InvokeStatic("ThrowOnError", args, objs)
        End Sub
        
        <Shadowing("ThrowOnError@2")>  _
        Public Shared Sub ThrowOnError(ByVal errorCode As SystemErrorCode, ByVal ParamArray validResults() As SystemErrorCode)
            Dim args(1) As System.Type
            Dim objs(1) As Object
            args(0) = GetType(SystemErrorCode)
            ' Declaring the second parameter as an array type matches the ParamArray overload
            ' rather than the single-code one.
            args(1) = GetType(SystemErrorCode())
            objs(0) = errorCode
            ' The whole array is passed as one argument, so a call with no valid results forwards
            ' a zero-length array.
            objs(1) = validResults
            m_privateType.InvokeStatic("ThrowOnError", args, objs)
        End Sub
    End Class
End Namespace
