Public Class DruckTests
    Inherits Basis

    <Fact>
    Public Sub Drucken_teilt_einen_langen_Bericht_auf_Seiten_und_stellt_StringToPrint_wieder_her()
        Dim Haupt = Formular(Of frmGasHaupt08)()
        Haupt.txtSehen.Text = String.Join(vbCrLf, Enumerable.Range(1, 150).Select(Function(Z) "Zeile " & Z))
        Dim Vorschau As New Drawing.Printing.PreviewPrintController
        Haupt.PrintDocument1.PrintController = Vorschau
        Bei(Sub() Haupt.mnuDrucken.PerformClick(), Sub(Fenster) Fenster.DialogResult = DialogResult.OK)
        Assert.Equal({"Print"}, Meldungen)
        Assert.True(Vorschau.GetPreviewPageInfo().Length > 1)
        Assert.Equal(Haupt.txtSehen.Text, StringToPrint)
    End Sub

    <Fact>
    Public Sub Seitenansicht_zeigt_PrintDocument1_mit_dem_Bericht()
        Dim Haupt = Formular(Of frmGasHaupt08)()
        Haupt.txtSehen.Text = "Bericht"
        Bei(Sub() Haupt.SeitenToolStripMenuItem.PerformClick())
        Assert.Equal({"Seitenansicht"}, Meldungen)
        Assert.Same(Haupt.PrintDocument1, Haupt.Seitenansicht.Document)
        Assert.Equal("Bericht", StringToPrint)
    End Sub
End Class
