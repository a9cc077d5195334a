''' <summary>
''' A splash form driven by two timers: tmUhr1 calls Kodezahl and starts tmUhr2, which shows
''' btnLesen, calls Demolesen and opens frmVerwaltung modally. btnLesen stops tmUhr2 and shows the
''' operating instructions.
''' </summary>
Public Class frmBegrüssungsBild


    Private Sub btnLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLesen.Click
        tmUhr2.Enabled = False
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Call My.Forms.frmBetriebsanleitungGas.ShowDialog()
        My.Forms.frmBetriebsanleitungGas.txtBetriebsanleitung.Show()
        Me.Close()
    End Sub

    Private Sub tmUhr1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmUhr1.Tick
        ' The timer stops only if its interval is exactly 700; otherwise each tick repeats
        ' Kodezahl.
        If Me.tmUhr1.Interval = 700 Then
            Me.tmUhr1.Enabled = False
        End If

        Kodezahl()

        tmUhr2.Enabled = True
        tmUhr2.Start()
    End Sub

    Private Sub tmUhr2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmUhr2.Tick
        ' Same rule with 2600.
        If tmUhr2.Interval = 2600 Then
            tmUhr2.Enabled = False
        End If
        btnLesen.Visible = True
        Call Demolesen()
        My.Forms.frmVerwaltung.ShowDialog()
    End Sub


End Class
