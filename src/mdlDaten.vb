' Saves the two HUB and RO pairs and PB from mdlGasBerechnungen to the relative file Anpasswert,
' and reads them back in the same order.
Option Strict Off
Option Explicit On
Module mdlDaten
	
	Dim Filename As String
	
	Public Sub Anpassenschreiben()
		Dim dat As Integer
		dat = FreeFile
		Filename = "Anpasswert"
		FileOpen(dat, Filename, OpenMode.Output)
		Dim r As Integer
		For r = 0 To 1
			' The file holds HUB(0), RO(0), HUB(1), RO(1), then PB.
			Write(dat, mdlGasBerechnungen.HUB(r), mdlGasBerechnungen.RO(r))
		Next r
		
		Write(dat, mdlGasBerechnungen.PB)
		FileClose(dat)
	End Sub
	Public Sub Anpasslesen()
		
		Dim dat23 As Integer
		' This local Filename hides the module field of the same name.
		Dim Filename As Object
		Dim r As Integer
		dat23 = FreeFile
		Filename = "Anpasswert"
		If Filename <> "" Then
			
			Try
				FileOpen(dat23, Filename, OpenMode.Input)
				
				' If the file holds several groups, each later group overwrites the earlier one.
				While Not EOF(dat23)
					For r = 0 To 1
						Input(dat23, mdlGasBerechnungen.HUB(r))
						Input(dat23, mdlGasBerechnungen.RO(r))
					Next r
					
					Input(dat23, mdlGasBerechnungen.PB)
				End While
				
				
			Catch ex As Exception
				MsgBox("Fehler beim Öffnen der Datei Anpassen")
			Finally
				FileClose(dat23)
			End Try
		End If
		FileClose(dat23)
	End Sub
	
End Module
