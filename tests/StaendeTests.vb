Imports System.Reflection
Imports Imkereiverwaltung_3._0

''' <summary>Stände, Standbesuch, Termine, Wetter und Bienenjahr (Issue 6).</summary>
Public Class StaendeTests

    Private Shared ReadOnly Property F As Imkereiverwaltung_3._0.My.MyProject.MyForms
        Get
            Return Imkereiverwaltung_3._0.My.MyProject.Forms
        End Get
    End Property

    Private Shared Function Rufe(ByVal Ziel As Object, ByVal Name As String, ParamArray Werte() As Object) As Object
        Return Ziel.GetType().GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(Ziel, Werte)
    End Function

    Private Shared Sub Menue(ByVal Gruppe As String, ByVal Punkt As String)
        If Not F.frmMain.Visible Then F.frmMain.Show()
        F.frmMain.Enabled = True
        F.frmMain.OutBar1.RaiseItemClick(Gruppe, Punkt)
    End Sub

    <Fact>
    Public Sub Menue_oeffnet_die_Formulare_des_Bereichs()
        FrischeDatenbank()
        UI(Sub()
               Dialoge.Clear()
               Menue("voelker", "stand")
               Menue("voelker", "termine")
               Menue("voelker", "wetter")
               Menue("voelker", "bienenjahr")
               For Each Titel In {"Bienenstände: ", "Termine: ", "Wetter: ", "Mein Bienenjahr: "}
                   Assert.Contains(Dialoge, Function(d) d.StartsWith(Titel))
               Next
               ' Die Knöpfe der Völker des Heimstands
               Assert.Contains(Dialoge, Function(d) d.StartsWith("Bienenstände: ") AndAlso d.Contains("Heimstand") AndAlso d.Contains("Kö : "))
           End Sub)
    End Sub

    <Fact>
    Public Sub Stand_anlegen_aendern_bewerten()
        FrischeDatenbank()
        UI(Sub()
               Dim s = F.frmStandMain
               s.Show()
               Assert.Equal(1, s.BSStand.Count)
               s.TSNeu.PerformClick()
               s.txtAdresse1.Text = "Waldrand"
               s.txtOrt.Text = "Kleinhausen"
               s.TSSave.PerformClick()
               Assert.Equal(2, s.BSStand.Count)
               Assert.Equal("Waldrand", s.BSStand.Current("Adresse1"))
               Dim ID = s.BSStand.Current("StandID")
               Assert.Equal(4L, CLng(Wert("SELECT COUNT(*) FROM Standwerte WHERE StandID=" & ID)))
               s.txtOrt.Text = "Großhausen"
               s.TSSave.PerformClick()
               Assert.Equal("Großhausen", Wert("SELECT Ort FROM Stand WHERE StandID=" & ID))
               s.txtQ1.Value = 3 : s.txtQ2.Value = 2 : s.txtQ9.Value = 1
               Assert.Equal("6", s.txtQ10.Text)
               Rufe(s, "btnSave_Click", s.btnSave, EventArgs.Empty)
               Assert.Equal(6L, CLng(Wert("SELECT QInsgesamt FROM Stand WHERE StandID=" & ID)))
               Assert.Equal(3L, CLng(Wert("SELECT QAnfahrt FROM Stand WHERE StandID=" & ID)))
               s.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub Standbesuch_Kosten_und_Verteilung_auf_die_Voelker()
        FrischeDatenbank()
        modSubModule.execNQuery("INSERT INTO Fahrzeuge (ID,Kennzeichen,kmpreis) VALUES (1,'B-EE 1',0.3)")
        modSubModule.execNQuery("UPDATE MyAdress SET Stundensatz=20")
        modSubModule.execNQuery("INSERT INTO Stockkarten (StockID,VolkID,StandID,Typ,Beutenkennung,inaktiv) VALUES (9,9,53,1,'Ableger',0)")
        UI(Sub()
               F.frmStandMain.Show()
               Dim b = F.frmStandBesuch
               b.Show()
               b.TSNeu.PerformClick()
               b.txtKilometer.Text = "10"
               b.txtStunden.Text = "1,5"
               Assert.Equal({"3,00", "30,00", "33,00"}, {b.lblFahrtkostenEuro.Text, b.lblArbeitskostenEuro.Text, b.lblGesamtkostenEuro.Text})
               b.chkHonigerntenchk.Checked = True
               b.chkDurchsicht.Checked = True
               Assert.True(b.BoxHonigernte.Enabled)
               ' Nur Wirtschaftsvölker (Voreinstellung): das eine Volk erhält alles
               b.txtHonigmenge.Text = "20"
               Assert.Equal("20,00", b.txtSchnittHonig.Text)
               b.TSSave.PerformClick()
               Assert.Equal(3.0, CDbl(Wert("SELECT Fahrtkosten FROM Standbesuch")))
               Assert.Equal(30.0, CDbl(Wert("SELECT Arbeitskosten FROM Standbesuch")))
               Assert.Equal(20.0, CDbl(Wert("SELECT SUM(Menge) FROM Honig WHERE VolkID=1")))
               Assert.Equal(0L, CLng(Wert("SELECT COUNT(*) FROM Honig WHERE VolkID=9")))
               Assert.Equal(b.txtDatum.Text, Wert("SELECT Durchsicht FROM Stocktermine WHERE VolkID=1"))
               ' Alle Völker: je Volk die Hälfte
               b.TSNeu.PerformClick()
               b.chkHonigerntenchk.Checked = True
               b.radioAll.Checked = True
               b.txtHonigmenge.Text = "20"
               Assert.Equal("10,00", b.txtSchnittHonig.Text)
               b.TSSave.PerformClick()
               Assert.Equal(10.0, CDbl(Wert("SELECT Menge FROM Honig WHERE VolkID=9")))
               Assert.Equal(2L, CLng(Wert("SELECT COUNT(*) FROM Standbesuch")))
               b.Close()
               F.frmStandMain.Close()
           End Sub)
    End Sub

End Class
