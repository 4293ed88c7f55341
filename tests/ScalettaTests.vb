''' <summary>
''' Checks that both list forms fill from scaletta.csv through CaricaScaletta, one row per line,
''' with each line split on ";".
''' </summary>
Public Class ScalettaTests
    Inherits Prova

    <Fact>
    Public Sub OrdineArrivo_ElencaCantantiECanzoniNellOrdineDelFile()
        Dim frm As New frmScaletta1
        frm.Show()
        ' Prova deleted scaletta.csv, so the fill at Load leaves the list empty.
        Assert.Equal(0, frm.lvScaletta.Items.Count)

        File.WriteAllLines(Path.Combine(Documenti, "scaletta.csv"), {"Anna;Volare", "Bruno;Azzurro", "Carla;Vita spericolata"})
        frm.cmdOrdineArrivo.PerformClick()

        ' The first field becomes the item text and the second its first subitem, in file order.
        Assert.Equal({"Anna|Volare", "Bruno|Azzurro", "Carla|Vita spericolata"},
                     frm.lvScaletta.Items.Cast(Of ListViewItem)().Select(Function(v) v.Text & "|" & v.SubItems(1).Text))
    End Sub

    <Fact>
    Public Sub Ricarica_MostraLaScalettaSulloSchermoEsterno()
        Dim frm As New frmScaletta1
        frm.Show()
        File.WriteAllLines(Path.Combine(Documenti, "scaletta.csv"), {"Anna;Volare"})
        frm.cmdSchermoEsterno.PerformClick()
        Dim esterno = Aperto(Of scalettaExt)()
        ' This line is added after scalettaExt has loaded, so only Reload can show it.
        File.AppendAllText(Path.Combine(Documenti, "scaletta.csv"), "Bruno;Azzurro" & vbLf)
        esterno.cmdReload.PerformClick()

        Assert.Equal({"Anna", "Bruno"}, esterno.lvScaletta.Items.Cast(Of ListViewItem)().Select(Function(v) v.Text))
    End Sub
End Class
