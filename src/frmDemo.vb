''' <summary>
''' Shows a fixed German demo notice in txtDemo, can pause frmBegrüssungsBild's tmUhr2 while open,
''' and the end button restarts that timer and stops the program.
''' </summary>
Public Class frmDemo

    Private Sub frmDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim szMeldung As String
        Dim szCRLF As String = Chr(13) & Chr(10)

        szMeldung = "Das Programm wird beendet" & szCRLF & _
                           "Wenn Sie das Progamm weiter Nutzen möchten" & szCRLF & _
                           "Schicken Sie eine E-Mail." & szCRLF & _
                           "Das Programm kostet € 99,--" & szCRLF & _
                           "Ich werde Ihnen das Programm als ZipAnhang" & szCRLF & _
                           "per E-Mail zusenden."

        txtDemo.Text = szMeldung

        ' tmUhr2 is stopped only when Timer1's interval is exactly 45000; any other value leaves
        ' it running.
        If Timer1.Interval = 45000 Then
            frmBegrüssungsBild.tmUhr2.Enabled = False
        End If

    End Sub

    Private Sub btnEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnde.Click
        frmBegrüssungsBild.tmUhr2.Enabled = True
        ' End follows Close, so the whole application terminates, not just this form.
        Me.Close()
        End
    End Sub

End Class
