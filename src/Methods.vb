''' <summary>
''' Data access object: reads the stored dialog data of orders and inspections from one JSON data
''' file (format in README.md).
''' </summary>
Public Class Methods

    Private _data As DataFile

    ''' <summary>
    ''' Reads the whole data file once.
    ''' </summary>
    Public Sub New(dataFile As String)
        _data = JsonSerializer.Deserialize(Of DataFile)(IO.File.ReadAllText(dataFile))
    End Sub

    ''' <summary>
    ''' Adds the stored entries of areas 1 to 4 of the order to the list; an unknown order adds
    ''' nothing.
    ''' </summary>
    Public Sub GetAnonClassQ_1_4(anonClassA_GUID As Guid, list As List(Of AnonymousClassQ))
        Dim stored As List(Of AnonymousClassQ) = Nothing
        If _data.AnonClassQ.TryGetValue(anonClassA_GUID, stored) Then list.AddRange(stored)
    End Sub

    ''' <summary>
    ''' Adds the stored dialog controls of the inspection to the list; an unknown inspection adds
    ''' nothing.
    ''' </summary>
    Public Sub GetDialogControls_6(guid As Guid, list As List(Of DialogControl))
        Dim stored As List(Of DialogControl) = Nothing
        If _data.DialogControls.TryGetValue(guid, stored) Then list.AddRange(stored)
    End Sub

    ''' <summary>
    ''' The data file: entries of areas 1 to 4 by order, dialog controls by inspection.
    ''' </summary>
    Private Class DataFile
        Public Property AnonClassQ As New Dictionary(Of Guid, List(Of AnonymousClassQ))
        Public Property DialogControls As New Dictionary(Of Guid, List(Of DialogControl))
    End Class

End Class
