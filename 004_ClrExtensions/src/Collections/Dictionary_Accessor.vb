' Gives unit tests reflection-based access to a generic type in the ClrExtensions assembly that
' has three type parameters and is keyed by two values. It uses MSTest's PrivateType for shared
' calls and PrivateObject for instance calls. The shared constructor resolves the target type once
' per closed instantiation, and AttachShadow or the constructor binds an instance. Each forwarding
' member packs parameter types and arguments into parallel arrays and invokes the target member by
' name, unwrapping accessor arguments to their Target first.
Imports ClrExtensions
Imports ClrExtensions.Collections
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Collections

    '''<summary>
    '''Dictionary`3.
    '''</summary>
    <ShadowingAttribute("ClrExtensions.Collections.Dictionary`3")> _
    Public Class Dictionary_Accessor(Of TKey1, TKey2, TValue)
        Inherits BaseShadow

        ''' <summary>
        ''' One copy exists per set of type arguments; it is assigned only in the shared constructor
        ''' and read by ShadowedType, AttachShadow and MakeKey.
        ''' </summary>
        Protected Shared m_privateType As PrivateType

        Shared Sub New()
            Dim assemblyName As String = "ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null"
            Dim accessorType As Type = GetType(Dictionary_Accessor(Of ,,))
            ' Three slots, indexes 0 to 2, hold TKey1, TKey2 and TValue in the open definition's
            ' parameter order.
            Dim typeArgs(2) As Type
            typeArgs(0) = GetType(TKey1)
            typeArgs(1) = GetType(TKey2)
            typeArgs(2) = GetType(TValue)
            ' For an accessor closed over String, Integer and Boolean, GetTargetType receives that
            ' closed accessor type, and the FullName of its result is what PrivateType looks up in
            ' the named assembly.
            m_privateType = New PrivateType(assemblyName, BaseShadow.GetTargetType(accessorType.MakeGenericType(typeArgs)).FullName)
        End Sub

        Public Sub New(ByVal target As PrivateObject)
            MyBase.New(target)
        End Sub

        Public Shared ReadOnly Property ShadowedType() As PrivateType
            Get
                Return m_privateType
            End Get
        End Property

        ''' <summary>
        ''' Wraps an object created elsewhere with the resolved private type, so tests can call
        ''' instance members on it.
        ''' </summary>
        Public Shared Function AttachShadow(ByVal target As Object) As Dictionary_Accessor(Of TKey1, TKey2, TValue)
            Return New Dictionary_Accessor(Of TKey1, TKey2, TValue)(New PrivateObject(target, m_privateType))
        End Function

        ''' <summary>
        ''' Shared call through m_privateType that asks the target type to build its two-part key,
        ''' returned as a tuple of the two key types.
        ''' </summary>
        <ShadowingAttribute("MakeKey@2")> _
        Public Shared Function MakeKey(ByVal key1 As TKey1, ByVal key2 As TKey2) As Tuple(Of TKey1, TKey2)
            ' Upper bound 1 means two elements; the fixed types select the two-argument signature
            ' even when an argument is Nothing.
            Dim paramTypes(1) As Type
            Dim args(1) As Object
            paramTypes(0) = BaseShadow.GetTargetType(GetType(TKey1))
            paramTypes(1) = BaseShadow.GetTargetType(GetType(TKey2))
            Dim arg0 As Object = key1
            ' Only accessor instances are unwrapped; plain values and Nothing are passed as they
            ' are.
            If arg0 IsNot Nothing AndAlso TypeOf arg0 Is BaseShadow Then
                arg0 = DirectCast(arg0, BaseShadow).Target
            End If
            args(0) = arg0
            Dim arg1 As Object = key2
            If arg1 IsNot Nothing AndAlso TypeOf arg1 Is BaseShadow Then
                arg1 = DirectCast(arg1, BaseShadow).Target
            End If
            args(1) = arg1
            Dim result As Object = m_privateType.InvokeStatic("MakeKey", paramTypes, args)
            Dim resultType As Type = GetType(Tuple(Of TKey1, TKey2))
            ' Rewrapping happens only when the declared result type derives from BaseShadow, by
            ' calling that type's shared AttachShadow through reflection; otherwise DirectCast
            ' below needs the raw result to be that tuple already.
            If resultType.IsSubclassOf(GetType(BaseShadow)) Then
                Dim attachMethod As System.Reflection.MethodInfo = resultType.GetMethod("AttachShadow")
                Dim attachArgs(0) As Object
                attachArgs(0) = result
                result = attachMethod.Invoke(Nothing, attachArgs)
            End If
            Return DirectCast(result, Tuple(Of TKey1, TKey2))
        End Function

        ''' <summary>
        ''' Forwards to the target instance's three-argument Add, with the two keys first and the
        ''' value last, in the same order as paramTypes.
        ''' </summary>
        <ShadowingAttribute("Add@3")> _
        Public Sub Add(ByVal key1 As TKey1, ByVal key2 As TKey2, ByVal value As TValue)
            Dim paramTypes(2) As Type
            Dim args(2) As Object
            paramTypes(0) = BaseShadow.GetTargetType(GetType(TKey1))
            paramTypes(1) = BaseShadow.GetTargetType(GetType(TKey2))
            paramTypes(2) = BaseShadow.GetTargetType(GetType(TValue))
            Dim arg0 As Object = key1
            If arg0 IsNot Nothing AndAlso TypeOf arg0 Is BaseShadow Then
                arg0 = DirectCast(arg0, BaseShadow).Target
            End If
            args(0) = arg0
            Dim arg1 As Object = key2
            If arg1 IsNot Nothing AndAlso TypeOf arg1 Is BaseShadow Then
                arg1 = DirectCast(arg1, BaseShadow).Target
            End If
            args(1) = arg1
            Dim arg2 As Object = value
            If arg2 IsNot Nothing AndAlso TypeOf arg2 Is BaseShadow Then
                arg2 = DirectCast(arg2, BaseShadow).Target
            End If
            args(2) = arg2
            m_privateObject.Invoke("Add", paramTypes, args)
        End Sub

        ''' <summary>
        ''' Write-only, so assignments reach the target's set_Item with both keys followed by the
        ''' value; no getter is forwarded.
        ''' </summary>
        <ShadowingAttribute("Item")> _
        Default Public WriteOnly Property Item(ByVal key1 As TKey1, ByVal key2 As TKey2) As TValue
            <ShadowingAttribute("set_Item@3")> _
            Set(ByVal value As TValue)
                Dim paramTypes(2) As Type
                Dim args(2) As Object
                paramTypes(0) = BaseShadow.GetTargetType(GetType(TKey1))
                paramTypes(1) = BaseShadow.GetTargetType(GetType(TKey2))
                paramTypes(2) = BaseShadow.GetTargetType(GetType(TValue))
                Dim arg0 As Object = key1
                If arg0 IsNot Nothing AndAlso TypeOf arg0 Is BaseShadow Then
                    arg0 = DirectCast(arg0, BaseShadow).Target
                End If
                args(0) = arg0
                Dim arg1 As Object = key2
                If arg1 IsNot Nothing AndAlso TypeOf arg1 Is BaseShadow Then
                    arg1 = DirectCast(arg1, BaseShadow).Target
                End If
                args(1) = arg1
                Dim arg2 As Object = value
                If arg2 IsNot Nothing AndAlso TypeOf arg2 Is BaseShadow Then
                    arg2 = DirectCast(arg2, BaseShadow).Target
                End If
                args(2) = arg2
                m_privateObject.Invoke("set_Item", paramTypes, args)
            End Set
        End Property

        ''' <summary>
        ''' Presence check for the two-part key on the target instance; the object returned by
        ''' Invoke is unboxed to Boolean.
        ''' </summary>
        <ShadowingAttribute("ContainsKey@2")> _
        Public Function ContainsKey(ByVal key1 As TKey1, ByVal key2 As TKey2) As Boolean
            Dim paramTypes(1) As Type
            Dim args(1) As Object
            paramTypes(0) = BaseShadow.GetTargetType(GetType(TKey1))
            paramTypes(1) = BaseShadow.GetTargetType(GetType(TKey2))
            Dim arg0 As Object = key1
            If arg0 IsNot Nothing AndAlso TypeOf arg0 Is BaseShadow Then
                arg0 = DirectCast(arg0, BaseShadow).Target
            End If
            args(0) = arg0
            Dim arg1 As Object = key2
            If arg1 IsNot Nothing AndAlso TypeOf arg1 Is BaseShadow Then
                arg1 = DirectCast(arg1, BaseShadow).Target
            End If
            args(1) = arg1
            Return DirectCast(m_privateObject.Invoke("ContainsKey", paramTypes, args), Boolean)
        End Function

        ''' <summary>
        ''' Forwards removal of the two-part key and returns the target's Boolean result.
        ''' </summary>
        <ShadowingAttribute("Remove@2")> _
        Public Function Remove(ByVal key1 As TKey1, ByVal key2 As TKey2) As Boolean
            Dim paramTypes(1) As Type
            Dim args(1) As Object
            paramTypes(0) = BaseShadow.GetTargetType(GetType(TKey1))
            paramTypes(1) = BaseShadow.GetTargetType(GetType(TKey2))
            Dim arg0 As Object = key1
            If arg0 IsNot Nothing AndAlso TypeOf arg0 Is BaseShadow Then
                arg0 = DirectCast(arg0, BaseShadow).Target
            End If
            args(0) = arg0
            Dim arg1 As Object = key2
            If arg1 IsNot Nothing AndAlso TypeOf arg1 Is BaseShadow Then
                arg1 = DirectCast(arg1, BaseShadow).Target
            End If
            args(1) = arg1
            Return DirectCast(m_privateObject.Invoke("Remove", paramTypes, args), Boolean)
        End Function

    End Class

End Namespace
