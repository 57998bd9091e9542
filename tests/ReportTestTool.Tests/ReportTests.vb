''' <summary>
''' Runs the whole report on a data file written by each test and checks its printed text.
''' </summary>
Public Class ReportTests

    ''' <summary>
    ''' These are shared, so every test in the class writes its data under the same two keys, and
    ''' Run looks them up unless a test passes other GUIDs.
    ''' </summary>
    Private Shared ReadOnly Inspection As Guid = Guid.NewGuid()
    Private Shared ReadOnly Order As Guid = Guid.NewGuid()
    ''' <summary>
    ''' Forty dashes is the text the stub engine prints for a Line control, and the tests expect it
    ''' between two printed measures of a row.
    ''' </summary>
    Private Const Separator As String = "----------------------------------------"

    Private Shared Function Q(dialogName As String, controlName As String, value As String, person As String) As AnonymousClassQ
        Return New AnonymousClassQ With {.DialogName = dialogName, .ControlName = controlName, .Value = value, .AnonymizationText = person}
    End Function

    Private Shared Function C(dialogName As String, controlName As String, value As String) As DialogControl
        Return New DialogControl With {.DialogName = dialogName, .ControlName = controlName, .Value = value}
    End Function

    ''' <summary>
    ''' Writes the entries under Order and the controls under Inspection, runs the report for the
    ''' given inspection and order and returns its printed lines.
    ''' </summary>
    Private Shared Function Run(entries As AnonymousClassQ(), controls As DialogControl(), Optional inspectionGuid As Guid? = Nothing, Optional orderGuid As Guid? = Nothing) As String()
        Dim dataFile As String = IO.Path.GetTempFileName()
        ' The anonymous object's property names match those of DataFile, so Methods reads both
        ' dictionaries back keyed by GUID, with the arrays becoming lists.
        IO.File.WriteAllText(dataFile, JsonSerializer.Serialize(New With {
            .AnonClassQ = New Dictionary(Of Guid, AnonymousClassQ()) From {{Order, entries}},
            .DialogControls = New Dictionary(Of Guid, DialogControl()) From {{Inspection, controls}}}))
        ' A GUID that is not in the file makes the lookups in Methods add nothing, which is how a
        ' test gets every row empty.
        Dim anonClassI As New AnonymousClassI With {.GUID = If(inspectionGuid, Inspection), .AnonClassA_GUID = If(orderGuid, Order)}
        Dim report As New repEmpfehlungenZurBeseitigungQualitaetsdef(anonClassI, New Methods(dataFile), "A-2026-001", "Haus am See")
        report.Run()
        IO.File.Delete(dataFile)
        ' PrintedText joins the lines with Environment.NewLine, so splitting on it gives one
        ' element per printed section or sub-report line.
        Return report.PrintedText.Split(Environment.NewLine)
    End Function

    ''' <summary>
    ''' The lines printed under a row label, without their indentation.
    ''' </summary>
    Private Shared Function RowLines(lines As String(), label As String) As String()
        ' Nested sub-report lines carry two spaces per level, so a label line "  Row 3.2" is
        ' followed by its rows as "    P1 | ...". SkipWhile finds the label, Skip(1) drops it, and
        ' TakeWhile stops at the first line with less indentation; a label that never appears
        ' gives an empty array.
        Return lines.SkipWhile(Function(l) l <> "  " & label).Skip(1).TakeWhile(Function(l) l.StartsWith("    ")).Select(Function(l) l.Trim()).ToArray()
    End Function

    <Fact>
    Public Sub WholeReport_PrintsHeaderAreasAndAllRows_UnknownGuidsGiveEmptyRows()
        ' Both GUIDs are new, so neither the entries nor the controls given here are found.
        Dim lines As String() = Run({Q("Frage_1_1_Auffaelligkeiten", "txtMassnahme1", "Messen", "P1")},
                                    {C("Frage_6_1_S_2019", "chkNeinPF1", "True"), C("Frage_5_1_S_2019", "txtMassnahme1", "Schulen")},
                                    Guid.NewGuid(), Guid.NewGuid())

        Dim labels As String() = {"Row 1.1", "Row 1.2", "Row 1.3", "Row 1.4", "Row 2.1", "Row 2.2", "Row 2.3", "Row 2.4", "Row 2.5",
                                  "Row 3.1", "Row 3.2", "Row 3.3", "Row 4.1", "Row 4.2", "Row 4.3", "Row 4.4",
                                  "Row 5.1", "Row 5.2", "Row 5.3", "Row 5.4", "Row 5.5", "Row 6.1", "Row 6.2", "Row 6.3"}
        ' This is the order number and facility name passed by Run, joined by the stub's " | "
        ' separator.
        Assert.Equal("A-2026-001 | Haus am See", lines(0))
        Assert.Equal("Header | Header 1 - 4 | Column 1 | Column 2 | Column 3 | Column 4 | Text", lines(1))
        Assert.Equal(5, lines.Count(Function(l) l = "Text"))
        ' Row lines also start with two spaces, so this equality also proves that no row printed
        ' anything.
        Assert.Equal(labels, lines.Where(Function(l) l.StartsWith("  ")).Select(Function(l) l.Trim()).ToArray())
    End Sub

    <Fact>
    Public Sub Area1To4_PrintsMeasuresInSuffixOrderWithSeparatorBetween()
        ' Suffix 10 is stored before suffix 2, yet the expected order is by number, which neither
        ' plain string order nor storage order would give.
        Dim lines As String() = Run({Q("Frage_3_2_Auffaelligkeiten", "txtMassnahme10", "Biografie erheben", "P1"),
                                     Q("Frage_3_2_Auffaelligkeiten", "cboFrist10", "3 Monate", "P1"),
                                     Q("Frage_3_2_Auffaelligkeiten", "txtMassnahme2", "Pflegeplan anpassen", "P1"),
                                     Q("Frage_3_2_Auffaelligkeiten", "cboFrist2", "sofort", "P1")}, {})

        Assert.Equal({"P1 | Pflegeplan anpassen | sofort", Separator, "P1 | Biografie erheben | 3 Monate"}, RowLines(lines, "Row 3.2"))
        Assert.Empty(RowLines(lines, "Row 3.1"))
    End Sub

    <Fact>
    Public Sub Area1To4_OrdersByPaddedPersonMarkerBeforeSuffix()
        ' As strings, "P10" sorts before "P2", but the expected output puts P2 first, so the
        ' marker is compared with padded numbers before the suffix is.
        Dim lines As String() = Run({Q("Frage_1_1_Auffaelligkeiten", "txtMassnahme1", "Lagern", "P10"),
                                     Q("Frage_1_1_Auffaelligkeiten", "txtMassnahme10", "Trinken", "P2"),
                                     Q("Frage_1_1_Auffaelligkeiten", "txtMassnahme9", "Essen", "P2")}, {})

        Assert.Equal({"P2 | Essen", Separator, "P2 | Trinken", Separator, "P10 | Lagern"}, RowLines(lines, "Row 1.1"))
    End Sub

    <Fact>
    Public Sub Area1To4_PairsDeadlineBySuffixAndPerson_LeavesOutEmptyMeasure()
        ' cboFrist1 belongs to P2, so P1's measure 1 prints without a deadline, and cboFrist11
        ' does not pair with suffix 1. P2's measure 2 is empty, so it drops out together with its
        ' deadline.
        Dim lines As String() = Run({Q("Frage_4_4_Auffaelligkeiten", "txtMassnahme1", "Messen", "P1"),
                                     Q("Frage_4_4_Auffaelligkeiten", "cboFrist1", "1 Woche", "P2"),
                                     Q("Frage_4_4_Auffaelligkeiten", "cboFrist11", "2 Wochen", "P1"),
                                     Q("Frage_4_4_Auffaelligkeiten", "txtMassnahme1", "Wiegen", "P2"),
                                     Q("Frage_4_4_Auffaelligkeiten", "txtMassnahme2", "", "P2"),
                                     Q("Frage_4_4_Auffaelligkeiten", "cboFrist2", "sofort", "P2")}, {})

        Assert.Equal({"P1 | Messen", Separator, "P2 | Wiegen | 1 Woche"}, RowLines(lines, "Row 4.4"))
    End Sub

    <Fact>
    Public Sub Row2_5_PrintsMeasuresWithDeadlinesOfTheSamePerson()
        ' Both persons use suffix 1, and each measure gets the deadline of its own person.
        Dim lines As String() = Run({Q("Frage_2_5_Auffaelligkeiten", "txtMassnahme1", "Schmerz erfassen", "P10"),
                                     Q("Frage_2_5_Auffaelligkeiten", "cboFrist1", "1 Woche", "P10"),
                                     Q("Frage_2_5_Auffaelligkeiten", "txtMassnahme1", "Arzt informieren", "P2"),
                                     Q("Frage_2_5_Auffaelligkeiten", "cboFrist1", "sofort", "P2")}, {})

        Assert.Equal({"P2 | Arzt informieren | sofort", Separator, "P10 | Schmerz erfassen | 1 Woche"}, RowLines(lines, "Row 2.5"))
    End Sub

    <Fact>
    Public Sub Area5_PrintsGridRowsOfTheDialogInRowNumberOrder()
        ' The Frage_5_4 control is kept out of row 5.3 by the dialog name filter, and row 5.3
        ' prints grid row 2 before row 10. In row 5.4, a TextBox with no stored value gets
        ' Nothing, and the stub drops empty texts, so only the measure prints.
        Dim lines As String() = Run({}, {C("Frage_5_3_S_2019", "txtMassnahme10", "Hygieneplan schulen"),
                                         C("Frage_5_3_S_2019", "cboFrist10", "3 Monate"),
                                         C("Frage_5_4_S_2019", "txtMassnahme1", "Notruf testen"),
                                         C("Frage_5_3_S_2019", "txtMassnahme2", "Notfallordner aktualisieren"),
                                         C("Frage_5_3_S_2019", "cboFrist2", "4 Wochen")})

        Assert.Equal({"Notfallordner aktualisieren | 4 Wochen", "Hygieneplan schulen | 3 Monate"}, RowLines(lines, "Row 5.3"))
        Assert.Equal({"Notruf testen"}, RowLines(lines, "Row 5.4"))
        Assert.Empty(RowLines(lines, "Row 5.5"))
    End Sub

    <Fact>
    Public Sub Area6_PrintsCheckedBoxesOnly()
        ' Box 1 is "True" and box 2 is "False", and only row 1 is expected, with its measure and
        ' deadline.
        Dim lines As String() = Run({}, {C("Frage_6_2_S_2019", "chkNeinPF1", "True"),
                                         C("Frage_6_2_S_2019", "txtMassnahme1", "Beschwerden auswerten"),
                                         C("Frage_6_2_S_2019", "cboFrist1", "6 Monate"),
                                         C("Frage_6_2_S_2019", "chkNeinPF2", "False"),
                                         C("Frage_6_2_S_2019", "txtMassnahme2", "Dienstplan prüfen")})

        Assert.Equal({"String 1 | Beschwerden auswerten | 6 Monate"}, RowLines(lines, "Row 6.2"))
    End Sub

End Class
