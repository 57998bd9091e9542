' Stand-in for the ActiveReports section report engine: the sections and controls of a section
' report, holding what the designers set. Printing is done by SectionReport.Run().

Namespace GrapeCity.ActiveReports.SectionReportModel

    Public Class Section
        Public ReadOnly Property Controls As New List(Of ARControl)
        ''' <summary>
        ''' Height, KeepTogether and CanShrink are only stored and printing here ignores them,
        ''' whereas ActiveReports uses them to size a section and keep it together on a page.
        ''' </summary>
        Public Property Height As Single
        Public Property Name As String
        Public Property KeepTogether As Boolean
        Public Property CanShrink As Boolean

        ''' <summary>
        ''' Only BeforePrint is offered; ActiveReports sections also raise Format before it and
        ''' AfterPrint after it.
        ''' </summary>
        Public Event BeforePrint As EventHandler

        Friend Sub RaiseBeforePrint()
            RaiseEvent BeforePrint(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
    End Class

    Public Class GroupHeader
        Inherits Section
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

    Public Class SectionCollection
        Inherits List(Of Section)

        ''' <summary>The first section of that name, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(name As String) As Section
            Get
                Return Find(Function(s) s.Name = name)
            End Get
        End Property
    End Class

    Public Class Border
        Public Property LeftStyle As BorderLineStyle
        Public Property RightStyle As BorderLineStyle
        Public Property TopStyle As BorderLineStyle
        Public Property BottomStyle As BorderLineStyle
    End Class

    Public Class ARControl
        Implements System.ComponentModel.ISupportInitialize

        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public ReadOnly Property Border As New Border()

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TextBox
        Inherits ARControl
        Public Property Text As String
        Public Property Style As String
        Public Property CanShrink As Boolean
        Public Property MultiLine As Boolean
    End Class

    Public Class Label
        Inherits ARControl
        Public Property Text As String
        Public Property Style As String
        Public Property Angle As Integer
        Public Property HyperLink As String
        Public Property MultiLine As Boolean
    End Class

    Public Class SubReport
        Inherits ARControl
        Public Property Report As SectionReport
        Public Property ReportName As String
        Public Property CloseBorder As Boolean
        Public Property CanShrink As Boolean
    End Class

    Public Class Line
        Inherits ARControl
        Public Property LineWeight As Single
        Public Property X1 As Single
        Public Property X2 As Single
        Public Property Y1 As Single
        Public Property Y2 As Single
    End Class

End Namespace
