<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RepSubQualitaetsaspekt_QB_5
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtLinien1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtQualitaetsaspekt = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SubReport1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.txtLinien4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtLinien1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQualitaetsaspekt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLinien4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtLinien1, Me.txtQualitaetsaspekt, Me.SubReport1, Me.txtLinien4})
        Me.Detail.Height = 0.2291667!
        Me.Detail.Name = "Detail"
        '
        'txtLinien1
        '
        Me.txtLinien1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLinien1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLinien1.Height = 0.198!
        Me.txtLinien1.Left = 1.6!
        Me.txtLinien1.Name = "txtLinien1"
        Me.txtLinien1.Style = "background-color: LightGrey; text-align: center"
        Me.txtLinien1.Text = Nothing
        Me.txtLinien1.Top = 0!
        Me.txtLinien1.Width = 0.6800002!
        '
        'txtQualitaetsaspekt
        '
        Me.txtQualitaetsaspekt.Height = 0.198!
        Me.txtQualitaetsaspekt.Left = 0!
        Me.txtQualitaetsaspekt.Name = "txtQualitaetsaspekt"
        Me.txtQualitaetsaspekt.Text = Nothing
        Me.txtQualitaetsaspekt.Top = 0!
        Me.txtQualitaetsaspekt.Width = 1.6!
        '
        'SubReport1
        '
        Me.SubReport1.CanShrink = False
        Me.SubReport1.CloseBorder = False
        Me.SubReport1.Height = 0.198!
        Me.SubReport1.Left = 1.6!
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = ""
        Me.SubReport1.Top = 0!
        Me.SubReport1.Width = 5.6!
        '
        'txtLinien4
        '
        Me.txtLinien4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLinien4.Height = 0.1979167!
        Me.txtLinien4.Left = 6.187!
        Me.txtLinien4.Name = "txtLinien4"
        Me.txtLinien4.Text = Nothing
        Me.txtLinien4.Top = 0!
        Me.txtLinien4.Width = 1.013!
        '
        'RepSubQualitaetsaspekt_QB_5
        '
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.291667!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Hea" &
            "ding2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtLinien1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQualitaetsaspekt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLinien4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents txtQualitaetsaspekt As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SubReport1 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents txtLinien1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLinien4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
