' Gives test code reflective access to the static CreateFunction methods of
' ClrExtensions.CodeGeneration.ExpressionUtilities in the ClrExtensions assembly. A shared
' constructor resolves that type once into a shared PrivateType. Each CreateFunction wrapper packs
' its delegate argument, its parameter types and its generic arguments into arrays. It then calls
' InvokeStatic on the cached PrivateType, which selects the matching overload by exact signature.
' A result whose declared type is itself an accessor would be rewrapped through that type's
' AttachShadow before it is returned.
Option Strict On
Option Explicit On

Imports Microsoft.VisualStudio.TestTools.UnitTesting
Namespace ClrExtensions.CodeGeneration
<ShadowingAttribute("ClrExtensions.CodeGeneration.ExpressionUtilities")> _
Public Class ExpressionUtilities_Accessor
    Inherits BaseShadow
    ''' <summary>
    ''' Filled once per accessor type by the shared constructor; every wrapper below invokes the
    ''' target through it.
    ''' </summary>
    Protected Shared m_privateType As PrivateType
    Shared Sub New()
        m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.CodeGeneration.ExpressionUtilities")
    End Sub
    Public Sub New(ByVal a As PrivateObject)

        MyBase.New(a)
    End Sub
    Public Shared ReadOnly Property ShadowedType() As PrivateType
        Get
            Return ExpressionUtilities_Accessor.m_privateType
        End Get
    End Property
    Public Shared Shadows Function AttachShadow(ByVal a As Object) As ExpressionUtilities_Accessor

        ' Wraps an existing instance of the target type in a PrivateObject bound to the cached
        ' type, so instance members can be reached by reflection.
        Return New ExpressionUtilities_Accessor(New PrivateObject(a, ExpressionUtilities_Accessor.m_privateType))
    End Function
    <ShadowingAttribute("CreateFunction@1")> _
    Overloads Shared Function CreateFunction(Of TArg1, TResult)(ByVal body As System.Func(Of System.Linq.Expressions.Expression, System.Linq.Expressions.UnaryExpression)) As System.Func(Of TArg1, TResult)
        ' Upper bound 0 gives one slot. It holds the exact parameter type, so InvokeStatic picks
        ' the CreateFunction that takes a unary-expression builder rather than the binary one.
        Dim argTypes(0) As System.Type
        Dim args(0) As Object
        argTypes(0) = GetType(System.Func(Of System.Linq.Expressions.Expression, System.Linq.Expressions.UnaryExpression))
        args(0) = body
        ' Upper bound 1 gives two slots, one per generic parameter. For example, CreateFunction(Of
        ' Integer, String) sends {Integer, String} to close the generic method before it is
        ' invoked.
        Dim typeArgs(1) As System.Type
        typeArgs(0) = GetType(TArg1)
        typeArgs(1) = GetType(TResult)
        Dim result As Object = ExpressionUtilities_Accessor.m_privateType.InvokeStatic("CreateFunction", argTypes, args, typeArgs)
        Dim resultType As System.Type = GetType(System.Func(Of TArg1, TResult))
        ' Rewraps only when the declared return type is an accessor; otherwise the raw object is
        ' cast straight to the delegate type.
        If resultType.IsSubclassOf(GetType(BaseShadow)) Then
            Dim attachMethod As System.Reflection.MethodInfo = resultType.GetMethod("AttachShadow")
            Dim attachArgs(0) As Object
            attachArgs(0) = result
            result = attachMethod.Invoke(Nothing, attachArgs)
        End If
        Return CType(result,System.Func(Of TArg1, TResult))
    End Function

    <ShadowingAttribute("CreateFunction@1")> _
    Overloads Shared Function CreateFunction(Of TArg1, TArg2, TResult)(ByVal body As System.Func(Of System.Linq.Expressions.Expression, System.Linq.Expressions.Expression, System.Linq.Expressions.BinaryExpression)) As System.Func(Of TArg1, TArg2, TResult)
        Dim argTypes(0) As System.Type
        Dim args(0) As Object
        argTypes(0) = GetType(System.Func(Of System.Linq.Expressions.Expression, System.Linq.Expressions.Expression, System.Linq.Expressions.BinaryExpression))
        args(0) = body
        ' Both overloads share the ShadowingAttribute key "CreateFunction@1". Three generic
        ' arguments and the binary-expression parameter type are what route this call to the other
        ' target overload.
        Dim typeArgs(2) As System.Type
        typeArgs(0) = GetType(TArg1)
        typeArgs(1) = GetType(TArg2)
        typeArgs(2) = GetType(TResult)
        Dim result As Object = ExpressionUtilities_Accessor.m_privateType.InvokeStatic("CreateFunction", argTypes, args, typeArgs)
        Dim resultType As System.Type = GetType(System.Func(Of TArg1, TArg2, TResult))
        If resultType.IsSubclassOf(GetType(BaseShadow)) Then
            Dim attachMethod As System.Reflection.MethodInfo = resultType.GetMethod("AttachShadow")
            Dim attachArgs(0) As Object
            attachArgs(0) = result
            result = attachMethod.Invoke(Nothing, attachArgs)
        End If
        Return CType(result,System.Func(Of TArg1, TArg2, TResult))
    End Function
End Class
End namespace
