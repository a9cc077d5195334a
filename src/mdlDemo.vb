' Keeps a run counter in the file DeNu: Demolesen loads it, and Demospeichern increments and
' rewrites it. DemoGrenze then disables Print above 1 and Save As above 2, and shows frmDemo above
' 3.
Option Strict Off
Option Explicit On
Module mdlDemo
	
	Private Id As Integer
	
	Public Sub Demospeichern()
		
		Dim dat As Integer
		
		dat = FreeFile
		Dim Dateiname As String
		
		Dateiname = "DeNu"
		Id = Id + 1
		
		FileOpen(dat, Dateiname, OpenMode.Output)
		Print(dat, Id)
		FileClose(dat)
		
		DemoGrenze()
	End Sub
	Public Sub Demolesen()
		Dim dat As Integer
		
		Dim Dateiname As String
		dat = FreeFile
		Dateiname = "DeNu"
		If Dateiname <> "" Then
			
			Try
				FileOpen(dat, Dateiname, OpenMode.Input)
				While Not EOF(dat)
					Input(dat, Id)
				End While
				
				
			Catch
				' A missing or unreadable DeNu counts on from the current Id, so a first run
				' stores 1.
				Demospeichern()
				Exit Sub
				
			Finally
				FileClose(dat)
			End Try
		End If
		
		FileClose(dat)
		' Each call to Demolesen raises the stored count by exactly one.
		Demospeichern()
		
		
	End Sub
	Public Sub DemoGrenze()
		
		If Id > 1 Then
			frmGasHaupt08.mnuDrucken.Enabled = False
		End If
		
		
		
		If Id > 2 Then
			frmGasHaupt08.SpeichernUnterToolStripMenuItem.Enabled = False
		End If
		
		
		
		If Id > 3 Then
			frmGasHaupt08.Show()
			frmDemo.ShowDialog()
			
		End If
		
	End Sub
End Module
