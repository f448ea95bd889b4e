Option Strict On
Option Explicit On

Namespace ClrExtensions
Partial Public Class MathExtension_Accessor

    Partial Public Class PrimeEnumerator

        ''' <summary>
        ''' The non-generic IEnumerator.Current; reads the same value as Current.
        ''' </summary>
        Private ReadOnly Property Current1() As Object Implements System.Collections.IEnumerator.Current
            Get
                Return Current
            End Get
        End Property

    End Class

End Class
End Namespace
