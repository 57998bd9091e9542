''' <summary>
''' One stored control value of a dialog of an inspection (areas 5 and 6).
''' </summary>
Public Class DialogControl

    Public Property DialogName As String
    Public Property ControlName As String
    Public Property Value As String

End Class
