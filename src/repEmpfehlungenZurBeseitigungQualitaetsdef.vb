' Builds a report of 24 sections grouped under headings 1 to 6 and fills it with data for one
' record. The constructor only stores its inputs; all work happens in the ReportStart handler.
' That handler sets the page margins and the two header boxes, loads two lists through the Methods
' object, then attaches one freshly built subreport to each section. Sections 1.1 to 4.4 and 6.1
' to 6.3 get lists filtered from those two preloaded lists by dialog name. Sections 5.1 to 5.5
' instead receive the Methods object and the record itself, so no list is prepared for them here.
Imports System.Collections.Generic
Imports GrapeCity.ActiveReports

Public Class repEmpfehlungenZurBeseitigungQualitaetsdef

#Region "Constants Dialog Names"
    ''' <summary>
    ''' Dialog names used as filter keys. Each value equals its constant's name, and rows match it
    ''' exactly against the DialogName of loaded entries, so a typo here silently yields an empty
    ''' section rather than an error.
    ''' </summary>
    Private Const Frage_1_1_Auffaelligkeiten As String = "Frage_1_1_Auffaelligkeiten"
    Private Const Frage_1_2_Auffaelligkeiten As String = "Frage_1_2_Auffaelligkeiten"
    Private Const Frage_1_3_Auffaelligkeiten As String = "Frage_1_3_Auffaelligkeiten"
    Private Const Frage_1_4_Auffaelligkeiten As String = "Frage_1_4_Auffaelligkeiten"

    Private Const Frage_2_1_Auffaelligkeiten As String = "Frage_2_1_Auffaelligkeiten"
    Private Const Frage_2_2_Auffaelligkeiten As String = "Frage_2_2_Auffaelligkeiten"
    Private Const Frage_2_3_Auffaelligkeiten As String = "Frage_2_3_Auffaelligkeiten"
    Private Const Frage_2_4_Auffaelligkeiten As String = "Frage_2_4_Auffaelligkeiten"
    Private Const Frage_2_5_Auffaelligkeiten As String = "Frage_2_5_Auffaelligkeiten"

    Private Const Frage_3_1_Auffaelligkeiten As String = "Frage_3_1_Auffaelligkeiten"
    Private Const Frage_3_2_Auffaelligkeiten As String = "Frage_3_2_Auffaelligkeiten"
    Private Const Frage_3_3_Auffaelligkeiten As String = "Frage_3_3_Auffaelligkeiten"

    Private Const Frage_4_1_Auffaelligkeiten As String = "Frage_4_1_Auffaelligkeiten"
    Private Const Frage_4_2_Auffaelligkeiten As String = "Frage_4_2_Auffaelligkeiten"
    Private Const Frage_4_3_Auffaelligkeiten As String = "Frage_4_3_Auffaelligkeiten"
    Private Const Frage_4_4_Auffaelligkeiten As String = "Frage_4_4_Auffaelligkeiten"

    ''' <summary>
    ''' Unlike the groups above, these names are not used to filter here; they are passed to the
    ''' section 5 subreports. Names for 6.x are compared against DialogControl.DialogName.
    ''' </summary>
    Private Const Frage_5_1_S_2019 As String = "Frage_5_1_S_2019"
    Private Const Frage_5_2_S_2019 As String = "Frage_5_2_S_2019"
    Private Const Frage_5_3_S_2019 As String = "Frage_5_3_S_2019"
    Private Const Frage_5_4_S_2019 As String = "Frage_5_4_S_2019"
    Private Const Frage_5_5_S_2019 As String = "Frage_5_5_S_2019"

    Private Const Frage_6_1_S_2019 As String = "Frage_6_1_S_2019"
    Private Const Frage_6_2_S_2019 As String = "Frage_6_2_S_2019"
    Private Const Frage_6_3_S_2019 As String = "Frage_6_3_S_2019"
#End Region

#Region "Member Variables"
    ''' <summary>
    ''' Data access object used twice: to fill both lists at report start, and handed unchanged to
    ''' every section 5 subreport.
    ''' </summary>
    Private _methods As Methods = Nothing
    ''' <summary>
    ''' Supplies two different keys: AnonClassA_GUID selects the AnonymousClassQ entries, and GUID
    ''' selects the dialog controls. The whole object is also passed to the section 5 subreports.
    ''' </summary>
    Private _anonClassI_PbB As AnonymousClassI = Nothing
    Private _anonClassA_Number As String = String.Empty
    Private _anonClassP_Name As String = String.Empty

    ''' <summary>
    ''' Created empty at construction so it is never Nothing. It is passed as the target list to
    ''' GetAnonClassQ_1_4 at report start, then read by every helper behind sections 1.1 to 4.4. A
    ''' row built before that load would see no entries.
    ''' </summary>
    Private _listAnonClassQ_1_4 As New List(Of AnonymousClassQ)
    ''' <summary>
    ''' Shared source for sections 6.1 to 6.3. It is filled at report start by GetDialogControls_6
    ''' and only read afterwards, through the two DialogControls helpers.
    ''' </summary>
    Private _listDialogControls As New List(Of DialogControl)
