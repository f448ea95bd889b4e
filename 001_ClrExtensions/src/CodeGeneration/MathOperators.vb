Imports System.Linq.Expressions

Namespace CodeGeneration

    ''' <summary>
    ''' The arithmetic operators of T as compiled functions, so generic code can add and subtract
    ''' </summary>
    ''' <remarks>Each function is built on first use and then kept.</remarks>
    Public Class MathOperators(Of T)

        ''' <summary>
        ''' A function that returns the sum of two T's
        ''' </summary>
        ''' <exception cref="InvalidOperationException">T has no addition operator</exception>
        Public Function Add() As Func(Of T, T, T)
            Static m_Add As Func(Of T, T, T) = CreateFunction(Of T, T, T)(AddressOf Expression.Add)
            Return m_Add
        End Function

        ''' <summary>
        ''' A function that returns the difference of two T's
        ''' </summary>
        ''' <exception cref="InvalidOperationException">T has no subtraction operator</exception>
        Public Function Subtract() As Func(Of T, T, T)
            Static m_Add As Func(Of T, T, T) = CreateFunction(Of T, T, T)(AddressOf Expression.Subtract)
            Return m_Add
        End Function

    End Class

End Namespace
