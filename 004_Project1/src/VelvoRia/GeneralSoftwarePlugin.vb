Namespace VelvoRia
<Serializable()> _
Public Class My_Data_Type
    Public Name 'Your name
    Public Surname 'Your surname
    Public Age    'Your age
End Class
End Namespace

Public Class CyvoLio_GeneralPlugin
    Public Shared Function Serialize(ByVal FileName As String, ByVal ObjectToSerialize As Object, ByVal DoNotSaveIfExist As Boolean) As Boolean
        'Return false if the file already exists and DoNotSaveIfExist is set to True
        Serialize = True
        'Do not save if file exist and DoNotSaveIfExist True
        If DoNotSaveIfExist Then
            If FileIO.FileSystem.FileExists(FileName) = True Then
                Return False
            End If
        End If
        'File creation and serialization
        Dim stream As System.IO.Stream = System.IO.File.Create(FileName)
        Dim serializer As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Try
            serializer.Serialize(stream, ObjectToSerialize)
        Finally
            stream.Close()
        End Try
    End Function

    Public Shared Function Deserialize(ByVal FileName As String) As Object
        'Do not deserialize and return null if the file does not exist
        If FileIO.FileSystem.FileExists(FileName) = False Then
            Return Nothing
        End If
        'if the file already exists Deserialize
        Dim stream As System.IO.Stream = System.IO.File.OpenRead(FileName)
        Dim deserializer As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Try
            Deserialize = Nothing
            Deserialize = deserializer.Deserialize(stream)
        Catch
        Finally
            stream.Close()
        End Try
    End Function

    Public Shared Function AddItemListView(ByVal Nom As String, ByVal Texte As String, ByVal InfoBulle As String, ByVal Img As Integer, ByVal Coche As Boolean) As ListViewItem
        Dim item As New ListViewItem
        With item
            .Name = Nom
            .Text = Texte
            .ToolTipText = InfoBulle
            .ImageIndex = Img
            .StateImageIndex = Img
            .Checked = Coche
        End With
        Return item
    End Function
End Class
