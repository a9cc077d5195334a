Imports System.Math


Module mdlGasBerechnungen

    Public Wicht As Double  'Dichte
    Public PLtg As Double
    Private Const Pi As Double = 3.1415972
    Private Const G As Double = 9.80665
    Private Const VI1 As Double = 0.000014      'Propan kinematische Viskosität
    Private Const VI2 As Double = 0.0000149     'Erdgas kinematische Viskosität
    Private Const TG As Single = 273.15         'Normtemperatur in K
    Private Const TE As Single = 11.99          'Eingangstemperatur in C°
    Private Const PG1 As Single = 23            'Druck Propan nach Druckregler
    Private Const PG0 As Single = 9.2         'Druck Erdgas nach Druckregler
    Private Const PLN As Single = 1013.25       'Umgebungsdruck
    Private Const CZ0 As Single = 3.0625        'Zustandszahl
    Private Const CZ1 As Single = 3.97
    Private Const D1 As Single = 0.64            'Dichte Erdgas
    Private Const D2 As Single = 0.64           'Dichte Propan
    Private Const PW As Single = 0          '1 bar (Erdgas)
    Private Const PWI As Single = 1         '20 bar (Propan)
    Private Const CHUN2 As Single = 0.903       'unterer Heizwert
    Public PB As Integer = 1012         'Barometerdruck in mbar
    Public W As Double 'Gasgeschwindigkeit
    Public Q As Double 'Wärmebedarf
    Public Volum As Double   'Gasvolumenstrom
    Public WOB As Double  'Wobbezahl
    Public ZG As Double 'Zustandszahl im Normzustand
    Public J As Integer         'E:TG,1=Erdgas;2=Propangas
    Public K As Integer         'Anzahl der Abzweige
    Public L As Integer         'Rohrmaterial(Stahl,Kupfer...)
    Public L1 As Integer
    Public L3 As Integer
    Public E As Integer         ' Rohrnenndurchmesser
    Public LfNr As String       ' Steigleitungs Nummer
    Public StrNr As String      ' Stockwerk Nummer
    Public LtgGes As Double     ' Gesamtlänge einer Teilstrecke in m
    Public SumZ As Double
    Public RZeta As Double	'Summe  der Einzelwiderstände
    '*******************************************************************************
    ' Einzelwiderstände
    '*******************************************************************************
    Public Absperrh As Integer   'Absperrhahn
    Public Eckv As Integer      'Eckventil
    Public Bog As Integer       'Bogen
    Public TStck As Integer      'T-Stück
    Public ReinT As Integer      'Reihen-T
    Public Winkel As Integer    'Rohrwinkel
    Public Redu As Integer      'Reduzierstück
    '*******************************************************************************
    ' ' Druck
    '*******************************************************************************
    Public Pmeter As Double
    Public PVerbrauch As Double
    Public PGes As Single
    Public PRst As Double       'Restdruck
    Public PFStg As Double  'Fallsteigung, Rohrreibung, Druckerhöhung durch Kelvin
    Public AZ As Double
    Public D0 As Double
    Public Re As Double     'Reynoldzahl
    Public W1 As Double     'durchschnittliches Volumen
    Public U As Double      'Widerstandsbeiwerte
    Public R As Double
    Public SumLängeTeilstrk As Single
    Public SumWBelast As Single
    Public I As Integer = 0
    Public n As Integer = 0
    Public m As Integer = 0
    Public S1 As Integer = 0
    Public b As Integer
    Public z0 As Integer
    Public z1 As Integer
    Public Kr(3) As Double  'Korn-bzw. Rauhigkeitshöhe in mm
    Public Di(25) As Double
    Public DN(15, 25) As Integer
    Public U1(15, 25) As Single
    Public Volumen(15, 25) As Single
    Public LtgArt(15, 25) As String
    Public LtgLänge(15, 25) As Double
    Public FStLtg(15, 25) As Double
    Public LtgGesamt(15, 25) As Double
    Public Zetha(10) As Double '0..Absperrhahn,1..Eckventil,2..Bogen,3...Winkel,4.. T-Stck,5..Reduzierstück
    Public SumZetha(15, 25) As Double  'Summe der Widerstandsbeiwerte
    Public RZetha(15, 25) As Double               'Summe der Einzelwiderstände
    Public VI(2) As Double   'E: SG, 1=Erdgas; 2=Propangas
    Public RO(2) As Double
    Public ROL(2) As Double
    Public PG(2) As Double
    Public CZ(2) As Double
    Public D(2) As Double
    Public Pzuläss(3) As Double 'zulässiger Druckverlust
    Public PArtLtg(4) As String
    Public PArt(4) As Double
    Public PjeMeter(15, 25) As Single   'Druckverlust in mbar pro m (Pj/m)
    Public Pverbraucht(15, 25) As Double 'Druckverlust einer Teilstrecke in mbar
    Public Pgesamt(15, 25) As Double 'Druckverlust einer Teilstrecke einschließlich der Fallsteigung
    Public Prest(15, 25) As Single 'restlicher Druck für die Rohrdimensionerung in mbar
    Public PFSt(25) As Double     'Fallsteigung
    Public CHUN(2) As Double 'unterer Heizwert von E:SG,1=Erdgas,2=Propangas
    Public HUB(2) As Double 'unterer Heizwert von E:SG,1=Erdgas,2=Propangas
    Public HUN(2) As Double
    Public HON(2) As Double
    Public Hbw(2) As Double
    Public Hwt(2) As Double
    Public Hwb(2) As Double
    Public RohrM(15, 25) As Integer
    Public Rohrmat(15, 5) As String
    Public SumTeilstrckläng(15, 50) As Single 'Summe der Teilstrecken für Fallsteigung
    Public SumWärmebelast(15, 50) As Single
    Public Wärmebelast(15, 50) As Single
    Public Höhe(15, 50) As Single
    Public PAntrieb As Single
    Public SumWärmelast(15, 50) As Single
    Public GZ As String
    Public GS As String
    Public TeilstrNr(15, 100) As Integer
    Public teilstrläng(15, 100) As Single
    Public Zetalänge(15, 25) As Single
    Public Phöhe As Single
    Public Zetalnge As Single
    Public PTeilstrck As Single
    Public PTeilstrcke(15, 100) As Single
    Public PZuS As Single
    Public dpgs(15) As Single   'Druckverlust Strömungswächter
    Public dPgz(15) As Single   'Druckverlust Gaszähler
    Public PjMeter As Single
    Public Pgz As Single
    Public Pgs As Single
    Public GZTyp As String
    Public dpGA As Single
    Public fH As Single
    Public GSS As Single
    Public GSteilstrläng(15, 25) As Object
    Public PproM(15, 25) As Single
    Public x1 As Integer

    Public Sub Wobbezahlberechnen()
        'lese Barometerdruck
        PB = 1012
        PG(0) = PG0
        PG(1) = PG1
        CHUN(1) = CHUN2
        CHUN(0) = 0
        'lese Dichtewerte Luft, Erdgas,Propangas
        D(0) = D1
        D(1) = D1
        D(2) = D2
        ' 273.15 / (273.15 + 11.99) * (1012 + 23 - 0) / 1013.25 is about 0.9785, rounded to 0.979.
        ' PG(1) is set to 23 here and to 300 in Werte, so whichever runs later decides the
        ' pressure DruckproMeter also reads.
        ZG = (TG / (TG + TE) * (PB + PG(1) - PW)) / PLN
        ZG = Int(ZG * 1000 + 0.5) / 1000
        'Obere Heizwert für Propan.Gas:09,30KW/M³,Chun 681,09MJ/m³,Chon 753,25MJ/m³
        'Dichte 1,61 Obere Gemesrngsheizwert Zhon=753,64
        '----------------------------------------------------------------------------------
        'Untere Heizwert für Propan.Gas:08,69KW/m³,Chun 8,70MJ/m³
        '----------------------------------------------------------------------------------
        'Untere Heizwert für Erdgas:10,35KW/m3,Chun 37,269-37,4009MJ/m3
        '-----------------------------------------------------------------------------------
        HUN(J) = HUB(J) / ZG
        HON(J) = HUN(J) / CHUN(1)
        'Wobbezahl = Wgas=Upper Calorific Value/ squ. root specific gravity
        WOB = HON(J) / Math.Sqrt(D(J))
    End Sub
    ''' <summary>
    ''' Sets the same values as GSWerte, except that the viscosities come from the module constants.
    ''' </summary>
    Public Sub Werte()
        'lese Heizwert von Erdgas,9,28 KW/m³,Chun 39,241-39,4009MJ/m³,Chon 43,51-44270MJ/m³ 
        'Dichte 0,57 ,Zetamin 2232 kg/m³, Zetamax 2677 kg/m³
        HUB(1) = 8.6
        'lese Heizwert von Propangas,10,8 KW/m3,Chun 93,21MJ/m³,Chon 121,6MJ/m³ Pb=50-57mbar
        'Dichte 1,55 ,Zetamin 430 kg/m³, Zetamax 585 kg/m³
        HUB(2) = 9.13
        PG(0) = 23
        PG(1) = 300
        'lese C³-Wert
        CZ(0) = 0.30652
        CZ(1) = 0.397
        VI(0) = VI2
        VI(1) = VI2
        VI(2) = VI1
        ROL(1) = 1.2931
        ROL(2) = 1.2013
        RechenDruck(0) = 2300
        RechenDruck(1) = 1400
        fGs(0) = 1.8
        fGs(1) = 1.45
    End Sub
    Public Sub DruckproMeter()
        ' The gas-to-air density difference times g gives the pressure change per meter of height,
        ' and Phöhe scales it by the segment's height.
        fH = ((RO(J) - ROL(1)) * G)
        Phöhe = fH * Höhe(S1, I)
        PAntrieb = (PG(1) - Phöhe - dPgz(S1) - dpgs(S1))
        ' The pressure left after height, meter and flow-guard losses of strand S1 is spread over
        ' the strand length plus 10 percent, so SumLängeTeilstrk must be nonzero. The next line
        ' stores whatever PTeilstrck held from the last RohrDn call.
        PjMeter = PAntrieb / ((SumLängeTeilstrk) * 1.1) 'Druck pro Meter berechnen
        PTeilstrcke(S1, I) = PTeilstrck
    End Sub

    Public Sub Belastung()
        Q = SumWärmelast(S1, I)
        ' Heat load divided by the calorific value gives the flow, for example 20 / 8.6 = 2.33 for
        ' natural gas.
        Volum = Q / HUB(J)
        'Berechnung des Gasvolumenstroms(Volumenstrom)
        Volumen(S1, I) = Volum
    End Sub

    Public Sub RohrDn()
        ' Dichte des Gases
        Wicht = RO(J)
        AZ = 5 * RO(J)
        Volum = Volumen(S1, I)
        SumZ = SumZetha(S1, I)

        ' The budget is the segment's share of the per-meter pressure plus the Prest left by the
        ' previous segment of the same strand. The first segment has no predecessor.
        If (I - 1) < 0 Then
            PTeilstrck = (PjMeter * teilstrläng(S1, I))
        Else
            PTeilstrck = (PjMeter * teilstrläng(S1, I)) + Prest(S1, I - 1)
        End If
        ' PjMeter is overwritten with the budget per meter including the carry-over, so the next
        ' segment starts from this raised value. teilstrläng must be nonzero here.
        PjMeter = PTeilstrck / teilstrläng(S1, I)
        ' Solves 625 * flow² * density / d^5 for d, using 70 percent of the per-meter budget, and
        ' rounds the result to 0.01.
        D0 = (625 * Volum * Volum * Wicht * 4 * 1000 / (PjMeter * 0.7)) ^ 0.2  'Rohrnenndurchmesser
        D0 = Int(D0 * 100 + 0.5) / 100
    End Sub

    Public Sub Gaszählergrösse()
        ' Runs only while z0 = 1 and then clears it, so the meter is chosen once. Select Case
        ' takes the first range that matches: 2.5 gives G 4, and 4 also gives G 4 rather than G 6.
        ' A flow of 25 or more matches no case and keeps the earlier GZTyp, GZ, b1 and dPgz.
        If z0 = 1 Then
            Select Case Volum
                Case Is < 2.5
                    GZTyp = 2.5
                    Call Gaszähler1(Volum)
                    GZ = "G 2,5"
                    b1 = 109
                Case 2.5 To 4
                    GZTyp = 4
                    Call Gaszähler1(Volum)
                    GZ = "G 4  "
                    b1 = 109
                Case 4 To 6
                    GZTyp = 6
                    Call Gaszähler1(Volum)
                    GZ = "G 6  "
                    b1 = 109
                Case 6 To 10
                    GZTyp = 10
                    Call Gaszähler2(Volum)
                    GZ = "G 10 "
                    b1 = 173
                Case 10 To 16
                    GZTyp = 16
                    Call Gaszähler2(Volum)
                    GZ = "G 16 "
                    b1 = 173
                Case 16 To 20
                    GZTyp = 20
                    Call Gaszähler2(Volum)
                    GZ = "G 20 "
                    b1 = 173
                Case 20 To 25
                    GZTyp = 25
                    Call Gaszähler3(Volum)
                    GZ = "G 25 "
                    b1 = 173
            End Select
            z0 = 0
        End If
    End Sub

    Public Sub Gaszähler1(ByVal Volum)
        ' 30 plus a term scaled by meter size. For GZTyp 4 and flow 3: 3 / (1.5 * 4)^2 = 0.0833,
        ' times 100, plus 30 gives 38.33. Gaszähler2 and Gaszähler3 differ only in the factor, 160
        ' or 135.
        dPgz(S1) = 30 + 100 * (Volum / ((1.5 * GZTyp) ^ 2))
    End Sub

    Public Sub Gaszähler2(ByVal Volum)
        dPgz(S1) = 30 + 160 * (Volum / ((1.5 * GZTyp) ^ 2))
    End Sub

    Public Sub Gaszähler3(ByVal Volum)
        dPgz(S1) = 30 + 135 * (Volum / ((1.5 * GZTyp) ^ 2))
    End Sub

    Public Sub GasStrömungswächter(ByVal Volum)
        ' GSS is the nominal size chosen just before, so for flows from 0 to 25 the ratio is at
        ' most 1 and the loss at most 50. Flow 2 with GS 2,5 gives 50 * 0.8^2 = 32.
        dpgs(S1) = 50 * ((Volum / GSS) ^ 2)
    End Sub


    Public Sub Strömungssicherung(ByVal Volum)
        ' z1 is not cleared, unlike z0, so the size is chosen again on every call while z1 = 1.
        ' Limit values go to the first matching range.
        If z1 = 1 Then
            Select Case Volum
                Case Is < 1.6
                    GSS = 1.6
                    Call GasStrömungswächter(Volum)
                    GS = "GS 1,6"
                Case 1.6 To 2.5
                    GSS = 2.5
                    Call GasStrömungswächter(Volum)
                    GS = "GS 2,5"
                Case 2.5 To 4
                    GSS = 4
                    Call GasStrömungswächter(Volum)
                    GS = "GS 4  "
                Case 4 To 6
                    GSS = 6
                    Call GasStrömungswächter(Volum)
                    GS = "GS 6  "
                Case 6 To 10
                    GSS = 10
                    Call GasStrömungswächter(Volum)
                    GS = "GS 10 "
                Case 10 To 16
                    GSS = 16
                    Call GasStrömungswächter(Volum)
                    GS = "GS 16 "
                Case 16 To 20
                    GSS = 20
                    Call GasStrömungswächter(Volum)
                    GS = "GS 20 "
                Case 20 To 25
                    GSS = 25
                    Call GasStrömungswächter(Volum)
                    GS = "GS 25 "
            End Select
        End If
    End Sub

    Public Sub Widerstandswert()
        Dim q As Double
        Dim z As Double
        Dim RMat As Integer
        RZeta = RZetha(S1, I)
        Kr(0) = 0.15    'Stahl
        Kr(1) = 0.0015  ' Kupfer
        Kr(2) = 0.007   'Kunststoffrohr
        RMat = L
        ' 353.67766 equals 10^6 * 4 / (3600 * pi), which turns m³/h and mm into m/s. For example,
        ' 2 m³/h in 20 mm gives 1.77 m/s.
        W = 353.67766 * Volum / (Di(E) ^ 2) 'SG: E:=1
        W1 = W  'Durchschnittliches Volumen für das ganze Leitungsnetz konstant
        ' Overwrites the value read from RZetha above, using CZ(1) as the density in the dynamic
        ' pressure.
        RZeta = SumZetha(S1, I) * CZ(1) * (W1 ^ 2) / 2   'CZ(1)=0.397

        'Reynoldszahl V=v1*Dm/vi example:0.57*32.2/14.9
        Re = Di(E) * W1 / VI(J) / 1000
        If Re < 2320 Then
            U = 64 / Re     ' laminar
        Else            ' Turbulent Faktor U nach Colbrook
            z = 0.01
            Do
                ' Fixed-point Colebrook iteration starting at 0.01, with the roughness Kr
                ' converted from mm to m and the relative change checked against 0.00001.
                U = (1 / (-2 * Math.Log10(2.51 / Re / Math.Sqrt(z) + Kr(RMat) / 1000 * 0.27 / (Di(E) / 1000)))) ^ 2
                q = Math.Abs(z / U - 1)
                z = U
            Loop Until q < 0.00001
        End If
        U1(S1, I) = U
        RZetha(S1, I) = RZeta
    End Sub

    Public Sub ZetaLge()
        ' Length of straight pipe with the same loss as the fittings. Because it is added to
        ' GSZetlng, GSZetlng grows with every call, including each resizing pass.
        Zetalänge(S1, I) = (SumZetha(S1, I) / U) * (Di(E) / 1000)
        Zetalänge(S1, I) = Int(Zetalänge(S1, I) * 100 + 0.5) / 100
        Zetalnge = Zetalänge(S1, I)
        GSZetlng += Zetalnge
    End Sub

    Public Sub RohrWiderstand()
        Dim Pj As Single
        ' Darcy-Weisbach loss per meter, U * density * W² / (2 * d) with d in m. It uses W and U
        ' from the last Widerstandswert, so that must run first for the same E.
        Pj = U * Wicht * (W ^ 2) / ((Di(E) / 1000) * 2)
        LtgGes = teilstrläng(S1, I) + Zetalnge
        PVerbrauch = LtgGes * Pj
        PRst = PTeilstrck - PVerbrauch
        ' When the loss exceeds the budget, this recurses through KorrekturI and Rohrkorrektur
        ' with a larger E until the loss fits. The inner pass updates PVerbrauch, PRst and E, so
        ' the lines below store the final pass's values and diameter.
        If PTeilstrck < PVerbrauch Or PRst < 0 Then
            Call KorrekturI()
        End If
        Pverbraucht(S1, I) = PVerbrauch
        Prest(S1, I) = PRst
        PjeMeter(S1, I) = PVerbrauch / LtgGes
        PproM(S1, I) = Pverbraucht(S1, I) / teilstrläng(S1, I)
        Dm(S1, I) = Di(E)
    End Sub
    Public Sub SumGes()
        PGes += Pverbraucht(S1, I)
    End Sub
    Public Sub SumGes1()
        ' Adds the strand's meter and flow-guard losses once; a second call adds them again.
        PGes = ((PGes + dPgz(S1)) + dpgs(S1))
    End Sub
    Public Sub Zethawerte()
        ' Fitting counts times their loss coefficients. The total is added to SumZetha(S1, I), so
        ' calling this twice for one segment doubles it.
        Zetha(0) = Absperrh * 3
        Zetha(1) = Eckv * 7
        Zetha(2) = Bog * 0.4
        Zetha(3) = Winkel * 0.6
        Zetha(4) = TStck * 1.3
        Zetha(5) = Redu * 0.5
        For Nr As Integer = 0 To 5
            SumZetha(S1, I) += Zetha(Nr)
        Next

        ' A segment without fittings gets 0.01, so ZetaLge still yields a small nonzero fitting
        ' length.
        If SumZetha(S1, I) = 0 Then
            SumZetha(S1, I) = 0.01
        End If
    End Sub
    Public Sub KorrekturI()
        ' Both loss checks move E to the next larger diameter index. When called from
        ' RohrWiderstand, the downsizing branch cannot run, because that caller comes here only
        ' when one of the first two conditions holds.
        If PTeilstrck < PVerbrauch Then
            E = E + 1
            Call Rohrkorrektur()
        ElseIf PRst < 0 Then
            E = E + 1
            Call Rohrkorrektur()
        ElseIf PRst > 2 * PVerbrauch Then
            E = E - 1
            Call Rohrkorrektur()
        End If
    End Sub
    Public Sub Rohrkorrektur()
        ' L3 picks the per-material routine and sets L, the index into Kr: cases 1 and 2 share
        ' index 1, and cases 3 and 4 share index 2. Afterwards, resistance, fitting length and
        ' loss are recomputed for the new E.
        Select Case L3
            Case 0
                L = 0   'rohrmat.vb
                Call StDnKorrektur()
            Case 1
                L = 1
                Call CuDnKorrektur()
            Case 2
                L = 1
                Call EStDnKorrektur()
            Case 3
                L = 2
                Call VPEDnKorrektur()
            Case 4
                L = 2
                Call KSTDnKorrektur()
        End Select
        Call Widerstandswert()
        Call ZetaLge()
        Call RohrWiderstand()
    End Sub
End Module
