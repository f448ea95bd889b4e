' Exposes the instance members of the generic ClrExtensions.CodeGeneration.MathOperators type to
' test code through reflection. Each closed accessor, such as MathOperators_Accessor(Of Integer),
' resolves its own PrivateType in its shared constructor by mapping itself to a target type with
' GetTargetType. Add and Subtract call Invoke on m_privateObject, so an accessor must first be
' built around a live target, through AttachShadow or the PrivateObject constructor. The
' single-letter properties read and write, by exact name, the private fields that hold the static
' locals of Add and Subtract and their initialization flags.
Option Strict On
Option Explicit On

Imports Microsoft.VisualStudio.TestTools.UnitTesting
Namespace ClrExtensions.CodeGeneration
<ShadowingAttribute("ClrExtensions.CodeGeneration.MathOperators`1")> _
Public Class MathOperators_Accessor(Of T)
    Inherits BaseShadow
    Protected Shared m_privateType As PrivateType
    Shared Sub New()
        ' The accessor type closed over T goes to GetTargetType, and the FullName of the type it
        ' returns becomes the lookup name. A shared constructor runs per closed type, so each T
        ' gets its own PrivateType.
        m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", GetTargetType(GetType(MathOperators_Accessor(Of )).MakeGenericType(New Type() {GetType(T)})).FullName)
    End Sub
    Public Sub New(ByVal a As PrivateObject)

        MyBase.New(a)
    End Sub
    Public Shared ReadOnly Property ShadowedType() As PrivateType
        Get
            Return MathOperators_Accessor(Of T).m_privateType
        End Get
    End Property
    Public Shared Shadows Function AttachShadow(ByVal a As Object) As MathOperators_Accessor(Of T)

        ' Binds the given target object to the PrivateType cached for this particular T.
        Return New MathOperators_Accessor(Of T)(New PrivateObject(a, MathOperators_Accessor(Of T).m_privateType))
    End Function
    <ShadowingAttribute("Add@0")> _
    Public Function Add() As System.Func(Of T, T, T)
        ' An upper bound of -1 creates zero-length arrays, which match the parameterless Add.
        Dim argTypes(-1) As System.Type
        Dim args(-1) As Object
        ' This is an instance call, so it works only on an accessor that wraps a target object.
        Dim result As Object = Me.m_privateObject.Invoke("Add", argTypes, args)
        ' The declared delegate type decides whether the result is rewrapped; Func(Of T, T, T) is
        ' returned by a plain cast unless it derives from BaseShadow.
        Dim resultType As System.Type = GetType(System.Func(Of T, T, T))
        If resultType.IsSubclassOf(GetType(BaseShadow)) Then
            Dim attachMethod As System.Reflection.MethodInfo = resultType.GetMethod("AttachShadow")
            Dim attachArgs(0) As Object
            attachArgs(0) = result
            result = attachMethod.Invoke(Nothing, attachArgs)
        End If
        Return CType(result,System.Func(Of T, T, T))
    End Function
    <ShadowingAttribute("Subtract@0")> _
    Public Function Subtract() As System.Func(Of T, T, T)
        Dim argTypes(-1) As System.Type
        Dim args(-1) As Object
        Dim result As Object = Me.m_privateObject.Invoke("Subtract", argTypes, args)
        Dim resultType As System.Type = GetType(System.Func(Of T, T, T))
        If resultType.IsSubclassOf(GetType(BaseShadow)) Then
            Dim attachMethod As System.Reflection.MethodInfo = resultType.GetMethod("AttachShadow")
            Dim attachArgs(0) As Object
            attachArgs(0) = result
            result = attachMethod.Invoke(Nothing, attachArgs)
        End If
        Return CType(result,System.Func(Of T, T, T))
    End Function
    <ShadowingAttribute("$STATIC$Add$20015122D3130130130$m_Add")> _
    Public Property n() As System.Func(Of T, T, T)
        Get
            ' GetField looks the field up on the wrapped instance by this exact string, so the
            ' name must match the target's field character for character.
            Dim fieldValue As Object = Me.m_privateObject.GetField("$STATIC$Add$20015122D3130130130$m_Add")
            Dim fieldType As System.Type = GetType(System.Func(Of T, T, T))
            If fieldType.IsSubclassOf(GetType(BaseShadow)) Then
                Dim attachMethod As System.Reflection.MethodInfo = fieldType.GetMethod("AttachShadow")
                Dim attachArgs(0) As Object
                attachArgs(0) = fieldValue
                fieldValue = attachMethod.Invoke(Nothing, attachArgs)
            End If
            Return CType(fieldValue,System.Func(Of T, T, T))
        End Get
        Set(ByVal value As System.Func(Of T, T, T))
            ' Stores the delegate as given, with no unwrapping, so a real Func must be passed.
            Me.m_privateObject.SetField("$STATIC$Add$20015122D3130130130$m_Add", value)
        End Set
    End Property
    <ShadowingAttribute("$STATIC$Add$20015122D3130130130$m_Add$Init")> _
    Public Property r() As Microsoft.VisualBasic.CompilerServices.StaticLocalInitFlag
        Get
            ' StaticLocalInitFlag is a public Visual Basic runtime type, so the stored value is
            ' only cast and never wrapped.
            Return CType(Me.m_privateObject.GetField("$STATIC$Add$20015122D3130130130$m_Add$Init"),Microsoft.VisualBasic.CompilerServices.StaticLocalInitFlag)
        End Get
        Set(ByVal value As Microsoft.VisualBasic.CompilerServices.StaticLocalInitFlag)
            ' Replaces the flag object kept alongside the field read by n.
            Me.m_privateObject.SetField("$STATIC$Add$20015122D3130130130$m_Add$Init", value)
        End Set
    End Property
    <ShadowingAttribute("$STATIC$Subtract$20015122D3130130130$m_Add")> _
    Public Property s() As System.Func(Of T, T, T)
        Get
            ' Same pattern as n, but for the field named in the attribute above, which belongs to
            ' Subtract.
            Dim fieldValue As Object = Me.m_privateObject.GetField("$STATIC$Subtract$20015122D3130130130$m_Add")
            Dim fieldType As System.Type = GetType(System.Func(Of T, T, T))
            If fieldType.IsSubclassOf(GetType(BaseShadow)) Then
                Dim attachMethod As System.Reflection.MethodInfo = fieldType.GetMethod("AttachShadow")
                Dim attachArgs(0) As Object
                attachArgs(0) = fieldValue
                fieldValue = attachMethod.Invoke(Nothing, attachArgs)
            End If
            Return CType(fieldValue,System.Func(Of T, T, T))
        End Get
        Set(ByVal value As System.Func(Of T, T, T))
            Me.m_privateObject.SetField("$STATIC$Subtract$20015122D3130130130$m_Add", value)
        End Set
    End Property
    <ShadowingAttribute("$STATIC$Subtract$20015122D3130130130$m_Add$Init")> _
    Public Property u() As Microsoft.VisualBasic.CompilerServices.StaticLocalInitFlag
        Get
            ' Reads the initialization flag that pairs with the field behind s.
            Return CType(Me.m_privateObject.GetField("$STATIC$Subtract$20015122D3130130130$m_Add$Init"),Microsoft.VisualBasic.CompilerServices.StaticLocalInitFlag)
        End Get
        Set(ByVal value As Microsoft.VisualBasic.CompilerServices.StaticLocalInitFlag)
            Me.m_privateObject.SetField("$STATIC$Subtract$20015122D3130130130$m_Add$Init", value)
        End Set
    End Property
End Class
End namespace
