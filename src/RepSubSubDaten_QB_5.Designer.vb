<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RepSubSubDaten_QB_5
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
        Me.txtPlatzhalter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMassnahme = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.cboFrist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtPlatzhalter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMassnahme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFrist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPlatzhalter, Me.txtMassnahme, Me.cboFrist})
        Me.Detail.Height = 0.1979167!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtPlatzhalter
        '
        Me.txtPlatzhalter.Height = 0.198!
        Me.txtPlatzhalter.Left = 0!
        Me.txtPlatzhalter.Name = "txtPlatzhalter"
        Me.txtPlatzhalter.Style = "text-align: center"
        Me.txtPlatzhalter.Text = Nothing
        Me.txtPlatzhalter.Top = 0!
        Me.txtPlatzhalter.Width = 0.68!
        '
        'txtMassnahme
        '
        Me.txtMassnahme.Height = 0.198!
        Me.txtMassnahme.Left = 0.687!
        Me.txtMassnahme.Name = "txtMassnahme"
        Me.txtMassnahme.Text = Nothing
        Me.txtMassnahme.Top = 0!
        Me.txtMassnahme.Width = 3.9!
        '
        'cboFrist
        '
        Me.cboFrist.Height = 0.198!
        Me.cboFrist.Left = 4.587!
        Me.cboFrist.Name = "cboFrist"
        Me.cboFrist.Text = Nothing
        Me.cboFrist.Top = 0!
        Me.cboFrist.Width = 1.013!
        '
        'SubSubSection
        '
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 5.6875!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fon" &
            "t-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtPlatzhalter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMassnahme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFrist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


    Private WithEvents txtMassnahme As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents cboFrist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPlatzhalter As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
