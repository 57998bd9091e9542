''' <summary>
''' The inspection a report is printed for, handed in by the report's caller.
''' </summary>
Public Class AnonymousClassI

    ''' <summary>
    ''' The inspection; its dialog controls are stored under it.
    ''' </summary>
    Public Property GUID As Guid

    ''' <summary>
    ''' The order of the inspection; the entries of areas 1 to 4 are stored under it.
    ''' </summary>
    Public Property AnonClassA_GUID As Guid

End Class
