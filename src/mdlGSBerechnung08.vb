' Checks an already sized gas strand against a design pressure, using a design flow based on the
' flow guard. GSGassicherheit runs first for a segment. It sets c and a from RM, and it sets
' GSVolum, dpgs1 and dPgz1. GSWiderstandswert, GSZetaLge, GSDruckproMeter and GSRohrWiderstand
' then recompute the friction factor, fitting length, budget and loss on the diameter held in Dm,
' all addressed by the shared indices S1 and I. GSSumGes and GSSumVerbr build the total that
' GSBerechnung compares with RechenDruck.
Imports System.Math

Module mdlGSBerechnung08
    Public Rgs As Single
    Public dpGA1 As Single
    Public RLgStr As Single
    Public GSproM As Single
    Public GSQmax As Single
    Public GSVerbrauch As Single
    Public GSPVerbrauch As Single
    Public GSVolumen As Single
    Public b1 As Integer 'Druckverlust in Gasgerät
    Public GSLngmax As Single
    Public a As Integer
    Public c As Integer
    Public GSZetlng As Single
    Public GSPGes As Single
    Public GSPGesV As Single
    Public I1 As Integer
    Public GSSumLängeTeilstrk As Single
    Private GSVolum As Single
    Private GSW As Single
    Private GSLtgGes As Single
    Private GSPTeilstrck As Single
    Private GSPhöhe As Single
    Private GSPrst As Single
    Public RM As Integer
    Public GSPGewinn As Single
    Public GSPRohr As Single
    Public Pgewinn1 As Single
    Public Pgewinn2 As Single
    Public Pgewinn3 As Single
    Public teillge1 As Single
    Public teillge2 As Single
    Public teillge3 As Single
    Public RechenDruck(5) As Single
    Public GSTyp(4) As String

    Public dPgz1(15, 15) As Single
    Public dpgs1(15, 15) As Single
    Public fGs(2) As Single
    Public Dm(15, 25) As Single
    Public GSTeilLng(15, 25) As Single
    Private GSPrest(15, 25) As Single

    Public Sub GSWerte()
        'lese Heizwert von Erdgas,9,28 KW/m³,Chun 39,241-39,4009MJ/m³,Chon 43,51-44270MJ/m³ 
        'Dichte 0,57 ,Zetamin 2232 kg/m³, Zetamax 2677 kg/m³,Oberer Gemessrheizwert 12,15KW/m³
        HUB(1) = 8.6
        'lese Heizwert von Propangas,10,8 KW/m3,Chun 93,21MJ/m³,Chon 121,6MJ/m³ Pb=50-57mbar
        'Dichte 1,55 ,Zetamin 430 kg/m³, Zetamax 585 kg/m³
        HUB(2) = 9.13
        PG(0) = 23
        PG(1) = 300
        'lese C³-Wert
        CZ(0) = 0.30652
        CZ(1) = 0.397
        'Erdgas kinematische Viskosität
        VI(0) = 0.0000149
        VI(1) = 0.0000149
        'Propan kinematische Viskosität
        VI(2) = 0.000014
        ROL(1) = 1.2931
        ROL(2) = 1.2013
        RechenDruck(0) = 2300
        RechenDruck(1) = 1400
        fGs(0) = 1.8
        fGs(1) = 1.45
    End Sub
    ''' <summary>
    ''' Works on the stored diameter Dm(S1, I) and on GSVolum from GSGassicherheit, so both must be
    ''' set first. The roughness Kr(L) follows whatever material index L currently holds. The result
    ''' goes to U1(S1, I), not to U.
    ''' </summary>
    Public Sub GSWiderstandswert()
        Dim q As Double
        Dim r As Double
        Kr(0) = 0.15    'Stahl
        Kr(1) = 0.0015  ' Kupfer
        Kr(2) = 0.007   'Kunststoffrohr
        GSW = 353.67766 * GSVolum / (Dm(S1, I) ^ 2)
        W1 = GSW  'Durchschnittliches Volumen für das ganze Leitungsnetz konstant
        RZeta = SumZetha(S1, I) * CZ(1) * (GSW ^ 2) / 2   'CZ(1)=0.397

        'Reynoldszahl V=v1*Dm/vi example:0.57*32.2/14.9
        Dim ReZahl As Single
        ReZahl = Dm(S1, I) * GSW / VI(J) / 1000
        If ReZahl < 2320 Then
            U1(S1, I) = 64 / ReZahl     ' laminar
        Else            ' Turbulent Faktor U nach Colbrook
            q = 0.01
            Do
                ' Colebrook is solved by fixed-point iteration from 0.01. The loop stops once two
                ' passes differ by less than 0.001 percent.
                U1(S1, I) = (1 / (-2 * Math.Log10(2.51 / ReZahl / Math.Sqrt(q) + Kr(L) / 1000 * 0.27 / (Dm(S1, I) / 1000)))) ^ 2
                r = Math.Abs(q / U1(S1, I) - 1)
                q = U1(S1, I)
            Loop Until r < 0.00001
        End If
        RZetha(S1, I) = RZeta
    End Sub

    Public Sub GSZetaLge()
        ' Equivalent fitting length in m: SumZetha divided by the friction factor from
        ' GSWiderstandswert, times the diameter in m, rounded to 0.01. Unlike ZetaLge, it replaces
        ' GSZetlng instead of adding to it.
        Zetalänge(S1, I) = (SumZetha(S1, I) / U1(S1, I)) * (Dm(S1, I) / 1000)
        Zetalänge(S1, I) = Int(Zetalänge(S1, I) * 100 + 0.5) / 100
        GSZetlng = Zetalänge(S1, I)
    End Sub

    Public Sub GSRohrWiderstand()
        Dim R1 As Single
        GSW = 353.67766 * GSVolum / (Dm(S1, I) ^ 2)
        W1 = GSW
        ' 625 times friction factor, flow squared and density, divided by the diameter to the
        ' fifth power after converting mm to cm (100 * Dm / 1000). Multiplied by pipe plus fitting
        ' length, this gives the segment loss. The rest against the GSDruckproMeter budget is
        ' stored with no resizing.
        R1 = 625 * U1(S1, I) * GSVolum * GSVolum * Wicht / ((100 * Dm(S1, I) / 1000) ^ 5)
        GSLtgGes = GSTeilLng(S1, I) + Zetalänge(S1, I)
        GSPVerbrauch = GSLtgGes * R1
        GSPrst = GSPTeilstrck - GSPVerbrauch
        Pverbraucht(S1, I) = GSPVerbrauch
        GSPrest(S1, I) = GSPrst
    End Sub

    Public Sub GSSumGes()
        GSPGes = GSPGes + Pverbraucht(S1, I)
    End Sub

    Public Sub GSDruckproMeter()
        GSPhöhe = fH * Höhe(S1, I)
        ' fH comes from DruckproMeter and a from GSGassicherheit. The divisor adds the fitting length
        ' to the pipe length.
        GSproM = ((RechenDruck(a) - GSPhöhe - dPgz1(S1, I) - dpgs1(S1, I)) / ((GSSumLängeTeilstrk) + GSZetlng))
        GSPTeilstrck = GSproM * GSTeilLng(S1, I)
    End Sub

    Public Sub GSGassicherheit()
        If RM > 0 Then
            c = 1
        Else
            c = 0
        End If
        a = c
        ' The design flow is the nominal flow-guard size times the factor: GSS 2.5 with c = 0
        ' gives 2.5 * 1.8 = 4.5.
        GSVolum = GSS * fGs(c)
        ' For c = 0 this is 50 * 1.8^2 = 162; for c = 1 it is 50 * 1.45^2 = 105.125.
        dpgs1(S1, I) = 50 * (fGs(c) ^ 2)
        ' GZTyp cancels, so the last term is 1 / fGs(c)^2, about 0.31 for c = 0. With b1 = 109 the
        ' meter loss is about 139.31.
        dPgz1(S1, I) = (30 + b1) + (((GZTyp) / (GZTyp * fGs(c))) ^ 2)

    End Sub

    Public Sub GSSumVerbr()
        ' Adds the flow-guard and meter losses once to the running pipe total. Nothing in this
        ' module resets GSPGes, so it starts from whatever it held.
        GSPGesV = GSPGes + dpgs1(S1, I) + dPgz1(S1, I)
        GSPGesV = Int(GSPGesV * 100 + 0.5) / 100
    End Sub

    Public Sub GSBerechnung()
        ' a selects the design pressure. GSGassicherheit sets it from RM, so the last branch
        ' compares against 1400 for a strand with plastic pipe. RM must stay within 0..4 for GSTyp.
        If GSPGesV < RechenDruck(0) And RM < 1 Then
            GSTyp(RM) = " M"
            a = 0
            c = 0
        ElseIf (GSPGesV < RechenDruck(1)) And (RM > 0) Then
            a = 1
            c = 1
            GSTyp(RM) = " K"
        ElseIf (GSPGesV > RechenDruck(a)) Then
            GSTyp(RM) = " K"
            Call GSAbgleich()
        End If
    End Sub

    'Druckverteilung 40% c 40% c 10%
    Public Sub GSAbgleich()
        ' Only the first three segments of strand S1 contribute, with effective factors 0.4, 0.16
        ' and 0.04. Losses of 100, 50 and 20 give 40, 8 and 0.8.
        Pgewinn1 = Pverbraucht(S1, 0) * 0.4
        Pgewinn2 = Pverbraucht(S1, 1) * 0.4 * 0.4
        Pgewinn3 = Pverbraucht(S1, 2) * 0.4 * 0.1
        ' Summed from the unrounded parts, so it can differ slightly from the rounded Pgewinn
        ' values below.
        GSPGewinn = Pverbraucht(S1, 0) * 0.4 + Pverbraucht(S1, 1) * 0.4 * 0.4 + Pverbraucht(S1, 2) * 0.4 * 0.1
        GSPRohr = GSPGesV - GSPGewinn
        Pgewinn1 = Int(Pgewinn1 * 100 + 0.5) / 100
        Pgewinn2 = Int(Pgewinn2 * 100 + 0.5) / 100
        Pgewinn3 = Int(Pgewinn3 * 100 + 0.5) / 100
        ' The length parts use the factors 1, 0.4 and 0.1, not the pressure factors above.
        teillge1 = teilstrläng(S1, 0)
        teillge2 = teilstrläng(S1, 1) * 0.4
        teillge3 = teilstrläng(S1, 2) * 0.1
        teillge1 = Int(teillge1 * 100 + 0.5) / 100
        teillge2 = Int(teillge2 * 100 + 0.5) / 100
        teillge3 = Int(teillge3 * 100 + 0.5) / 100
    End Sub
End Module
