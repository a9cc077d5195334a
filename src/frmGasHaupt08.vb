Imports System.Math
Imports System.Drawing.Printing
Imports System.IO.File
Imports System.Windows.Forms

<Serializable()> Public Class frmGasHaupt08

    ''' <summary>
    ''' Stays 0 until the flow monitor option is checked, which sets it to 1; while it is below 1,
    ''' each click on the next-section button also counts b through Teilstrckenzähler.
    ''' </summary>
    Dim GS1 As Integer

    ''' <summary>
    ''' One PageSettings object shared by the page setup dialog, the print document and the preview,
    ''' so margins chosen in Seite einrichten carry into both printing and preview.
    ''' </summary>
    Private PrintPageSettings As New PageSettings
    Dim Zeile, GasText As String
    Public FileName As String
    '----------------------------------------------------------------------
    'Addieren der Belastungswerte
    '----------------------------------------------------------------------
    Private Sub btnAdd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd1.Click


        ' Only emptiness is checked here; any text, letters included, is accepted as the strand
        ' number.
        If txtStrangNr.Text <> "" Then              ' SEITE 57
            StrNr = txtStrangNr.Text
        Else
            MsgBox("Buchstaben und Zahlen zwischen 1 und 20 eingeben",
                  MsgBoxStyle.Information, "Eingabeberichtigung")
            txtStrangNr.Focus()
            Exit Sub
        End If

        ' The bounds are exclusive and applied to Val's reading of the text: 0.2 fails, 0.3 and
        ' 1000 pass, 1001 fails; an empty box gives Val 0 and fails as well.
        If (IsNumeric(txtBelastungkW.Text)) And (txtBelastungkW.Text <> "") And _
        (Val(txtBelastungkW.Text) > 0.2) And (Val(txtBelastungkW.Text) < 1001) Then
            Wärmebelast(S1, I) = txtBelastungkW.Text
        Else
            MsgBox("Nur Zahlen zwischen 0,2 und 1000 eingeben", MsgBoxStyle.Information, "Eingabeberichtigung")
            txtBelastungkW.Focus()
            Exit Sub
        End If
        AddierkW()

    End Sub

    ''' <summary>
    ''' SumWBelast is reset only by btnNächsterStrang, so SumWärmelast(S1, I) holds the load of
    ''' every section of the strand so far: 10 kW then 15 kW shows 25 at the second section.
    ''' Clicking Add twice for one section adds the value twice while Wärmebelast keeps only the
    ''' last.
    ''' </summary>
    Sub AddierkW()

        SumWBelast += Wärmebelast(S1, I)             ' SEITE 58
        SumWärmelast(S1, I) = SumWBelast
        txtSumBelast.Text = SumWärmelast(S1, I)
        txtBelastungkW.Text = ""
        BeZ1(S1, I) = txtVerbraucher.Text

    End Sub


    '-------------------------------------------------------------------------
    'Weiterleitung der Bemessung
    '-------------------------------------------------------------------------
    Private Sub btnAdd2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd2.Click


        ' At least one of the five material options must be checked before any section field is
        ' read.
        If optStahlrohr.Checked = False And optCuRohr.Checked = False And optKStVerbundrohr.Checked = False And optEdelstahlrohr.Checked = False And optVPErohr.Checked = False Then
            MsgBox("Bitte Rohrmaterial eigeben zB Stahlrohr, CuRohr oder VPERohr", MsgBoxStyle.Information, "Eingabeaufforderung")
            GroupBox2.Focus()
            Exit Sub
        End If

        ' Bounds exclude 0 and 1001, so 1 to 1000 pass, and a fraction such as 0.5 passes too.
        If (IsNumeric(txtTeilstreckeNr.Text)) And (txtTeilstreckeNr.Text <> "") And _
           (Val(txtTeilstreckeNr.Text) > 0) And (Val(txtTeilstreckeNr.Text) < 1001) Then   'SEITE 59
            TeilstrNr(S1, I) = txtTeilstreckeNr.Text
        Else
            MsgBox("Nur Zahlen zwischen 1 und 1000 eingeben", MsgBoxStyle.Information, "Eingabeberichtigung")
            txtTeilstreckeNr.Focus()
            Exit Sub
        End If
        '--------------------------------
        cbLtgArt.Focus()
        '--------------------------------
        If (IsNumeric(txtTeilstreckeLänge.Text)) And (txtTeilstreckeLänge.Text <> "") And _
           (Val(txtTeilstreckeLänge.Text) > 0.1) And (Val(txtTeilstreckeLänge.Text) < 101) Then   'SEITE 59
            ' Lengths must lie above 0.1 and below 101, so 0.1 fails and 100 passes.
            teilstrläng(S1, I) = txtTeilstreckeLänge.Text
        Else
            MsgBox("Nur Zahlen zwischen 0,2 und 100 eingeben", MsgBoxStyle.Information, "Eingabeberichtigung")
            txtTeilstreckeLänge.Focus()
            Exit Sub
        End If
        ' Exclusive bounds -11 and 51 let any height from -10.9 to 50.9 through, negative heights
        ' included.
        If (IsNumeric(txtHöhe.Text)) And (txtHöhe.Text <> "") And _
           (Val(txtHöhe.Text) > -11) And (Val(txtHöhe.Text) < 51) Then   'SEITE 58
            Höhe(S1, I) = txtHöhe.Text
        Else
            MsgBox("Nur Zahlen zwischen -10 und 50 eingeben", MsgBoxStyle.Information, "Eingabeberichtigung")
            txtHöhe.Focus()
            Exit Sub
        End If
        ' The fitting counts below are stored without a section index, so they hold only the
        ' latest section's numbers when Zethawerte runs in addierTlstr. The lower bound -0.9 lets
        ' 0 through.
        If (IsNumeric(txtAbsperrh.Text)) And (txtAbsperrh.Text <> "") And _
           (Val(txtAbsperrh.Text) > -0.9) And (Val(txtAbsperrh.Text) < 10) Then   'SEITE 58
            Absperrh = txtAbsperrh.Text
        Else
            MsgBox("Nur Zahlen zwischen 1 und 9 eingeben", MsgBoxStyle.Information, "Eingabeberichtigung")
            txtAbsperrh.Focus()
            Exit Sub
        End If
        If (IsNumeric(txtEckv.Text)) And (txtEckv.Text <> "") And _
           (Val(txtEckv.Text) > -0.9) And (Val(txtEckv.Text) < 10) Then   'SEITE 58
            Eckv = txtEckv.Text
        Else
            MsgBox("Nur Zahlen zwischen 1 und 9 eingeben", MsgBoxStyle.Information, "Eingabeberichtigung")
            txtEckv.Focus()
            Exit Sub
        End If

        If (IsNumeric(txtBog.Text)) And (txtBog.Text <> "") And _
           (Val(txtBog.Text) > -0.9) And (Val(txtBog.Text) < 51) Then   'SEITE 58
            Bog = txtBog.Text
        Else
            MsgBox("Nur Zahlen zwischen 1 und 50 eingeben", MsgBoxStyle.Information, "Eingabeberichtigung")
            txtBog.Focus()
            Exit Sub
        End If

        If (IsNumeric(txtTStck.Text)) And (txtTStck.Text <> "") And _
           (Val(txtTStck.Text) > -0.9) And (Val(txtTStck.Text) < 21) Then   'SEITE 58
            TStck = txtTStck.Text
        Else
            MsgBox("Nur Zahlen zwischen 1 und 20 eingeben", MsgBoxStyle.Information, "Eingabeberichtigung")
            txtTStck.Focus()
            Exit Sub
        End If
        If (IsNumeric(txtWinkel.Text)) And (txtWinkel.Text <> "") And _
           (Val(txtWinkel.Text) > -0.9) And (Val(txtWinkel.Text) < 21) Then   'SEITE 58
            Winkel = txtWinkel.Text
        Else
            MsgBox("Nur Zahlen zwischen 1und 20 eingeben", MsgBoxStyle.Information, "Eingabeberichtigung")
            txtWinkel.Focus()
            Exit Sub
        End If

        If (IsNumeric(txtRedu.Text)) And (txtRedu.Text <> "") And _
           (Val(txtRedu.Text) > -0.9) And (Val(txtRedu.Text) < 21) Then   'SEITE 58
            Redu = txtRedu.Text
        Else
            MsgBox("Nur Zahlen zwischen 1 und 20 eingeben", MsgBoxStyle.Information, "Eingabeberichtigung")
            txtRedu.Focus()
            Exit Sub
        End If
        'SEITE 59
        GSTeilLng(S1, I) = teilstrläng(S1, I)
        ' Reached only when every check above passed; an earlier failure leaves the fields already
        ' checked stored in their arrays but adds nothing to the length sum.
        addierTlstr()

    End Sub
    ''' <summary>
    ''' Adds the section's length to the strand total, e.g. 4.5 m then 3 m gives 7.5 m, then runs
    ''' Werte, Zethawerte and Belastung in that order, shows the meter option and mirrors the total
    ''' into GSSumLängeTeilstrk. btnNächsterStrang resets the total to 0.
    ''' </summary>
    Sub addierTlstr()

        SumLängeTeilstrk += teilstrläng(S1, I)     ' SEITE 59   - Oder Gebrauchslänge
        txtSumTeilstr.Text = SumLängeTeilstrk
        Werte()
        Zethawerte()
        Belastung()
        rbtnGaszähler.Visible = True
        GSSumLängeTeilstrk = SumLängeTeilstrk

    End Sub

    '--------------------------------------------------------------------
    ' Löschen der Alleingegebenen Daten
    '--------------------------------------------------------------------
    Sub löschen1()


        ' Unlike Löschen, this also clears the strand number and height, so it is meant for the
        ' start of a new strand.
        txtStrangNr.Text = ""                                ' SEITE 57
        txtHöhe.Text = ""
        txtVerbraucher.Text = ""
        cbVerbraucher.SelectedIndex = -1
        txtTeilstreckeNr.Text = ""
        txtTeilstreckeLänge.Text = ""
        txtBelastungkW.Text = ""
        txtAbsperrh.Text = ""
        txtEckv.Text = ""
        txtTStck.Text = ""
        txtRedu.Text = ""
        txtWinkel.Text = ""
        txtBog.Text = ""
        txtSumTeilstr.Text = ""
        txtSumBelast.Text = ""      'SEITE 61
        txtVerbraucher.Focus()

    End Sub
    '----------------------------------------------------------------------
    ' Löschen der Nebeneinandergegebenen Daten
    '----------------------------------------------------------------------
    Sub Löschen()

        ' Strand number and height stay filled, so the next section of the same strand can reuse
        ' them.
        txtVerbraucher.Text = ""
        cbVerbraucher.SelectedIndex = -1
        txtTeilstreckeNr.Text = ""
        txtTeilstreckeLänge.Text = ""
        txtBelastungkW.Text = ""
        txtAbsperrh.Text = ""
        txtEckv.Text = ""
        txtTStck.Text = ""
        txtRedu.Text = ""
        txtWinkel.Text = ""
        txtBog.Text = ""
        txtSumTeilstr.Text = ""
        txtSumBelast.Text = ""            ' SEITE 60
        txtVerbraucher.Focus()

    End Sub
    '-----------------------------------------------------------------------
    'Ausgabe der nächsten Teilstrecke
    '-----------------------------------------------------------------------
    Private Sub btnNächteTeilstrk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNächteTeilstrk.Click

        Löschen()
        I += 1
        ' The material and the line type stay selected, so the next section takes them unless
        ' others are chosen.
        Rohrmat(S1, I) = Rohrmat(S1, I - 1)
        BeZ2(S1, I) = BeZ2(S1, I - 1)
        ' m marks the last section index that Steuerung and GSSteuerung loop up to; n rises
        ' alongside it.
        m += 1
        n += 1
        ' The green colour marks that a meter or flow monitor has been chosen for the sections so
        ' far.
        If rbtnGaszähler.Checked Then
            rbtnGaszähler.BackColor = Color.LightGreen
        End If
        If rbnStrömungswächter.Checked Then rbnStrömungswächter.BackColor = Color.LightGreen
        cbVerbraucher.Select()
        btnNächsterStrang.Visible = True
        ' Once the flow monitor has been checked, GS1 is 1 and no later click in this form counts
        ' b.
        If GS1 < 1 Then
            Teilstrckenzähler()
        End If
    End Sub
    Public Sub Teilstrckenzähler()
        b += 1
    End Sub
    '-------------------------------------------------------------------------
    'Steuerung der Berechnungen
    '-------------------------------------------------------------------------
    Sub Steuerung()
        ' Werte and DruckproMeter run once per strand; the routines in the loop take no arguments
        ' and read the current section through the shared I.
        Werte()                     'SEITE 89 f
        DruckproMeter()


        For I = 0 To m
            RohrDn()
            RohrWahl()
            Widerstandswert()
            ZetaLge()
            RohrWiderstand()        'SEITE 94
            SumGes()
            RohrTabTabelle()
            RErgebnis()
        Next
        ' The strand totals and the second calculation run only after every section has been
        ' processed, and Anzeige then builds Anzeigen from the results.
        SumGes1()
        GSSteuerung()
        Anzeige()               '                             SEITE 74
        ' txtSehen holds the whole report; printing and preview read their text from it.
        txtSehen.Text = Anzeigen
        ' Cleared after display so the next Steuerung call starts with it empty.
        RErgeb1 = ""
    End Sub
    '---------------------------------------------------------------------------------
    'Eingabevorbereitung eines Zweiten Neubaugebäudes  SeiteFlVd
    'Variablen auf Null setzen
    '----------------------------------------------------------------------------------
    Private Sub btnNächsterStrang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNächsterStrang.Click
        '-----------------------------
        löschen1()
        '-----------------------------

        Steuerung()      '   ' SEITE 60



        ' löschen1 and Steuerung above work on the stored arrays of the finished strand; only
        ' afterwards are the counters and sums set back for the next strand.
        I = 0
        n = 0
        m = 0
        RM = 0
        ' RM is set to 0 just before, so this clears GSTyp(0).
        GSTyp(RM) = 0
        SumWBelast = 0
        Wärmebelast(S1, I) = 0
        SumWärmelast(S1, I) = 0
        txtBelastungkW.Text = ""         'SEITE 60
        SumLängeTeilstrk = 0
        txtSumTeilstr.Text = ""
        PGes = 0
        GSPGes = 0
        ' Raising S1 makes the next strand write to fresh rows while the finished strand's entries
        ' stay in their own.
        S1 += 1
        rbtnGaszähler.Checked = False              'Nachrechnen
        ' Must follow the Checked = False line: if the option was checked, unchecking fires its
        ' handler, which paints it green, and this line sets it back to grey.
        rbtnGaszähler.BackColor = Color.LightGray  'S. 87
        rbnStrömungswächter.Checked = False
        ' Same order as for the meter: the handler's green is overwritten here.
        rbnStrömungswächter.BackColor = Color.LightGray
        PVerbrauch = 0
        '----------------------------------------------------------------------
        'Eingabevorbereitung eines Neubaugebäudes  Seite87
        'Variablen auf Null setzen
        '----------------------------------------------------------------------
        txtStrangNr.Focus()
        ' Unchecking fires the CheckedChanged handler of the option that was checked, which leaves
        ' at once, so the new strand starts with no material and RM at 0.
        optStahlrohr.Checked = False
        optCuRohr.Checked = False
        optEdelstahlrohr.Checked = False
        optVPErohr.Checked = False
        optKStVerbundrohr.Checked = False

    End Sub
    Sub GSSteuerung()
        ' Steuerung's loop leaves I one past the last section. GSSumVerbr reads the flow monitor and
        ' meter losses at the last section, so they are stored there.
        I = m
        GSGassicherheit()      '   ' SEITE 60
        GSDruckproMeter()
        Dim Zähler As Integer
        For Zähler = 0 To m
            I = Zähler
            GSWiderstandswert()
            GSZetaLge()
            GSRohrWiderstand()        'SEITE 94
            GSSumGes()
        Next
        GSSumVerbr()
        GSBerechnung()

    End Sub
    '----------------------------------------------------------------------------
    ' Aufruf der Wobbezahlberechnung
    '----------------------------------------------------------------------------
    Private Sub btnWobbez_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWobbez.Click

        ' Wobbezahlberechnen works on the gas index J set by the gas options; each result is
        ' rounded to two decimals by Int(x * 100 + 0.5) / 100, e.g. 11.467 gives Int(1147.2) / 100
        ' = 11.47.
        Wobbezahlberechnen()
        txtBrennwert.Text = Int(HON(J) * 100 + 0.5) / 100
        txtHeizwert.Text = Int(HUN(J) * 100 + 0.5) / 100

        txtHub.Text = Int(HUB(J) * 100 + 0.5) / 100
        txtWobbezahl.Text = Int(WOB * 100 + 0.5) / 100
        '-----------------------------------------
        txtStrangNr.Focus()
        '-----------------------------------------
        GroupBox2.Enabled = True
        GroupBox1.Enabled = True

    End Sub

    '----------------------------------------------------------------------------
    'Auswahl des Gases und Rohrmaterials SEITE 52
    '----------------------------------------------------------------------------
    Private Sub optErdgasH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optErdgasH.CheckedChanged

        ' J = 1 for H gas and 0 for L gas picks the entry of HON, HUN and HUB shown after the
        ' Wobbe calculation.
        If optErdgasH.Checked Then
            J = 1
        End If

    End Sub

    Private Sub optErdgasL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optErdgasL.CheckedChanged

        If optErdgasL.Checked Then
            J = 0
        End If

    End Sub

    ''' <summary>
    ''' Only the checked option acts; the one being unchecked leaves at once. L groups the
    ''' materials: 0 is steel, 1 is copper and stainless steel, 2 is VPE and KST-Verbundrohr. Only
    ''' the two plastic pipes raise RM.
    ''' </summary>
    Private Sub optStahlrohr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStahlrohr.CheckedChanged

        If Not optStahlrohr.Checked Then Exit Sub
        Rohrmat(S1, I) = "St"
        L = 0
        RM += 0
        '---------------------
        ZuVerbraucher()
        '---------------------

    End Sub

    Private Sub optCuRohr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCuRohr.CheckedChanged

        If Not optCuRohr.Checked Then Exit Sub
        Rohrmat(S1, I) = "Cu"
        L = 1
        RM += 0
        '---------------------
        ZuVerbraucher()
        '--------------------

    End Sub

    Private Sub optKStVerbundrohr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optKStVerbundrohr.CheckedChanged

        If Not optKStVerbundrohr.Checked Then Exit Sub
        Rohrmat(S1, I) = "PEv"
        L = 2
        RM += 1
        '--------------------------------
        ZuVerbraucher()
        '-------------------------------
    End Sub

    Private Sub optEdelstahlrohr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEdelstahlrohr.CheckedChanged

        If Not optEdelstahlrohr.Checked Then Exit Sub
        Rohrmat(S1, I) = "ESt"
        L = 1
        RM += 0
        '--------------------------------
        ZuVerbraucher()
        '--------------------------------

    End Sub

    Private Sub optVPErohr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optVPErohr.CheckedChanged

        If Not optVPErohr.Checked Then Exit Sub
        Rohrmat(S1, I) = "VPE"
        L = 2
        RM += 1
        '--------------------------------
        ZuVerbraucher()
        '--------------------------------
    End Sub

    '----------------------------------------------------------------------------------------------
    ' Cursor auf Teilstrecken stellen  SEITE 90
    '-----------------------------------------------------------------------------------------------
    Private Sub btnWeiter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWeiter.Click
        '-----------------------
        txtTeilstreckeNr.Focus()
        '-----------------------
    End Sub
    '-----------------------------------------------------------------------------
    'Zählerauswahl in den Gasleitungsrechnungen
    '-----------------------------------------------------------------------------

    Private Sub rbtnGaszähler_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnGaszähler.CheckedChanged

        ' x1 back to 0 lets Gaszähler run Gaszählergrösse again later; the colour below is set on
        ' checking and unchecking alike.
        If rbtnGaszähler.Checked Then
            x1 = 0
            z0 = 1
            Gaszählergrösse()
        End If
        rbtnGaszähler.BackColor = Color.LightGreen

    End Sub

    Private Sub rbnStrömungswächter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnStrömungswächter.CheckedChanged

        ' Checking the flow monitor sets GS1, which stops the section counting in
        ' btnNächteTeilstrk, and sizes both devices from the shared Volum.
        If rbnStrömungswächter.Checked Then '                     SEITE 91/9
            GS1 = 1
            x1 = 0
            z1 = 1               'SEITE 97
            Strömungssicherung(Volum)
            GasStrömungswächter(Volum)
            txtVerbraucher.Focus()    '------------------------------------
        Else
            txtVerbraucher.Focus()    '------------------------------------
        End If
        rbnStrömungswächter.BackColor = Color.LightGreen

    End Sub
    ''' <summary>
    ''' Runs Gaszählergrösse only while x1 is below 1 and then raises x1, so repeated calls skip it
    ''' until an option handler sets x1 back to 0.
    ''' </summary>
    Public Sub Gaszähler(ByVal Volum)
        If x1 < 1 Then
            Gaszählergrösse()
            x1 += 1
            txtVerbraucher.Focus()
        Else
            txtVerbraucher.Focus()
        End If
    End Sub
    '--------------------------------------------------------------------------------------
    ' Programmende
    '--------------------------------------------------------------------------------------
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        End

    End Sub
    '-------------------------------------------------------------------------------------
    ' Aufrufen der Auswahl der Leitungsarten
    '-------------------------------------------------------------------------------------
    Private Sub AnpassenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnpassenToolStripMenuItem.Click

        frmAnpassen.ShowDialog()

    End Sub

    Private Sub cbLtgArt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbLtgArt.SelectedIndexChanged


        ' Each index stores a short line type code both in the text box and in BeZ2(S1, I); index
        ' -1 or anything above 3 matches no case, so BeZ2 keeps its value, e.g. the one copied
        ' from the previous section.
        Select Case cbLtgArt.SelectedIndex
            Case 0
                txtLtgArt.Text = "EL"
                BeZ2(S1, I) = "EL"
            Case 1
                txtLtgArt.Text = "VT"
                BeZ2(S1, I) = "VT"
            Case 2
                txtLtgArt.Text = "VB"
                BeZ2(S1, I) = "VB"
            Case 3
                txtLtgArt.Text = "AL"
                BeZ2(S1, I) = "AL"

        End Select
        txtTeilstreckeLänge.Focus()

    End Sub

    ''' <summary>
    ''' The order of the items added below must match the index cases in the two
    ''' SelectedIndexChanged handlers, which turn positions into codes.
    ''' </summary>
    Private Sub frmGasHaupt08_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Werte()
        cbLtgArt.Items.Add("Einzelleitung")
        cbLtgArt.Items.Add("Verteilleitung")
        cbLtgArt.Items.Add("Verbrauchsleitung ")
        cbLtgArt.Items.Add("Abzweigleitung ")

        cbVerbraucher.Items.Add("Herd ")
        cbVerbraucher.Items.Add("Durchlaufwasserheizer ")
        cbVerbraucher.Items.Add("Vorratswasserheizer")
        cbVerbraucher.Items.Add("Kombiwasserheizer")
        cbVerbraucher.Items.Add("Heizkessel")
        cbVerbraucher.Items.Add("Raumheizer")
        cbVerbraucher.Items.Add("Warmlufterzeuger")
        cbVerbraucher.Items.Add("Heizstrahler")
        cbVerbraucher.Items.Add("Heizherd")
        cbVerbraucher.Items.Add("Kühlschrank")
        cbVerbraucher.Items.Add("Saunaofen ")
        cbVerbraucher.Items.Add("Wäschetrokner")
        cbVerbraucher.Items.Add("Grill")
        cbVerbraucher.Items.Add("Laterne")
        cbVerbraucher.Items.Add("Brennstoffzellen-Heizgerät")
        cbVerbraucher.Items.Add("Gasbrenner")
        cbVerbraucher.Items.Add("Klein BHKW ")
        cbVerbraucher.Items.Add("Kleintankstelle ")

    End Sub

    Private Sub cbVerbraucher_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbVerbraucher.SelectedIndexChanged

        ' The line type list appears only after a consumer has been chosen.
        cbLtgArt.Visible = True
        ' Löschen sets the index to -1 after emptying the text, which still runs this handler: no
        ' case matches, the text stays empty, and Löschen then moves focus to txtVerbraucher.
        Select Case cbVerbraucher.SelectedIndex
            Case 0
                txtVerbraucher.Text = "H"
            Case 1
                txtVerbraucher.Text = "DWH"
            Case 2
                txtVerbraucher.Text = "VWH"
            Case 3
                txtVerbraucher.Text = "KWH"
            Case 4
                txtVerbraucher.Text = "HK"
            Case 5
                txtVerbraucher.Text = "RH"
            Case 6
                txtVerbraucher.Text = "WLE"
            Case 7
                txtVerbraucher.Text = "HS"
            Case 8
                txtVerbraucher.Text = "HH"
            Case 9
                txtVerbraucher.Text = "KS"
            Case 10
                txtVerbraucher.Text = "SO"
            Case 11
                txtVerbraucher.Text = "WT"
            Case 12
                txtVerbraucher.Text = "G"
            Case 13
                txtVerbraucher.Text = "L"
            Case 14
                txtVerbraucher.Text = "BZ"
            Case 15
                txtVerbraucher.Text = "GB"
            Case 16
                txtVerbraucher.Text = "BHKW"
            Case 17
                txtVerbraucher.Text = "ETS"
        End Select
        txtBelastungkW.Focus()

    End Sub

    Private Sub mnuDrucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDrucken.Click
        Try
            '-----------------------------------------------
            PrintDocument1.DefaultPageSettings = PrintPageSettings
            ' StringToPrint is used up page by page in PrintDocument1_PrintPage, so it is loaded
            ' fresh before each print.
            StringToPrint = txtSehen.Text
            PrintDialog1.Document = PrintDocument1

            ' Display the dialog. This returns DialogResult.OK if the user
            ' clicks OK.
            Dim result As DialogResult = PrintDialog1.ShowDialog()
            If result = DialogResult.OK Then
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Fits as much of the remaining text as the margins allow, prints it and keeps the rest for
    ''' the next page. With 5000 characters of which 3000 fit, page one prints 3000, StringToPrint
    ''' keeps the other 2000 and HasMorePages asks for another page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim chars_fit, lines_fit As Integer
        Dim rect As System.Drawing.RectangleF
        Dim size As System.Drawing.SizeF

        Dim string_format As New StringFormat
        ' Word trimming makes the measurement stop at a word boundary, so a page break does not
        ' cut a word in two.
        string_format.Trimming = _
            StringTrimming.Word

        rect = New System.Drawing.RectangleF( _
            e.MarginBounds.Left, _
            e.MarginBounds.Top, _
            e.MarginBounds.Width, _
            e.MarginBounds.Height)

        ' The measuring area is one line's height shorter than the margin area, which leaves room
        ' below the last measured line.
        size = New System.Drawing.SizeF( _
            e.MarginBounds.Width, _
            e.MarginBounds.Height - _
                PrintFont.GetHeight(e.Graphics))

        e.Graphics.MeasureString(StringToPrint, PrintFont, size, string_format, chars_fit, lines_fit)


        ' An empty StringToPrint gives chars_fit 0, an empty page text and the final-page branch
        ' below.
        Dim page_text As String = StringToPrint.Substring(0, chars_fit)


        e.Graphics.DrawString(page_text, PrintFont,
            Brushes.Black, rect, string_format)


        If chars_fit < StringToPrint.Length Then
            StringToPrint = StringToPrint.Substring(chars_fit)

            e.HasMorePages = True
        Else

            e.HasMorePages = False
            ' Restored so the next preview or print pass starts again from the full report.
            StringToPrint = txtSehen.Text
        End If

    End Sub

    Private Sub SeiteEinrichten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeiteEinrichten.Click

        Try

            ' The dialog edits the shared PrintPageSettings object in place, so its changes reach
            ' printing and preview without being copied back.
            Seiteeinrichtung.PageSettings = PrintPageSettings
            Seiteeinrichtung.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


        ' The exception is caught above, so this line runs after the dialog whatever its result,
        ' and printing is enabled from then on.
        mnuDrucken.Enabled = True


    End Sub

    Private Sub SeitenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitenToolStripMenuItem.Click
        Try
            PrintDocument1.DefaultPageSettings = PrintPageSettings
            StringToPrint = txtSehen.Text
            Seitenansicht.Document = PrintDocument1
            ' The preview's own print button follows Datei → Drucken, so DemoGrenze holds here too.
            For Each Leiste In Seitenansicht.Controls.OfType(Of ToolBar)()
                Leiste.Buttons(0).Enabled = mnuDrucken.Enabled
            Next
            For Each Leiste In Seitenansicht.Controls.OfType(Of ToolStrip)()
                Leiste.Items(0).Enabled = mnuDrucken.Enabled
            Next
            ' Under Mono the preview takes over a status-dialog controller left by Drucken and prints
            ' through it, so it gets a plain one and Drucken gets its own back afterwards.
            Dim Druckweg = PrintDocument1.PrintController
            PrintDocument1.PrintController = New StandardPrintController
            Seitenansicht.ShowDialog()
            PrintDocument1.PrintController = Druckweg
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub Speichern()
    End Sub

    Private Sub SpeichernUnterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernUnterToolStripMenuItem.Click

        ' Only an OK result stores the chosen path in Datei and calls mdlDruckGas.speichern;
        ' cancelling writes nothing.
        With dlgDateiSpeichern
            .AddExtension = True
            .CreatePrompt = False
            .DefaultExt = ".txt"
            .DereferenceLinks = True
            .Filter = "Datei(*.dat)|*.dat|Text(*.txt)|*.txt|Alle Dateien(*.*)|*.*"
            .InitialDirectory = "C:\User\Gas\Dokumente"
            .OverwritePrompt = True
            .RestoreDirectory = True
            .Title = "Speichern unter:"
            If dlgDateiSpeichern.ShowDialog() = DialogResult.OK Then
                Datei = dlgDateiSpeichern.FileName
                mdlDruckGas.speichern()
            End If
        End With

    End Sub
    Dim Datei As String

    ''' <summary>
    ''' Sends focus on to the consumer list only when a strand number exists; choosing a material
    ''' first returns the cursor to the strand number box instead.
    ''' </summary>
    Sub ZuVerbraucher()
        If txtStrangNr.Text <> "" Then
            '--------------------
            cbVerbraucher.Focus()
            '--------------------
        Else
            txtStrangNr.Focus()
            Return
        End If
    End Sub
    Dim Anwendungstitel As String = "Anzeigen"

    Dim p, p1 As Integer
End Class
