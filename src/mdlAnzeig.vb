''' <summary>
''' Builds the plain-text report for a gas pipe sizing calculation by turning module-wide results
''' into fixed-width strings and joining them into the Anzeigen text. Anzeige is the entry point. It
''' calls KopfZeile before Verwaltekopf so the padding widths exist, and EiKopf before Formularkopf
''' because each writes Ueb16. Per-row text comes from RErgebnis, which appends to RErgeb1. Strand 0
''' (S1 &lt; 1) starts Anzeigen with the project header and table head, and later strands append to
''' it. State is shared only through public module variables, so callers must set S1, I, a, RM and
''' the calculation arrays first.
''' </summary>
Module mdlAnzeig
    Public Ueb1 As String
    Public Ueb2 As String
    Public Ueb3 As String
    Public Ueb4 As String
    Public Ueb5 As String
    Public Ueb6 As String
    Public Ueb7 As String
    Public Ueb8 As String
    Public Ueb9 As String
    Public Ueb10 As String
    Public Ueb11 As String
    Public Ueb12 As String
    Public Ueb13 As String
    Public Ueb14 As String
    Public Ueb15 As String
    Public Ueb16 As String
    Public Ueb17 As String
    Public Ueb18 As String
    Public Ueb19 As String
    Public Ueb20 As String
    Public Ueb21 As String
    Public Ueb81 As String
    Public Ueb82 As String
    ''' <summary>
    ''' Six-line column header for the result table, built in Formularkopf from Ueb11 to Ueb16.
    ''' </summary>
    Public TabKopf As String
    Public RKopf As String
    Public Ergeb As String
    Public Ergeb1 As String
    Public Ergeb2 As String
    Public Ergeb3 As String
    Public Ergeb4 As String
    Public Ergeb5 As String
    Public Ergeb6 As String
    Public Ergeb7 As String
    Public Ergeb8 As String
    Public Ergeb10 As String
    Public RErgeb As String
    Public RErgeb1 As String
    Public RErgeb2 As String
    Public RErgeb3 As String
    Public RErgeb4 As String
    Public RErgeb6 As String
    Public RErgeb7 As String
    Public RErgeb8 As String
    Public RErgeb9 As String
    Public RWasserz As String
    Public GasAnzeig0 As String
    Dim RAnz As String
    Dim RAnz1 As String
    ' Tabellenkopf      ..........................................................
    Public TStNr As Integer
    Public GruppeBez As String
    Public Rart As String
    Public Druckverlust As String
    Public NZ As String
    Public q As Integer
    Public K As Integer
    Public ii As Integer
    Public Anz1 As Short
    Public Anz2 As Short
    Public Anz3 As Short
    Public Anz4 As Short
    Public Anz5 As Short
    Public Anz6 As Short
    Public Anz7 As Short
    Public Anz8 As Short
    Public Anz9 As Short

    ''' <summary>
    ''' Complete screen text. Anzeige rebuilds it when S1 is 0 and extends it for each later strand.
    ''' </summary>
    Public Anzeigen As String
    Dim Verwaltkopf As String
    Public Formkopf As String
    Dim TabKopf1 As String
    Public Druck As String
    Public FUe1 As String
    Public FUe2 As String
    Public Über As String
    Public ErgebAnzeig As String

    ''' <summary>
    ''' Strand title block for each strand, indexed by S1 (0 to 15) and filled by EiKopf.
    ''' </summary>
    Public RErgeb5(15) As String
    Public ArmGruppe(15) As String
    Public BeZ(7) As String
    Public BeZ1(15, 25) As String
    Public BeZ2(15, 25) As String
    ''' <summary>
    ''' Result section for each strand, indexed by S1. Anzeige also copies it into RAnz.
    ''' </summary>
    Public RAn(15) As String
    Dim mIndex As Integer
    ''' <summary>
    ''' Padding counts. Within this module only slots 20 to 28 are used, all set by GSAbgleichAnz.
    ''' </summary>
    Dim N(30) As Integer
    ''' <summary>
    ''' Padding widths for the project header, computed in KopfZeile and consumed by Verwaltekopf.
    ''' </summary>
    Dim n3(5) As Short


    '------------------------------------------------------------------------------------------------------
    '----------------  VerwaltungKopf ----------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------
    Public Sub VerwaltungKopf()
        NZ = vbCrLf
        CR = vbCr
        ' Reserves the next free file number in DateiNr for later file output.
        DateiNr = FreeFile()
        FUe1 = "zenmerix-p die kleinen Hilfen"
        ' Stores the lengths of selected Persodat entries. The index pairing is irregular, for
        ' example Anz6 takes entry 6 while Anz3 takes entry 8.
        Anz1 = Len(Persodat(3))
        Anz2 = Len(Persodat(5))
        Anz6 = Len(Persodat(6))
        Anz3 = Len(Persodat(8))
        Anz4 = Len(Persodat(10))
        Anz7 = Len(Persodat(11))
        Anz5 = Len(Persodat(13))
    End Sub
    '------------------------------------------------------------------------------------------------------
    '----------------  Tabellekopf ---------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------
    Public Sub Tabellekopf()
        FUe2 = "            Gasleitungen "
        Ueb1 = "Berechnung der Rohrnennweiten für Gasleitungen"
        ' Ueb8 is overwritten with dashes whenever KopfZeile runs after this.
        Ueb8 = "───────────────────────────────────────────────────────────────────────────"
        Ueb9 = "                                                                    ───────"
    End Sub
    '------------------------------------------------------------------------------------------------------
    '----------------  GasrohrKopf --------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------
    Public Sub RohrKopf(ByVal RKopf As String)
        NZ = vbCrLf
        RKopf = Ueb17 & NZ & Ueb21 & NZ & Ueb16 & NZ & Ueb18 & NZ & Ueb21 & NZ
        RKopf = ""
        q = 2
    End Sub
    '------------------------------------------------------------------------------------------------
    '----------------  GasRohrTabelle ----------------------------------------------------------------
    '------------------------------------------------------------------------------------------------
    Public Sub RohrTabTabelle()
        ' Rounds each value half up to two decimals with Int(x*100+0.5)/100. For 3.456 this gives
        ' 345.6+0.5=346.1, Int gives 346, so the result is 3.46. Only the current element (S1, I)
        ' of each array is rounded.
        NZ = vbCrLf
        ' Abrundung der Wärmelast auf 2 Stellen ..................................
        SumWBelast = Int(SumWBelast * 100 + 0.5) / 100
        Volumen(S1, I) = Int(Volumen(S1, I) * 100 + 0.5) / 100
        SumTeilstrckläng(S1, I) = Int(SumTeilstrckläng(S1, I) * 100 + 0.5) / 100
        SumZetha(S1, I) = Int(SumZetha(S1, I) * 100 + 0.5) / 100
        Zetalänge(S1, I) = Int(Zetalänge(S1, I) * 100 + 0.5) / 100
        PjeMeter(S1, I) = Int(PjeMeter(S1, I) * 100 + 0.5) / 100
        Pverbraucht(S1, I) = Int(Pverbraucht(S1, I) * 100 + 0.5) / 100
        ' The meter and flow monitor losses are rounded per strand, so Ergebnis prints two-decimal
        ' values.
        dPgz(S1) = Int(dPgz(S1) * 100 + 0.5) / 100
        dpgs(S1) = Int(dpgs(S1) * 100 + 0.5) / 100
    End Sub
    '------------------------------------------------------------------------------------------------
    '----------------  GasEndErgebnis ----------------------------------------------------------------
    '------------------------------------------------------------------------------------------------
    Public Sub RErgebnis()
        NZ = vbCrLf
        ' LfNr is a running line number that is never reset here. Ergebnis continues the count
        ' after the last pipe row.
        LfNr = LfNr + 1
        ' Each field gets a fixed right-aligned width from {0,n}, so the columns line up under
        ' TabKopf. For example, DN 25 with "#00" in width 5 prints as "   25".
        RErgeb = String.Format("{0,4:#0}", LfNr) & String.Format("{0,4:#0}", TeilstrNr(S1, I)) _
               & String.Format("{0,9:##0.00}", SumWärmelast(S1, I)) & String.Format("{0,7}", BeZ1(S1, I)) _
               & String.Format("{0,6:#0.00}", Volumen(S1, I)) & String.Format("{0,6}", BeZ(L3)) & String.Format("{0,4}", BeZ2(S1, I)) _
               & String.Format("{0,6:#0.00}", teilstrläng(S1, I)) & String.Format("{0,5:#0.0}", SumZetha(S1, I)) & String.Format("{0,6:#0.00}", Zetalänge(S1, I)) _
               & String.Format("{0,5:#00}", DN(S1, I)) & String.Format("{0,7:##0.0}", PjeMeter(S1, I)) & String.Format("{0,7:##0.00}", Pverbraucht(S1, I)) _
               & String.Format("{0,7:##0.0}", PGes) & NZ
        ' Rows accumulate in RErgeb1, which Anzeige later places ahead of the meter and monitor
        ' lines.
        RErgeb1 = RErgeb1 & RErgeb
        RErgeb = ""
    End Sub

    Public Sub Ergebnis()
        ' Total pressure is rounded to two decimals before it goes into the summary line RErgeb4.
        PGes = Int(PGes * 100 + 0.5) / 100
        LfNr = LfNr + 1
        ' The gas meter line takes the next running number after the pipe rows. Its loss is pushed
        ' right by width 25 so it lands in the total column.
        RErgeb2 = String.Format("{0,4}", LfNr, "#0") & String.Format("{0,42}", "          Gaszähler ") _
                & String.Format("{0,4}", GZ) & String.Format("{0,25}", dPgz(S1), "##0.00") & NZ

        LfNr = LfNr + 1
        ' The flow monitor line joins GS with its type letter from GSTyp(RM). Its width is 22
        ' instead of 25 to make room for the two-character type.
        RErgeb3 = String.Format("{0,4}", LfNr, "#0") & String.Format("{0,42}", "Gasströmungswächter ") _
                & String.Format("{0,4}", GS) & String.Format("{0,2}", GSTyp(RM)) & String.Format("{0,22}", dpgs(S1), "#0.00") & NZ

        ' Right-aligns the overall pressure loss at width 77, placing it under the last table
        ' column.
        RErgeb4 = String.Format("{0,77}", PGes, "##0.0") & NZ
    End Sub
    Public Sub RErgebnisTab()

    End Sub
    '-------------------------------------------------------------------------------------------------------------
    '------------------   KopfZeile  --------------------------------------------------------------------
    '-------------------------------------------------------------------------------------------------------------
    Public Sub KopfZeile()
        NZ = vbCrLf
        FUe1 = "zenmerix-p die kleinen Hilfen"
        FUe2 = "            Gasleitungen "
        Ueb8 = "--------------------------------------------------------------------------"
        Ueb81 = "--------------------------------------------------------------------"
        Ueb82 = "===================================================================="
        ' Each entry is the gap left after a field so the next label starts at a fixed column. A
        ' Persodat(0) of length 4 gives 9-4=5 spaces.
        n3(0) = 9 - Len(Persodat(0))
        n3(1) = 18 - Len(Persodat(1))
        n3(2) = 30 - Len(Persodat(4))
        ' Place and postcode share one width of 38, so both lengths are subtracted.
        n3(3) = 38 - (Len(Persodat(5)) + Len(Persodat(6)))
        n3(4) = 36 - (Len(Persodat(10)) + Len(Persodat(11)))
        n3(5) = 31 - Len(Persodat(6))
    End Sub
    '--------------------------------------------------------------------------------------------------------------
    '------------   Verwaltekopf   ------------------------------------------------------------------------------
    '-------------------------------------------------------------------------------------------------------------
    Public Sub Verwaltekopf()
        NZ = vbCrLf
        ' Persodat entries must fit their widths from KopfZeile, since Space rejects a negative
        ' count.
        Verwaltkopf = FUe1 & NZ & Ueb81 & NZ _
                    & "Projekt Nr.: " & Persodat(0) & Space(n3(0)) & Space(3) _
                    & "bearbeitet von: " & Persodat(1) & Space(n3(1)) & Space(3) _
                    & "Datum: " & Persodat(2) & NZ _
                    & "für: " & Persodat(4) & Space(n3(2)) & Persodat(3) & NZ _
                    & "in: " & Persodat(5) & Space(2) & Persodat(6) & Space(n3(3)) _
                    & Persodat(8) & Space(2) & Persodat(7) & NZ _
                    & "Telefon: " & Persodat(9) & NZ _
                    & "B.V.: " & Persodat(10) & Space(2) & Persodat(11) & Space(n3(4)) & Persodat(13) & Space(2) & Persodat(12) & NZ _
                    & "Telefon: " & Persodat(14) & NZ & Ueb82 & NZ & NZ & FUe2 & NZ & Ueb82 & NZ
        Ergeb4 = Druck
    End Sub
    '--------------------------------------------------------------------------------------------------------------
    '-----------    M A I N    A N Z E I T ---------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------
    Public Sub Anzeige()
        ' KopfZeile must run before Verwaltekopf, because Verwaltekopf reads n3.
        KopfZeile()
        Verwaltekopf()
        RohrTabTabelle()
        ' EiKopf stores its strand title in Ueb16 and captures it in RErgeb5(S1). Formularkopf
        ' then reuses Ueb16 for the table separator row, so this order keeps both texts.
        EiKopf()
        Formularkopf()
        ' Builds RErgeb8, the flow monitor balancing section, using Ueb21 from Formularkopf.
        GSAbgleichAnz()

        ' The balancing section RErgeb8 is shown only when the monitor loss GSPGesV exceeds the
        ' calculation pressure RechenDruck(a). The two branches differ only in this.
        If GSPGesV > RechenDruck(a) Then
            ' Strand 0 starts the report with the project header and one table head. The header
            ' follows the strand title here, while later strands put their title first.
            If S1 < 1 Then
                Ergebnis()
                RAn(S1) = RErgeb1 & RErgeb2 & RErgeb3 & Ueb21 & NZ & RErgeb4  ' Bildschirmnanzeige ..............
                RAnz = RAn(S1)
                Anzeigen = Verwaltkopf & RErgeb5(S1) & RErgeb8 & TabKopf & RAnz
            Else
                Ergebnis()
                ' Later strands are separated by two blank lines and carry no repeated column
                ' header.
                RAn(S1) = NZ & NZ & RErgeb5(S1) & RErgeb8 & RErgeb1 & RErgeb2 & RErgeb3 & Ueb21 & NZ & RErgeb4 ' Bildschirmnanzeige ..............
                RAnz = RAn(S1)
                ' Appending relies on Anzeigen still holding the text from earlier strands.
                Anzeigen = Anzeigen & RAnz
            End If
        Else
            If S1 < 1 Then
                Ergebnis()
                RAn(S1) = RErgeb1 & RErgeb2 & RErgeb3 & Ueb21 & NZ & RErgeb4  ' Bildschirmnanzeige ..............
                RAnz = RAn(S1)
                Anzeigen = Verwaltkopf & RErgeb5(S1) & TabKopf & RAnz
            Else
                Ergebnis()
                RAn(S1) = NZ & NZ & RErgeb5(S1) & RErgeb1 & RErgeb2 & RErgeb3 & Ueb21 & NZ & RErgeb4 ' Bildschirmnanzeige ..............
                RAnz = RAn(S1)
                Anzeigen = Anzeigen & RAnz
            End If
        End If
    End Sub
    '--------------------------------------------------------------------------------------------------------
    '------------    FormularKopf  ------------------------------------------------------------------------
    '-------------------------------------------------------------------------------------------------------
    Public Sub Formularkopf()
        Ueb11 = "    │    │       │      │     │Rohrleitung                    │ Druckverlust│  "
        Ueb12 = "    │    │       │      │     │                Sum │     │    │      │      │  "
        Ueb13 = "    │Teil│Belast-│Geräte│Volum│     │   │Länge│Zeta│Äqual│Rohr│      │      │  "
        Ueb14 = " Lf │strk│ ung in│ art  │strom│ Mat │Typ│  l  │ Z  │länge│ DN │pro m │Gesamt│  "
        Ueb15 = " Nr │ Nr │  kW   │      │ m³/h│     │   │  m  │    │  m  │ mm │  Pa  │  Pa  │  "
        ' The separator row overwrites the strand title that EiKopf wrote into Ueb16.
        Ueb16 = " ──-┼-──-┼───────┼──────┼-───-┼-──-─┼──-┼-───-┼-──-┼-───-┼-──-┼-────-┼──────┼──"
        Ueb21 = " ──────────────────────────────────────────────────────────────────────────"
        ' Widens Ueb82 from the 68-character rule set in KopfZeile to 75 characters for the later
        ' report sections.
        Ueb82 = "==========================================================================="
        TabKopf = Ueb11 & NZ & Ueb12 & NZ & Ueb13 & NZ & Ueb14 & NZ & Ueb15 & NZ & Ueb16 & NZ
    End Sub
    '------------------------------------------------------------------------------------------------------
    '-------------------  EiKopf  --------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------
    Public Sub EiKopf()
        ' Rounds the height pressure to two decimals. For 4.256 the driving pressure becomes
        ' 300-4.26=295.74, printed with "000.00" as "295.74".
        Phöhe = Int(Phöhe * 100 + 0.5) / 100
        Dim Antrieb As Single = 300 - Phöhe
        Ueb16 = "Druckverlustberechnung der Gasleitung Strang Nr: " & StrNr.ToString() & NZ
        ' The "000.00" format pads to three integer digits, so 45.5 prints as "045.50".
        Ergeb10 = "Antriebsdruck (300 + Druckgewinn Höhe) :" & Format(Antrieb, "000.00") & " Pa" & NZ
        Ergeb5 = "Gasströmungswächter TYP: " & GS & GSTyp(RM) & " Druckverlust: " & Format(GSPGesV, "#00.00") _
                    & " Pa   Rechendruck:" & Format(RechenDruck(a), "#00.00") & " Pa" & NZ
        ' Combines the strand title, driving pressure and flow monitor line into the block stored
        ' for strand S1.
        RErgeb5(S1) = Ueb16 & Ergeb10 & Ergeb5 & Ueb82 & NZ & NZ
    End Sub
    '-------------------------------------------------------------------------------------------------------------
    '---------------   GSAbgleichAnzeig   ----------------------------------------------------------------------
    '-------------------------------------------------------------------------------------------------------------
    Public Sub GSAbgleichAnz()
        ' Right-aligns the balancing table columns by subtracting the formatted length from a
        ' fixed width. A teillge1 of 3.5 formats as "03.50", which has 5 characters, so 3 spaces
        ' are padded. Values wider than the column give a negative count, which Space rejects.
        N(20) = 8 - Format(teillge1, "00.00").Length
        N(21) = 8 - Format(teillge2, "00.00").Length
        N(22) = 8 - Format(teillge3, "00.00").Length
        ' Rows 0, 1 and 2 of teilstrläng for strand S1 are the 100%, 40% and 10% sections of the
        ' balancing table.
        N(23) = 9 - Format(teilstrläng(S1, 0), "#00.00").Length
        N(24) = 9 - Format(teilstrläng(S1, 1), "#00.00").Length
        N(25) = 9 - Format(teilstrläng(S1, 2), "#00.00").Length

        ' The pressure gain column is 12 wide, so a Pgewinn1 of 1.2 ("01.20") gets 7 leading
        ' spaces.
        N(26) = 12 - Format(Pgewinn1, "#00.00").Length
        N(27) = 12 - Format(Pgewinn2, "#00.00").Length
        N(28) = 12 - Format(Pgewinn3, "#00.00").Length

        ' Gain and pipe loss are rounded to two decimals before they appear in the summary lines.
        GSPGewinn = Int(GSPGewinn * 100 + 0.5) / 100
        GSPRohr = Int(GSPRohr * 100 + 0.5) / 100
        Dim Ueberschrift As String = " Die Länge (L0) der Teilstrecke mit der kleinsten Nennweite wird zu 100% um 1 Nennweite, " & NZ _
                              & "die um 1 Nennweite grössere (L1) zu 40% und die um 2 Nennweiten grössere (L2) um 10%" & NZ _
                              & "angerechnet" & NZ
        Dim Ergeb9 As String = " Druckgewinn: " & Format(GSPGewinn, "#00.00") & " Pa"
        Dim Ergeb7 As String = "Druckverlust - Druckgewinn = " & Format(GSPGesV, "#00.00") & " - " _
                              & Format(GSPGewinn, "#00.00") & NZ & " GS-Druckverlust Rohrleitung: " & Format(GSPRohr, "#00.00") _
                              & " < Rechendruck: " & Format(RechenDruck(a), "#00.00") & " Pa" & NZ _
                              & " %-Länge    von Länge          Druckgewinn " & NZ _
                              & "  100   " & Space(N(23)) & Format(teilstrläng(S1, 0), "#00.00") & Space(N(20)) & Format(teillge1, "00.00") & Space(N(26)) & Format(Pgewinn1, "#00.00") & NZ _
                              & "   40   " & Space(N(24)) & Format(teilstrläng(S1, 1), "#00.00") & Space(N(21)) & Format(teillge2, "00.00") & Space(N(27)) & Format(Pgewinn2, "#00.00") & NZ _
                              & "   10   " & Space(N(25)) & Format(teilstrläng(S1, 2), "#00.00") & Space(N(22)) & Format(teillge3, "00.00") & Space(N(28)) & Format(Pgewinn3, "#00.00") & NZ
        ' The finished section is stored in RErgeb8, and Anzeige includes it only in its first
        ' branch.
        RErgeb8 = Ueberschrift & Ergeb9 & Ergeb7 & Ueb21 & NZ
    End Sub
End Module
