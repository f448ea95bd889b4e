Imports System.Runtime.InteropServices

Namespace Win32
    Public Module KernelApi

        ''' <summary>
        ''' The ZeroMemory routine fills a block of memory with zeros, given a 
        ''' pointer to the block and the length, in bytes, to be filled.
        ''' </summary>
        <DllImport("kernel32.dll", EntryPoint:="RtlZeroMemory", ExactSpelling:=True, SetLastError:=True)>
        Public Sub ZeroMemory(ByVal dest As IntPtr, ByVal size As Integer)
        End Sub

    End Module

End Namespace
