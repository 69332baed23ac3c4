Imports System.Windows.Forms


Public Class Classe1
    Public Shared Function Afficher_Message(ByVal Message, ByVal Titre)
        ' Concatenation turns Nothing into empty text; ToString gives "Abort", "Retry" or
        ' "Ignore".
        Résultat = MessageBox.Show("" & Message, "" & Titre, MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.None).ToString
        ' Chr(34) wraps the button name in double quotes.
        Return ("Vous avez cliqué sur le bouton " & Chr(34) & Résultat & Chr(34))
    End Function
End Class
