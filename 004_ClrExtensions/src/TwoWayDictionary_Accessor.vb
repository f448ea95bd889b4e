' Exposes the target's two-way dictionary, which holds one Dictionary keyed by left values and
' another keyed by right values, so tests can drive Add, lookups, removal, Count and Clear and
' inspect both internal maps. Each method builds a parameter-type array through GetTargetType,
' replaces any BaseShadow argument with its Target, and forwards by name through
' PrivateObject.Invoke. Results typed as dictionaries or key collections pass an AttachShadow
' check before being cast. The m_FromLeft and m_FromRight properties reach the two private fields
' directly, bypassing the forwarded methods.
Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic

Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions
''' <summary>
''' `2 is the CLR generic-arity suffix for the target's two type parameters.
''' </summary>
<ShadowingAttribute("ClrExtensions.TwoWayDictionary`2")>  _
Public Class TwoWayDictionary_Accessor(Of TLeft, TRight)
    Inherits BaseShadow

    ''' <summary>
    ''' This field is Shared, so one PrivateType exists per closed TLeft and TRight pair, filled
    ''' once by the shared constructor.
    ''' </summary>
    Protected Shared m_privateType As PrivateType

#Region "Static Constructor"
    Shared Sub New()
        Dim ot As Type = GetType(TwoWayDictionary_Accessor(Of , ))
        ' Closing the open definition over TLeft and TRight before calling GetTargetType gives
        ' each left and right type pair its own resolved target type, which is then looked up by
        ' FullName in the named assembly.
        Dim targetType As Type = GetTargetType(ot.MakeGenericType(GetType(TLeft), GetType(TRight)))
        m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", targetType.FullName)
    End Sub
#End Region

#Region "Constructors"
    Public Sub New(ByVal obj As PrivateObject)
        MyBase.New(obj)
    End Sub

#End Region

#Region "Type Property"
    Public Shared ReadOnly Property ShadowedType() As PrivateType
        Get
            Return m_privateType
        End Get
    End Property
#End Region

#Region "AttachShadow Method"
    Public Shared Function AttachShadow(ByVal instance As Object) As TwoWayDictionary_Accessor(Of TLeft, TRight)
        ' Wraps an existing target instance so the forwarding members below can reach it; the
        ' instance is paired with this closed type's m_privateType.
        Return New TwoWayDictionary_Accessor(Of TLeft, TRight)(New PrivateObject(instance, m_privateType))
    End Function
#End Region

