' Exposes the shared helpers of ClrExtensions.ByteExtension to tests through reflection. They turn
' byte sequences into strings by a format string, a ByteFormat value or a text encoding, turn one
' byte into bit or formatted text, test a bit, and turn a string back into bytes. The target type
' handle is fetched once in the shared constructor and used by every wrapper. Each wrapper builds
' a value array and a parallel type array, calls InvokeStatic, and converts the Object result to
' its declared return type with CType.
Option Strict Off
Option Explicit On

Imports System.Text
Imports System.Collections.Generic

Namespace ClrExtensions

<Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.ByteExtension")>  _
Public Class ByteExtension_Accessor
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
    
    Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
    
    Shared Sub New()
        m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.ByteExtension")
    End Sub
    
    Public Shared ReadOnly Property ShadowedType() As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property
    
    Public Shared Function AttachShadow(ByVal a As Object) As ByteExtension_Accessor
        Return New ByteExtension_Accessor(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function
    
    ''' <summary>
    ''' Six wrappers forward to a target named ToString, and only their type arrays tell them apart.
    ''' For example, IEnumerable(Of Byte) with String here selects a different overload than
    ''' IEnumerable(Of Byte) with ByteFormat below. So each type array must mirror its own parameter
    ''' list exactly.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToString@2")>  _
    Public Shared Function ToString(ByVal source As Global.System.Collections.Generic.IEnumerable(Of Byte), ByVal format As String) As String
        Dim vargs() As Object = New Object() {source, format}
        Dim vtypeArgs() As Type = New Type() {GetType(Global.System.Collections.Generic.IEnumerable(Of Byte)), GetType(String)}
        ' CType converts the boxed Object result back to String; a Nothing result stays Nothing.
        Return CType(m_privateType.InvokeStatic("ToString", vtypeArgs, vargs),String)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToString@3")>  _
    Public Shared Function ToString(ByVal source As Global.System.Collections.Generic.IEnumerable(Of Byte), ByVal format As String, ByVal groupingSize As Integer) As String
        Dim vargs() As Object = New Object() {source, format, groupingSize}
        Dim vtypeArgs() As Type = New Type() {GetType(Global.System.Collections.Generic.IEnumerable(Of Byte)), GetType(String), GetType(Integer)}
        ' groupingSize is forwarded as given; its meaning and any check on it belong to the target
        ' method.
        Return CType(m_privateType.InvokeStatic("ToString", vtypeArgs, vargs),String)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToString@2")>  _
    Public Shared Function ToString(ByVal source As Global.System.Collections.Generic.IEnumerable(Of Byte), ByVal format As ByteFormat) As String
        Dim vargs() As Object = New Object() {source, format}
        ' The real ByteFormat type goes in the type array, not ByteFormat_Accessor, so the enum
        ' value matches the target parameter as is.
        Dim vtypeArgs() As Type = New Type() {GetType(Global.System.Collections.Generic.IEnumerable(Of Byte)), GetType(ByteFormat)}
        Return CType(m_privateType.InvokeStatic("ToString", vtypeArgs, vargs),String)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToString@3")>  _
    Public Shared Function ToString(ByVal source As Global.System.Collections.Generic.IEnumerable(Of Byte), ByVal format As ByteFormat, ByVal groupingSize As Integer) As String
        Dim vargs() As Object = New Object() {source, format, groupingSize}
        Dim vtypeArgs() As Type = New Type() {GetType(Global.System.Collections.Generic.IEnumerable(Of Byte)), GetType(ByteFormat), GetType(Integer)}
        Return CType(m_privateType.InvokeStatic("ToString", vtypeArgs, vargs),String)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToBitString@1")>  _
    Public Shared Function ToBitString(ByVal value As Byte) As String
        Dim vargs() As Object = New Object() {value}
        Dim vtypeArgs() As Type = New Type() {GetType(Byte)}
        ' The byte is boxed into the Object array, and the String result is converted back with
        ' CType.
        Return CType(m_privateType.InvokeStatic("ToBitString", vtypeArgs, vargs),String)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToString@2")>  _
    Public Shared Function ToString(ByVal value As Byte, ByVal format As ByteFormat) As String
        Dim vargs() As Object = New Object() {value, format}
        Dim vtypeArgs() As Type = New Type() {GetType(Byte), GetType(ByteFormat)}
        Return CType(m_privateType.InvokeStatic("ToString", vtypeArgs, vargs),String)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("IsBitSet@2")>  _
    Public Shared Function IsBitSet(ByVal value As Byte, ByVal bit As Integer) As Boolean
        Dim vargs() As Object = New Object() {value, bit}
        Dim vtypeArgs() As Type = New Type() {GetType(Byte), GetType(Integer)}
        ' bit is passed without any range check on this side, so any bounds are the target's. The
        ' boxed Boolean result is unboxed by CType.
        Return CType(m_privateType.InvokeStatic("IsBitSet", vtypeArgs, vargs),Boolean)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToString@2")>  _
    Public Shared Function ToString(ByVal source As Global.System.Collections.Generic.IEnumerable(Of Byte), ByVal encoding As Global.System.Text.Encoding) As String
        Dim vargs() As Object = New Object() {source, encoding}
        ' The declared Encoding type drives the overload lookup, so a subclass instance such as
        ' UTF8Encoding still matches the target.
        Dim vtypeArgs() As Type = New Type() {GetType(Global.System.Collections.Generic.IEnumerable(Of Byte)), GetType(Global.System.Text.Encoding)}
        Return CType(m_privateType.InvokeStatic("ToString", vtypeArgs, vargs),String)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToByteArray@2")>  _
    Public Shared Function ToByteArray(ByVal source As String, ByVal encoding As Global.System.Text.Encoding) As Byte()
        Dim vargs() As Object = New Object() {source, encoding}
        Dim vtypeArgs() As Type = New Type() {GetType(String), GetType(Global.System.Text.Encoding)}
        ' The Byte array produced by the target is returned through CType; this wrapper adds no
        ' conversion of its own.
        Return CType(m_privateType.InvokeStatic("ToByteArray", vtypeArgs, vargs),Byte())
    End Function
    
    Public Sub New(ByVal a As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub
    
End Class
End Namespace
