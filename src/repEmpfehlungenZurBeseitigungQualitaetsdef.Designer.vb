<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class repEmpfehlungenZurBeseitigungQualitaetsdef
    Inherits GrapeCity.ActiveReports.SectionReport

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.txtAuftragsnummer2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPflegeeinrichtung = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Qualitaetsbereich_1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SubQualitaetsaspekt_1_1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_1_2 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_1_3 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_1_4 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SubQualitaetsaspekt_2_1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_2_2 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_2_3 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_2_4 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_2_5 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SubQualitaetsaspekt_3_1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_3_2 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_3_3 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_4_2 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_4_3 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_4_4 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SubQualitaetsaspekt_5_1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_5_5 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_5_4 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_5_3 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_5_2 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SubQualitaetsaspekt_6_3 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_6_2 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_6_1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubQualitaetsaspekt_4_1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Qualitaetsbereich_2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Qualitaetsbereich_6 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ABSTANDHALTER = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Qualitaetsbereich_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter29 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Qualitaetsbereich_4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter27 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Qualitaetsbereich_3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter26 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtAuftragsnummer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPflegeeinrichtung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAuftragsnummer2, Me.txtPflegeeinrichtung})
        Me.PageHeader.Height = 0.5!
        Me.PageHeader.Name = "PageHeader"
        '
        'txtAuftragsnummer2
        '
        Me.txtAuftragsnummer2.Height = 0.2005!
        Me.txtAuftragsnummer2.HyperLink = Nothing
        Me.txtAuftragsnummer2.Left = 0!
        Me.txtAuftragsnummer2.MultiLine = False
        Me.txtAuftragsnummer2.Name = "txtAuftragsnummer2"
        Me.txtAuftragsnummer2.Style = "color: Gray; font-size: 9pt; font-style: normal; ddo-char-set: 1"
        Me.txtAuftragsnummer2.Text = ""
        Me.txtAuftragsnummer2.Top = 0!
        Me.txtAuftragsnummer2.Width = 2.134!
        '
        'txtPflegeeinrichtung
        '
        Me.txtPflegeeinrichtung.Height = 0.3!
        Me.txtPflegeeinrichtung.Left = 2.134!
        Me.txtPflegeeinrichtung.Name = "txtPflegeeinrichtung"
        Me.txtPflegeeinrichtung.Style = "color: Gray; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.txtPflegeeinrichtung.Text = Nothing
        Me.txtPflegeeinrichtung.Top = 0!
        Me.txtPflegeeinrichtung.Width = 5.164032!
        '
        'Detail
        '
        Me.Detail.Height = 0!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 1.354!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "text-align: left"
        Me.Label1.Text = "Header 1 - 4"
        Me.Label1.Top = 0.271!
        Me.Label1.Width = 1.6!
        '
        'Label2
        '
        Me.Label2.Angle = 900
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 1.354!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.6!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: center; text-justify: auto; vertical-align: middle; ddo-font-vertica" &
    "l: none"
        Me.Label2.Text = "Column 1"
        Me.Label2.Top = 0.271!
        Me.Label2.Width = 0.34!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 1.354!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.277!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "text-align: center"
        Me.Label3.Text = "Column 3"
        Me.Label3.Top = 0.271!
        Me.Label3.Width = 3.91!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 1.354!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.187!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "text-align: center"
        Me.Label4.Text = "Column 4"
        Me.Label4.Top = 0.271!
        Me.Label4.Width = 1.013!
        '
        'Qualitaetsbereich_1
        '
        Me.Qualitaetsbereich_1.CanShrink = True
        Me.Qualitaetsbereich_1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.TextBox1, Me.SubQualitaetsaspekt_1_1, Me.SubQualitaetsaspekt_1_2, Me.SubQualitaetsaspekt_1_3, Me.SubQualitaetsaspekt_1_4})
        Me.Qualitaetsbereich_1.Height = 2.989583!
        Me.Qualitaetsbereich_1.KeepTogether = True
        Me.Qualitaetsbereich_1.Name = "Qualitaetsbereich_1"
        '
        'Label5
        '
        Me.Label5.Height = 0.1979167!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 11pt; font-weight: bold"
        Me.Label5.Text = "Header"
        Me.Label5.Top = 0!
        Me.Label5.Width = 7.2!
        '
        'Label6
        '
        Me.Label6.Angle = 900
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 1.354!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.937!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: center; vertical-align: middle; ddo-font-vertical: none"
        Me.Label6.Text = "Column 2"
        Me.Label6.Top = 0.271!
        Me.Label6.Width = 0.34!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.CanShrink = True
        Me.TextBox1.Height = 0.4070001!
        Me.TextBox1.Left = 0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: Silver; font-weight: bold; text-align: center; vertical-align:" &
    " top"
        Me.TextBox1.Text = "Text"
        Me.TextBox1.Top = 1.625!
        Me.TextBox1.Width = 7.2!
        '
        'SubQualitaetsaspekt_1_1
        '
        Me.SubQualitaetsaspekt_1_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_1_1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_1_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_1_1.CanShrink = False
        Me.SubQualitaetsaspekt_1_1.CloseBorder = False
        Me.SubQualitaetsaspekt_1_1.Height = 0.21!
        Me.SubQualitaetsaspekt_1_1.Left = 0!
        Me.SubQualitaetsaspekt_1_1.Name = "SubQualitaetsaspekt_1_1"
        Me.SubQualitaetsaspekt_1_1.Report = Nothing
        Me.SubQualitaetsaspekt_1_1.ReportName = ""
        Me.SubQualitaetsaspekt_1_1.Top = 2.032!
        Me.SubQualitaetsaspekt_1_1.Width = 7.2!
        '
        'SubQualitaetsaspekt_1_2
        '
        Me.SubQualitaetsaspekt_1_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_1_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_1_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_1_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_1_2.CanShrink = False
        Me.SubQualitaetsaspekt_1_2.CloseBorder = False
        Me.SubQualitaetsaspekt_1_2.Height = 0.21!
        Me.SubQualitaetsaspekt_1_2.Left = 0!
        Me.SubQualitaetsaspekt_1_2.Name = "SubQualitaetsaspekt_1_2"
        Me.SubQualitaetsaspekt_1_2.Report = Nothing
        Me.SubQualitaetsaspekt_1_2.ReportName = ""
        Me.SubQualitaetsaspekt_1_2.Top = 2.242!
        Me.SubQualitaetsaspekt_1_2.Width = 7.2!
        '
        'SubQualitaetsaspekt_1_3
        '
        Me.SubQualitaetsaspekt_1_3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_1_3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_1_3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_1_3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_1_3.CanShrink = False
        Me.SubQualitaetsaspekt_1_3.CloseBorder = False
        Me.SubQualitaetsaspekt_1_3.Height = 0.21!
        Me.SubQualitaetsaspekt_1_3.Left = 0!
        Me.SubQualitaetsaspekt_1_3.Name = "SubQualitaetsaspekt_1_3"
        Me.SubQualitaetsaspekt_1_3.Report = Nothing
        Me.SubQualitaetsaspekt_1_3.ReportName = ""
        Me.SubQualitaetsaspekt_1_3.Top = 2.452!
        Me.SubQualitaetsaspekt_1_3.Width = 7.2!
        '
        'SubQualitaetsaspekt_1_4
        '
        Me.SubQualitaetsaspekt_1_4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_1_4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_1_4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_1_4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_1_4.CanShrink = False
        Me.SubQualitaetsaspekt_1_4.CloseBorder = False
        Me.SubQualitaetsaspekt_1_4.Height = 0.21!
        Me.SubQualitaetsaspekt_1_4.Left = 0!
        Me.SubQualitaetsaspekt_1_4.Name = "SubQualitaetsaspekt_1_4"
        Me.SubQualitaetsaspekt_1_4.Report = Nothing
        Me.SubQualitaetsaspekt_1_4.ReportName = ""
        Me.SubQualitaetsaspekt_1_4.Top = 2.662!
        Me.SubQualitaetsaspekt_1_4.Width = 7.2!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.CanShrink = True
        Me.TextBox10.Height = 0.4070001!
        Me.TextBox10.Left = 0!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: Silver; font-weight: bold; text-align: center; vertical-align:" &
    " top"
        Me.TextBox10.Text = "Text"
        Me.TextBox10.Top = 0!
        Me.TextBox10.Width = 7.2!
        '
        'SubQualitaetsaspekt_2_1
        '
        Me.SubQualitaetsaspekt_2_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_1.CanShrink = False
        Me.SubQualitaetsaspekt_2_1.CloseBorder = False
        Me.SubQualitaetsaspekt_2_1.Height = 0.187!
        Me.SubQualitaetsaspekt_2_1.Left = 0!
        Me.SubQualitaetsaspekt_2_1.Name = "SubQualitaetsaspekt_2_1"
        Me.SubQualitaetsaspekt_2_1.Report = Nothing
        Me.SubQualitaetsaspekt_2_1.ReportName = ""
        Me.SubQualitaetsaspekt_2_1.Top = 0.407!
        Me.SubQualitaetsaspekt_2_1.Width = 7.2!
        '
        'SubQualitaetsaspekt_2_2
        '
        Me.SubQualitaetsaspekt_2_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_2.CanShrink = False
        Me.SubQualitaetsaspekt_2_2.CloseBorder = False
        Me.SubQualitaetsaspekt_2_2.Height = 0.187!
        Me.SubQualitaetsaspekt_2_2.Left = 0!
        Me.SubQualitaetsaspekt_2_2.Name = "SubQualitaetsaspekt_2_2"
        Me.SubQualitaetsaspekt_2_2.Report = Nothing
        Me.SubQualitaetsaspekt_2_2.ReportName = ""
        Me.SubQualitaetsaspekt_2_2.Top = 0.594!
        Me.SubQualitaetsaspekt_2_2.Width = 7.2!
        '
        'SubQualitaetsaspekt_2_3
        '
        Me.SubQualitaetsaspekt_2_3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_3.CanShrink = False
        Me.SubQualitaetsaspekt_2_3.CloseBorder = False
        Me.SubQualitaetsaspekt_2_3.Height = 0.2589998!
        Me.SubQualitaetsaspekt_2_3.Left = 0!
        Me.SubQualitaetsaspekt_2_3.Name = "SubQualitaetsaspekt_2_3"
        Me.SubQualitaetsaspekt_2_3.Report = Nothing
        Me.SubQualitaetsaspekt_2_3.ReportName = ""
        Me.SubQualitaetsaspekt_2_3.Top = 0.781!
        Me.SubQualitaetsaspekt_2_3.Width = 7.2!
        '
        'SubQualitaetsaspekt_2_4
        '
        Me.SubQualitaetsaspekt_2_4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_4.CanShrink = False
        Me.SubQualitaetsaspekt_2_4.CloseBorder = False
        Me.SubQualitaetsaspekt_2_4.Height = 0.187!
        Me.SubQualitaetsaspekt_2_4.Left = 0!
        Me.SubQualitaetsaspekt_2_4.Name = "SubQualitaetsaspekt_2_4"
        Me.SubQualitaetsaspekt_2_4.Report = Nothing
        Me.SubQualitaetsaspekt_2_4.ReportName = ""
        Me.SubQualitaetsaspekt_2_4.Top = 1.040158!
        Me.SubQualitaetsaspekt_2_4.Width = 7.2!
        '
        'SubQualitaetsaspekt_2_5
        '
        Me.SubQualitaetsaspekt_2_5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_2_5.CanShrink = False
        Me.SubQualitaetsaspekt_2_5.CloseBorder = False
        Me.SubQualitaetsaspekt_2_5.Height = 0.187!
        Me.SubQualitaetsaspekt_2_5.Left = 0!
        Me.SubQualitaetsaspekt_2_5.Name = "SubQualitaetsaspekt_2_5"
        Me.SubQualitaetsaspekt_2_5.Report = Nothing
        Me.SubQualitaetsaspekt_2_5.ReportName = ""
        Me.SubQualitaetsaspekt_2_5.Top = 1.227165!
        Me.SubQualitaetsaspekt_2_5.Width = 7.2!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.CanShrink = True
        Me.TextBox4.Height = 0.4070001!
        Me.TextBox4.Left = 0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: Silver; font-weight: bold; text-align: center; vertical-align:" &
    " top"
        Me.TextBox4.Text = "Text"
        Me.TextBox4.Top = 0!
        Me.TextBox4.Width = 7.2!
        '
        'SubQualitaetsaspekt_3_1
        '
        Me.SubQualitaetsaspekt_3_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_3_1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_3_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_3_1.CanShrink = False
        Me.SubQualitaetsaspekt_3_1.CloseBorder = False
        Me.SubQualitaetsaspekt_3_1.Height = 0.2589998!
        Me.SubQualitaetsaspekt_3_1.Left = 0!
        Me.SubQualitaetsaspekt_3_1.Name = "SubQualitaetsaspekt_3_1"
        Me.SubQualitaetsaspekt_3_1.Report = Nothing
        Me.SubQualitaetsaspekt_3_1.ReportName = ""
        Me.SubQualitaetsaspekt_3_1.Top = 0.4069999!
        Me.SubQualitaetsaspekt_3_1.Width = 7.2!
        '
        'SubQualitaetsaspekt_3_2
        '
        Me.SubQualitaetsaspekt_3_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_3_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_3_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_3_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_3_2.CanShrink = False
        Me.SubQualitaetsaspekt_3_2.CloseBorder = False
        Me.SubQualitaetsaspekt_3_2.Height = 0.2589998!
        Me.SubQualitaetsaspekt_3_2.Left = 0!
        Me.SubQualitaetsaspekt_3_2.Name = "SubQualitaetsaspekt_3_2"
        Me.SubQualitaetsaspekt_3_2.Report = Nothing
        Me.SubQualitaetsaspekt_3_2.ReportName = ""
        Me.SubQualitaetsaspekt_3_2.Top = 0.6660001!
        Me.SubQualitaetsaspekt_3_2.Width = 7.2!
        '
        'SubQualitaetsaspekt_3_3
        '
        Me.SubQualitaetsaspekt_3_3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_3_3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_3_3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_3_3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_3_3.CanShrink = False
        Me.SubQualitaetsaspekt_3_3.CloseBorder = False
        Me.SubQualitaetsaspekt_3_3.Height = 0.2589998!
        Me.SubQualitaetsaspekt_3_3.Left = 0!
        Me.SubQualitaetsaspekt_3_3.Name = "SubQualitaetsaspekt_3_3"
        Me.SubQualitaetsaspekt_3_3.Report = Nothing
        Me.SubQualitaetsaspekt_3_3.ReportName = ""
        Me.SubQualitaetsaspekt_3_3.Top = 0.9250002!
        Me.SubQualitaetsaspekt_3_3.Width = 7.2!
        '
        'SubQualitaetsaspekt_4_2
        '
        Me.SubQualitaetsaspekt_4_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_4_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_4_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_4_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_4_2.CanShrink = False
        Me.SubQualitaetsaspekt_4_2.CloseBorder = False
        Me.SubQualitaetsaspekt_4_2.Height = 0.25!
        Me.SubQualitaetsaspekt_4_2.Left = 0!
        Me.SubQualitaetsaspekt_4_2.Name = "SubQualitaetsaspekt_4_2"
        Me.SubQualitaetsaspekt_4_2.Report = Nothing
        Me.SubQualitaetsaspekt_4_2.ReportName = ""
        Me.SubQualitaetsaspekt_4_2.Top = 0.6570001!
        Me.SubQualitaetsaspekt_4_2.Width = 7.2!
        '
        'SubQualitaetsaspekt_4_3
        '
        Me.SubQualitaetsaspekt_4_3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_4_3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_4_3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_4_3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_4_3.CanShrink = False
        Me.SubQualitaetsaspekt_4_3.CloseBorder = False
        Me.SubQualitaetsaspekt_4_3.Height = 0.155!
        Me.SubQualitaetsaspekt_4_3.Left = 0!
        Me.SubQualitaetsaspekt_4_3.Name = "SubQualitaetsaspekt_4_3"
        Me.SubQualitaetsaspekt_4_3.Report = Nothing
        Me.SubQualitaetsaspekt_4_3.ReportName = ""
        Me.SubQualitaetsaspekt_4_3.Top = 0.9070001!
        Me.SubQualitaetsaspekt_4_3.Width = 7.2!
        '
        'SubQualitaetsaspekt_4_4
        '
        Me.SubQualitaetsaspekt_4_4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_4_4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_4_4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_4_4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_4_4.CanShrink = False
        Me.SubQualitaetsaspekt_4_4.CloseBorder = False
        Me.SubQualitaetsaspekt_4_4.Height = 0.1909998!
        Me.SubQualitaetsaspekt_4_4.Left = 0!
        Me.SubQualitaetsaspekt_4_4.Name = "SubQualitaetsaspekt_4_4"
        Me.SubQualitaetsaspekt_4_4.Report = Nothing
        Me.SubQualitaetsaspekt_4_4.ReportName = ""
        Me.SubQualitaetsaspekt_4_4.Top = 1.062!
        Me.SubQualitaetsaspekt_4_4.Width = 7.2!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Height = 0.4070001!
        Me.TextBox8.Left = 0!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: Silver; font-weight: bold; text-align: center; vertical-align:" &
    " top"
        Me.TextBox8.Text = "Text"
        Me.TextBox8.Top = 0!
        Me.TextBox8.Width = 7.2!
        '
        'SubQualitaetsaspekt_5_1
        '
        Me.SubQualitaetsaspekt_5_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_1.CanShrink = False
        Me.SubQualitaetsaspekt_5_1.CloseBorder = False
        Me.SubQualitaetsaspekt_5_1.Height = 0.198!
        Me.SubQualitaetsaspekt_5_1.Left = 0!
        Me.SubQualitaetsaspekt_5_1.Name = "SubQualitaetsaspekt_5_1"
        Me.SubQualitaetsaspekt_5_1.Report = Nothing
        Me.SubQualitaetsaspekt_5_1.ReportName = ""
        Me.SubQualitaetsaspekt_5_1.Top = 0.4070001!
        Me.SubQualitaetsaspekt_5_1.Width = 7.2!
        '
        'SubQualitaetsaspekt_5_5
        '
        Me.SubQualitaetsaspekt_5_5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_5.CanShrink = False
        Me.SubQualitaetsaspekt_5_5.CloseBorder = False
        Me.SubQualitaetsaspekt_5_5.Height = 0.198!
        Me.SubQualitaetsaspekt_5_5.Left = 0!
        Me.SubQualitaetsaspekt_5_5.Name = "SubQualitaetsaspekt_5_5"
        Me.SubQualitaetsaspekt_5_5.Report = Nothing
        Me.SubQualitaetsaspekt_5_5.ReportName = ""
        Me.SubQualitaetsaspekt_5_5.Top = 1.2!
        Me.SubQualitaetsaspekt_5_5.Width = 7.2!
        '
        'SubQualitaetsaspekt_5_4
        '
        Me.SubQualitaetsaspekt_5_4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_4.CanShrink = False
        Me.SubQualitaetsaspekt_5_4.CloseBorder = False
        Me.SubQualitaetsaspekt_5_4.Height = 0.198!
        Me.SubQualitaetsaspekt_5_4.Left = 0!
        Me.SubQualitaetsaspekt_5_4.Name = "SubQualitaetsaspekt_5_4"
        Me.SubQualitaetsaspekt_5_4.Report = Nothing
        Me.SubQualitaetsaspekt_5_4.ReportName = ""
        Me.SubQualitaetsaspekt_5_4.Top = 1.002!
        Me.SubQualitaetsaspekt_5_4.Width = 7.2!
        '
        'SubQualitaetsaspekt_5_3
        '
        Me.SubQualitaetsaspekt_5_3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_3.CanShrink = False
        Me.SubQualitaetsaspekt_5_3.CloseBorder = False
        Me.SubQualitaetsaspekt_5_3.Height = 0.1968504!
        Me.SubQualitaetsaspekt_5_3.Left = 0!
        Me.SubQualitaetsaspekt_5_3.Name = "SubQualitaetsaspekt_5_3"
        Me.SubQualitaetsaspekt_5_3.Report = Nothing
        Me.SubQualitaetsaspekt_5_3.ReportName = ""
        Me.SubQualitaetsaspekt_5_3.Top = 0.8039999!
        Me.SubQualitaetsaspekt_5_3.Width = 7.2!
        '
        'SubQualitaetsaspekt_5_2
        '
        Me.SubQualitaetsaspekt_5_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_5_2.CanShrink = False
        Me.SubQualitaetsaspekt_5_2.CloseBorder = False
        Me.SubQualitaetsaspekt_5_2.Height = 0.198!
        Me.SubQualitaetsaspekt_5_2.Left = 0!
        Me.SubQualitaetsaspekt_5_2.Name = "SubQualitaetsaspekt_5_2"
        Me.SubQualitaetsaspekt_5_2.Report = Nothing
        Me.SubQualitaetsaspekt_5_2.ReportName = ""
        Me.SubQualitaetsaspekt_5_2.Top = 0.605!
        Me.SubQualitaetsaspekt_5_2.Width = 7.2!
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Height = 0.4070001!
        Me.TextBox16.Left = 0!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "background-color: Silver; font-weight: bold; text-align: center; vertical-align:" &
    " top"
        Me.TextBox16.Text = "Text"
        Me.TextBox16.Top = 0!
        Me.TextBox16.Width = 7.2!
        '
        'SubQualitaetsaspekt_6_3
        '
        Me.SubQualitaetsaspekt_6_3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_6_3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_6_3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_6_3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_6_3.CanShrink = False
        Me.SubQualitaetsaspekt_6_3.CloseBorder = False
        Me.SubQualitaetsaspekt_6_3.Height = 0.198!
        Me.SubQualitaetsaspekt_6_3.Left = 0!
        Me.SubQualitaetsaspekt_6_3.Name = "SubQualitaetsaspekt_6_3"
        Me.SubQualitaetsaspekt_6_3.Report = Nothing
        Me.SubQualitaetsaspekt_6_3.ReportName = ""
        Me.SubQualitaetsaspekt_6_3.Top = 0.803!
        Me.SubQualitaetsaspekt_6_3.Width = 7.2!
        '
        'SubQualitaetsaspekt_6_2
        '
        Me.SubQualitaetsaspekt_6_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_6_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_6_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_6_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_6_2.CanShrink = False
        Me.SubQualitaetsaspekt_6_2.CloseBorder = False
        Me.SubQualitaetsaspekt_6_2.Height = 0.198!
        Me.SubQualitaetsaspekt_6_2.Left = 0!
        Me.SubQualitaetsaspekt_6_2.Name = "SubQualitaetsaspekt_6_2"
        Me.SubQualitaetsaspekt_6_2.Report = Nothing
        Me.SubQualitaetsaspekt_6_2.ReportName = ""
        Me.SubQualitaetsaspekt_6_2.Top = 0.605!
        Me.SubQualitaetsaspekt_6_2.Width = 7.2!
        '
        'SubQualitaetsaspekt_6_1
        '
        Me.SubQualitaetsaspekt_6_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_6_1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_6_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_6_1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_6_1.CanShrink = False
        Me.SubQualitaetsaspekt_6_1.CloseBorder = False
        Me.SubQualitaetsaspekt_6_1.Height = 0.198!
        Me.SubQualitaetsaspekt_6_1.Left = 0!
        Me.SubQualitaetsaspekt_6_1.Name = "SubQualitaetsaspekt_6_1"
        Me.SubQualitaetsaspekt_6_1.Report = Nothing
        Me.SubQualitaetsaspekt_6_1.ReportName = ""
        Me.SubQualitaetsaspekt_6_1.Top = 0.407!
        Me.SubQualitaetsaspekt_6_1.Width = 7.2!
        '
        'SubQualitaetsaspekt_4_1
        '
        Me.SubQualitaetsaspekt_4_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_4_1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_4_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubQualitaetsaspekt_4_1.CanShrink = False
        Me.SubQualitaetsaspekt_4_1.CloseBorder = False
        Me.SubQualitaetsaspekt_4_1.Height = 0.25!
        Me.SubQualitaetsaspekt_4_1.Left = 0!
        Me.SubQualitaetsaspekt_4_1.Name = "SubQualitaetsaspekt_4_1"
        Me.SubQualitaetsaspekt_4_1.Report = Nothing
        Me.SubQualitaetsaspekt_4_1.ReportName = ""
        Me.SubQualitaetsaspekt_4_1.Top = 0.4070001!
        Me.SubQualitaetsaspekt_4_1.Width = 7.2!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.CanShrink = True
        Me.TextBox6.Height = 0.4070001!
        Me.TextBox6.Left = 0!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: Silver; font-weight: bold; text-align: center; vertical-align:" &
    " top"
        Me.TextBox6.Text = "Text"
        Me.TextBox6.Top = 0!
        Me.TextBox6.Width = 7.2!
        '
        'Qualitaetsbereich_2
        '
        Me.Qualitaetsbereich_2.CanShrink = True
        Me.Qualitaetsbereich_2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox10, Me.SubQualitaetsaspekt_2_1, Me.SubQualitaetsaspekt_2_2, Me.SubQualitaetsaspekt_2_3, Me.SubQualitaetsaspekt_2_4, Me.SubQualitaetsaspekt_2_5})
        Me.Qualitaetsbereich_2.Height = 1.427084!
        Me.Qualitaetsbereich_2.KeepTogether = True
        Me.Qualitaetsbereich_2.Name = "Qualitaetsbereich_2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Qualitaetsbereich_6
        '
        Me.Qualitaetsbereich_6.CanShrink = True
        Me.Qualitaetsbereich_6.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubQualitaetsaspekt_6_1, Me.SubQualitaetsaspekt_6_2, Me.SubQualitaetsaspekt_6_3, Me.TextBox16})
        Me.Qualitaetsbereich_6.Height = 1.0625!
        Me.Qualitaetsbereich_6.KeepTogether = True
        Me.Qualitaetsbereich_6.Name = "Qualitaetsbereich_6"
        '
        'ABSTANDHALTER
        '
        Me.ABSTANDHALTER.Height = 0!
        Me.ABSTANDHALTER.Name = "ABSTANDHALTER"
        '
        'Qualitaetsbereich_5
        '
        Me.Qualitaetsbereich_5.CanShrink = True
        Me.Qualitaetsbereich_5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubQualitaetsaspekt_5_1, Me.SubQualitaetsaspekt_5_2, Me.SubQualitaetsaspekt_5_3, Me.SubQualitaetsaspekt_5_4, Me.SubQualitaetsaspekt_5_5, Me.TextBox8})
        Me.Qualitaetsbereich_5.Height = 1.395833!
        Me.Qualitaetsbereich_5.KeepTogether = True
        Me.Qualitaetsbereich_5.Name = "Qualitaetsbereich_5"
        '
        'GroupFooter29
        '
        Me.GroupFooter29.Height = 0!
        Me.GroupFooter29.Name = "GroupFooter29"
        '
        'Qualitaetsbereich_4
        '
        Me.Qualitaetsbereich_4.CanShrink = True
        Me.Qualitaetsbereich_4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox6, Me.SubQualitaetsaspekt_4_1, Me.SubQualitaetsaspekt_4_2, Me.SubQualitaetsaspekt_4_3, Me.SubQualitaetsaspekt_4_4})
        Me.Qualitaetsbereich_4.Height = 0!
        Me.Qualitaetsbereich_4.KeepTogether = True
        Me.Qualitaetsbereich_4.Name = "Qualitaetsbereich_4"
        '
        'GroupFooter27
        '
        Me.GroupFooter27.Height = 0!
        Me.GroupFooter27.Name = "GroupFooter27"
        '
        'Qualitaetsbereich_3
        '
        Me.Qualitaetsbereich_3.CanShrink = True
        Me.Qualitaetsbereich_3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox4, Me.SubQualitaetsaspekt_3_1, Me.SubQualitaetsaspekt_3_2, Me.SubQualitaetsaspekt_3_3})
        Me.Qualitaetsbereich_3.Height = 0!
        Me.Qualitaetsbereich_3.KeepTogether = True
        Me.Qualitaetsbereich_3.Name = "Qualitaetsbereich_3"
        '
        'GroupFooter26
        '
        Me.GroupFooter26.Height = 0!
        Me.GroupFooter26.Name = "GroupFooter26"
        '
        'repEmpfehlungenZurBeseitigungQualitaetsdef
        '
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.354167!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Qualitaetsbereich_1)
        Me.Sections.Add(Me.Qualitaetsbereich_2)
        Me.Sections.Add(Me.Qualitaetsbereich_3)
        Me.Sections.Add(Me.Qualitaetsbereich_4)
        Me.Sections.Add(Me.Qualitaetsbereich_5)
        Me.Sections.Add(Me.Qualitaetsbereich_6)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ABSTANDHALTER)
        Me.Sections.Add(Me.GroupFooter29)
        Me.Sections.Add(Me.GroupFooter27)
        Me.Sections.Add(Me.GroupFooter26)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtAuftragsnummer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPflegeeinrichtung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Qualitaetsbereich_1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SubQualitaetsaspekt_1_1 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAuftragsnummer2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPflegeeinrichtung As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SubQualitaetsaspekt_1_3 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_1_4 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_2_1 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_2_2 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_2_3 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_2_4 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_2_5 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_3_1 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_3_2 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_3_3 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_4_2 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_4_3 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_4_4 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_5_1 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_5_5 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_5_4 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_5_3 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_5_2 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_6_3 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_6_2 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_6_1 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubQualitaetsaspekt_1_2 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SubQualitaetsaspekt_4_1 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Qualitaetsbereich_2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Qualitaetsbereich_6 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ABSTANDHALTER As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Qualitaetsbereich_5 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter29 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Qualitaetsbereich_4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter27 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Qualitaetsbereich_3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter26 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
