''' <summary>
''' Divides two untyped values, storing the quotient in the module-level Result before returning it.
''' </summary>
Public Class Divider

    Public Shared Function Divide(Numerator, Denumerator)

        ' The / operator yields a floating-point quotient even for integer operands.
        Result = Numerator / Denumerator

        Return Result
    End Function

End Class

Module Variables
    Public Result = New Object

    Public Property DividerInstance As New Divider


End Module