#End Region

    ''' <summary>
    ''' InitializeComponent runs first so the designer's text boxes and subreport controls exist.
    ''' The arguments are only stored; nothing is queried until ReportStart, so the Methods object
    ''' must still be usable when the report runs.
    ''' </summary>
    Public Sub New(anonClassI_PbB As AnonymousClassI, methods As Methods, anonClassA_Number As String, anonClassP_Name As String)

        InitializeComponent()
        _methods = methods
        _anonClassI_PbB = anonClassI_PbB
        _anonClassA_Number = anonClassA_Number
        _anonClassP_Name = anonClassP_Name
    End Sub

#Region "Private Methods"

    ''' <summary>
    ''' The order of steps matters: both lists must be loaded before any CreateRow call reads them.
    ''' The rows themselves are independent of each other, because each writes only its own
    ''' subreport control.
    ''' </summary>
    Private Sub _ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        '----------------------------------------------------------
        Me.PageSettings.Margins.Bottom = 1
        Me.PageSettings.Margins.Top = 0.5
        Me.PageSettings.Margins.Left = 0.4
        Me.PageSettings.Margins.Right = 0.5
        '----------------------------------------------------------
        txtAuftragsnummer2.Text = _anonClassA_Number
        txtPflegeeinrichtung.Text = _anonClassP_Name
        '----------------------------------------------------------
        _methods.GetAnonClassQ_1_4(_anonClassI_PbB.AnonClassA_GUID, _listAnonClassQ_1_4)
        _methods.GetDialogControls_6(_anonClassI_PbB.GUID, _listDialogControls)
        '----------------------------------------------------------
        CreateRow_1_1()
        CreateRow_1_2()
        CreateRow_1_3()
        CreateRow_1_4()
        '----------------------------------------------------------
        CreateRow_2_1()
        CreateRow_2_2()
        CreateRow_2_3()
        CreateRow_2_4()
        CreateRow_2_5()
        '----------------------------------------------------------
        CreateRow_3_1()
        CreateRow_3_2()
        CreateRow_3_3()
        '----------------------------------------------------------
        CreateRow_4_1()
        CreateRow_4_2()
        CreateRow_4_3()
        CreateRow_4_4()
        '----------------------------------------------------------
        CreateRow_5_1()
        CreateRow_5_2()
        CreateRow_5_3()
        CreateRow_5_4()
        CreateRow_5_5()
        '----------------------------------------------------------
        CreateRow_6_1()
        CreateRow_6_2()
        CreateRow_6_3()
        '----------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Returns the entries of one dialog whose control name starts with txtMassnahme (a VB Like
    ''' wildcard) and whose value is not empty. Under VB string comparison a Nothing value also
    ''' counts as empty. The second OrderBy becomes the primary sort, and because OrderBy is stable
    ''' the first one survives as a tie-breaker. For example, if two entries yield the same
    ''' PadNumbers key for AnonymizationText, the one with the smaller PadNumbers key for
    ''' ControlName comes first.
    ''' </summary>
    Private Function CreateAnonymousClassQ_M_1_4(dialogName As String) As List(Of AnonymousClassQ)
        Return _listAnonClassQ_1_4.FindAll(Function(x) x.DialogName = dialogName And
                                                           x.ControlName Like "txtMassnahme*" And
                                                           x.Value <> String.Empty).OrderBy(Function(y) Helper.PadNumbers(y.ControlName)).OrderBy(Function(z) Helper.PadNumbers(z.AnonymizationText)).ToList
    End Function

    ''' <summary>
    ''' Returns every entry of the dialog with no further filter, in the order the list was loaded.
    ''' This differs from the three other helpers, which all sort. FindAll gives an empty list, not
    ''' Nothing, when nothing matches.
    ''' </summary>
    Private Function CreateAnonymousClassQ_MuF_1_4(dialogName As String) As List(Of AnonymousClassQ)
        Return _listAnonClassQ_1_4.FindAll(Function(x) x.DialogName = dialogName)
    End Function

    ''' <summary>
    ''' Keeps the controls of the dialog whose name starts with chkNeinPF and whose stored value is
    ''' exactly the string True. They are sorted by raw ControlName with no number padding, so
    ''' chkNeinPF10 sorts before chkNeinPF2.
    ''' </summary>
    Private Function CreateDialogControls_Chk_6(dialogName As String) As List(Of DialogControl)
        Return _listDialogControls.FindAll(Function(x) x.DialogName = dialogName And
                                                       x.ControlName Like "chkNeinPF*" And
                                                       x.Value = "True").OrderBy(Function(z) z.ControlName).ToList
    End Function

    ''' <summary>
    ''' Every control of the dialog, sorted by raw ControlName. This is the companion full list
    ''' passed next to the checked subset from the helper above.
    ''' </summary>
    Private Function CreateDialogControls_MuF_6(dialogName As String) As List(Of DialogControl)
        Return _listDialogControls.FindAll(Function(x) x.DialogName = dialogName).OrderBy(Function(y) y.ControlName).ToList
    End Function

