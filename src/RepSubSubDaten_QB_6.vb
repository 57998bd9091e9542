Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Document
Imports System.Collections.Generic
Imports System.Runtime.InteropServices

Public Class RepSubSubDaten_QB_6

    Private _listDialogControl_NiT As List(Of DialogControl)
    Private _listDialogControl_MuF As List(Of DialogControl)
    Private _zaehler As Integer

    Public Sub New(listDialogControl_NiT As List(Of DialogControl), listDialogControl_MuF As List(Of DialogControl))

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me._listDialogControl_NiT = listDialogControl_NiT
        Me._listDialogControl_MuF = listDialogControl_MuF

    End Sub

    Private Sub Detail_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' Each NiT entry yields one detail row. An empty list gives no rows at all.
        If _zaehler <= _listDialogControl_NiT.Count - 1 Then

            ' In dieser Schleife werden die nächsten beiden Listen bearbeitet, sie dienen um zu sehen wieviele Maßnahmen
            ' vorhanden sind um dementsprechend die Anzahl der Felder in der Tabelle bestimmen zu können
            Dim currentRowName As String = _listDialogControl_NiT(_zaehler).ControlName.Substring(9)
            ' The first nine characters of the NiT control name are cut off, and the rest is the
            ' row key that pairs it with the MuF controls "txtMassnahme" + key and "cboFrist" +
            ' key. A name shorter than nine characters throws. A missing match leaves the cell
            ' empty.
            txtMassnahme.Text = _listDialogControl_MuF.Find(Function(x) x.ControlName = "txtMassnahme" & currentRowName)?.Value
            txtFrist.Text = _listDialogControl_MuF.Find(Function(x) x.ControlName = "cboFrist" & currentRowName)?.Value

            txtFrageNummer.Text = "String " & currentRowName

            eArgs.EOF = False
            _zaehler += 1
        Else
            eArgs.EOF = True
        End If

    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint

        ' In dieser Schleife wird dafür gesorgt das brauchbare Werte in den ersten beiden Spaltkn übergeben werden
        ' je nach dem in welcher Spate das Dialogkontrollelement mehr reinschreibt 
        'ist wichtig falls ein Allgemeiner Freitext unter Variante Freitext eingegeben wurde

        If _listDialogControl_NiT.Count = 1 Or _listDialogControl_NiT.Count = 0 Then
            Line1.Visible = False
        End If
        ' All three cells take the taller height. Massnahme at 0.5 and Frist at 0.2 makes all
        ' three 0.5.
        If txtMassnahme.Height > txtFrist.Height Then
            txtFrageNummer.Height = txtMassnahme.Height
            txtFrist.Height = txtMassnahme.Height
        Else
            txtFrageNummer.Height = txtFrist.Height
            txtMassnahme.Height = txtFrist.Height
        End If

    End Sub

End Class
