Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

''' <summary>
''' Class zur Erstellung eines Reports, in dem alle laut Anlage 3 Kap. 5 QB erfassten Daten ausgegeben werden
''' </summary>
Public Class RepSubQualitaetsaspekt_QB_5

#Region "Eigenschaftsvariablen"

    ''' <summary>
    ''' darzustellende Überschrift des Report (Qualitätsaspekt)
    ''' </summary>
    Dim _text As String

    ''' <summary>
    ''' Instanz der Klasse Methods für den Zugriff auf Methoden
    ''' </summary>
    Dim _methods As Methods = Nothing

    ''' <summary>
    ''' Instanz der anonymen Klasse I für den Zugriff auf Variablen und Methoden
    ''' </summary>
    Dim _anonClassI As AnonymousClassI = Nothing

    ''' <summary>
    ''' Speichert den Namen des aktuellen Dialog auf der Seite
    ''' </summary>
    Dim _aktuellerDialog As String

#End Region

#Region "Konstruktor"

    ''' <summary>
    ''' Konstruktor
    ''' </summary>
    ''' <param name="text">darzustellende Überschrift (Qualitätsaspekt)</param>
    ''' <param name="methods">Instanz der Class Methods zum Zugriff auf Methoden</param>
    ''' <param name="anonClassI">Instanz der anonymen Klasse I zum Zugriff auf Variablen und Methoden</param>
    ''' <param name="aktuellerDialog">Name des aktuellen Dialog auf der Seite</param>
    Public Sub New(ByVal text As String, ByVal methods As Methods, ByVal anonClassI As AnonymousClassI, ByVal aktuellerDialog As String)
        InitializeComponent()

        _text = text
        _methods = methods
        _anonClassI = anonClassI
        _aktuellerDialog = aktuellerDialog

    End Sub

#End Region

#Region "Events"

    Private Sub _ReportStart(ByVal sender As System.Object, ByVal e As EventArgs) Handles Me.ReportStart
        txtQualitaetsaspekt.Text = _text

        ' CreateSubReport gets the dialog name, a new RepSubSubDaten_QB_5 and the still empty
        ' repSub; repSub is assigned to SubReport1 only after it returns.
        Dim gridDialogVerwaltung As GridDialogVerwaltung = New GridDialogVerwaltung(_methods, _anonClassI)
        Dim repSub As SectionReport = New SectionReport()
        gridDialogVerwaltung.CreateSubReport(_aktuellerDialog, New RepSubSubDaten_QB_5(), repSub)
        SubReport1.Report = repSub

    End Sub

    ''' <summary>
    ''' Setzt die Höhe der Detail-Section in Abhängigkeit des SubReports
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Detail_BeforePrint(ByVal sender As System.Object, ByVal e As EventArgs) Handles Detail.BeforePrint
        ' Only txtLinien1, the grey column with borders on both sides, and txtLinien4 exist here,
        ' so only they follow the row height. With the designer values (0.198 each) the else
        ' branch runs and the heights stay equal.
        If txtQualitaetsaspekt.Height > SubReport1.Height Then
            SubReport1.Height = txtQualitaetsaspekt.Height
            txtLinien1.Height = txtQualitaetsaspekt.Height
            txtLinien4.Height = txtQualitaetsaspekt.Height
        Else
            txtQualitaetsaspekt.Height = SubReport1.Height
            txtLinien1.Height = SubReport1.Height
            txtLinien4.Height = SubReport1.Height
        End If
    End Sub

#End Region

End Class
