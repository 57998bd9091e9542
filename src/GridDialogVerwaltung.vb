''' <summary>
''' Fills the sub-report of a grid dialog (area 5) with the grid rows stored for the inspection.
''' </summary>
Public Class GridDialogVerwaltung

    Private _methods As Methods
    Private _anonClassI As AnonymousClassI

    Public Sub New(methods As Methods, anonClassI As AnonymousClassI)
        _methods = methods
        _anonClassI = anonClassI
    End Sub

    ''' <summary>
    ''' Sets repSub to the template, printing one Detail row per grid row of the dialog in ascending
    ''' row number. A grid row is the number at the end of the stored control names (txtMassnahme3
    ''' and cboFrist3 are row 3). In each row every TextBox of the template's Detail shows the
    ''' value of the stored control named by its Name and the row number, or stays empty.
    ''' </summary>
    Public Sub CreateSubReport(dialogName As String, template As SectionReport, ByRef repSub As SectionReport)
        Dim listDialogControls As New List(Of DialogControl)
        _methods.GetDialogControls_6(_anonClassI.GUID, listDialogControls)
        Dim dialogControls As List(Of DialogControl) = listDialogControls.FindAll(Function(x) x.DialogName = dialogName)

        Dim rows As List(Of String) = dialogControls.Select(Function(x) Regex.Match(x.ControlName, "\d+$")).
                                                     Where(Function(m) m.Success).Select(Function(m) m.Value).
                                                     Distinct().OrderBy(Function(r) Helper.PadNumbers(r)).ToList
        Dim textBoxes As List(Of SectionReportModel.TextBox) = template.Sections("Detail").Controls.OfType(Of SectionReportModel.TextBox)().ToList

        Dim counter As Integer = 0
        AddHandler template.FetchData, Sub(sender As Object, eArgs As SectionReport.FetchEventArgs)
                                           If counter <= rows.Count - 1 Then
                                               For Each textBox In textBoxes
                                                   textBox.Text = dialogControls.Find(Function(x) x.ControlName = textBox.Name & rows(counter))?.Value
                                               Next
                                               counter += 1
                                               eArgs.EOF = False
                                           End If
                                       End Sub
        repSub = template
    End Sub

End Class
