' Shared state for the form's handlers: the opened file path, the last dialog or connect result,
' the chosen table, the table list and its loop counter, plus a Window1 instance recreated on
' demand.
Namespace Project1
Module Variables
Public _manager As New My.MyApplication()
Public _computer As New Microsoft.VisualBasic.Devices.Computer
Public Full_File_Name As Object = New Object
''' <summary>
''' Holds the dialog result text first, then the connect return value, within the same click
''' handler.
''' </summary>
Public Result As Object = New Object
Public Selected_Item As Object = New Object
Public Tables_List As New List(Of Object)
Public X As Object = New Object
Public New_WebBrowser As WebBrowser
Public Tabs_Count As Object = New Object
Private _Window1 As New Window1
    Public Property Window1() As Window1
    Get
        ' A closed, disposed form is swapped for a new instance on the next read, so callers get a
        ' usable window.
        If _Window1.IsDisposed Then
            _Window1 = New Window1()
        End If
        Return _Window1
    End Get
    Set(ByVal value As Window1)
        _Window1 = value
    End Set
    End Property
End Module
End Namespace
