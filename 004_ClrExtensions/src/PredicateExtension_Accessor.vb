' Gives test code access to the shared ToFunction method of ClrExtensions.PredicateExtension
' through a shared PrivateType. The shared constructor builds that PrivateType once, before any
' member runs. ToFunction passes its argument, parameter type and generic type argument to the
' target, then converts the result.
Namespace ClrExtensions

<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.PredicateExtension")> _
Public Class PredicateExtension_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

#Region "Shadow Constructors"
    Protected Shared m_privateType As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
    Shared Sub New()
        ' PrivateType finds the target by assembly name and type name, and every member below
        ' invokes through this one instance.
        m_privateType = New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.PredicateExtension")
    End Sub
    Public Sub New(ByVal a As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub

    Public Shared ReadOnly Property ShadowedType() As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property
    Public Shared Function AttachShadow(ByVal a As Object) As PredicateExtension_Accessor
        ' Wraps an existing object of the target type so the base shadow can reach its members.
        Return New PredicateExtension_Accessor(New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function
#End Region

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToFunction@1")> _
    Public Shared Function ToFunction(Of T)(ByVal predicate As System.Predicate(Of T)) As System.Func(Of T, Boolean)
        Dim parameterTypes(0) As System.Type
        Dim args(0) As Object
        parameterTypes(0) = GetType(System.Predicate(Of T))
        args(0) = predicate
        Dim typeArguments(0) As System.Type
        typeArguments(0) = GetType(T)
        Dim result As Object
        ' The parameter types and the type argument pick the generic ToFunction that takes one
        ' Predicate(Of T), closed over T.
        result = m_privateType.InvokeStatic("ToFunction", parameterTypes, args, typeArguments)
        Dim returnType As System.Type = GetType(System.Func(Of T, Boolean))
        ' Func(Of T, Boolean) is a delegate type and never derives from BaseShadow, so this branch
        ' is skipped.
        If returnType.IsSubclassOf(GetType(Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow)) Then
            Dim attachMethod As System.Reflection.MethodInfo = returnType.GetMethod("AttachShadow")
            Dim attachArgs(0) As Object
            attachArgs(0) = result
            result = attachMethod.Invoke(Nothing, attachArgs)
        End If
        Return CType(CType(result, System.Func(Of T, Boolean)), System.Func(Of T, Boolean))
    End Function
End Class
End Namespace
