''' <summary>
''' Holds the state shared by the form's handlers and sets up startup. The application allows
''' several instances, uses visual styles and shuts down when the main form closes. It takes that
''' form from the Fenêtre1 property.
''' </summary>
Module Variables
Public _manager As New My.MyApplication()
Public _computer As New Microsoft.VisualBasic.Devices.Computer()
Public Element_Selectionné As Object = New Object()
Public Liste_des_Tables As New List(Of Object)
Public Nom_Complet_du_Fichier As Object = New Object()
''' <summary>
''' Reused first for the dialog result text, then for the connection result that is compared with 1.
''' </summary>
Public Résultat As Object = New Object()
Public X As Object = New Object()
Private _Fenêtre1 As New Fenêtre1()
Public Property Fenêtre1() As Fenêtre1
        Get
            ' A disposed form cannot be shown again, so a fresh one replaces it.
            If _Fenêtre1.IsDisposed Then ' Si l'instance est libérée
                _Fenêtre1 = new Fenêtre1() ' Créer un nouvel objet
            End If
            Return _Fenêtre1
        End Get

        Set
            _Fenêtre1 = Value
        End Set
End Property
End Module

Namespace My
 Partial Friend Class MyApplication

    Public Sub New()
        MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
        Me.IsSingleInstance = false
        Me.EnableVisualStyles = true
        Me.SaveMySettingsOnExit = true
        Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
    End Sub

    Protected Overrides Sub OnCreateMainForm()
        Me.MainForm = Global.Projet1.Variables.Fenêtre1
    End Sub
End Class
End Namespace
