''' <summary>
''' Shows one quality-aspect text beside a nested subreport built from two control lists, and keeps
''' every column of the row at the same height. The constructor stores the text and both lists. When
''' the report starts, the text box is filled and the nested subreport is created. Before each
''' detail section prints, the heights are evened out.
''' </summary>
Public Class RepSubQualitaetsaspekt_QB_6

    Private _listDialogControl_NiT As List(Of DialogControl) = Nothing
    Private _listDialogControl_MuF As List(Of DialogControl) = Nothing
    Private _text As String


    Public Sub New(ByVal text As String, ByVal listDialogControl_NiT As List(Of DialogControl), ByVal list_DialogControl_MuF As List(Of DialogControl))

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        _listDialogControl_NiT = listDialogControl_NiT
        _listDialogControl_MuF = list_DialogControl_MuF
        _text = text

    End Sub

    Private Sub _ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart

        Try


            Me.txtQualitaetsaspekt.Text = _text

            ' The nested report is created each time this report starts and receives the same list
            ' instances passed to the constructor.
            SubReport1.Report = New RepSubSubDaten_QB_6(_listDialogControl_NiT, _listDialogControl_MuF)
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.BeforePrint

        Try

            ' All four controls take the taller of the text box and subreport heights so the line
            ' boxes span the whole row; e.g. text box 2.0 and subreport 1.5 set all four to 2.0.
            If txtQualitaetsaspekt.Height > SubReport1.Height Then

                SubReport1.Height = txtQualitaetsaspekt.Height
                txtLinien1.Height = txtQualitaetsaspekt.Height
                txtLinien4.Height = txtQualitaetsaspekt.Height

            Else

                txtQualitaetsaspekt.Height = SubReport1.Height
                txtLinien1.Height = SubReport1.Height
                txtLinien4.Height = SubReport1.Height

            End If

        Catch ex As Exception


        End Try

    End Sub
End Class
