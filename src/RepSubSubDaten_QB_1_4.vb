''' <summary>
''' Feeds an unbound report from two lists: each M entry becomes one detail row, and its deadline is
''' looked up in the MuF list. FetchData steps _counter through the M list and signals EOF once it
''' passes the end. BeforePrint then gives the row's four text boxes one common height.
''' </summary>
Public Class RepSubSubDaten_QB_1_4

    Private _listAnonClass_M As List(Of AnonymousClassQ)
    Private _listAnonClass_MuF As List(Of AnonymousClassQ)
    ''' <summary>
    ''' Index of the next M entry to emit; it starts at 0 and advances once per fetched row.
    ''' </summary>
    Private _counter As Integer

    Public Sub New(ByVal listAnonClass_M As List(Of AnonymousClassQ), ByVal listAnonClass_MuF As List(Of AnonymousClassQ))

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        _listAnonClass_M = listAnonClass_M
        _listAnonClass_MuF = listAnonClass_MuF


    End Sub

    Private Sub Detail_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        ' EOF = False tells the engine another row follows; an empty M list yields no rows.
        If _counter <= _listAnonClass_M.Count - 1 Then

            txtPersonenerkennung.Text = _listAnonClass_M(_counter).AnonymizationText

            txtBewertung.Text = String.Empty
            txtMassnahme.Text = _listAnonClass_M(_counter).Value

            ' Drops the first 12 characters to get the suffix shared with the matching Frist
            ' control; shorter names throw.
            Dim _name As String = _listAnonClass_M(_counter).ControlName.Substring(12)

            ' Matches both "cboFrist" plus that suffix and the same person text; if nothing
            ' matches, ?. yields Nothing.
            txtFrist.Text = _listAnonClass_MuF.Find(Function(x) x.ControlName = "cboFrist" & _name And x.AnonymizationText = txtPersonenerkennung.Text)?.Value

            ' Hides the separator line on the last row.
            If _counter = _listAnonClass_M.Count - 1 Then
                Line1.Visible = False
            End If

            _counter += 1
            eArgs.EOF = False
        Else
            eArgs.EOF = True
        End If
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.BeforePrint

        ' All boxes take the tallest of Massnahme, Frist and Personenerkennung, and ties go to the
        ' earlier branch; e.g. heights 1, 3, 2 select Frist, so all four become 3.
        If txtMassnahme.Height >= txtFrist.Height And txtMassnahme.Height >= txtPersonenerkennung.Height Then
            txtPersonenerkennung.Height = txtMassnahme.Height
            txtBewertung.Height = txtMassnahme.Height
            txtFrist.Height = txtMassnahme.Height


        ElseIf txtFrist.Height >= txtMassnahme.Height And txtFrist.Height >= txtPersonenerkennung.Height Then
            txtPersonenerkennung.Height = txtFrist.Height
            txtBewertung.Height = txtFrist.Height
            txtMassnahme.Height = txtFrist.Height

        ElseIf txtPersonenerkennung.Height >= txtMassnahme.Height And txtPersonenerkennung.Height >= txtFrist.Height Then
            txtBewertung.Height = txtPersonenerkennung.Height
            txtMassnahme.Height = txtPersonenerkennung.Height
            txtFrist.Height = txtPersonenerkennung.Height

        End If

    End Sub

End Class
