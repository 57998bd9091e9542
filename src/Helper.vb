''' <summary>
''' Helpers shared by the reports.
''' </summary>
Public Class Helper

    ''' <summary>
    ''' Width every run of digits is padded to.
    ''' </summary>
    Private Const NumberWidth As Integer = 10

    ''' <summary>
    ''' Pads every run of digits with leading zeros to one fixed width, so that sorting the padded
    ''' strings follows the numbers: "P2" becomes "P0000000002" and sorts before "P0000000010".
    ''' </summary>
    Public Shared Function PadNumbers(text As String) As String
        Return Regex.Replace(text, "\d+", Function(m) m.Value.PadLeft(NumberWidth, "0"c))
    End Function

End Class
