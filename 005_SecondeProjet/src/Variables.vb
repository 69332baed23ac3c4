' Holds module-wide state: Résultat, which each Classe1.Division call overwrites, and a Classe1
' instance property.
Imports System

Module Variables
    Public Résultat = New Object
    Public Property Classe1 As New Classe1
End Module
