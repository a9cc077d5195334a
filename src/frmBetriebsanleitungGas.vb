''' <summary>
''' Confirming that the manual was read closes this form, then shows frmVerwaltung modally.
''' </summary>
Public Class frmBetriebsanleitungGas

    Private Sub btnGelesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGelesen.Click
        Me.Close()
        frmVerwaltung.ShowDialog()
    End Sub
End Class
