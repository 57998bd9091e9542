<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RepSubSubDaten_QB_6
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wichtig: Für das Designer-Format dieses Berichts ist die folgende Prozedur erforderlich.
    'Kann mit dem Berichts-Designer geändert werden.  
    'Nicht mit dem Code-Editor bearbeiten.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtFrageNummer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMassnahme = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFrist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.txtFrageNummer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMassnahme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFrageNummer, Me.txtMassnahme, Me.txtFrist, Me.Line1})
        Me.Detail.Height = 0.1979166!
        Me.Detail.Name = "Detail"
        '
        'txtFrageNummer
        '
        Me.txtFrageNummer.Height = 0.198!
        Me.txtFrageNummer.Left = 0!
        Me.txtFrageNummer.Name = "txtFrageNummer"
        Me.txtFrageNummer.Style = "text-align: center"
        Me.txtFrageNummer.Text = Nothing
        Me.txtFrageNummer.Top = 0!
        Me.txtFrageNummer.Width = 0.68!
        '
        'txtMassnahme
        '
        Me.txtMassnahme.Height = 0.1979167!
        Me.txtMassnahme.Left = 0.68!
        Me.txtMassnahme.Name = "txtMassnahme"
        Me.txtMassnahme.Text = Nothing
        Me.txtMassnahme.Top = 0!
        Me.txtMassnahme.Width = 3.907!
        '
        'txtFrist
        '
        Me.txtFrist.Height = 0.1979167!
        Me.txtFrist.Left = 4.587!
        Me.txtFrist.Name = "txtFrist"
        Me.txtFrist.Text = Nothing
        Me.txtFrist.Top = 0!
        Me.txtFrist.Width = 1.012999!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.198!
        Me.Line1.Width = 5.6!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 5.6!
        Me.Line1.Y1 = 0.198!
        Me.Line1.Y2 = 0.198!
        '
        'RepSubSubDaten_QB_6
        '
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 5.666667!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtFrageNummer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMassnahme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtFrageNummer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMassnahme As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFrist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
