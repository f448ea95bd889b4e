' Exposes a generic type from the ClrExtensions assembly to unit tests. That type has four type
' parameters and is keyed by three values, and access goes through the MSTest PrivateType and
' PrivateObject reflection helpers. The shared constructor resolves the target type once for each
' closed instantiation, and AttachShadow or the constructor binds a target instance. The remaining
' members forward their calls by name. Each one builds a parameter-type array and an argument
' array in the same order, replacing any argument that is itself a BaseShadow by its Target, so
' reflection can bind the exact signature and receive the underlying objects.
Imports ClrExtensions
Imports ClrExtensions.Collections
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Collections

    '''<summary>
    '''Dictionary`4.
    '''</summary>
    <ShadowingAttribute("ClrExtensions.Collections.Dictionary`4")> _
    Public Class Dictionary_Accessor(Of TKey1, TKey2, TKey3, TValue)
        Inherits BaseShadow

        ''' <summary>
        ''' Each combination of type arguments gets its own copy of this shared field. It is set by
        ''' the shared constructor and read by ShadowedType, AttachShadow and the shared MakeKey
        ''' call.
        ''' </summary>
        Protected Shared m_privateType As PrivateType

        ''' <summary>
        ''' Runs before the first use of this closed type, so the members below can rely on
        ''' m_privateType being set; an exception here surfaces as a type initialization failure on
        ''' that first use.
        ''' </summary>
        Shared Sub New()
            Dim assemblyName As String = "ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null"
            ' The open definition is closed with the caller's type arguments before mapping, so
            ' the resolved target carries the same arguments; for example, Integer, String,
            ' Integer, Double closes the accessor over those four types, and GetTargetType's
            ' result for it supplies the FullName that PrivateType loads.
            Dim accessorType As Type = GetType(Dictionary_Accessor(Of ,,,))
            ' Upper bound 3 gives four slots, filled in type-parameter declaration order.
            Dim typeArgs(3) As Type
            typeArgs(0) = GetType(TKey1)
            typeArgs(1) = GetType(TKey2)
            typeArgs(2) = GetType(TKey3)
            typeArgs(3) = GetType(TValue)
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
        ''' Pairs the given object with the already-resolved m_privateType, so target should be an
        ''' instance of that type for the instance calls below to bind.
        ''' </summary>
        Public Shared Function AttachShadow(ByVal target As Object) As Dictionary_Accessor(Of TKey1, TKey2, TKey3, TValue)
            Return New Dictionary_Accessor(Of TKey1, TKey2, TKey3, TValue)(New PrivateObject(target, m_privateType))
        End Function

        ''' <summary>
        ''' Calls the target type's shared MakeKey with the three keys; no instance is involved, so
        ''' it goes through m_privateType instead of m_privateObject.
        ''' </summary>
        <ShadowingAttribute("MakeKey@3")> _
        Public Shared Function MakeKey(ByVal key1 As TKey1, ByVal key2 As TKey2, ByVal key3 As TKey3) As Tuple(Of TKey1, TKey2, TKey3)
            Dim paramTypes(2) As Type
            Dim args(2) As Object
            ' Explicit parameter types let InvokeStatic bind the three-argument signature even
            ' when an argument is Nothing and so carries no runtime type.
            paramTypes(0) = BaseShadow.GetTargetType(GetType(TKey1))
            paramTypes(1) = BaseShadow.GetTargetType(GetType(TKey2))
            paramTypes(2) = BaseShadow.GetTargetType(GetType(TKey3))
            Dim arg0 As Object = key1
            ' A key that is itself an accessor is replaced by the object it wraps, because the
            ' target expects its own type; other values, Nothing included, pass through unchanged.
            If arg0 IsNot Nothing AndAlso TypeOf arg0 Is BaseShadow Then
                arg0 = DirectCast(arg0, BaseShadow).Target
            End If
            args(0) = arg0
            Dim arg1 As Object = key2
            If arg1 IsNot Nothing AndAlso TypeOf arg1 Is BaseShadow Then
                arg1 = DirectCast(arg1, BaseShadow).Target
            End If
            args(1) = arg1
            Dim arg2 As Object = key3
            If arg2 IsNot Nothing AndAlso TypeOf arg2 Is BaseShadow Then
                arg2 = DirectCast(arg2, BaseShadow).Target
            End If
            args(2) = arg2
            Dim result As Object = m_privateType.InvokeStatic("MakeKey", paramTypes, args)
            Dim resultType As Type = GetType(Tuple(Of TKey1, TKey2, TKey3))
            ' If the declared tuple type derived from BaseShadow, its shared AttachShadow would
            ' wrap the raw result; otherwise the result is cast directly and must already be that
            ' tuple type.
            If resultType.IsSubclassOf(GetType(BaseShadow)) Then
                Dim attachMethod As System.Reflection.MethodInfo = resultType.GetMethod("AttachShadow")
                Dim attachArgs(0) As Object
                attachArgs(0) = result
                result = attachMethod.Invoke(Nothing, attachArgs)
            End If
            Return DirectCast(result, Tuple(Of TKey1, TKey2, TKey3))
        End Function

        ''' <summary>
        ''' Forwards to the target instance's four-argument Add; slot i of args corresponds to slot
        ''' i of paramTypes, so reordering one array without the other breaks binding.
        ''' </summary>
        <ShadowingAttribute("Add@4")> _
        Public Sub Add(ByVal key1 As TKey1, ByVal key2 As TKey2, ByVal key3 As TKey3, ByVal value As TValue)
            Dim paramTypes(3) As Type
            Dim args(3) As Object
            paramTypes(0) = BaseShadow.GetTargetType(GetType(TKey1))
            paramTypes(1) = BaseShadow.GetTargetType(GetType(TKey2))
            paramTypes(2) = BaseShadow.GetTargetType(GetType(TKey3))
            paramTypes(3) = BaseShadow.GetTargetType(GetType(TValue))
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
            Dim arg2 As Object = key3
            If arg2 IsNot Nothing AndAlso TypeOf arg2 Is BaseShadow Then
                arg2 = DirectCast(arg2, BaseShadow).Target
            End If
            args(2) = arg2
            ' The value goes through the same unwrapping as the keys, so an accessor passed as a
            ' value hands over its underlying object.
            Dim arg3 As Object = value
            If arg3 IsNot Nothing AndAlso TypeOf arg3 Is BaseShadow Then
                arg3 = DirectCast(arg3, BaseShadow).Target
            End If
            args(3) = arg3
            m_privateObject.Invoke("Add", paramTypes, args)
        End Sub

        ''' <summary>
        ''' Only the setter is exposed; it calls the target's set_Item with the three keys first and
        ''' the value last.
        ''' </summary>
        <ShadowingAttribute("Item")> _
        Default Public WriteOnly Property Item(ByVal key1 As TKey1, ByVal key2 As TKey2, ByVal key3 As TKey3) As TValue
            <ShadowingAttribute("set_Item@4")> _
            Set(ByVal value As TValue)
                Dim paramTypes(3) As Type
                Dim args(3) As Object
                paramTypes(0) = BaseShadow.GetTargetType(GetType(TKey1))
                paramTypes(1) = BaseShadow.GetTargetType(GetType(TKey2))
                paramTypes(2) = BaseShadow.GetTargetType(GetType(TKey3))
                paramTypes(3) = BaseShadow.GetTargetType(GetType(TValue))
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
                Dim arg2 As Object = key3
                If arg2 IsNot Nothing AndAlso TypeOf arg2 Is BaseShadow Then
                    arg2 = DirectCast(arg2, BaseShadow).Target
                End If
                args(2) = arg2
                Dim arg3 As Object = value
                If arg3 IsNot Nothing AndAlso TypeOf arg3 Is BaseShadow Then
                    arg3 = DirectCast(arg3, BaseShadow).Target
                End If
                args(3) = arg3
                m_privateObject.Invoke("set_Item", paramTypes, args)
            End Set
        End Property

        ''' <summary>
        ''' Asks the target instance whether the three-part key is present; the boxed result of
        ''' Invoke is unboxed with DirectCast.
        ''' </summary>
        <ShadowingAttribute("ContainsKey@3")> _
        Public Function ContainsKey(ByVal key1 As TKey1, ByVal key2 As TKey2, ByVal key3 As TKey3) As Boolean
            Dim paramTypes(2) As Type
            Dim args(2) As Object
            paramTypes(0) = BaseShadow.GetTargetType(GetType(TKey1))
            paramTypes(1) = BaseShadow.GetTargetType(GetType(TKey2))
            paramTypes(2) = BaseShadow.GetTargetType(GetType(TKey3))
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
            Dim arg2 As Object = key3
            If arg2 IsNot Nothing AndAlso TypeOf arg2 Is BaseShadow Then
                arg2 = DirectCast(arg2, BaseShadow).Target
            End If
            args(2) = arg2
            Return DirectCast(m_privateObject.Invoke("ContainsKey", paramTypes, args), Boolean)
        End Function

        ''' <summary>
        ''' Forwards removal of the three-part key and returns the target's Boolean result
        ''' unchanged.
        ''' </summary>
        <ShadowingAttribute("Remove@3")> _
        Public Function Remove(ByVal key1 As TKey1, ByVal key2 As TKey2, ByVal key3 As TKey3) As Boolean
            Dim paramTypes(2) As Type
            Dim args(2) As Object
            paramTypes(0) = BaseShadow.GetTargetType(GetType(TKey1))
            paramTypes(1) = BaseShadow.GetTargetType(GetType(TKey2))
            paramTypes(2) = BaseShadow.GetTargetType(GetType(TKey3))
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
            Dim arg2 As Object = key3
            If arg2 IsNot Nothing AndAlso TypeOf arg2 Is BaseShadow Then
                arg2 = DirectCast(arg2, BaseShadow).Target
            End If
            args(2) = arg2
            Return DirectCast(m_privateObject.Invoke("Remove", paramTypes, args), Boolean)
        End Function

    End Class

End Namespace
