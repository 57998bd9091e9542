Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

''' <summary>
''' Class zur Erstellung eines Reports, in dem alle laut Anlage 3 Kap. 1.4 QB erfassten Daten ausgegeben werden
''' </summary>
Public Class RepSubQualitaetsaspekt_QB_1_4

#Region "Eigenschaftsvariablen"

    ''' <summary>
    ''' Liste zur Übergabe der von weiteren Unterreports darzustellenden Daten - Massnahmen
    ''' </summary>
    Dim _listAnonClassQ_M As List(Of AnonymousClassQ) = Nothing

    ''' <summary>
    ''' Liste zur Übergabe der von weiteren Unterreports darzustellenden Daten - Massnahmen und Freitext
    ''' </summary>
    Dim _listAnonClassQ_MuF As List(Of AnonymousClassQ) = Nothing

    ''' <summary>
    ''' Darzustellende Überschrift des Report (Qualitätsaspekt)
    ''' </summary>
    Dim _text As String

    ''' <summary>
    ''' Gibt an, ob es sich um Daten für Kap. 2 - 5 handelt oder nicht
    ''' </summary>
    Dim _is_2_5 As Boolean

#End Region

#Region "Konstruktor"

    ''' <summary>
    ''' Konstruktor
    ''' </summary>
    ''' <param name="text">darzustellende Überschrift (Qualitätsaspekt)</param>
    ''' <param name="listAnonClassQ_M">Liste mit darzustellenden Daten - Massnahme</param>
    ''' <param name="listAnonClass_MuF">Liste mit darzustellenden Daten - Massnahme und Freitext</param>
    ''' <param name="is_2_5">gibt an, ob es sich um Daten für Kap. 2 - 5 handelt oder nicht</param>
    Public Sub New(ByVal text As String, ByVal listAnonClassQ_M As List(Of AnonymousClassQ), ByVal listAnonClass_MuF As List(Of AnonymousClassQ), ByVal is_2_5 As Boolean)
        InitializeComponent()

        _listAnonClassQ_M = listAnonClassQ_M
        _listAnonClassQ_MuF = listAnonClass_MuF
        _text = text
        _is_2_5 = is_2_5

    End Sub

#End Region

#Region "Events"

    ''' <summary>
    ''' Builds the detail report when the report starts, so the lists stored by the constructor must
    ''' be set before it runs.
    ''' </summary>
    Private Sub _ReportStart(ByVal sender As System.Object, ByVal e As EventArgs) Handles Me.ReportStart

        Try
            txtQualitaetsaspekt.Text = _text

            ' Both detail layouts get the same two lists; only _is_2_5 decides which layout
            ' renders them.
            If _is_2_5 Then
                Dim repSub As New RepSubSubDaten_QB_2_5(_listAnonClassQ_M, _listAnonClassQ_MuF)
                SubReport1.Report = repSub
            Else
                Dim repSub As New RepSubSubDaten_QB_1_4(_listAnonClassQ_M, _listAnonClassQ_MuF)
                SubReport1.Report = repSub
            End If

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Setzt die Höhe der Detail-Section in Abhängigkeit des SubReports
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Detail_BeforePrint(ByVal sender As System.Object, ByVal e As EventArgs) Handles Detail.BeforePrint
        Try
            ' The taller of heading and sub-report sets the row height. The txtLinien boxes draw
            ' the column lines through their left borders, so they must take the same height or
            ' the lines stop short. Example: a heading of 0.6 beside a sub-report of 0.2 sets all
            ' six controls to 0.6.
            If txtQualitaetsaspekt.Height > SubReport1.Height Then
                SubReport1.Height = txtQualitaetsaspekt.Height
                txtLinien1.Height = txtQualitaetsaspekt.Height
                txtLinien2.Height = txtQualitaetsaspekt.Height
                txtLinien3.Height = txtQualitaetsaspekt.Height
                txtLinien4.Height = txtQualitaetsaspekt.Height
            Else
                ' At equal heights this branch runs, so the sub-report height is kept. With the
                ' designer values (0.198 against 0.2) every control becomes 0.2.
                txtQualitaetsaspekt.Height = SubReport1.Height
                txtLinien1.Height = SubReport1.Height
                txtLinien2.Height = SubReport1.Height
                txtLinien3.Height = SubReport1.Height
                txtLinien4.Height = SubReport1.Height
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
