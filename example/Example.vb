' Uses the three libraries: 001's ClassProjet, 003's Divider and 005's Classe1.
Module Example
    Sub Main()
        ' Printing the full type name shows only that construction succeeded.
        Dim Projet As New SoftwareZator.ClassProjet()
        Console.WriteLine("ClassProjet created: " & Projet.GetType().FullName)
        ' LibraryTests expects Divide(7, 2) to be 3.5, a fractional quotient rather than integer
        ' division.
        Console.WriteLine("Divider.Divide(7, 2) = " & Second_Project.Divider.Divide(7, 2))
        Console.WriteLine("Divider.Divide(10, 4) = " & Second_Project.Divider.Divide(10, 4))
        Console.WriteLine("Classe1.Division(9, 3) = " & Seconde_Projet.Classe1.Division(9, 3))
        Console.WriteLine("Classe1.Division(1, 8) = " & Seconde_Projet.Classe1.Division(1, 8))
    End Sub
End Module
