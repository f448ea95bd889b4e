' Lets tests reach the non-public string builders of ClrExtensions.ExceptionExtension by
' reflection through one shared MSTest PrivateType. Each function declares the exact exception
' type in its type array, boxes the argument, invokes the member by name and casts the result to
' String.
Option Strict Off
Option Explicit On

Imports ClrExtensions
Imports System.Data.SqlClient
Namespace ClrExtensions
<Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.ExceptionExtension")> _
Public Class ExceptionExtension_Accessor
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
    ''' <summary>
    ''' Set once in the shared constructor; every function below reads it without further checks.
    ''' </summary>
    Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
    Shared Sub New()
        m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.ExceptionExtension")
    End Sub
    Public Sub New(ByVal a As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub
    Public Shared ReadOnly Property ShadowedType() As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property
    Public Shared Function AttachShadow(ByVal a As Object) As ExceptionExtension_Accessor
        Return New ExceptionExtension_Accessor(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToStringDetailed@1")> _
    Public Shared Function ToStringDetailed(ByVal exception As System.Exception) As String
        Dim args(0) As System.Type
        Dim paras(0) As Object
        ' Declared as System.Exception, so any exception subtype can be passed and still match; a
        ' Nothing exception is forwarded as-is because lookup uses this declared type.
        args(0) = GetType(System.Exception)
        paras(0) = exception
        Return CType(m_privateType.InvokeStatic("ToStringDetailed", args, paras), String)
    End Function
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("SqlExceptionDetails@1")> _
Public Shared Function SqlExceptionDetails(ByVal sqlException As System.Data.SqlClient.SqlException) As String
        Dim args(0) As System.Type
        Dim paras(0) As Object
        ' Declared as SqlException rather than Exception so lookup matches the member that takes
        ' the SqlClient exception type specifically.
        args(0) = GetType(System.Data.SqlClient.SqlException)
        paras(0) = sqlException
        Return CType(m_privateType.InvokeStatic("SqlExceptionDetails", args, paras), String)
    End Function
End Class
End Namespace
