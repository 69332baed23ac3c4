''' <summary>
''' Checks that each division library returns the quotient and leaves it in a shared variable: 7 / 2
''' gives 3.5, 1 / 4 gives 0.25.
''' </summary>
Public Class LibraryTests
    <Fact>
    Sub Divide_returns_the_quotient_and_leaves_it_in_Result()
        Assert.Equal(3.5, Second_Project.Divider.Divide(7, 2))
        Assert.Equal(3.5, Second_Project.Variables.Result)
    End Sub

    <Fact>
    Sub Division_returns_the_quotient_and_leaves_it_in_Résultat()
        Assert.Equal(0.25, Seconde_Projet.Classe1.Division(1, 4))
        Assert.Equal(0.25, Seconde_Projet.Variables.Résultat)
    End Sub
End Class
