<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RepSubSubDaten_QB_2_5
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wichtig für die Designerunterstützung - bitte nicht löschen
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    'Hinweis: Die folgende Prozedur ist für den Designer erforderlich
    'Sie kann mit dem Designer modifiziert werden.  
    'Die Verwendung des Code-Editors kann sie verändern.  
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPersonenerkennung = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBewertung = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMassnahme = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFrist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.txtPersonenerkennung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBewertung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMassnahme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPersonenerkennung, Me.txtBewertung, Me.txtMassnahme, Me.txtFrist, Me.Line1})
        Me.Detail.Height = 0.2083333!
        Me.Detail.Name = "Detail"
        '
        'txtPersonenerkennung
        '
        Me.txtPersonenerkennung.Height = 0.198!
        Me.txtPersonenerkennung.Left = 0!
        Me.txtPersonenerkennung.Name = "txtPersonenerkennung"
        Me.txtPersonenerkennung.Style = "text-align: center"
        Me.txtPersonenerkennung.Text = Nothing
        Me.txtPersonenerkennung.Top = 0!
        Me.txtPersonenerkennung.Width = 0.34!
        '
        'txtBewertung
        '
        Me.txtBewertung.Height = 0.198!
        Me.txtBewertung.Left = 0.34!
        Me.txtBewertung.Name = "txtBewertung"
        Me.txtBewertung.Style = "text-align: center"
        Me.txtBewertung.Text = Nothing
        Me.txtBewertung.Top = 0!
        Me.txtBewertung.Width = 0.34!
        '
        'txtMassnahme
        '
        Me.txtMassnahme.Height = 0.1979167!
        Me.txtMassnahme.Left = 0.687!
        Me.txtMassnahme.Name = "txtMassnahme"
        Me.txtMassnahme.Text = Nothing
        Me.txtMassnahme.Top = 0!
        Me.txtMassnahme.Width = 3.9!
        '
        'txtFrist
        '
        Me.txtFrist.Height = 0.1979167!
        Me.txtFrist.Left = 4.587!
        Me.txtFrist.Name = "txtFrist"
        Me.txtFrist.Text = Nothing
        Me.txtFrist.Top = 0!
        Me.txtFrist.Width = 1.013!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.198!
        Me.Line1.Width = 5.6!
        Me.Line1.X1 = 5.6!
        Me.Line1.X2 = 0!
        Me.Line1.Y1 = 0.198!
        Me.Line1.Y2 = 0.198!
        '
        'SubSubSection
        '
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 5.697917!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fon" &
            "t-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtPersonenerkennung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBewertung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMassnahme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents txtPersonenerkennung As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBewertung As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMassnahme As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFrist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
