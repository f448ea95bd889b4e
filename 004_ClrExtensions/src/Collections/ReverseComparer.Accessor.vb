' Wraps the generic ClrExtensions.Collections.ReverseComparer`1 for tests. It also implements
' IComparer(Of T) itself, so it can be handed to code that expects a comparer. The shared
' constructor runs once per closed T and finds the target's full type name from the accessor type.
' Compare unwraps shadow arguments to their targets before forwarding them to the private
' instance. m_Base reads or replaces the wrapped comparer field by name.
Option Strict Off
Option Explicit On

Imports System.Collections.Generic

Namespace ClrExtensions.Collections

<Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.Collections.ReverseComparer`1")>  _
Public Class ReverseComparer_Accessor(Of T)
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
    Implements System.Collections.Generic.IComparer(Of T)
    
    Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
    
    Shared Sub New()
        ' GetTargetType maps the closed accessor type, such as ReverseComparer_Accessor(Of
        ' String), to the matching closed target type. Each T therefore gets its own
        ' m_privateType.
        m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow.GetTargetType(GetType(ReverseComparer_Accessor(Of )).MakeGenericType(New Type() {GetType(T)})).FullName)
    End Sub
    
    Public Shared ReadOnly Property ShadowedType() As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property
    
    Public Shared Function AttachShadow(ByVal a As Object) As ReverseComparer_Accessor(Of T)
        Return New ReverseComparer_Accessor(Of T)(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Compare@2")>  _
    Public Function Compare(ByVal x As T, ByVal y As T) As Integer Implements System.Collections.Generic.IComparer(Of T).Compare
        Dim vx As Object = x
        ' An accessor passed in place of a target object is replaced by its Target. Any other
        ' value, including Nothing, is forwarded as is.
        If vx IsNot Nothing AndAlso TypeOf vx Is Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow Then
            vx = CType(vx, Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow).Target
        End If
        Dim vy As Object = y
        If vy IsNot Nothing AndAlso TypeOf vy Is Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow Then
            vy = CType(vy, Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow).Target
        End If
        Dim vargs() As Object = New Object() {vx, vy}
        ' Both parameter types also go through GetTargetType, so the overload lookup uses target
        ' types even when T is itself an accessor type.
        Dim vtypeArgs() As Type = New Type() {Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow.GetTargetType(GetType(T)), Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow.GetTargetType(GetType(T))}
        Return CType(m_privateObject.Invoke("Compare", vtypeArgs, vargs),Integer)
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("m_Base")>  _
    Public Property [m_Base]() As Global.System.Collections.Generic.IComparer(Of T)
        Get
            Dim vret As Object = m_privateObject.GetField("m_Base")
            Dim vretType As Type = GetType(Global.System.Collections.Generic.IComparer(Of T))
            ' This re-wrap runs only for a BaseShadow subclass. IComparer(Of T) is an interface,
            ' so IsSubclassOf is False and the raw field value is returned.
            If vretType.IsSubclassOf(GetType(Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow)) Then
                Dim vattachShadow As Global.System.Reflection.MethodInfo = vretType.GetMethod("AttachShadow")
                vret = vattachShadow.Invoke(Nothing, New Object() {vret})
            End If
            Return CType(vret,Global.System.Collections.Generic.IComparer(Of T))
        End Get
        Set
            m_privateObject.SetField("m_Base", value)
        End Set
    End Property
    
    Public Sub New(ByVal a As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub
    
End Class
End Namespace
