Imports Imkereiverwaltung_3._0

''' <summary>Stockkarte und die Formulare, die sie öffnet (Issue "Colonies").</summary>
Public Class VoelkerTests

    Private Shared ReadOnly Property Karte As frmStockkarte
        Get
            Return Imkereiverwaltung_3._0.My.MyProject.Forms.frmStockkarte
        End Get
    End Property

    ' Öffnet die Stockkarte wie Völkerführung › Stockkarten im Hauptmenü.
    Private Shared Sub Karte_oeffnen()
        Dim h = Imkereiverwaltung_3._0.My.MyProject.Forms.frmMain
        If Not h.Visible Then h.Show()
        h.Enabled = True
        h.OutBar1.RaiseItemClick("voelker", "stock")
    End Sub

    <Fact>
    Public Sub Stockkarte_neu_speichern_blaettern_kopieren_deaktivieren()
        FrischeDatenbank()
        UI(Sub()
               Karte_oeffnen()
               Dim f = Karte
               Dim Anzahl As Integer = Terms.BSStock.Count
               f.TSNeu.PerformClick()
               Assert.Equal(Anzahl + 1, Terms.BSStock.Count)
               f.txtBeutenkennung.Text = "Volk A"
               f.txtRasse.Text = "Carnica"
               f.txtDurchsicht.Text = "01.05.2024"
               f.TSSave.PerformClick()
               Dim ID As Integer = VolkID
               Assert.Equal("Volk A", Wert("SELECT Beutenkennung FROM Stockkarten WHERE VolkID = " & ID))
               Assert.Equal("01.05.2024", Wert("SELECT Durchsicht FROM Stocktermine WHERE VolkID = " & ID))
               ' Zweites Speichern ändert die Termine-Zeile des Jahres, statt eine neue anzulegen.
               f.txtDurchsicht.Text = "02.05.2024"
               f.TSSave.PerformClick()
               Assert.Equal(1L, CLng(Wert("SELECT COUNT(*) FROM Stocktermine WHERE VolkID = " & ID)))
               Assert.Equal("02.05.2024", f.txtDurchsicht.Text)
               f.TSCopy.PerformClick()
               Assert.NotEqual(ID, VolkID)
               Assert.Equal("Carnica", Wert("SELECT Rasse FROM Stockkarten WHERE VolkID = " & VolkID))
               f.TSFirst.PerformClick()
               f.TSLast.PerformClick()
               Assert.Equal("Volk A", f.txtBeutenkennung.Text)
               Dim Kopie As Integer = VolkID
               ' Löschen fragt nach (der Dialog wird ohne Ja geschlossen), das Häkchen "inaktiv" nicht.
               f.TSCancel.PerformClick()
               Assert.Contains(Dialoge, Function(d) d.StartsWith("Bitte bestätigen"))
               Assert.False(CBool(Wert("SELECT inaktiv FROM Stockkarten WHERE VolkID = " & Kopie)))
               GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.chkInaktiv, {EventArgs.Empty})
               Assert.True(CBool(Wert("SELECT inaktiv FROM Stockkarten WHERE VolkID = " & Kopie)))
               Assert.Equal(Anzahl + 1, Terms.BSStock.Count)
               f.Close()
           End Sub)
    End Sub

End Class
