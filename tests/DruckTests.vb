''' <summary>
''' Checks the print, preview and save-as menu items of the main window without a real printer. A
''' PreviewPrintController collects pages in memory, and Bei answers the page-setup, print and file
''' dialogs as a user would. Each test first fills txtSehen, because the menus work on that report,
''' and afterwards checks that StringToPrint holds it.
''' </summary>
Public Class DruckTests
    Inherits Basis

    <Fact>
    Public Sub Seite_einrichten_und_Drucken_teilen_einen_langen_Bericht_auf_Seiten_im_Querformat()
        Dim Haupt = Formular(Of frmGasHaupt08)()
        ' 150 lines do not fit on one page, so more than one preview page shows the text was
        ' split.
        Haupt.txtSehen.Text = String.Join(vbCrLf, Enumerable.Range(1, 150).Select(Function(Z) "Zeile " & Z))
        Dim Vorschau As New Drawing.Printing.PreviewPrintController
        Haupt.PrintDocument1.PrintController = Vorschau
        Dim Querformat As New List(Of Boolean)
        AddHandler Haupt.PrintDocument1.PrintPage, Sub(Sender, Seite) Querformat.Add(Seite.PageSettings.Landscape)
        Bei(Sub() Haupt.SeiteEinrichten.PerformClick(),
            Sub(Fenster)
                ' Landscape is chosen in the page-setup dialog, and every printed page must then
                ' report Landscape.
                CType(Fenster.Controls.Find("radio_landscape", True).Single(), RadioButton).Checked = True
                Bestätigen(Fenster)
            End Sub)
        Bei(Sub() Haupt.mnuDrucken.PerformClick(), Sub(Fenster) Bestätigen(Fenster))
        ' Two dialogs are expected: page setup and print.
        Assert.Equal(2, Meldungen.Count)
        Assert.True(Vorschau.GetPreviewPageInfo().Length > 1)
        Assert.All(Querformat, Sub(Quer) Assert.True(Quer))
        Assert.Equal(Haupt.txtSehen.Text, StringToPrint)
    End Sub

    <Fact>
    Public Sub Seitenansicht_zeigt_PrintDocument1_mit_dem_Bericht_ohne_zu_drucken()
        Dim Haupt = Formular(Of frmGasHaupt08)()
        Haupt.txtSehen.Text = "Bericht"
        ' So lässt Drucken unter Mono das Dokument zurück.
        Dim Drucker As New Drawing.Printing.PreviewPrintController
        ' The preview controller is wrapped in a status-dialog controller; after the preview the
        ' document must still use this wrapper and no page may have reached Drucker.
        Dim Druckweg As New PrintControllerWithStatusDialog(Drucker)
        Haupt.PrintDocument1.PrintController = Druckweg
        Bei(Sub() Haupt.SeitenToolStripMenuItem.PerformClick(), Sub(Fenster) CType(Fenster, PrintPreviewDialog).PrintPreviewControl.Refresh())
        Assert.Equal({"Seitenansicht"}, Meldungen)
        Assert.Same(Haupt.PrintDocument1, Haupt.Seitenansicht.Document)
        Assert.Equal("Bericht", StringToPrint)
        Assert.Empty(Drucker.GetPreviewPageInfo())
        Assert.Same(Druckweg, Haupt.PrintDocument1.PrintController)
    End Sub

    <Fact>
    Public Sub Speichern_unter_schreibt_den_Bericht_in_die_gewählte_Datei()
        Dim Haupt = Formular(Of frmGasHaupt08)()
        Haupt.txtSehen.Text = "Bericht" & vbCrLf & "Zeile 2"
        Dim Ziel = Path.Combine(Ordner, "bericht.txt")
        Bei(Sub() Haupt.SpeichernUnterToolStripMenuItem.PerformClick(), Sub(Fenster) Bestätigen(Fenster, Ziel))
        ' The saved file ends with one extra line break after the report.
        Assert.Equal(Haupt.txtSehen.Text & vbCrLf, File.ReadAllText(Ziel))
    End Sub
End Class
