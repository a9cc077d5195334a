''' <summary>
''' Covers start-up and access control: the main form the application creates, the licence prompt,
''' the order of field checks on the registration form, and the DeNu counter that turns off printing
''' features. Bei records every modal window that opens, by message text or form name, so the
''' expected lists show the order in which prompts appear.
''' </summary>
Public Class StartTests
    Inherits Basis

    <Fact>
    Public Sub Start_zeigt_Begrüssung_und_ohne_gespeicherten_Code_den_Überlassungsvertrag()
        ' MyApplication is created through reflection and OnCreateMainForm is invoked directly,
        ' without running the application.
        Dim Anwendung = Activator.CreateInstance(GetType(frmGasHaupt08).Assembly.GetType("Gasinstallation08.My.MyApplication"), True)
        Anwendung.GetType().GetMethod("OnCreateMainForm", Alle).Invoke(Anwendung, Nothing)
        Assert.Same(Formular(Of frmBegrüssungsBild)(), Anwendung.GetType().GetProperty("MainForm", Alle).GetValue(Anwendung))

        Bei(Sub()
                Formular(Of frmBegrüssungsBild)().Show()
                ' The splash screen opens the next form on its own, so the test pumps messages
                ' until Bei has recorded one.
                Warten(Function() Meldungen.Count > 0)
            End Sub)
        ' The working folder holds only Anpasswert, so with no stored code the splash screen moves
        ' on to frmErkennGas.
        Assert.Equal({"frmErkennGas"}, Meldungen)
        Assert.Equal("Überlassungsvertrag", Formular(Of frmErkennGas)().txtTextBox1.Lines(0))
        Assert.False(Formular(Of frmBegrüssungsBild)().btnLesen.Visible)
    End Sub

    <Fact>
    Public Sub Anmeldung_prüft_die_acht_Felder_der_Reihe_nach_und_verlangt_dann_einen_Code()
        Dim Nutzer = Formular(Of frmNutzerGas)()
        Nutzer.Show()
        Dim Felder = {Nutzer.txtVorname, Nutzer.txtName, Nutzer.txtStrasse, Nutzer.txtHsNr, Nutzer.txtPLZ, Nutzer.txtOrt, Nutzer.txtTelefon, Nutzer.txtEMaile}
        Dim Eingaben = {"Max", "Muster", "Hauptstrasse", "12a", "01067", "Ulm", "0351123456", "max@example.org"}
        ' Each click reports the first empty field, and then that field is filled, so the messages
        ' follow the field order.
        For Nr = 0 To 7
            Bei(Sub() Nutzer.btnOK.PerformClick())
            Assert.False(Nutzer.txtCode.Visible)
            Felder(Nr).Text = Eingaben(Nr)
        Next
        Assert.Equal({"Geben Sie bitte Ihren Vornamen ein!", "Geben Sie bitte Ihren Namen ein!", "Geben Sie bitte Ihre Strasse ein!",
                      "Geben Sie bitte Ihre Hausnummer ein!", "Geben Sie bitte die Postleitzahl ein!", "Geben Sie bitte Ihren Ort ein!",
                      "Geben Sie bitte Ihre TelefonNr ein!", "Geben Sie bitte IhreE-Maile-Adresse ein!"}, Meldungen)

        Bei(Sub() Nutzer.btnOK.PerformClick())
        Assert.True(Nutzer.txtCode.Visible AndAlso Nutzer.btnCode.Visible)
        ' The postal code is kept in a private field, read here through reflection.
        Assert.Equal("01067", GetType(frmNutzerGas).GetField("PLZ", Alle).GetValue(Nutzer))
        Bei(Sub() Nutzer.btnCode.PerformClick())
        Assert.Equal("Geben Sie bitte den Zugangscode ein!", Meldungen.Last())
        Assert.Equal(9, Meldungen.Count)
        ' An empty code is rejected before any Vergleich file is written.
        Assert.False(File.Exists("Vergleich"))
    End Sub

    <Fact>
    Public Sub Jeder_Start_zählt_DeNu_hoch_über_1_ist_Drucken_und_über_2_Speichern_unter_aus()
        Dim Haupt = Formular(Of frmGasHaupt08)()
        Dim Stände As New List(Of String)
        For Start = 1 To 3
            ' Each call counts one start: printing is off from the second start on, and save-as
            ' from the third.
            Demolesen()
            Stände.Add(File.ReadAllText("DeNu").Trim() & Haupt.mnuDrucken.Enabled & Haupt.SpeichernUnterToolStripMenuItem.Enabled)
        Next
        Assert.Equal({"1TrueTrue", "2FalseTrue", "3FalseFalse"}, Stände)

        ' Auch die Druckschaltfläche der Seitenansicht bleibt aus.
        Dim Druckknopf As ToolBarButton = Nothing
        ' The button is captured while the preview dialog is open and checked after Bei has closed
        ' it.
        Bei(Sub() Haupt.SeitenToolStripMenuItem.PerformClick(), Sub(Fenster) Druckknopf = Fenster.Controls.OfType(Of ToolBar)().Single().Buttons(0))
        Assert.False(Druckknopf.Enabled)
    End Sub

    <Fact>
    Public Sub Betriebsanleitung_Weiter_öffnet_die_Projektdaten()
        Dim Anleitung = Formular(Of frmBetriebsanleitungGas)()
        Anleitung.Show()
        Assert.Equal("1. Projektdaten", Anleitung.txtBetriebsanleitung.Lines(0))
        ' Gelesen opens the project-data form modally and then disposes the instructions.
        Bei(Sub() Anleitung.btnGelesen.PerformClick())
        Assert.Equal({"frmVerwaltung"}, Meldungen)
        Assert.True(Anleitung.IsDisposed)
    End Sub
End Class
