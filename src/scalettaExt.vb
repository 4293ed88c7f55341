''' <summary>
''' The same list as frmScaletta1, for the external screen.
''' </summary>
Public Class scalettaExt
    Private Const DimensioneCarattere As Single = 20

    Private Sub scalettaExt_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        cmdReload_Click(Nothing, Nothing)
    End Sub

    'Ricarica
    Public Sub cmdReload_Click(sender As System.Object, e As System.EventArgs) Handles cmdReload.Click
        CaricaScaletta(lvScaletta, DimensioneCarattere)
    End Sub
End Class
