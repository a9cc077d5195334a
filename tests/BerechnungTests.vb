''' <summary>
''' Drives the main gas-pipe window as a user would and checks the calculation behind it.
''' Hauptfenster shows frmVerwaltung first so that Anpasswert is read, then computes the gas values.
''' Teilstrecke and Strang build on that window by filling fields and clicking the add buttons, so
''' the strands a test enters pile up in the shared module arrays (Rohrmat, SumZetha, Volumen, DN
''' and others) that the assertions read. Several tests bypass the window: they set module fields
''' and call the routines directly. Haaland supplies an independent friction factor, and the
''' computed λ must match it within 3 %.
''' </summary>
Public Class BerechnungTests
    Inherits Basis

    ''' <summary>Wie nach den Projektdaten: Anpasswert gelesen, das Hauptfenster offen.</summary>
    Private Function Hauptfenster() As frmGasHaupt08
        ' Showing frmVerwaltung loads the Anpasswert file copied into the working folder into HUB,
        ' RO and PB (see VerwaltungTests), and the later flow figures depend on those values.
        Formular(Of frmVerwaltung)().Show()
        Dim Haupt = Formular(Of frmGasHaupt08)()
        Haupt.Show()
        ' The first click fills the gas-property fields; the same button recomputes them after the
        ' gas type or HUB changes.
        Haupt.btnWobbez.PerformClick()
        Return Haupt
    End Function

    ''' <summary>Gibt eine Teilstrecke ein: Verbraucher, Belastung "+", Leitungsart, Maße und Einzelwiderstände "+".</summary>
    Private Sub Teilstrecke(Haupt As frmGasHaupt08, Verbraucher As Integer, kW As String, Nr As String, Länge As String)
        With Haupt
            .cbVerbraucher.SelectedIndex = Verbraucher
            .txtBelastungkW.Text = kW
            ' btnAdd1 adds the load to the running sum before the section itself is described; in
            ' the strand test, 10 kW plus 24 kW gives a txtSumBelast of 34.
            .btnAdd1.PerformClick()
            .cbLtgArt.SelectedIndex = 1
            ' Every count and size here lies inside the range btnAdd2 accepts, so the click should
            ' raise no message; the strand test checks that Meldungen stays empty.
            For Each Eingabe In {Tuple.Create(.txtTeilstreckeNr, Nr), Tuple.Create(.txtTeilstreckeLänge, Länge), Tuple.Create(.txtHöhe, "2"),
                                 Tuple.Create(.txtAbsperrh, "1"), Tuple.Create(.txtEckv, "0"), Tuple.Create(.txtBog, "2"),
                                 Tuple.Create(.txtTStck, "1"), Tuple.Create(.txtWinkel, "0"), Tuple.Create(.txtRedu, "0")}
                Eingabe.Item1.Text = Eingabe.Item2
            Next
            ' Bei wraps the click, so any message box it opens is recorded and closed instead of
            ' blocking the test.
            Bei(Sub() .btnAdd2.PerformClick())
        End With
    End Sub

    ''' <summary>Beginnt einen Strang: Rohrmaterial, Strang Nr, erste Teilstrecke, Gaszähler und Gasströmungswächter.</summary>
    Private Sub Strang(Haupt As frmGasHaupt08, Material As RadioButton, Nr As String, kW As String, Länge As String)
        ' The material must be chosen before the first section, otherwise btnAdd2 rejects the
        ' section with the pipe-material message.
        Material.Checked = True
        Haupt.txtStrangNr.Text = Nr
        Teilstrecke(Haupt, 4, kW, "1", Länge)
        Haupt.rbtnGaszähler.Checked = True
        ' The flow-monitor option is looked up by name in the control tree rather than through a
        ' form field.
        CType(Haupt.Controls.Find("rbnStrömungswächter", True).Single(), RadioButton).Checked = True
    End Sub

    ''' <summary>λ nach Haaland, das Colebrook auf wenige Prozent trifft.</summary>
    Private Shared Function Haaland(Reynolds As Double, Rauheit As Double, Weite As Double) As Double
        ' Rauheit and Weite enter only as their ratio, so both must use the same unit. Example:
        ' Reynolds 10000 with a smooth pipe gives 6.9/10000 = 0.00069, log10 ≈ -3.161, times -1.8
        ' ≈ 5.690, so λ ≈ 0.0309.
        Return (-1.8 * Math.Log10(6.9 / Reynolds + (Rauheit / Weite / 3.7) ^ 1.11)) ^ -2
    End Function

    <Fact>
    Public Sub Wobbezahl_für_Erdgas_L_und_Erdgas_H()
        Dim Haupt = Hauptfenster()
        ' HUB(0) is overwritten after the window has computed once, so the second click shows
        ' figures derived from 9.5: 9.7, 10.75 and a Wobbe number of 13.43.
        HUB(0) = 9.5
        Haupt.btnWobbez.PerformClick()
        Dim Werte = Function() {Haupt.txtHub.Text, Haupt.txtHeizwert.Text, Haupt.txtBrennwert.Text, Haupt.txtWobbezahl.Text}
        ' CStr makes the expected strings use the same culture decimal separator as the form's
        ' text boxes.
        Assert.Equal({CStr(9.5), CStr(9.7), CStr(10.75), CStr(13.43)}, Werte())
        ' Switching to Erdgas H ignores the 9.5 just set and yields 8.6, the figure the later flow
        ' tests divide by.
        Haupt.optErdgasH.Checked = True
        Haupt.btnWobbez.PerformClick()
        Assert.Equal({CStr(8.6), CStr(8.78), CStr(9.73), CStr(12.16)}, Werte())
    End Sub

    <Fact>
    Public Sub Strang_eingeben_summiert_Belastungen_und_Teilstrecken_mit_Verbraucher_und_Leitungsart()
        Dim Haupt = Hauptfenster()
        Haupt.optStahlrohr.Checked = True
        Haupt.txtStrangNr.Text = "1"
        ' A first consumer of 10 kW is added without a section, so the sums show both loads but
        ' only one section length.
        Haupt.cbVerbraucher.SelectedIndex = 0
        Haupt.txtBelastungkW.Text = "10"
        Haupt.btnAdd1.PerformClick()
        Teilstrecke(Haupt, 4, "24", "1", "10")
        Assert.Empty(Meldungen)
        Assert.Equal({"34", "10"}, {Haupt.txtSumBelast.Text, Haupt.txtSumTeilstr.Text})
        ' The first index is the strand and the second the section; all three codes belong to the
        ' first section of strand 1.
        Assert.Equal({"St", "HK", "VT"}, {Rohrmat(0, 0), BeZ1(0, 0), BeZ2(0, 0)})
        Assert.Equal(5.1, SumZetha(0, 0), 6)
        ' The flow is the summed 34 kW divided by 8.6, about 3.953.
        Assert.Equal(34 / 8.6, Volumen(0, 0), 5)
        Assert.True(Haupt.rbtnGaszähler.Visible)
    End Sub

    <Fact>
    Public Sub Eingaben_außerhalb_der_Grenzen_und_fehlendes_Rohrmaterial_werden_abgewiesen()
        Dim Haupt = Hauptfenster()
        With Haupt
            .txtBelastungkW.Text = "5"
            Bei(Sub() .btnAdd1.PerformClick())
            .txtStrangNr.Text = "1"
            .txtBelastungkW.Text = "1001"
            Bei(Sub() .btnAdd1.PerformClick())
            Bei(Sub() .btnAdd2.PerformClick())
            .optCuRohr.Checked = True
            Dim Felder = {.txtTeilstreckeNr, .txtTeilstreckeLänge, .txtHöhe, .txtAbsperrh, .txtEckv, .txtBog, .txtTStck, .txtWinkel, .txtRedu}
            For Each Feld In Felder
                Feld.Text = "1"
            Next
            Dim Falsch = {"0", "101", "-11", "10", "10", "51", "21", "21", "21"}
            For Nr = 0 To 8
                Felder(Nr).Text = Falsch(Nr)
                Bei(Sub() .btnAdd2.PerformClick())
                Felder(Nr).Text = "1"
            Next
        End With
        Assert.Equal({"Buchstaben und Zahlen zwischen 1 und 20 eingeben", "Nur Zahlen zwischen 0,2 und 1000 eingeben",
                      "Bitte Rohrmaterial eigeben zB Stahlrohr, CuRohr oder VPERohr",
                      "Nur Zahlen zwischen 1 und 1000 eingeben", "Nur Zahlen zwischen 0,2 und 100 eingeben", "Nur Zahlen zwischen -10 und 50 eingeben",
                      "Nur Zahlen zwischen 1 und 9 eingeben", "Nur Zahlen zwischen 1 und 9 eingeben", "Nur Zahlen zwischen 1 und 50 eingeben",
                      "Nur Zahlen zwischen 1 und 20 eingeben", "Nur Zahlen zwischen 1und 20 eingeben", "Nur Zahlen zwischen 1 und 20 eingeben"}, Meldungen)
        Assert.Equal(0, SumWBelast)
        Assert.Equal(0, SumLängeTeilstrk)
    End Sub

    <Fact>
    Public Sub Gaszähler_und_Strömungswächter_nach_dem_Volumenstrom()
        Dim Haupt = Hauptfenster()
        Strang(Haupt, Haupt.optStahlrohr, "1", "34", "10")
        ' The flow of about 3.953 leads to the smallest stages, G 4 and GS 4, padded to a fixed
        ' width.
        Assert.Equal({"G 4  ", "GS 4  "}, {GZ, GS})
        ' Meter loss: 30 + 100 · 3.953 / 36 ≈ 40.98.
        Assert.Equal(30 + 100 * (34 / 8.6) / 36, dPgz(0), 4)
        ' Monitor loss: 50 · (3.953 / 4)² ≈ 48.84.
        Assert.Equal(50 * (34 / 8.6 / 4) ^ 2, dpgs(0), 4)
    End Sub

    <Fact>
    Public Sub Grössenstufen_von_Gaszähler_und_Strömungswächter_und_ihre_Druckverluste()
        Dim Stufen As New List(Of Tuple(Of String, Double, String, Double))
        For Each Strom In {4.0, 8.0, 22.0, 30.0}
            ' Volum, z0 and z1 are module fields the two routines read, so they are set before
            ' each call.
            Volum = Strom
            z0 = 1
            z1 = 1
            Gaszählergrösse()
            Strömungssicherung(Volum)
            Stufen.Add(Tuple.Create(GZ, Math.Round(dPgz(0), 2), GS, Math.Round(dpgs(0), 2)))
        Next
        ' At a flow of 4 the meter loss is 30 + 100 · 4 / 36 ≈ 41.11 and the monitor loss is 50 ·
        ' (4/4)² = 50; flows of 22 and 30 both land on the G 25 / GS 25 stage with equal losses.
        Assert.Equal({Tuple.Create("G 4  ", 41.11, "GS 4  ", 50.0), Tuple.Create("G 10 ", 35.69, "GS 10 ", 32.0),
                      Tuple.Create("G 25 ", 32.11, "GS 25 ", 38.72), Tuple.Create("G 25 ", 32.11, "GS 25 ", 38.72)}, Stufen)
        ' After the last pass Gaszählergrösse has left z0 at 0.
        Assert.Equal(0, z0)
        Volum = 1.6
        z0 = 0
        Gaszählergrösse()
        Strömungssicherung(Volum)
        ' With z0 at 0 the meter still reads G 25, while the monitor follows the 1.6 flow down to
        ' GS 2,5.
        Assert.Equal({"G 25 ", "GS 2,5"}, {GZ, GS})
    End Sub

    <Fact>
    Public Sub Nächster_Strang_zeigt_den_Bericht_und_hängt_den_zweiten_Strang_an()
        Dim Haupt = Hauptfenster()
        Strang(Haupt, Haupt.optStahlrohr, "1", "20", "10")
        ' btnNächteTeilstrk prepares a second section in the same strand; it lands in column 1 of
        ' the section arrays.
        Haupt.btnNächteTeilstrk.PerformClick()
        Teilstrecke(Haupt, 5, "11", "2", "6")
        ' btnNächsterStrang writes the report for strand 1 into txtSehen.
        Bei(Sub() Haupt.btnNächsterStrang.PerformClick())
        Dim Erster = Haupt.txtSehen.Text
        Assert.StartsWith("zenmerix-p die kleinen Hilfen", Erster)
        Assert.True(DN(0, 0) > 0 AndAlso DN(0, 1) > 0)
        Dim Zeilen = Erster.Split({vbCrLf}, StringSplitOptions.None)
        ' The meter row anchors the row checks; the row two above it must contain 10 in the column
        ' format.
        Dim Zähler = Array.FindIndex(Zeilen, Function(Z) Z.Contains("Gaszähler G 2,5"))
        ' Die Zeile zeigt ihre Werte nach den Mustern der Spalten, die laufende Summe gleich dahinter.
        Assert.Contains((10).ToString(" 0.00 "), Zeilen(Zähler - 2))
        ' A fixed row width of 83 characters keeps the report columns aligned.
        Assert.Equal(83, Zeilen(Zähler - 2).Length)
        Dim Letzte = Function(Z As String) CDbl(Z.Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Last())
        ' The running total three rows below the meter row equals the sum of the last figures in
        ' the rows just before, at and after it, to one decimal.
        Assert.Equal(Letzte(Zeilen(Zähler - 1)) + Letzte(Zeilen(Zähler)) + Letzte(Zeilen(Zähler + 1)), Letzte(Zeilen(Zähler + 3)), 1)
        ' Die Strömungswächter-Rechnung nimmt dessen Auslegungsstrom und zählt Wächter und Zähler mit.
        Assert.Equal(SumZetha(0, 0) * 0.397 * (353.67766 * GSS * fGs(0) / Dm(0, 0) ^ 2) ^ 2 / 2, RZetha(0, 0), 3)
        ' This is the Reynolds number at the monitor's design flow; it is used to check U1 against
        ' Haaland within 3 %.
        Dim GSRe = 353.67766 * GSS * fGs(0) / Dm(0, 0) / VI(0) / 1000
        Assert.InRange(U1(0, 0) / Haaland(GSRe, Kr(0), Dm(0, 0)), 0.97, 1.03)
        ' The monitor and meter losses are stored under the strand's last section, column 1.
        Assert.True(dpgs1(0, 1) > 0 AndAlso dPgz1(0, 1) > 0)
        ' GSPGesV is the strand total: the losses of both sections plus the monitor and meter
        ' losses.
        Assert.Equal(Pverbraucht(0, 0) + Pverbraucht(0, 1) + dpgs1(0, 1) + dPgz1(0, 1), GSPGesV, 1)

        ' A second strand in copper; its report must be appended after the first, not replace it.
        Strang(Haupt, Haupt.optCuRohr, "2", "30", "12")
        Bei(Sub() Haupt.btnNächsterStrang.PerformClick())
        Assert.Empty(Meldungen)
        Assert.StartsWith(Erster, Haupt.txtSehen.Text)
        Dim Zweiter = Haupt.txtSehen.Text.Substring(Erster.Length)
        Assert.Contains("Druckverlustberechnung der Gasleitung Strang Nr: 2", Zweiter)
        ' The project header appears only once, in the first strand's report.
        Assert.DoesNotContain("Projekt Nr.:", Zweiter)
        Assert.Contains("Cu", Zweiter)
    End Sub

    <Fact>
    Public Sub RohrWahl_wählt_die_Nennweite_nach_Rohrmaterial()
        ' With 21.25 each material's table gives its own nominal size: 20 for St, 28 for Cu and 25
        ' for the other three.
        D0 = 21.25
        Dim Weiten As New List(Of Integer)
        For Each Material In {"St", "Cu", "ESt", "VPE", "PEv"}
            Rohrmat(0, 0) = Material
            RohrWahl()
            Weiten.Add(DN(0, 0))
        Next
        Assert.Equal({20, 28, 25, 25, 25}, Weiten)
    End Sub

    <Fact>
    Public Sub KorrekturI_nimmt_grössere_Rohre_desselben_Materials_bis_der_Druckverlust_passt()
        ' Werte prepares the values the routines read; Wicht, Volum, the 10 m length and a zeta of
        ' 1 stay the same in all three cases.
        Werte()
        Wicht = 0.8
        Volum = 5
        teilstrläng(0, 0) = 10
        SumZetha(0, 0) = 1
        ' Each case gives a material, J and an allowed loss; a starting D0 of 15 forces the
        ' routines to end on a larger size.
        For Each Fall In {Tuple.Create("St", 0, 50), Tuple.Create("VPE", 1, 50), Tuple.Create("PEv", 0, 200)}
            Rohrmat(0, 0) = Fall.Item1
            J = Fall.Item2
            D0 = 15
            RohrWahl()
            PTeilstrck = Fall.Item3
            ' The routines are called in the same order in every case, after RohrWahl has set the
            ' starting size.
            Widerstandswert()
            ZetaLge()
            RohrWiderstand()
            Assert.True(DN(0, 0) > 15)
            Assert.True(Pverbraucht(0, 0) <= PTeilstrck)
            ' Dm must equal the inner diameter Di(E) of the size that was finally chosen.
            Assert.Equal(Di(E), Dm(0, 0))
            ' Colebrook mit der Rauheit des Materials; Erdgas H hat die Viskosität von Erdgas L.
            Assert.Equal(Dm(0, 0) * W1 / VI(0) / 1000, Re, 0)
            Assert.InRange(U / Haaland(Re, Kr(L), Dm(0, 0)), 0.97, 1.03)
            ' Die Tabelle des Materials gibt knapp unter der gefundenen Weite dieselbe Nennweite.
            Dim Nennweite = DN(0, 0)
            ' Just below the found diameter the table must still give the same nominal size, so
            ' the lookup and the correction agree.
            D0 = Dm(0, 0) - 0.01
            RohrWahl()
            Assert.Equal(Nennweite, DN(0, 0))
        Next
    End Sub

    <Fact>
    Public Sub Strömungswächter_über_1400_Pa_wird_bei_Kunststoffrohr_abgeglichen_auch_wenn_die_letzte_Teilstrecke_aus_Stahl_ist()
        Werte()
        GZTyp = "4"
        a = 0
        RM = 1
        ' GSGassicherheit runs for GZTyp 4 with RM set to 1 before the total loss is set.
        GSGassicherheit()
        GSPGesV = 1800
        ' A GSPGesV of 1800 is above 1400, so GSBerechnung must pick the K type and set
        ' RechenDruck to 1400.
        GSBerechnung()
        Assert.Equal(" K", GSTyp(1))
        Assert.Equal(1400, RechenDruck(a))
    End Sub
End Class
