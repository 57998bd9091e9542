' Stand-in for the ActiveReports section report engine: a style sheet rule, taken and not applied.

Namespace DDCssLib

    Public Class StyleSheetRule
        Public Sub New(text As String, name As String, Optional baseName As String = Nothing)
        End Sub
    End Class

End Namespace
