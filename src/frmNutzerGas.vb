''' <summary>
''' Collects a user's contact details and then asks for an access code. btnOK_Click checks the
''' fields from top to bottom and stops at the first bad one, showing a message and moving focus
''' there. Each valid entry is stored in the form's fields. Once all eight checks pass, it shows the
''' code controls. btnCode_Click then compares the entered code with Kennung. On a match it calls
''' AuswSchreiben and then Kodezahl. On a mismatch it ends the program.
''' </summary>
Public Class frmNutzerGas
    ''' <summary>
    ''' Each field is set only when its own check passes. Values stored on an earlier click stay in
    ''' place if a later check fails.
    ''' </summary>
    Dim Vorname As String
    Dim HName As String
    Dim Strasse As String
    Dim HsNr As String
    Dim PLZ As String
    Dim Ort As String
    Dim Telefon As String
    Dim EMaile As String

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' VB And does not short-circuit, so all three tests always run. Names need at least three
        ' non-numeric characters: "Max" passes and "Al" is refused.
        If Not IsNumeric(txtVorname.Text) And Not txtVorname.Text = "" And Not txtVorname.TextLength <= 2 Then
            Vorname = txtVorname.Text
        Else
            MsgBox("Geben Sie bitte Ihren Vornamen ein!", MsgBoxStyle.Information, "Eingabeberichtigung Vorname")
            txtVorname.Focus()
            Exit Sub
        End If

        If Not IsNumeric(txtName.Text) And Not txtName.Text = "" And Not txtName.TextLength <= 2 Then
            HName = txtName.Text
        Else
            MsgBox("Geben Sie bitte Ihren Namen ein!", MsgBoxStyle.Information, "Eingabeberichtigung Name")
            txtName.Focus()
            Exit Sub
        End If

        If Not IsNumeric(txtStrasse.Text) And Not txtStrasse.Text = "" And Not txtStrasse.TextLength <= 2 Then
            Strasse = txtStrasse.Text
        Else
            MsgBox("Geben Sie bitte Ihre Strasse ein!", MsgBoxStyle.Information, "Eingabeberichtigung Strasse")
            txtStrasse.Focus()
            Exit Sub
        End If

        ' A house number must begin with a number, so "12a" passes.
        If Val(txtHsNr.Text) > 0 Then
            HsNr = txtHsNr.Text
        Else
            MsgBox("Geben Sie bitte Ihre Hausnummer ein!", MsgBoxStyle.Information, "Eingabeberichtigung HausNr")
            txtHsNr.Focus()
            Exit Sub
        End If

        ' The postcode must be numeric and at least four characters long, so "1234" passes and
        ' "123" is refused.
        If IsNumeric(txtPLZ.Text) And Not txtPLZ.Text = "" And Not txtPLZ.TextLength <= 3 Then
            ' Kept as text, so "01067" keeps its leading zero.
            PLZ = txtPLZ.Text
        Else
            MsgBox("Geben Sie bitte die Postleitzahl ein!", MsgBoxStyle.Information, "Eingabeberichtigung PLZ")
            txtPLZ.Focus()
            Exit Sub
        End If

        If Not IsNumeric(txtOrt.Text) And Not txtOrt.Text = "" And Not txtOrt.TextLength <= 2 Then
            Ort = txtOrt.Text
        Else
            MsgBox("Geben Sie bitte Ihren Ort ein!", MsgBoxStyle.Information, "Eingabeberichtigung Ort")
            txtOrt.Focus()
            Exit Sub
        End If

        ' Telephone entries must be at least six characters long.
        If Not txtTelefon.Text = "" And Not txtTelefon.TextLength <= 5 Then
            Telefon = txtTelefon.Text
        Else
            MsgBox("Geben Sie bitte Ihre TelefonNr ein!", MsgBoxStyle.Information, "Eingabeberichtigung TelefonNr")
            txtTelefon.Focus()
            Exit Sub
        End If

        If Not IsNumeric(txtEMaile.Text) And Not txtEMaile.Text = "" And Not txtEMaile.TextLength <= 4 Then
            EMaile = txtEMaile.Text
        Else
            MsgBox("Geben Sie bitte IhreE-Maile-Adresse ein!", MsgBoxStyle.Information, "EingabeberichtigungE-Maile-Adresse")
            txtEMaile.Focus()
            Exit Sub
        End If
        ' These controls appear only when every check above has passed, so btnCode can only be
        ' reached after valid input.
        txtCode.Visible = True
        Label10.Visible = True
        btnCode.Visible = True

    End Sub

    Private Sub btnCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCode.Click
        txtCode.Focus()
        ' An empty code shows a message and leaves the form open for another try.
        If Not txtCode.Text = "" Then
            Kennw = txtCode.Text
        Else
            MsgBox("Geben Sie bitte den Zugangscode ein!", MsgBoxStyle.Information, "Eingabeberichtigung Zugangscode")
            txtCode.Focus()
            Exit Sub
        End If
        ' A wrong code closes the form and End stops the whole application, so each run allows
        ' only one attempt.
        If Kennung = Kennw Then
            AuswSchreiben()
            Kodezahl()
        Else
            MsgBox("Zugangscode ist falsch", MsgBoxStyle.Information, "Zugangscode")
            Me.Close()
            End
        End If
    End Sub

End Class
