Public Class StartTests
    Inherits Basis

    <Fact>
    Public Sub Start_zeigt_Begrüssung_und_ohne_gespeicherten_Code_den_Überlassungsvertrag()
        Dim Anwendung = Activator.CreateInstance(GetType(frmGasHaupt08).Assembly.GetType("Gasinstallation08.My.MyApplication"), True)
        Anwendung.GetType().GetMethod("OnCreateMainForm", Alle).Invoke(Anwendung, Nothing)
        Assert.Same(Formular(Of frmBegrüssungsBild)(), Anwendung.GetType().GetProperty("MainForm", Alle).GetValue(Anwendung))

        Bei(Sub()
                Formular(Of frmBegrüssungsBild)().Show()
                Warten(Function() Meldungen.Count > 0)
            End Sub)
        Assert.Equal({"frmErkennGas"}, Meldungen)
        Assert.Equal("Überlassungsvertrag", Formular(Of frmErkennGas)().txtTextBox1.Lines(0))
        Assert.False(Formular(Of frmBegrüssungsBild)().btnLesen.Visible)
    End Sub
End Class
