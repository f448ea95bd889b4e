' Supplies the accessor's generic and non-generic Current: both read the target's value by
' invoking its get_Current getter through reflection, once per read.
Option Strict On
Option Explicit On

Namespace ClrExtensions.Collections

''' <summary>
''' The Current members of TypeEnumerator_Accessor(Of T), forwarded to the target's Current.
''' </summary>
Partial Public Class TypeEnumerator_Accessor(Of T)

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Current")> _
    Public ReadOnly Property Current() As T Implements System.Collections.Generic.IEnumerator(Of T).Current
        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("get_Current@0")> _
        Get
            ' The empty Type array selects the getter overload that takes no parameters; a
            ' misspelled name shows up only when a test reads Current.
            Return CType(Me.m_privateObject.Invoke("get_Current", New Type() {}, New Object() {}), T)
        End Get
    End Property

    Private ReadOnly Property Current1() As Object Implements System.Collections.IEnumerator.Current
        Get
            Return Current
        End Get
    End Property

End Class

End Namespace