#Region "TypeMethod Method"
    <ShadowingAttribute("Add@2")> _
    Public Sub Add(ByVal left As TLeft, ByVal right As TRight)
        ' The shared constructor shows GetTargetType mapping an accessor type to the type it
        ' shadows. Each parameter type goes through it, so when TLeft or TRight is itself an
        ' accessor, the overload lookup uses the target's parameter type.
        Dim paramTypes As Type() = New Type() {GetTargetType(GetType(TLeft)), GetTargetType(GetType(TRight))}
        ' For a value type such as Integer, boxing gives a non-Nothing object that is not a
        ' BaseShadow, so it passes through unchanged; only wrapper arguments are swapped for their
        ' Target, and each side is checked separately.
        Dim leftValue As Object = left
        If leftValue IsNot Nothing Then
            If TypeOf leftValue Is BaseShadow Then
                leftValue = CType(leftValue, BaseShadow).Target
            End If
        End If
        Dim rightValue As Object = right
        If rightValue IsNot Nothing Then
            If TypeOf rightValue Is BaseShadow Then
                rightValue = CType(rightValue, BaseShadow).Target
            End If
        End If
        Dim paramValues As Object() = New Object() {leftValue, rightValue}

        ' Whatever the target does with a left or right value already present, including any
        ' exception it raises, comes back through this Invoke call.
        Me.m_privateObject.Invoke("Add", paramTypes, paramValues)

    End Sub

    <ShadowingAttribute("ContainsLeft@1")> _
    Public Function ContainsLeft(ByVal left As TLeft) As Boolean
        Dim paramTypes As Type() = New Type() {GetTargetType(GetType(TLeft))}
        Dim leftValue As Object = left
        If leftValue IsNot Nothing Then
            If TypeOf leftValue Is BaseShadow Then
                leftValue = CType(leftValue, BaseShadow).Target
            End If
        End If
        Dim paramValues As Object() = New Object() {leftValue}

        ' Looks only at the left side; the Boolean is the target's answer cast back from Object.
        Return CType(Me.m_privateObject.Invoke("ContainsLeft", paramTypes, paramValues),  _
            Boolean)
    End Function

    <ShadowingAttribute("ContainsRight@1")> _
    Public Function ContainsRight(ByVal right As TRight) As Boolean
        Dim paramTypes As Type() = New Type() {GetTargetType(GetType(TRight))}
        Dim rightValue As Object = right
        If rightValue IsNot Nothing Then
            If TypeOf rightValue Is BaseShadow Then
                rightValue = CType(rightValue, BaseShadow).Target
            End If
        End If
        Dim paramValues As Object() = New Object() {rightValue}

        ' Mirror of ContainsLeft for right values.
        Return CType(Me.m_privateObject.Invoke("ContainsRight", paramTypes, paramValues),  _
            Boolean)
    End Function

    <ShadowingAttribute("RemoveLeft@1")> _
    Public Function RemoveLeft(ByVal left As TLeft) As Boolean
        Dim paramTypes As Type() = New Type() {GetTargetType(GetType(TLeft))}
        Dim leftValue As Object = left
        If leftValue IsNot Nothing Then
            If TypeOf leftValue Is BaseShadow Then
                leftValue = CType(leftValue, BaseShadow).Target
            End If
        End If
        Dim paramValues As Object() = New Object() {leftValue}

        ' Removal is keyed by the left value; the target decides whether the paired right entry
        ' also goes, which a test can check afterwards with ContainsRight.
        Return CType(Me.m_privateObject.Invoke("RemoveLeft", paramTypes, paramValues),  _
            Boolean)
    End Function

    <ShadowingAttribute("RemoveRight@1")> _
    Public Function RemoveRight(ByVal right As TRight) As Boolean
        Dim paramTypes As Type() = New Type() {GetTargetType(GetType(TRight))}
        Dim rightValue As Object = right
        If rightValue IsNot Nothing Then
            If TypeOf rightValue Is BaseShadow Then
                rightValue = CType(rightValue, BaseShadow).Target
            End If
        End If
        Dim paramValues As Object() = New Object() {rightValue}

        ' Mirror of RemoveLeft, keyed by the right value.
        Return CType(Me.m_privateObject.Invoke("RemoveRight", paramTypes, paramValues),  _
            Boolean)
    End Function

    <ShadowingAttribute("ToLeftDictionary@0")> _
    Public Function ToLeftDictionary() As Dictionary(Of TLeft, TRight)
        Dim paramTypes As Type() = New Type() {}
        Dim paramValues As Object() = New Object() {}

        ' Dictionary(Of TLeft, TRight) is a framework class and does not derive from BaseShadow,
        ' so the AttachShadow branch is skipped and the target's dictionary is cast and returned
        ' as is.
        Dim returnValue_SH As Object = Me.m_privateObject.Invoke("ToLeftDictionary", paramTypes, paramValues)

        Dim origType As Type = GetType(Dictionary(Of TLeft, TRight))
        If (origType.IsSubclassOf(GetType(BaseShadow))) Then

            Dim attachMethod As Reflection.MethodInfo = origType.GetMethod("AttachShadow")
            Dim returnParams(0) As Object
            returnParams(0) = returnValue_SH
            returnValue_SH = attachMethod.Invoke(Nothing, returnParams)
        End If

        Return CType(returnValue_SH, Dictionary(Of TLeft, TRight))

    End Function

    <ShadowingAttribute("ToRightDictionary@0")> _
    Public Function ToRightDictionary() As Dictionary(Of TRight, TLeft)
        Dim paramTypes As Type() = New Type() {}
        Dim paramValues As Object() = New Object() {}

        Dim returnValue_SH As Object = Me.m_privateObject.Invoke("ToRightDictionary", paramTypes, paramValues)

        ' Same pattern with the type arguments reversed, so the returned map goes from right
        ' values to left values.
        Dim origType As Type = GetType(Dictionary(Of TRight, TLeft))
        If (origType.IsSubclassOf(GetType(BaseShadow))) Then

            Dim attachMethod As Reflection.MethodInfo = origType.GetMethod("AttachShadow")
            Dim returnParams(0) As Object
            returnParams(0) = returnValue_SH
            returnValue_SH = attachMethod.Invoke(Nothing, returnParams)
        End If

        Return CType(returnValue_SH, Dictionary(Of TRight, TLeft))

    End Function

#End Region

#Region "Count Property"
    <ShadowingAttribute("Count")> _
    Public ReadOnly Property Count() As Integer

        <ShadowingAttribute("get_Count@0")> _
        Get
            Dim paramTypes As Type() = New Type() {}
            Dim paramValues As Object() = New Object() {}

            ' A CLR property getter is a method named get_ followed by the property name, so Count
            ' is read by invoking get_Count with no arguments.
            Return CType(Me.m_privateObject.Invoke("get_Count", paramTypes, paramValues),  _
                Integer)
        End Get
    End Property
#End Region

