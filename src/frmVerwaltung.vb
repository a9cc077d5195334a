''' <summary>
''' Collects project, editor, date, customer and building-site details from text boxes, checks the
''' first three, then copies all fifteen values into Persodat, closes this form and shows
''' frmGasHaupt08 modally. Loading the form calls Anpasslesen. The menu either ends the program or
''' lets the user pick a file whose path goes into frmGasHaupt08.txtSehen, with öffnen called for
''' .txt files.
''' </summary>
Public Class frmVerwaltung
    Dim Datestring As Date

    Private Sub btnWeiter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWeiter.Click
        ' Only the range is checked, so "0" is refused, "1000000" passes and "2.5" also passes.
        If IsNumeric(txtProjektNr.Text) And Not txtProjektNr.Text = "" And (Val(txtProjektNr.Text) >= 1) And (Val(txtProjektNr.Text) < 1000001) Then
            Persodat(0) = txtProjektNr.Text
        Else
            MsgBox("Nur Zahlen zwischen 1 und 1000000 eingeben", MsgBoxStyle.Information, Title:="Eingabeberichtigung ProjektNr")
            txtProjektNr.Focus()
            Exit Sub
        End If
        ' Rejects empty text and anything IsNumeric accepts, so "12" is refused but "A12" passes.
        If Not IsNumeric(txtBearbeiter.Text) And Not txtBearbeiter.Text = "" Then
            Persodat(1) = txtBearbeiter.Text
        Else
            MsgBox("Nur Buchstaben eingeben", MsgBoxStyle.Information, Title:="Eingabeberichtigung bearbeitet")
            txtBearbeiter.Focus()
            Exit Sub
        End If
        If IsDate(txtDatum.Text) And Not txtDatum.Text = "" Then
            Persodat(2) = txtDatum.Text
        ElseIf txtDatum.Text = "" Then
            txtDatum.Text = Date.Today
        Else
            MsgBox("Bitte Datum eingeben", MsgBoxStyle.Information, Title:="Eingabeberichtigung Datum")
            txtDatum.Focus()
            Exit Sub
        End If

        If txtProjektNr.Text = "" Then
            MsgBox("Geben Sie bitte die ProjektNr ein", MsgBoxStyle.Information, Title:="Eingabe ProjektNr")
            txtBearbeiter.Focus()
        ElseIf txtBearbeiter.Text = "" Then
            MsgBox("Geben Sie bitte den Bearbeiter an", MsgBoxStyle.Information, Title:="Eingabeberichtigung Bearbeiter")
        End If

        ' All fifteen slots, indices 0 to 14, are written again here, replacing the values stored
        ' during the checks.
        Persodat(0) = txtProjektNr.Text
        Persodat(1) = txtBearbeiter.Text
        Persodat(2) = txtDatum.Text
        Persodat(3) = txtName.Text
        Persodat(4) = txtVorname.Text
        Persodat(5) = txtStrasse.Text
        Persodat(6) = txtHsNr.Text
        Persodat(7) = txtOrt.Text
        Persodat(8) = txtPLZ.Text
        Persodat(9) = txtTelefon.Text
        Persodat(10) = txtBauStr.Text
        Persodat(11) = txtBauHs.Text
        Persodat(12) = txtBauOrt.Text
        Persodat(13) = txtBauPLZ.Text
        Persodat(14) = txtBauTel.Text
        DialogResult = DialogResult.OK
        Me.Close()
        ' This runs after Close, so the handler returns only once frmGasHaupt08 is closed.
        frmGasHaupt08.ShowDialog()

    End Sub

    Private Sub frmVerwaltung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Anpasslesen()
    End Sub
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        ' End follows Close, so the whole program stops, not just this form.
        Close()
        End
    End Sub

    Private Sub ÖffnenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖffnenToolStripMenuItem.Click
        With dlgDateiÖffnen
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                frmGasHaupt08.txtSehen.Text = .FileName
                ' The check ignores case, so "PLAN.TXT" is opened too. Another extension leaves its
                ' path in txtSehen.
                If frmGasHaupt08.txtSehen.Text.EndsWith(".txt", StringComparison.OrdinalIgnoreCase) Then
                    öffnen()
                End If
            End If
        End With

    End Sub
End Class
