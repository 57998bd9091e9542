' Stand-in for the ActiveReports section report engine: runs a report's sections in order and
' records their printed text. No page layout, measuring or drawing.

Namespace GrapeCity.ActiveReports

    Public Enum BorderLineStyle
        None
        Solid
    End Enum

    Public Class Margins
        Public Property Top As Single
        Public Property Bottom As Single
        Public Property Left As Single
        Public Property Right As Single
    End Class

    Public Class PageSettings
        Public ReadOnly Property Margins As New Margins()
        Public Property PaperHeight As Single
        Public Property PaperWidth As Single
    End Class

    Public Class SectionReport
        Implements System.ComponentModel.ISupportInitialize

        Public Class FetchEventArgs
            Inherits EventArgs
            Public Property EOF As Boolean
        End Class

        Public Event ReportStart As EventHandler
        Public Event FetchData(sender As Object, eArgs As FetchEventArgs)

        Public ReadOnly Property PageSettings As New PageSettings()
        Public Property PrintWidth As Single
        Public ReadOnly Property Sections As New SectionReportModel.SectionCollection()
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)

        Private ReadOnly _lines As New List(Of String)

        ''' <summary>The printed text of the last Run(): one line per printed section.</summary>
        Public ReadOnly Property PrintedText As String
            Get
                Return String.Join(Environment.NewLine, _lines)
            End Get
        End Property

        ''' <summary>
        ''' Raises ReportStart, then prints the sections in the order they were added. Detail prints
        ''' once per record where FetchData is handled, else once.
        ''' </summary>
        Public Sub Run()
            _lines.Clear()
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            ' Each section prints once per run, in collection order, so a PageHeader or PageFooter
            ' prints a single time, unlike ActiveReports, which prints page sections on every
            ' page.
            For Each section In Sections
                If TypeOf section Is SectionReportModel.Detail AndAlso FetchDataEvent IsNot Nothing Then
                    Dim args As New FetchEventArgs()
                    Do
                        args.EOF = True
                        RaiseEvent FetchData(Me, args)
                        If args.EOF Then Exit Do
                        Print(section)
                    Loop
                Else
                    Print(section)
                End If
            Next
        End Sub

        Private Sub Print(section As SectionReportModel.Section)
            For Each subReport In section.Controls.OfType(Of SectionReportModel.SubReport)()
                subReport.Report?.Run()
            Next
            section.RaiseBeforePrint()
            Dim visible = section.Controls.Where(Function(c) c.Visible).OrderBy(Function(c) c.Top).ThenBy(Function(c) c.Left).ToList()
            Dim texts = visible.Select(AddressOf TextOf).Where(Function(t) Not String.IsNullOrEmpty(t)).ToList()
            If texts.Count > 0 Then _lines.Add(String.Join(" | ", texts))
            For Each control In visible
                If TypeOf control Is SectionReportModel.Line Then
                    ' A Line becomes a text line of 40 dashes, where ActiveReports draws a line on
                    ' the page.
                    _lines.Add(New String("-"c, 40))
                ElseIf TypeOf control Is SectionReportModel.SubReport AndAlso DirectCast(control, SectionReportModel.SubReport).Report IsNot Nothing Then
                    _lines.AddRange(DirectCast(control, SectionReportModel.SubReport).Report._lines.Select(Function(l) "  " & l))
                End If
            Next
        End Sub

        Private Shared Function TextOf(control As SectionReportModel.ARControl) As String
            If TypeOf control Is SectionReportModel.TextBox Then Return DirectCast(control, SectionReportModel.TextBox).Text
            If TypeOf control Is SectionReportModel.Label Then Return DirectCast(control, SectionReportModel.Label).Text
            Return Nothing
        End Function

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overridable Sub Dispose(disposing As Boolean)
        End Sub
    End Class

End Namespace
