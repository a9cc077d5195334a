''' <summary>
''' Tests the project-data form and its menu. Weiter checks the fields, copies them into Persodat
''' and opens the main window; Öffnen loads a report file; and frmAnpassen writes Anpasswert, which
''' showing frmVerwaltung reads back into HUB, RO and PB. Dialogs and opened windows are answered
''' through Bei, so Meldungen lists messages and form names in the order they appeared.
''' </summary>
Public Class VerwaltungTests
    Inherits Basis

    <Fact>
    Public Sub Projektdaten_Weiter_füllt_Persodat_der_Reihe_nach_und_öffnet_das_Hauptfenster()
        Dim Verwaltung = Formular(Of frmVerwaltung)()
        Verwaltung.Show()
        ' The date is written with CStr so it uses the current culture's format, since Persodat
        ' must hold the text exactly as entered.
        Dim Eingaben = {"4711", "Meier", CStr(New Date(2026, 12, 1)), "Muster", "Anna", "Hauptstrasse", "12", "Berlin", "10115",
                        "030 1234567", "Bauweg", "3", "Potsdam", "14467", "0331 987654"}
        With Verwaltung
            Dim Felder = {.txtProjektNr, .txtBearbeiter, .txtDatum, .txtName, .txtVorname, .txtStrasse, .txtHsNr, .txtOrt, .txtPLZ,
                          .txtTelefon, .txtBauStr, .txtBauHs, .txtBauOrt, .txtBauPLZ, .txtBauTel}
            For Nr = 0 To 14
                Felder(Nr).Text = Eingaben(Nr)
            Next
            Bei(Sub() .btnWeiter.PerformClick())
        End With
        Assert.Equal({"frmGasHaupt08"}, Meldungen)
        ' Persodat holds all 15 entries in the order of the fields above.
        Assert.Equal(Eingaben, Persodat)
    End Sub

    <Fact>
    Public Sub Projektdaten_weisen_Nummer_Bearbeiter_und_Datum_ab_ein_leeres_Datum_wird_heute()
        Dim Verwaltung = Formular(Of frmVerwaltung)()
        Verwaltung.Show()
        With Verwaltung
            .txtDatum.Text = "kein Datum"
            ' Trace: 1000001 fails the number check; 1000000 passes, and the still empty
            ' Bearbeiter fails; 123 fails as not letters; A1 passes, and the bad date fails; an
            ' empty date is taken as today and the main window opens.
            For Each Schritt In {Tuple.Create(.txtProjektNr, "1000001"), Tuple.Create(.txtProjektNr, "1000000"), Tuple.Create(.txtBearbeiter, "123"),
                                 Tuple.Create(.txtBearbeiter, "A1"), Tuple.Create(.txtDatum, "")}
                Schritt.Item1.Text = Schritt.Item2
                Bei(Sub() .btnWeiter.PerformClick())
            Next
        End With
        Assert.Equal({"Nur Zahlen zwischen 1 und 1000000 eingeben", "Nur Buchstaben eingeben", "Nur Buchstaben eingeben", "Bitte Datum eingeben", "frmGasHaupt08"}, Meldungen)
        Assert.Equal({"1000000", "A1", CStr(Date.Today)}, Persodat.Take(3))
    End Sub

    <Fact>
    Public Sub Öffnen_zeigt_eine_txt_Datei_im_Ergebnisfeld_eine_andere_Endung_nicht()
        File.WriteAllLines("bericht.txt", {"Zeile 1", "Zeile 2"})
        File.WriteAllLines("bericht.dat", {"Zeile 1"})
        Dim Gezeigt As String = Nothing
        Dim Geschlossen = False
        Bei(Sub()
                Formular(Of frmVerwaltung)().Show()
                Formular(Of frmVerwaltung)().ÖffnenToolStripMenuItem.PerformClick()
            End Sub,
            Sub(Fenster)
                If TypeOf Fenster Is frmGasHaupt08 Then
                    Gezeigt = CType(Fenster, frmGasHaupt08).txtSehen.Text
                    ' Während das Hauptfenster offen ist, ist die Datei schon wieder geschlossen.
                    Try
                        ' Opening with FileShare.None succeeds only if the form has already
                        ' released the file.
                        File.Open("bericht.txt", FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
                        Geschlossen = True
                    Catch ex As IOException
                    End Try
                Else
                    Bestätigen(Fenster, Path.Combine(Ordner, "bericht.txt"))
                End If
            End Sub)
        ' The text box shows both lines, each followed by a line break.
        Assert.Equal("Zeile 1" & vbCrLf & "Zeile 2" & vbCrLf, Gezeigt)
        Assert.True(Geschlossen)

        Meldungen.Clear()
        Bei(Sub()
                Formular(Of frmVerwaltung)().Show()
                Formular(Of frmVerwaltung)().ÖffnenToolStripMenuItem.PerformClick()
            End Sub, Sub(Fenster) Bestätigen(Fenster, Path.Combine(Ordner, "bericht.dat")))
        Assert.DoesNotContain("frmGasHaupt08", Meldungen)
        ' For another extension the main window stays closed, and txtSehen holds only the chosen
        ' path.
        Assert.Equal(Path.Combine(Ordner, "bericht.dat"), Formular(Of frmGasHaupt08)().txtSehen.Text)
    End Sub

    <Fact>
    Public Sub Anpassen_rundet_schreibt_Anpasswert_und_Anpasslesen_liest_es_zurück()
        Dim Anpassen = Formular(Of frmAnpassen)()
        Anpassen.Show()
        Anpassen.txtRegLuftdruck.Text = ""
        ' An empty air pressure is rejected before anything is written.
        Bei(Sub() Anpassen.btnFertig.PerformClick())
        Assert.Equal({"Nur Zahlen eingeben"}, Meldungen)
        ' The inputs carry extra digits to show the rounding: 8.456 becomes 8.46, 0.6436 becomes
        ' 0.644, 10.004 becomes 10.0 and 0.7777 becomes 0.778.
        Anpassen.txtBetriebsHeizwert.Text = CStr(8.456)
        Anpassen.txtSpezGewichtGas.Text = CStr(0.6436)
        Anpassen.txtBetriebsHeizwert2.Text = CStr(10.004)
        Anpassen.txtSpezGewichtGas2.Text = CStr(0.7777)
        Anpassen.txtRegLuftdruck.Text = "1013"
        Anpassen.btnFertig.PerformClick()

        ' Clearing the arrays and PB first proves the values come back from the file when
        ' frmVerwaltung is shown.
        Array.Clear(HUB, 0, 3)
        Array.Clear(RO, 0, 3)
        PB = 0
        Formular(Of frmVerwaltung)().Show()
        Assert.Equal({8.46, 0.644, 10.0, 0.778}, {HUB(0), RO(0), HUB(1), RO(1)})
        Assert.Equal(1013, PB)
    End Sub
End Class
