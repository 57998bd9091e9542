' Feeds a subreport one detail row per entry of the first list. A counter advances on each
' FetchData call until the list runs out. For each row, the deadline is looked up in the second
' list by control-name suffix and matching anonymization text. BeforePrint then stretches the
' row's boxes to one height.
Imports GrapeCity.ActiveReports
Public Class RepSubSubDaten_QB_2_5

    Private _listAnonClassQ_M As List(Of AnonymousClassQ)
    Private _listAnonClass_MuF As List(Of AnonymousClassQ)

    Public Sub New(ByVal listAnonClassQ_M As List(Of AnonymousClassQ), ByVal listAnonClass_MuF As List(Of AnonymousClassQ))
        Me.InitializeComponent()
        _listAnonClassQ_M = listAnonClassQ_M
        _listAnonClass_MuF = listAnonClass_MuF
    End Sub

    ''' <summary>
    ''' Index of the next entry to emit. It is never reset, so each instance walks the list once.
    ''' </summary>
    Dim _counter As Integer
    Private Sub Detail_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        If _counter <= _listAnonClassQ_M.Count - 1 Then
            txtPersonenerkennung.Text = _listAnonClassQ_M.Item(_counter).AnonymizationText
            txtMassnahme.Text = _listAnonClassQ_M.Item(_counter).Value

            ' Keeps everything after the first 12 characters, and a shorter ControlName throws; a
            ' 13-character name ending in 3 gives "3", searched as "cboFrist3".
            Dim ind As String = _listAnonClassQ_M.Item(_counter).ControlName.Substring(12)

            'SONDERFALL! -> Frist bei Massnahmen muss vor den eigentlichen Massnahmen instanziiert werden. Daher wird hier nicht die Liste mit den Massnahmen nach der Frist durchsucht, 
            'sondern in der MassnahmeUndFristListe ...
            Dim fristValue = _listAnonClass_MuF.Find(Function(x) x.ControlName = "cboFrist" & ind And x.AnonymizationText = txtPersonenerkennung.Text)

            ' Find returns Nothing when no entry matches, so the deadline box stays empty instead
            ' of throwing.
            txtFrist.Text = fristValue?.Value

            'beim letzten Listenelement soll die Unterstreichung verschwinden ...
            If _counter = _listAnonClassQ_M.Count - 1 Then
                Me.Line1.Visible = False
            End If
            _counter += 1

            eArgs.EOF = False
            Exit Sub
        End If

        ' Reached once the counter passes the last index, or at once for an empty list, ending the
        ' rows.
        eArgs.EOF = True
        Exit Sub

    End Sub

    ''' <summary>
    ''' Copies the tallest of txtMassnahme, txtFrist and txtPersonenerkennung to the others;
    ''' txtBewertung's own height is never compared.
    ''' </summary>
    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint

        'Höhen aneinander angleichen
        If Me.txtMassnahme.Height >= Me.txtFrist.Height And Me.txtMassnahme.Height >= Me.txtPersonenerkennung.Height Then
            Me.txtPersonenerkennung.Height = Me.txtMassnahme.Height
            Me.txtBewertung.Height = Me.txtMassnahme.Height
            Me.txtFrist.Height = Me.txtMassnahme.Height

        ElseIf Me.txtFrist.Height >= Me.txtMassnahme.Height And Me.txtFrist.Height >= Me.txtPersonenerkennung.Height Then
            Me.txtPersonenerkennung.Height = Me.txtFrist.Height
            Me.txtBewertung.Height = Me.txtFrist.Height
            Me.txtMassnahme.Height = Me.txtFrist.Height

        ElseIf Me.txtPersonenerkennung.Height >= Me.txtMassnahme.Height And Me.txtPersonenerkennung.Height >= Me.txtFrist.Height Then
            Me.txtBewertung.Height = Me.txtPersonenerkennung.Height
            Me.txtMassnahme.Height = Me.txtPersonenerkennung.Height
            Me.txtFrist.Height = Me.txtPersonenerkennung.Height
        End If

    End Sub

End Class
