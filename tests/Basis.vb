<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Grundlage der Tests: jeder beginnt wie ein Programmstart hinter der Zugangsprüfung, in einem
''' leeren Arbeitsverzeichnis mit der mitgelieferten Datei Anpasswert, mit den Modulen im
''' Anfangszustand und neuen Standardformularen.
''' </summary>
Public MustInherit Class Basis
    Implements IDisposable
    Protected Const Alle As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static Or BindingFlags.Instance
    Protected ReadOnly Ordner As String = Path.Combine(Path.GetTempPath(), "Gasinstallation08.Tests", Path.GetRandomFileName())
    Protected ReadOnly Meldungen As New List(Of String)

    Protected Sub New()
        Directory.CreateDirectory(Ordner)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Anpasswert"), Path.Combine(Ordner, "Anpasswert"))
        Directory.SetCurrentDirectory(Ordner)
        For Each Modul In GetType(frmGasHaupt08).Assembly.GetTypes().Where(Function(T) T.Name.StartsWith("mdl"))
            For Each Feld In Modul.GetFields(Alle).Where(Function(F) Not F.IsLiteral)
                Feld.SetValue(Nothing, Nothing)
            Next
            Modul.TypeInitializer?.Invoke(Nothing, Nothing)
        Next
    End Sub

    ''' <summary>Die Standardinstanz des Programms (My.Forms) für diesen Thread.</summary>
    Protected Shared Function Formular(Of T As Form)() As T
        Return Formulare.GetType().GetProperty(GetType(T).Name).GetValue(Formulare)
    End Function

    Private Shared ReadOnly Property Formulare As Object
        Get
            Return GetType(frmGasHaupt08).Assembly.GetType("Gasinstallation08.My.MyProject").GetProperty("Forms", Alle).GetValue(Nothing)
        End Get
    End Property

    ''' <summary>
    ''' Führt Aktion aus. Jedes modale Fenster, das sich dabei öffnet (MsgBox oder Dialog), wird in
    ''' Meldungen vermerkt (der Text einer MsgBox, sonst der Name), an Antwort gereicht und
    ''' geschlossen.
    ''' </summary>
    Protected Sub Bei(Aktion As Action, Optional Antwort As Action(Of Form) = Nothing)
        Using Uhr As New Timer With {.Interval = 50}
            AddHandler Uhr.Tick, Sub()
                                     For Each Fenster In Application.OpenForms.Cast(Of Form)().Where(Function(F) F.Modal AndAlso F.Visible).ToList()
                                         Dim Text = Fenster.GetType().GetField("msgbox_text", Alle)
                                         Meldungen.Add(If(Text?.GetValue(Fenster), If(Fenster.Name = "", Fenster.Text, Fenster.Name)))
                                         Antwort?.Invoke(Fenster)
                                         If Fenster.DialogResult = DialogResult.None Then Fenster.Close()
                                     Next
                                 End Sub
            Uhr.Start()
            Aktion()
        End Using
    End Sub

    ''' <summary>Antwortet einem Dialog wie ein Nutzer: Eingabe ins aktive Feld, dann die Standardschaltfläche.</summary>
    Protected Shared Sub Bestätigen(Fenster As Form, Optional Eingabe As String = Nothing)
        If Eingabe IsNot Nothing Then Fenster.ActiveControl.Text = Eingabe
        CType(Fenster.AcceptButton, Button).PerformClick()
    End Sub

    ''' <summary>Lässt die Nachrichtenschleife laufen, bis Bedingung gilt (höchstens 10 s).</summary>
    Protected Sub Warten(Bedingung As Func(Of Boolean))
        Dim Ende = Now.AddSeconds(10)
        While Not Bedingung() AndAlso Now < Ende
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Eigenschaft In Formulare.GetType().GetProperties()
            Eigenschaft.SetValue(Formulare, Nothing)
        Next
        ' Der Ordner selbst bleibt: Monos Dateidialog merkt sich den zuletzt benutzten.
        Array.ForEach(Directory.GetFiles(Ordner), AddressOf File.Delete)
    End Sub
End Class
