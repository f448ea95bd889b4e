Imports System.Linq.Expressions

Namespace CodeGeneration

    ''' <summary>
    ''' Builds compiled delegates from expression bodies
    ''' </summary>
    Public Module ExpressionUtilities

        ''' <summary>
        ''' Compiles a unary expression into a function of one argument
        ''' </summary>
        ''' <param name="body">makes the body from the expression of the argument, e.g. AddressOf Expression.Negate</param>
        Public Function CreateFunction(Of TArg1, TResult)(ByVal body As Func(Of Expression, UnaryExpression)) As Func(Of TArg1, TResult)
            Dim arg1 = Expression.Parameter(GetType(TArg1), "arg1")
            Return Expression.Lambda(Of Func(Of TArg1, TResult))(body(arg1), arg1).Compile()
        End Function

        ''' <summary>
        ''' Compiles a binary expression into a function of two arguments
        ''' </summary>
        ''' <param name="body">makes the body from the expressions of the arguments, e.g. AddressOf Expression.Add</param>
        Public Function CreateFunction(Of TArg1, TArg2, TResult)(ByVal body As Func(Of Expression, Expression, BinaryExpression)) As Func(Of TArg1, TArg2, TResult)
            Dim arg1 = Expression.Parameter(GetType(TArg1), "arg1")
            Dim arg2 = Expression.Parameter(GetType(TArg2), "arg2")
            Return Expression.Lambda(Of Func(Of TArg1, TArg2, TResult))(body(arg1, arg2), arg1, arg2).Compile()
        End Function

    End Module

End Namespace
