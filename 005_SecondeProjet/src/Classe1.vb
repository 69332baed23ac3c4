''' <summary>
''' Divides two late-bound values with floating-point division, storing the quotient in the shared
''' Résultat before returning it.
''' </summary>
Public Class Classe1
 
    Public Shared Function Division(ByVal Numérateur, ByVal Dénominateur)
        Résultat = Numérateur / Dénominateur
        Return Résultat
    End Function
End Class
