' Evens out a detail row before printing: the taller of txtMassnahme and cboFrist sets the other's
' and txtPlatzhalter's height, with ties taking cboFrist's.
Imports GrapeCity.ActiveReports
Public Class RepSubSubDaten_QB_5
    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint

        'Höhen aneinander angleichen
        If Me.txtMassnahme.Height > Me.cboFrist.Height Then
            Me.txtPlatzhalter.Height = Me.txtMassnahme.Height
            Me.cboFrist.Height = Me.txtMassnahme.Height

        Else
            Me.txtPlatzhalter.Height = Me.cboFrist.Height
            Me.txtMassnahme.Height = Me.cboFrist.Height

        End If

    End Sub
End Class
