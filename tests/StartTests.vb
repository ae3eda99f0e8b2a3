Imports System.Reflection
Imports Imkereiverwaltung_3._0

''' <summary>Start des Programms, Testzeit, F1-Hilfe und der Updater.</summary>
Public Class StartTests

    ''' <summary>
    ''' Shared accessor for the default frmMain instance from the application's My.Forms, so every
    ''' test in this class works on the same main window rather than on a new one.
    ''' </summary>
    Private Shared ReadOnly Property Hauptfenster As frmMain
        Get
            Return Imkereiverwaltung_3._0.My.MyProject.Forms.frmMain
        End Get
    End Property

    ''' <summary>
    ''' Shows the main window only when it is hidden, then re-enables the window and its OutBar1.
    ''' Without this, a test that leaves OutBar1 disabled (as the trial-period test does after its
    ''' 31st start) would break the menu clicks and assertions of later tests.
    ''' </summary>
    Private Shared Sub Hauptfenster_zeigen()
        If Not Hauptfenster.Visible Then Hauptfenster.Show()
        ' Ein Dialog, dessen Load scheitert, lässt unter Mono die übrigen Fenster gesperrt zurück.
        Hauptfenster.Enabled = True
        Hauptfenster.OutBar1.Enabled = True
    End Sub

    <Fact>
    Public Sub Start_zeigt_Testversion_Menue_und_Geschaeftsjahr()
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               Dim f = Hauptfenster
               Assert.Contains("Demoversion", f.Text)
               Assert.Contains("Zum Test noch", f.Text)
               Assert.Equal("Stockkarten", f.OutBar1.GroupItems("voelker").MenuItems("stock").Text)
               Assert.True(f.OutBar1.GroupItems("system").MenuItems.Contains("registrieren"))
               ' The year box is expected to hold the current calendar year, so this assertion
               ' follows the system clock.
               Assert.Equal(Today.Year.ToString, f.JahrTextBox.Text)
           End Sub)
        ' Die Start-Prüfungen finden die Tabellen in der Schreibweise, mit der der Code vergleicht.
        Assert.True(modSubModule.ColumnsFromMDBTable(modConnect.MYAppPath, "StandVerPaechter"))
        ' The lookup is case-sensitive: "StandVerPaechter" is found, but the spelling with a
        ' lower-case "v" is not.
        Assert.False(modSubModule.ColumnsFromMDBTable(modConnect.MYAppPath, "Standverpaechter"))
        ' Get_New_CounterID schreibt die Zahl als Text in eine Zahlenspalte.
        Dim Vorher = CLng(Wert("SELECT CountID FROM GetCounter"))
        modSubModule.Get_New_CounterID()
        ' Reading the value back after the call and converting it with CLng shows that the stored
        ' value grew by exactly one, e.g. from 5 to 6.
        Assert.Equal(Vorher + 1, CLng(Wert("SELECT CountID FROM GetCounter")))
    End Sub

    <Fact>
    Public Sub Testzeit_endet_nach_30_Starts()
        FrischeDatenbank()
        ' The old HOME value is kept so that the Finally block can restore it even when an
        ' assertion fails. HOME is pointed at a new folder with a random name, so this run starts
        ' with an empty home directory.
        Dim AltesHome As String = Environment.GetEnvironmentVariable("HOME")
        Home_setzen(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName)
        Try
            UI(Sub()
                   Hauptfenster_zeigen()
                   ' Each pass stands for one program start: it clears the captured dialog texts,
                   ' runs Mondphasen_bilden and RegistriertJaNein, then checks OutBar1. Starts 1
                   ' to 30 must leave it enabled; at start 31, Start <= 30 is False, so the menu
                   ' must be disabled.
                   For Start As Integer = 1 To 31
                       Dialoge.Clear()
                       modSubModule.Mondphasen_bilden()
                       modDialog.RegistriertJaNein()
                       Assert.Equal(Start <= 30, Hauptfenster.OutBar1.Enabled)
                   Next
                   ' Dialoge is cleared at the top of every pass, so this only sees dialogs from
                   ' the 31st start; the expiry message must come from that start.
                   Assert.Contains(Dialoge, Function(d) d.StartsWith("Testzeit abgelaufen"))
               End Sub)
        Finally
            Home_setzen(AltesHome)
        End Try
    End Sub

    <Fact>
    Public Sub F1_im_Hauptfenster_fragt_die_Hilfe_nach_willkommen()
        FrischeDatenbank()
        Dim Ausgabe As String = ""
        UI(Sub()
               Hauptfenster_zeigen()
               ' OnKeyDown is protected on Control, so it is fetched through reflection with
               ' NonPublic Or Instance and invoked directly to simulate F1 on the main window.
               Dim OnKeyDown = GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance)
               Ausgabe = Stderr_von(Sub() OnKeyDown.Invoke(Hauptfenster, {New KeyEventArgs(Keys.F1)}))
           End Sub)
        ' The captured standard error output must name both the help file and the "willkommen.htm"
        ' topic.
        Assert.Contains("Beekeeper3.chm", Ausgabe)
        Assert.Contains("willkommen.htm", Ausgabe)
    End Sub

    <Fact>
    Public Sub Jeder_Menuepunkt_oeffnet_sein_Formular_oder_nennt_seinen_Platzhalter()
        FrischeDatenbank()
        UI(Sub()
               Hauptfenster_zeigen()
               ' Walks every group and every menu item of the OutBar and raises its click,
               ' skipping only the item keyed "exit".
               For Each g In Hauptfenster.OutBar1.GroupItems
                   For Each m In g.MenuItems
                       If m.Key = "exit" Then Continue For
                       Try
                           Hauptfenster.OutBar1.RaiseItemClick(g.Key, m.Key)
                       Catch ex As Exception
                           ' Ein Formular, das noch nicht geschrieben ist, nennt seinen Platzhalter.
                           Dim Grund As Exception = ex.GetBaseException()
                           ' GetBaseException unwraps wrapping exceptions down to the innermost
                           ' one, which must be a NotImplementedException. Its message must have
                           ' the form "Word: text", e.g. "frmName: reason".
                           Assert.True(TypeOf Grund Is NotImplementedException, g.Key & "/" & m.Key & ": " & Grund.ToString())
                           Assert.Matches("^\w+: .+", Grund.Message)
                       End Try
                       ' ToList takes a snapshot of OpenForms before closing, because closing a
                       ' form changes the collection during enumeration. Every form except the
                       ' main window is closed, so the next item starts from the same state.
                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                           If f IsNot Hauptfenster Then f.Close()
                       Next
                   Next
               Next
           End Sub)
    End Sub

    <Fact>
    Public Sub Updater_kopiert_neue_Dateien_und_raeumt_den_Update_Ordner()
        ' The update folder is "Imkereiverwaltung 3.0\Update" under My Documents. Hier is the
        ' folder of the updater assembly, where the copied files must land.
        Dim Update As String = IO.Path.Combine(Microsoft.VisualBasic.FileIO.SpecialDirectories.MyDocuments, "Imkereiverwaltung 3.0", "Update")
        IO.Directory.CreateDirectory(Update)
        Dim Hier As String = IO.Path.GetDirectoryName(GetType(Imkereiverwaltung3Update.frmMain).Assembly.Location)
        Dim Exe As String = GetType(frmMain).Assembly.Location
        ' The main program's own bytes serve as the "new" exe, so the later byte comparison can
        ' prove an exact copy.
        Dim Neu As Byte() = IO.File.ReadAllBytes(Exe)
        Dim Updater As New Imkereiverwaltung3Update.frmMain
        ' Pruefen invokes a private instance method of the updater form by name, with no
        ' arguments.
        Dim Pruefen = Sub(n As String) GetType(Imkereiverwaltung3Update.frmMain).GetMethod(n, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Updater, Nothing)
        ' Leerer Update-Ordner: nichts wird kopiert.
        IO.File.Delete(IO.Path.Combine(Hier, "Beekeeper3.chm"))
        ' The help file was deleted first, so its absence after both checks shows that nothing was
        ' copied.
        Pruefen("Hilfedatei_Checken")
        Pruefen("Programm_Checken")
        Assert.False(IO.File.Exists(IO.Path.Combine(Hier, "Beekeeper3.chm")))
        ' Neue Dateien im Update-Ordner: sie kommen neben den Updater und verschwinden dort.
        IO.File.WriteAllText(IO.Path.Combine(Update, "Beekeeper3.chm"), "Hilfe 3.0.6")
        IO.File.WriteAllBytes(IO.Path.Combine(Update, "Imkereiverwaltung 3.0.exe"), Neu)
        ' Both checks run again with the files in place. Afterwards each file must sit next to the
        ' updater with the same content and be gone from the update folder.
        Pruefen("Hilfedatei_Checken")
        Pruefen("Programm_Checken")
        Assert.Equal("Hilfe 3.0.6", IO.File.ReadAllText(IO.Path.Combine(Hier, "Beekeeper3.chm")))
        Assert.Equal(Neu, IO.File.ReadAllBytes(IO.Path.Combine(Hier, "Imkereiverwaltung 3.0.exe")))
        Assert.False(IO.File.Exists(IO.Path.Combine(Update, "Beekeeper3.chm")) OrElse IO.File.Exists(IO.Path.Combine(Update, "Imkereiverwaltung 3.0.exe")))
        ' The copied help file is removed so that the next run starts without it.
        IO.File.Delete(IO.Path.Combine(Hier, "Beekeeper3.chm"))
    End Sub

End Class
