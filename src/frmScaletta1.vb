''' <summary>
''' The main list: the singers of the evening from scaletta.csv.
''' </summary>
Public Class frmScaletta1
    Private Const DimensioneCarattere As Single = 12

    Private Sub frmScaletta1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        cmdOrdineArrivo_Click(Nothing, Nothing)
    End Sub

    'Ordine di arrivo
    Public Sub cmdOrdineArrivo_Click(sender As System.Object, e As System.EventArgs) Handles cmdOrdineArrivo.Click
        CaricaScaletta(lvScaletta, DimensioneCarattere)
    End Sub

    Private Sub cmdUtility_Click(sender As System.Object, e As System.EventArgs) Handles cmdUtility.Click
        frmUtility.Show()
    End Sub

    Private Sub cmdSchermoEsterno_Click(sender As System.Object, e As System.EventArgs) Handles cmdSchermoEsterno.Click
        scalettaExt.Show()
    End Sub

    ' The activation screen stays hidden behind this one, so closing it ends the program.
    Private Sub frmScaletta1_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Application.Exit()
    End Sub
End Class
