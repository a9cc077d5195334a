Option Strict Off
Option Explicit On
Module mdlDruckGas
	
	' Benötigt für die Seitennummerierung
	Public J5, L2, Ze, J3 As Integer
	
	' Benötigt in Fkt. Seite(x)druck
	Public FUe1 As String 'Formatüberschrift 1
	Public Ueb1, Ueb2, Ueb3, Ueb4, Ueb5, Ueb6, Ueb7, Ueb8, Ueb9, NZ, CR, Zeile As String
	'Benötigt für die Druckvorbereitung
    Public DruckText, Ueber1, Techkopf, Ansicht As String
	
	'Benötigt in Fkt. TextPrinter, CharFling
	Public LineOfText, StringToPrint, Gastext, Gasleitg, Ergeb, GesReihe, Reihe As String
	Public Anz1, Anz2, Anz3, Anz4, Anz5, Anz6, Anz7, Anz8, Anz9 As Short ' Anzahl Zeichen jedes Ueberschriftfeldes
	
	Public PrintFont As New System.Drawing.Font("Courier New", 10)
	
	Public Zeigen As String 'Probe
	
	Public DateiNr As Integer
	
	''' <summary>
	''' Fills the report headings. The box columns line up only in a fixed-width font such as the
	''' Courier New in PrintFont.
	''' </summary>
	Public Sub Seite1Druck()
		FUe1 = "zenmerix-p die kleinen Hilfen"
		Ueb1 = "Berechnung der Rohrnennweiten für Gasleitungen"
		
		'120831 Rand darunter '├ └		'120831 Rand links ─ ┼ ───- -───
		'120831 Rand rundum │
		
		'    120831 (l) feste Leerzellen muss mit ' Autokorrektur deaktiviert sein!
		'    Das frühere | wurde durch einen langen Strich dh. alt+196 oder "─" 120831 Font courier new ersetzt !!!
		'000000000000000001111111111112222222222333333333344444444445555555555666666666677777777778
		'123456789012345678901234567890123456789012345678901234567890123456789012345678901234567890
		Ueb11 = "    │    │       │      │     │Rohrleitung                │ Druckverlust│  "
		Ueb12 = "    │    │       │      │     │            Sum │     │    │      │      │  "
		Ueb13 = "    │Teil│Belast-│Geräte│Volum│     │Länge│Zeta│Äqual│Rohr│      │      │  "
		Ueb14 = " Lf │strk│ ung in│ art  │strom│ Mat │  l  │ Z  │länge│ DN │pro m │Gesamt│  "
		Ueb15 = " Nr │ Nr │  kW   │      │ m³/h│     │  m  │    │  m  │ mm │  Pa  │  Pa  │  "
		' Every heading row must keep the same column positions as the rows above it, or the box
		' lines shift.
		Ueb16 = " ──-┼-──-┼───────┼──────┼-───-┼-───-┼-───-┼-──-┼-───-┼-──-┼-────-┼──────┼──"
		
        Ueb21 = " ──────────────────────────────────────────────────────────────────────────" 'Für Kopf Gasleitung
        Ueb82 = "==========================================================================="
    End Sub
	
	Public Sub speichern()
		Dim Dateiname As String
		Dim Datei As Integer
		Datei = FreeFile
		' NZ holds CR LF, the Windows line ending.
		NZ = vbCrLf
		frmGasHaupt08.dlgDateiSpeichern.Filter = "Textdateien(*.txt)|*.txt"
		frmGasHaupt08.dlgDateiSpeichern.ShowDialog()
		Dateiname = frmGasHaupt08.dlgDateiSpeichern.FileName
		If Dateiname <> "" Then
			' OpenMode.Output replaces the whole content of an existing file.
			FileOpen(Datei, Dateiname, OpenMode.Output)
			' PrintLine adds one line ending after the text box contents.
			PrintLine(Datei, frmGasHaupt08.txtSehen.Text)
			FileClose(Datei)
		End If
	End Sub
	Public Sub öffnen()
		Dim Speicher As String = ""
		Dim Zeile As String = ""
		NZ = vbCrLf
		DateiNr = FreeFile() 'Datei Nummer
        If frmVerwaltung.dlgDateiÖffnen.FileName <> "" Then	'Es muss ein Filename vorhanden sein!!!
			Try
                FileOpen(DateiNr, frmVerwaltung.dlgDateiÖffnen.FileName, OpenMode.Input)
				
				' LineInput drops each line ending, so CR LF is added back. The last line also
				' ends with one.
				While Not EOF(DateiNr)
                    Zeile = LineInput(DateiNr)
					Speicher = Speicher & Zeile & NZ
				End While
				
			Catch ex As Exception
				MsgBox("Fehler beim öffnen der Datei")
				Exit Sub
			Finally
				FileClose(DateiNr)
			End Try
            frmVerwaltung.ÖffnenToolStripMenuItem.Enabled = False
            frmVerwaltung.Close()
            ' The text must be set before ShowDialog, which blocks until frmGasHaupt08 closes.
            ' The file is already closed by then.
            frmGasHaupt08.txtSehen.Text = Speicher
            frmGasHaupt08.txtSehen.Enabled = True
            frmGasHaupt08.ShowDialog()                  'frmGasHaupt08 wird geladen und angezeigt120810: dotnet jetzt ShowDialog (kein Show)
		End If
	End Sub
End Module