#Region "Clear Method"
    <ShadowingAttribute("Clear@0")> _
    Public Sub Clear()
        Dim paramTypes As Type() = New Type() {}
        Dim paramValues As Object() = New Object() {}
        ' The empty type and value arrays select the target's parameterless Clear.
        Me.m_privateObject.Invoke("Clear", paramTypes, paramValues)

    End Sub
#End Region


#Region "LeftKeys Method"
    <ShadowingAttribute("LeftKeys@0")> _
    Public Function LeftKeys() As  _
        Dictionary(Of TLeft, TRight).KeyCollection
        Dim paramTypes As Type() = New Type() {}
        Dim paramValues As Object() = New Object() {}

        ' KeyCollection is a nested framework class, not a BaseShadow subclass, so the result is
        ' cast straight to Dictionary(Of TLeft, TRight).KeyCollection; a result of any other type
        ' throws InvalidCastException.
        Dim returnValue_SH As Object = Me.m_privateObject.Invoke("LeftKeys", paramTypes, paramValues)
        
        Dim origType As Type = GetType(Dictionary(Of TLeft, TRight).KeyCollection)
        If (origType.IsSubclassOf(GetType(BaseShadow))) Then
            
            Dim attachMethod As Reflection.MethodInfo = origType.GetMethod("AttachShadow")
            Dim returnParams(0) As Object
            returnParams(0) = returnValue_SH
            returnValue_SH = attachMethod.Invoke(Nothing, returnParams)
        End If
        
        Return CType(returnValue_SH, Dictionary(Of TLeft, TRight).KeyCollection)
        
    End Function
#End Region

#Region "RightKeys Method"
    <ShadowingAttribute("RightKeys@0")> _
    Public Function RightKeys() As  _
        Dictionary(Of TRight, TLeft).KeyCollection
        Dim paramTypes As Type() = New Type() {}
        Dim paramValues As Object() = New Object() {}
        
        Dim returnValue_SH As Object = Me.m_privateObject.Invoke("RightKeys", paramTypes, paramValues)
        
        ' Mirror of LeftKeys over the right-keyed map type.
        Dim origType As Type = GetType(Dictionary(Of TRight, TLeft).KeyCollection)
        If (origType.IsSubclassOf(GetType(BaseShadow))) Then
            
            Dim attachMethod As Reflection.MethodInfo = origType.GetMethod("AttachShadow")
            Dim returnParams(0) As Object
            returnParams(0) = returnValue_SH
            returnValue_SH = attachMethod.Invoke(Nothing, returnParams)
        End If
        
        Return CType(returnValue_SH, Dictionary(Of TRight, TLeft).KeyCollection)
        
    End Function
#End Region


#Region "m_FromLeft Property"
    <ShadowingAttribute("m_FromLeft")> _
    Public Property m_FromLeft As Dictionary(Of TLeft, TRight)
    Get
        ' The raw field value goes through the same AttachShadow check as method results before
        ' the cast.
        Dim ov As Object = Me.m_privateObject.GetField("m_FromLeft")
        Dim t As Type = GetType(Dictionary(Of TLeft, TRight))
        If (t.IsSubclassOf(GetType(BaseShadow))) Then

            Dim attachMethod As Reflection.MethodInfo = t.GetMethod("AttachShadow")
            Dim returnParams(0) As Object
            returnParams(0) = ov
            ov = attachMethod.Invoke(Nothing, returnParams)
        End If

        Return CType(ov, Dictionary(Of TLeft, TRight))
    End Get
    Set (ByVal Value As Dictionary(Of TLeft, TRight))
        ' Only this field changes; m_FromRight keeps its old contents, so a test can set the two
        ' maps independently.
        Me.m_privateObject.SetField("m_FromLeft",Value)
    End Set
    End Property
#End Region

#Region "m_FromRight Property"
    <ShadowingAttribute("m_FromRight")> _
    Public Property m_FromRight As Dictionary(Of TRight, TLeft)
    Get
        Dim ov As Object = Me.m_privateObject.GetField("m_FromRight")
        Dim t As Type = GetType(Dictionary(Of TRight, TLeft))
        If (t.IsSubclassOf(GetType(BaseShadow))) Then

            Dim attachMethod As Reflection.MethodInfo = t.GetMethod("AttachShadow")
            Dim returnParams(0) As Object
            returnParams(0) = ov
            ov = attachMethod.Invoke(Nothing, returnParams)
        End If

        Return CType(ov, Dictionary(Of TRight, TLeft))
    End Get
    Set (ByVal Value As Dictionary(Of TRight, TLeft))
        ' Likewise replaces only m_FromRight and leaves m_FromLeft untouched; the value is passed
        ' to SetField without unwrapping.
        Me.m_privateObject.SetField("m_FromRight",Value)
    End Set
    End Property
#End Region

End Class
End Namespace
