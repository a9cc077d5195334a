Public Class frmAnpassen

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnFertig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFertig.Click
        ' CDbl and CInt throw on empty or non-numeric text, and parse using the current culture's
        ' decimal separator. The form then stays open and Anpasswert is not written.
        Try
            HUB(0) = CDbl(Me.txtBetriebsHeizwert.Text)
            RO(0) = CDbl(Me.txtSpezGewichtGas.Text)
            HUB(1) = CDbl(Me.txtBetriebsHeizwert2.Text)
            RO(1) = CDbl(Me.txtSpezGewichtGas2.Text)
            PB = CInt(Me.txtRegLuftdruck.Text)
        Catch ex As InvalidCastException
            MsgBox("Nur Zahlen eingeben", MsgBoxStyle.Information, "Eingabeberichtigung")
            Exit Sub
        End Try

        'auf 2 Dezimalstellen runden
        HUB(0) = Int(HUB(0) * 100 + 0.5) / 100
        ' Specific gravity keeps three places, e.g. 0.6425 becomes Int(643.0)/1000 = 0.643.
        RO(0) = Int(RO(0) * 1000 + 0.5) / 1000
        HUB(1) = Int(HUB(1) * 100 + 0.5) / 100
        RO(1) = Int(RO(1) * 1000 + 0.5) / 1000
        PB = CInt(Int(PB * 100 + 0.5) / 100)

        ' Runs after rounding, so the rounded values are the ones saved.
        Anpassenschreiben()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmAnpassen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.txtBetriebsHeizwert.Focus()
        Me.txtBetriebsHeizwert.Text = CStr(HUB(0))
        Me.txtSpezGewichtGas.Text = CStr(RO(0))
        Me.txtBetriebsHeizwert2.Text = CStr(HUB(1))
        Me.txtSpezGewichtGas2.Text = CStr(RO(1))
        Me.txtRegLuftdruck.Text = CStr(PB)
    End Sub
End Class