#Region "Create Rows"
    ''' <summary>
    ''' This pattern is shared by all sections from 1.1 to 4.4. The first list holds the filled
    ''' measure entries of the dialog, the second holds all of its entries. Both go into a new
    ''' RepSubQualitaetsaspekt_QB_1_4 together with a row label and a flag that is False here. The
    ''' subreport then replaces whatever the section's subreport control held before.
    ''' </summary>
    Private Sub CreateRow_1_1()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_1_1_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_1_1_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 1.1", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, False)
        ' The label passed to the constructor and the target control must name the same section.
        ' Copying this method for a new row without changing both puts the data under the wrong
        ' heading.
        SubQualitaetsaspekt_1_1.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_1_2()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_1_2_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_1_2_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 1.2", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, False)
        SubQualitaetsaspekt_1_2.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_1_3()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_1_3_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_1_3_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 1.3", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, False)
        SubQualitaetsaspekt_1_3.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_1_4()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_1_4_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_1_4_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 1.4", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, False)
        SubQualitaetsaspekt_1_4.Report = report
        '----------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Start of the second group. It uses the same two helpers, keyed by the 2.x dialog names.
    ''' </summary>
    Private Sub CreateRow_2_1()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_2_1_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_2_1_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 2.1", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, False)
        SubQualitaetsaspekt_2_1.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_2_2()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_2_2_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_2_2_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 2.2", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, False)
        SubQualitaetsaspekt_2_2.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_2_3()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_2_3_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_2_3_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 2.3", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, False)
        SubQualitaetsaspekt_2_3.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_2_4()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_2_4_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_2_4_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 2.4", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, False)
        SubQualitaetsaspekt_2_4.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_2_5()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_2_5_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_2_5_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 2.5", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, True)
        SubQualitaetsaspekt_2_5.Report = report
        '----------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Third group, identical in shape to the first: a filtered list plus the full list for one
    ''' dialog, then the flag False.
    ''' </summary>
    Private Sub CreateRow_3_1()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_3_1_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_3_1_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 3.1", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, False)
        SubQualitaetsaspekt_3_1.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_3_2()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_3_2_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_3_2_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 3.2", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, False)
        SubQualitaetsaspekt_3_2.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_3_3()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_3_3_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_3_3_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 3.3", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, False)
        SubQualitaetsaspekt_3_3.Report = report
        '----------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Fourth and last group that draws on the preloaded AnonymousClassQ list.
    ''' </summary>
    Private Sub CreateRow_4_1()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_4_1_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_4_1_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 4.1", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, False)
        SubQualitaetsaspekt_4_1.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_4_2()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_4_2_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_4_2_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 4.2", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, False)
        SubQualitaetsaspekt_4_2.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_4_3()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_4_3_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_4_3_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 4.3", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, False)
        SubQualitaetsaspekt_4_3.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_4_4()
        '----------------------------------------------------------
        Dim listAnonClassQ_M_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_M_1_4(Frage_4_4_Auffaelligkeiten)
        Dim listAnonClassQ_MuF_1_4 As List(Of AnonymousClassQ) = CreateAnonymousClassQ_MuF_1_4(Frage_4_4_Auffaelligkeiten)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_1_4("Row 4.4", listAnonClassQ_M_1_4, listAnonClassQ_MuF_1_4, False)
        SubQualitaetsaspekt_4_4.Report = report
        '----------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Section 5 rows read neither shared list. The subreport gets the Methods object, the record
    ''' and the dialog name, so whatever data it shows is fetched inside
    ''' RepSubQualitaetsaspekt_QB_5.
    ''' </summary>
    Private Sub CreateRow_5_1()
        Dim report As New RepSubQualitaetsaspekt_QB_5("Row 5.1", _methods, _anonClassI_PbB, Frage_5_1_S_2019)
        SubQualitaetsaspekt_5_1.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_5_2()
        Dim report As New RepSubQualitaetsaspekt_QB_5("Row 5.2", _methods, _anonClassI_PbB, Frage_5_2_S_2019)
        SubQualitaetsaspekt_5_2.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_5_3()
        Dim report As New RepSubQualitaetsaspekt_QB_5("Row 5.3", _methods, _anonClassI_PbB, Frage_5_3_S_2019)
        SubQualitaetsaspekt_5_3.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_5_4()
        Dim report As New RepSubQualitaetsaspekt_QB_5("Row 5.4", _methods, _anonClassI_PbB, Frage_5_4_S_2019)
        SubQualitaetsaspekt_5_4.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_5_5()
        Dim report As New RepSubQualitaetsaspekt_QB_5("Row 5.5", _methods, _anonClassI_PbB, Frage_5_5_S_2019)
        SubQualitaetsaspekt_5_5.Report = report
        '----------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Section 6 pattern: the checked chkNeinPF controls of the dialog and all of its controls,
    ''' both sorted by control name, passed to RepSubQualitaetsaspekt_QB_6 without a flag.
    ''' </summary>
    Private Sub CreateRow_6_1()
        '----------------------------------------------------------
        Dim listDialogControls_Chk_6 As List(Of DialogControl) = CreateDialogControls_Chk_6(Frage_6_1_S_2019)
        Dim listDialogControls_MuF_6 As List(Of DialogControl) = CreateDialogControls_MuF_6(Frage_6_1_S_2019)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_6("Row 6.1", listDialogControls_Chk_6, listDialogControls_MuF_6)
        SubQualitaetsaspekt_6_1.Report = report
        '----------------------------------------------------------
    End Sub

    Private Sub CreateRow_6_2()
        '----------------------------------------------------------
        Dim listDialogControls_Chk_6 As List(Of DialogControl) = CreateDialogControls_Chk_6(Frage_6_2_S_2019)
        Dim listDialogControls_MuF_6 As List(Of DialogControl) = CreateDialogControls_MuF_6(Frage_6_2_S_2019)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_6("Row 6.2", listDialogControls_Chk_6, listDialogControls_MuF_6)
        SubQualitaetsaspekt_6_2.Report = report
        '----------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Last section. The report has no step after this one, so the sections are complete once
    ''' ReportStart returns.
    ''' </summary>
    Private Sub CreateRow_6_3()
        '----------------------------------------------------------
        Dim listDialogControls_Chk_6 As List(Of DialogControl) = CreateDialogControls_Chk_6(Frage_6_3_S_2019)
        Dim listDialogControls_MuF_6 As List(Of DialogControl) = CreateDialogControls_MuF_6(Frage_6_3_S_2019)
        '----------------------------------------------------------
        Dim report As New RepSubQualitaetsaspekt_QB_6("Row 6.3", listDialogControls_Chk_6, listDialogControls_MuF_6)
        SubQualitaetsaspekt_6_3.Report = report
        '----------------------------------------------------------
    End Sub
#End Region

#End Region

End Class
