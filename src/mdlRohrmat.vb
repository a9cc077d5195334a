Option Strict Off
Option Explicit On
Module mdlRohrmat
	''' <summary>
	''' Codes are compared exactly, which is case-sensitive under the default binary comparison. An
	''' unrecognised or empty code matches no branch and leaves L, L3, BeZ and every size result
	''' from the previous call in place. L equals the Kr slot the called sub fills (steel 0, copper
	''' and stainless 1, plastics 2), while L3 gives each of the five materials its own BeZ slot
	''' from 0 to 4.
	''' </summary>
	Sub RohrWahl()
		If Rohrmat(S1, I) = "St" Then
			L = 0
			L3 = 0
			BeZ(L3) = "St" 'Stahlrohr
			Call Stahlrohr()
		ElseIf Rohrmat(S1, I) = "Cu" Then 
			L = 1
			L3 = 1
			BeZ(L3) = "Cu" 'Kupferrohr
			Call CuRohr()
		ElseIf Rohrmat(S1, I) = "ESt" Then 
            L = 1
            L3 = 2
			BeZ(L3) = "ESt" 'Edelstahlrohr
			Call Edelstahlrohr()
		ElseIf Rohrmat(S1, I) = "VPE" Then 
            L = 2
            L3 = 3
			BeZ(L3) = "VPE" 'PE-Rohr
			Call VPERohr()
		ElseIf Rohrmat(S1, I) = "PEv" Then 
			L = 2
            L3 = 4
			BeZ(L3) = "PEv" 'PE-hart/Verbundrohr
			Call PEVerbundrohrPN10()
		End If
	End Sub
	
	''' <summary>
	''' Steel fills Kr(0), RechenDruck(0) and fGs(0) and sets a and c to 0, the same slot index, so
	''' metal pipes share the first slot of RechenDruck and fGs.
	''' </summary>
	Sub Stahlrohr()
    Kr(0) = 0.15
    RechenDruck(0) = 2300
    a = 0 'Stahlrohr
    fGs(0) = 1.8 'Fließgeschwindigkeit
    c = 0
    ' D0 itself is raised to 13 for anything under 11, so later readers of D0 see the raised
    ' value; the size chosen is E = 0 either way, since both values lie below 15.75.
    If D0 < 11 Then
        D0 = 13
    End If
    ' Select Case takes the first matching row and To ranges include both ends, so a D0 exactly on
    ' an upper bound stays in that row: D0 = 21.25 gives E = 1, Di(1) = 21.25 and DN 20. Because
    ' the first row uses a strict <, D0 = 15.75 lands in row 1, not row 0. Only Di(E) is written
    ' and other Di slots keep older values; a D0 above 150 matches no row and leaves E, Di and
    ' DN(S1, I) unchanged.
    Select Case D0
        'Tabelle mit Stahlrohr Innen- und Nennweiten
        Case Is < 15.75
            E = 0
            Di(0) = 15.75
            DN(S1, I) = 15
        Case 15.75 To 21.25
            Di(1) = 21.25
            DN(S1, I) = 20
            E = 1
        Case 21.25 To 27.2
            Di(2) = 27.2
            DN(S1, I) = 25
            E = 2
        Case 27.2 To 35.75
            Di(3) = 35.75
            DN(S1, I) = 32
            E = 3
        Case 35.75 To 39.5
            Di(4) = 39.5
            DN(S1, I) = 40
            E = 4
        Case 39.5 To 41.8
            Di(5) = 41.8
            DN(S1, I) = 41
            E = 5
        Case 41.8 To 45.8
            Di(6) = 45.8
            DN(S1, I) = 50
            E = 6
        Case 45.8 To 51.5
            Di(7) = 51.5
            DN(S1, I) = 57
            E = 7
        Case 51.5 To 57.5
            Di(8) = 57.5
            DN(S1, I) = 64
            E = 8
        Case 57.5 To 64.0#
            Di(9) = 64.0#
            DN(S1, I) = 70
            E = 9
        Case 64.0# To 70.3
            Di(10) = 70.3
            DN(S1, I) = 76
            E = 10
        Case 70.3 To 76.5
            Di(11) = 76.5
            DN(S1, I) = 80
            E = 11
        Case 76.5 To 82.5
            Di(12) = 82.5
            DN(S1, I) = 88
            E = 12
        Case 82.5 To 88.0#
            Di(13) = 88.0#
            DN(S1, I) = 95
            E = 13
        Case 88.0# To 100.5
            Di(14) = 100.5
            DN(S1, I) = 100
            E = 14
        Case 100.5 To 125.0#
            Di(15) = 125.0#
            DN(S1, I) = 125
            E = 15
        Case 125.0# To 150.0#
            Di(16) = 150.0#
            DN(S1, I) = 150
            E = 16
    End Select
	End Sub
	
	''' <summary>
	''' Copper writes Kr(1) but, like steel, uses slot 0 of RechenDruck and fGs with a = c = 0;
	''' Edelstahlrohr writes these same values.
	''' </summary>
	Sub CuRohr()
    Kr(1) = 0.0015
    RechenDruck(0) = 2300
    a = 0 'Stahlrohr
    fGs(0) = 1.8 'Fließgeschwindigkeit
    c = 0
    ' Raising D0 to 11 still falls in the < 13 row, so it only changes the D0 that later code
    ' reads.
    If D0 < 11 Then
        D0 = 11
    End If
    Select Case D0
        'Tabelle der Innen- und Nennweiten für Kupfer
        Case Is < 13.0#
            E = 0
            Di(0) = 13.0#
            DN(S1, I) = 15
        Case 13.0# To 16.0#
            Di(1) = 16.0#
            DN(S1, I) = 18
            E = 1
        Case 16.0# To 19.0#
            Di(2) = 19.0#
            DN(S1, I) = 22
            E = 2
        Case 19.0# To 25.0#
            Di(3) = 25.0#
            DN(S1, I) = 28
            E = 3
        Case 25.0# To 32.0#
            Di(4) = 32.0#
            DN(S1, I) = 35
            E = 4
        Case 32.0# To 39.0#
            Di(5) = 39.0#
            DN(S1, I) = 42
            E = 5
        Case 39.0# To 50.0#
            Di(6) = 50.0#
            DN(S1, I) = 54
            E = 6
        Case 50.0# To 60.0#
            Di(7) = 60.0#
            DN(S1, I) = 64
            E = 7
        Case 60.0# To 72.1
            Di(8) = 72.1
            DN(S1, I) = 76
            E = 8
        ' The previous row reaches 72.1, above this row's 72.0 start, so D0 = 72.05 is taken by
        ' row 8 (Di 72.1, DN 76). This row only receives values above 72.1 up to 76.
        Case 72.0# To 76.0#
            Di(9) = 76.0#
            DN(S1, I) = 80
            E = 9
        Case 76.0# To 84.9
            Di(10) = 84.9
            DN(S1, I) = 89
            E = 10
        Case 84.9 To 95.0#
            Di(11) = 95.0#
            DN(S1, I) = 100
            E = 11
    End Select
	End Sub
	
	''' <summary>
	''' Plastic pipes fill Kr(2) and slot 1 of RechenDruck and fGs, with a = c = 1. D0 is not
	''' clamped here, so a zero or negative D0 simply falls into row 0.
	''' </summary>
	Sub VPERohr()
    Kr(2) = 0.007
    RechenDruck(1) = 1400
    a = 1 'VPE-Rohr
    fGs(1) = 1.45 'Fließgeschwindigkeit
    c = 1
    Select Case D0
        'Tabelle der VPE-Rohr Innen- und Nennweiten für PN2,5
        Case Is <= 14.4
            Di(0) = 14.4
            E = 0
            DN(S1, I) = 15
        Case 14.4 To 18.0#
            Di(1) = 18.0#
            E = 1
            DN(S1, I) = 20
        Case 18.0# To 23.2
            Di(2) = 23.2
            E = 2
            DN(S1, I) = 25
        Case 23.2 To 29.0#
            Di(3) = 29.0#
            E = 3
            DN(S1, I) = 32
        Case 29.0# To 36.2
            Di(4) = 36.2
            E = 4
            DN(S1, I) = 40
        Case 36.2 To 45.6
            Di(5) = 45.6
            E = 5
            DN(S1, I) = 50
    End Select
	End Sub
	
	''' <summary>
	''' Stainless steel shares copper's roughness slot Kr(1) and its value, and its first two rows
	''' match copper's, but from 16 upward its Di steps and DN values differ. No lower clamp is
	''' applied to D0.
	''' </summary>
	Sub Edelstahlrohr()
    Kr(1) = 0.0015
    RechenDruck(0) = 2300
    a = 0 'Stahlrohr
    fGs(0) = 1.8 'Fließgeschwindigkeit
    c = 0
    Select Case D0
        'Tabelle der Innen- und Nennweiten für Edelstahlrohr
        Case Is < 13.0#
            Di(0) = 13.0#
            E = 0
            DN(S1, I) = 15
        Case 13.0# To 16.0#
            Di(1) = 16.0#
            E = 1
            DN(S1, I) = 18
        Case 16.0# To 19.6
            Di(2) = 19.6
            E = 2
            DN(S1, I) = 20
        Case 19.6 To 25.6
            Di(3) = 25.6
            E = 3
            DN(S1, I) = 25
        Case 25.6 To 32.0#
            Di(4) = 32.0#
            E = 4
            DN(S1, I) = 32
        Case 32.0# To 39.0#
            Di(5) = 39.0#
            E = 5
            DN(S1, I) = 40
        Case 39.0# To 51.0#
            Di(6) = 51.0#
            E = 6
            DN(S1, I) = 50
        Case 51.0# To 72.1
            Di(7) = 72.1
            E = 7
            DN(S1, I) = 65
        Case 72.1 To 84.9
            Di(8) = 84.9
            E = 8
            DN(S1, I) = 80
        Case 84.9 To 104.0#
            Di(9) = 104.0#
            E = 9
            DN(S1, I) = 100
    End Select
	End Sub
	
	''' <summary>
	''' Fills the same Kr(2), RechenDruck(1), fGs(1), a and c values as VPERohr but uses its own
	''' wider table reaching 147.2.
	''' </summary>
	Sub PEVerbundrohrPN10()
    Kr(2) = 0.007
    RechenDruck(1) = 1400
    a = 1 'VPE-Rohr
    fGs(1) = 1.45 'Fließgeschwindigkeit
    c = 1
    Select Case D0
        'Tabelle der Innen- und Nennweiten für VPE-ROhr/PE-Rohr
        Case Is < 16.0#
            Di(0) = 16.0#
            E = 0
            DN(S1, I) = 15
        Case 16.0# To 20.4
            Di(1) = 20.4
            E = 1
            DN(S1, I) = 20
        Case 20.4 To 26.0#
            ' The row covers D0 up to 26.0 but stores Di 26.02, the same value KSTDnKorrektur
            ' writes for E = 2, so both paths agree.
            Di(2) = 26.02
            E = 2
            DN(S1, I) = 25
        Case 26.0# To 32.6
            Di(3) = 32.6
            E = 3
            DN(S1, I) = 32
        Case 32.6 To 40.8
            Di(4) = 40.8
            E = 4
            DN(S1, I) = 40
        Case 40.8 To 51.4
            Di(5) = 51.4
            E = 5
            DN(S1, I) = 50
        Case 51.4 To 61.2
            Di(6) = 61.2
            E = 6
            DN(S1, I) = 65
        Case 61.2 To 73.8
            Di(7) = 73.8
            E = 7
            DN(S1, I) = 80
        Case 73.8 To 102.2
            Di(8) = 102.2
            E = 8
            DN(S1, I) = 100
        Case 102.2 To 130.8
            Di(9) = 130.8
            E = 9
            DN(S1, I) = 125
        Case 130.8 To 147.2
            Di(10) = 147.2
            E = 10
            DN(S1, I) = 150
    End Select
	End Sub
	
	''' <summary>
	''' Rewrites Di(E) and DN(S1, I) from E using the steel table of Stahlrohr, so a caller that
	''' changes E directly gets matching sizes. An E outside 0 to 16 leaves both untouched, and Kr,
	''' fGs and the other material values are never touched here.
	''' </summary>
	Sub StDnKorrektur()
    Select Case E
        Case 0
            Di(0) = 15.75
            DN(S1, I) = 15
        Case 1
            Di(1) = 21.25
            DN(S1, I) = 20
        Case 2
            Di(2) = 27.2
            DN(S1, I) = 25
        Case 3
            Di(3) = 35.75
            DN(S1, I) = 32
        Case 4
            Di(4) = 39.5
            DN(S1, I) = 40
        Case 5
            Di(5) = 41.8
            DN(S1, I) = 41
        Case 6
            Di(6) = 45.8
            DN(S1, I) = 50
        Case 7
            Di(7) = 51.5
            DN(S1, I) = 57
        Case 8
            Di(8) = 57.5
            DN(S1, I) = 64
        Case 9
            Di(9) = 64.0#
            DN(S1, I) = 70
        Case 10
            Di(10) = 70.3
            DN(S1, I) = 76
        Case 11
            Di(11) = 76.5
            DN(S1, I) = 80
        Case 12
            Di(12) = 82.5
            DN(S1, I) = 88
        Case 13
            Di(13) = 88.0#
            DN(S1, I) = 95
        Case 14
            Di(14) = 100.5
            DN(S1, I) = 100
        Case 15
            Di(15) = 125.0#
            DN(S1, I) = 125
        Case 16
            Di(16) = 150.0#
            DN(S1, I) = 150
    End Select
	End Sub
	
	''' <summary>
	''' Copper counterpart of StDnKorrektur, using CuRohr's values for E from 0 to 11; for example,
	''' E = 8 gives Di 72.1 and DN 76.
	''' </summary>
	Sub CuDnKorrektur()
    Select Case E
        Case 0
            Di(0) = 13.0#
            DN(S1, I) = 15
        Case 1
            Di(1) = 16.0#
            DN(S1, I) = 18
        Case 2
            Di(2) = 19.0#
            DN(S1, I) = 22
        Case 3
            Di(3) = 25.0#
            DN(S1, I) = 28
        Case 4
            Di(4) = 32.0#
            DN(S1, I) = 35
        Case 5
            Di(5) = 39.0#
            DN(S1, I) = 42
        Case 6
            Di(6) = 50.0#
            DN(S1, I) = 54
        Case 7
            Di(7) = 60.0#
            DN(S1, I) = 64
        Case 8
            Di(8) = 72.1
            DN(S1, I) = 76
        Case 9
            Di(9) = 76.0#
            DN(S1, I) = 80
        Case 10
            Di(10) = 84.9
            DN(S1, I) = 89
        Case 11
            Di(11) = 95.0#
            DN(S1, I) = 100
    End Select
	End Sub
	
	''' <summary>
	''' Mirrors Edelstahlrohr's table for E from 0 to 9; any other E writes nothing.
	''' </summary>
	Sub EStDnKorrektur()
    Select Case E
        Case 0
            Di(0) = 13.0#
            DN(S1, I) = 15
        Case 1
            Di(1) = 16.0#
            DN(S1, I) = 18
        Case 2
            Di(2) = 19.6
            DN(S1, I) = 20
        Case 3
            Di(3) = 25.6
            DN(S1, I) = 25
        Case 4
            Di(4) = 32.0#
            DN(S1, I) = 32
        Case 5
            Di(5) = 39.0#
            DN(S1, I) = 40
        Case 6
            Di(6) = 51.0#
            DN(S1, I) = 50
        Case 7
            Di(7) = 72.1
            DN(S1, I) = 65
        Case 8
            Di(8) = 84.9
            DN(S1, I) = 80
        Case 9
            Di(9) = 104.0#
            DN(S1, I) = 100
    End Select
	End Sub
	
	''' <summary>
	''' Mirrors VPERohr's PN 2.5 table for E from 0 to 5; an E of 6 or higher, valid for other
	''' materials, leaves Di and DN as they were.
	''' </summary>
	Sub VPEDnKorrektur()
    Select Case E
        Case 0
            Di(0) = 14.4
            DN(S1, I) = 15
        Case 1
            Di(1) = 18.0#
            DN(S1, I) = 20
        Case 2
            Di(2) = 23.2
            DN(S1, I) = 25
        Case 3
            Di(3) = 29.0#
            DN(S1, I) = 32
        Case 4
            Di(4) = 36.2
            DN(S1, I) = 40
        Case 5
            Di(5) = 45.6
            DN(S1, I) = 50
    End Select
	End Sub
	
	''' <summary>
	''' Holds the values of PEVerbundrohrPN10 for E from 0 to 10, so it is the matching correction
	''' for the PEv code, not for VPE.
	''' </summary>
	Sub KSTDnKorrektur()
    Select Case E
        Case 0
            Di(0) = 16.0#
            DN(S1, I) = 15
        Case 1
            Di(1) = 20.4
            DN(S1, I) = 20
        Case 2
            Di(2) = 26.02
            DN(S1, I) = 25
        Case 3
            Di(3) = 32.6
            DN(S1, I) = 32
        Case 4
            Di(4) = 40.8
            DN(S1, I) = 40
        Case 5
            Di(5) = 51.4
            DN(S1, I) = 50
        Case 6
            Di(6) = 61.2
            DN(S1, I) = 65
        Case 7
            Di(7) = 73.8
            DN(S1, I) = 80
        Case 8
            Di(8) = 102.2
            DN(S1, I) = 100
        Case 9
            Di(9) = 130.8
            DN(S1, I) = 125
        Case 10
            Di(10) = 147.2
            DN(S1, I) = 150
    End Select
	End Sub
End Module
