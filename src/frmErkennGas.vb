''' <summary>
''' Agreeing opens frmNutzerGas modally over this form; declining closes it and terminates the
''' application.
''' </summary>
Public Class frmErkennGas

    Private Sub btnZustimmung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZustimmung.Click
        frmNutzerGas.ShowDialog()
    End Sub

    Private Sub btnAblehnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAblehnen.Click
        Me.Close()
        End
    End Sub
End Class
