Imports System.Reflection
Imports Imkereiverwaltung_3._0

''' <summary>Zucht: Serien, Zuchtbuch, Besamungsbuch, Königin, Belegstellen (Issue "Breeding").</summary>
Public Class ZuchtTests

    Private Shared ReadOnly Property F As Imkereiverwaltung_3._0.My.MyProject.MyForms
        Get
            Return Imkereiverwaltung_3._0.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Das Hauptfenster setzt beim Start die Geschäftsjahre, aus denen die Jahres-Tabs entstehen.</summary>
    Private Shared Sub Start()
        FrischeDatenbank()
        If Not F.frmMain.Visible Then F.frmMain.Show()
        F.frmMain.Enabled = True
    End Sub

    <Fact>
    Public Sub Zuchtserie_planen_Erfolg_setzen_und_ins_Zuchtbuch_uebergeben()
        Dim Jahr As Integer = Today.Year
        UI(Sub()
               Start()
               Dim z = F.frmZuchtserien
               z.Show()
               z.txtMenge.Text = "10"
               z.TSNeu.PerformClick()
               z.MonthCalendar1.SetDate(New Date(Jahr, 5, 10))
               ' Termine aus den Zuchtparametern: Umlarven ist Tag 0
               Assert.Equal("09.05." & Jahr, z.txtPflegevolk.Text)
               Assert.Equal("10.05." & Jahr, z.txtUmlarven.Text)
               Assert.Equal("22.05." & Jahr, z.txtSchlupf.Text)
               z.TSSave.PerformClick()
               Assert.Equal(1, z.BindingSourceZucht.Count)
               Assert.Equal("ZS-" & Jahr & "-1", z.txtSerie.Text)
               z.txtErfolgsmenge.Text = "8"
               z.btnSave.PerformClick()
               z.TSUebergeben.PerformClick()
               z.Close()
           End Sub)
        Assert.Equal("80", Wert("SELECT ErfolgProzent FROM Zuchtserien").ToString)
        Assert.Equal(8L, CLng(Wert("SELECT COUNT(*) FROM Zuchtbuch WHERE Zuchtserie = 'ZS-" & Jahr & "-1'")))
        Assert.Equal(Today.ToString("dd.MM.yyyy"), Wert("SELECT übergeben FROM Zuchtserien"))
    End Sub

    <Fact>
    Public Sub Besamungsbuch_neue_Besamung_speichern_Zuechter_holen_und_loeschen()
        UI(Sub()
               Start()
               Dialoge.Clear()
               Dim b = F.frmZuchtBesamungsbuch
               b.Show()
               b.TSNeu.PerformClick()
               b.txtZuchtbuchNr.Text = "01-012-00007-" & Today.Year
               b.txtKöZü1.Text = "Königin Züchter"
               b.txtBesamung1.Text = "01.06." & Today.Year
               b.TSSave.PerformClick()
               Assert.Equal(1, b.BSBesamung.Count)
               Assert.Equal(Wert("SELECT BesamungNr FROM GetCounter").ToString, b.txtKasten.Text)
               ' der Drohnen-Züchter kommt aus frmAdresseHolen
               Dim n As Integer = Dialoge.Count
               b.btnZuechterholen2.PerformClick()
               Assert.Equal(n + 1, Dialoge.Count)
               b.TSCancel.PerformClick()
               Assert.Equal(1, b.BSBesamung.Count) ' die Löschfrage wurde geschlossen, nicht bejaht
               b.Close()
           End Sub)
        Assert.Contains(Dialoge, Function(d) d.StartsWith("Position löschen"))
    End Sub

End Class
