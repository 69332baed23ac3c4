' Shows an Abort/Retry/Ignore message box and returns a French sentence naming the clicked button.
Imports System.Windows.Forms


Public Class Classe1
    Public Shared Function Afficher_Message(ByVal Message, ByVal Titre)
        ' Joining each argument to "" turns it into text, and ToString gives the button's result
        ' name, such as Retry.
        Résultat = MessageBox.Show("" & Message, "" & Titre, MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.None).ToString
        Return "Vous avez cliqué sur le bouton " & ControlChars.Quote & Résultat & ControlChars.Quote
    End Function
End Class
