' Tests that the accessor types reach the library's named error codes, static members, a live
' object's private field and My.Computer, each checked against a known value.
Imports ClrExtensions
Imports ClrExtensions.Win32

Public Class AccessorTests

    <Fact>
    Public Sub SystemErrorCodeAccessorReadsNamedCodesAndAnAttachedValue()
        Assert.Equal(5UI, CUInt(SystemErrorCode_Accessor.ERROR_ACCESS_DENIED))
        Assert.Equal(15299UI, CUInt(SystemErrorCode_Accessor.ERROR_SYSTEM_DEVICE_NOT_FOUND))
        ' value__ is the name .NET gives an enum's underlying field, so this reads the raw number
        ' behind the attached code.
        Assert.Equal(5UI, SystemErrorCode_Accessor.AttachShadow(SystemErrorCode.ERROR_ACCESS_DENIED).value__)
    End Sub

    <Fact>
    Public Sub StaticCallsReachTheLibraryMembers()
        Dim calls As New List(Of Integer)
        ActionExtensions_Accessor.Repeat(Sub(i) calls.Add(i), 3)
        ' Three calls give 0, 1 and 2, so the index handed to the action starts at zero.
        Assert.Equal({0, 1, 2}, calls)
        Assert.Equal({2, 3, 5, 7, 11}, MathExtension_Accessor.Primes().Take(5))
    End Sub

    <Fact>
    Public Sub InstanceAccessorReadsAPrivateFieldOfARealObject()
        Dim pairs As New TwoWayDictionary(Of String, Integer)
        pairs.Add("one", 1)
        Dim fromLeft = TwoWayDictionary_Accessor(Of String, Integer).AttachShadow(pairs).m_FromLeft
        Assert.Equal(1, fromLeft("one"))
    End Sub

    <Fact>
    Public Sub MyProjectAccessorReachesMyComputer()
        Dim computer = Global.My.MyProject_Accessor.Computer
        Assert.IsAssignableFrom(Of Microsoft.VisualBasic.Devices.Computer)(computer.Target)
    End Sub

End Class
