''' <summary>
''' One stored control value of a quality dialog of areas 1 to 4, with the marker of the person it
''' belongs to.
''' </summary>
Public Class AnonymousClassQ

    Public Property DialogName As String
    Public Property ControlName As String
    Public Property Value As String

    ''' <summary>
    ''' Person marker such as "P1"; measures and deadlines of one person share it.
    ''' </summary>
    Public Property AnonymizationText As String

End Class
