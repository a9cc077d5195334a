''' <summary>
''' Kodezahl reads the file Vergleich into Kennw through AuswLesen and shows frmErkennGas if that
''' read throws. It then compares Kennw with a fixed code, and on a match it shows btnLesen and
''' starts tmUhr2. AuswSchreiben writes Kennw back to that file.
''' </summary>
Module mdlZugangkode
    'Variablen werden Deklariert
    Public Kennung, Kennw As String
    Dim Vergleich As String
    Dim DateiNr As Integer
    Dim Filename As String

    Public Sub Kodezahl()

        DateiNr = FreeFile()
        Kennung = "aspGas08"
        Try
            Call AuswLesen()
        Catch ex As Exception
            frmErkennGas.Select()
            frmErkennGas.ShowDialog()
        End Try
        If Kennw = Kennung Then
            frmBegrüssungsBild.btnLesen.Visible = True
            frmBegrüssungsBild.tmUhr2.Enabled = True
            frmBegrüssungsBild.tmUhr2.Start()
        End If
    End Sub ' Kodezahl


    Public Sub AuswSchreiben()
        'Datei schreiben
        DateiNr = FreeFile()
        FileOpen(DateiNr, "Vergleich", OpenMode.Output)
        Print(DateiNr, Kennw)
        FileClose()
    End Sub ' AuswSchreiben

    ''' <summary>
    ''' Uses the DateiNr that Kodezahl or AuswSchreiben already set with FreeFile.
    ''' </summary>
    Public Sub AuswLesen()
        'Datei Lesen
        FileOpen(DateiNr, "Vergleich", OpenMode.Input)
        Input(DateiNr, Kennw)
        FileClose()
    End Sub ' AuswLesen
End Module
