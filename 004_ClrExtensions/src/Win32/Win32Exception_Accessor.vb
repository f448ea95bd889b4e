' Gives test code reflective access to ClrExtensions.Win32.Win32Exception, including members it
' may not expose publicly. A shared PrivateType names the target type once. AttachShadow wraps an
' existing exception in a PrivateObject bound to that type, and each property forwards to it by
' member name.
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
    
    <Shadowing("ClrExtensions.Win32.Win32Exception")>  _
    Public Class Win32Exception_Accessor
        Inherits BaseShadow
        
        Protected Shared m_privateType As PrivateType
        
        Shared Sub New()
            ' The target is found by assembly display name and full type name strings, so renaming
            ' either one breaks every member here at run time, not at build time.
            m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Win32.Win32Exception")
        End Sub
        
        Public Sub New(ByVal a As PrivateObject)
            MyBase.New(a)
        End Sub
        
        Public Shared ReadOnly Property ShadowedType() As PrivateType
            Get
                Return m_privateType
            End Get
        End Property
        
        Public Shared Function AttachShadow(ByVal a As Object) As Win32Exception_Accessor
            Return New Win32Exception_Accessor(New PrivateObject(a, m_privateType))
        End Function
        
        <Shadowing("ErrorCode")>  _
        Public ReadOnly Property ErrorCode() As SystemErrorCode
            <Shadowing("get_ErrorCode@0")>  _
            Get
                ' Empty type and argument arrays select the parameterless getter.
                Dim args(-1) As System.Type
                Dim objs(-1) As Object
                Return CType(Me.m_privateObject.Invoke("get_ErrorCode", args, objs),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("m_ErrorCode")>  _
        Public Property m_ErrorCode() As SystemErrorCode
            Get
                Return CType(Me.m_privateObject.GetField("m_ErrorCode"),SystemErrorCode)
            End Get
            Set
                Me.m_privateObject.SetField("m_ErrorCode", value)
            End Set
        End Property
    End Class
End Namespace
