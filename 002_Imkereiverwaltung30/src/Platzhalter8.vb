' Platzhalter (GUIDE "Landing early") des Issues 8: jeder Eintrag fällt, wenn das Issue ihn füllt.
Partial Public Class frmAbfüllung
    Public Function Abfüllung_löschen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Abfüllung_löschen: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Combo_Einlesen_Artikel_Behaelter(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Combo_Einlesen_Artikel_Behaelter: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Combo_Einlesen_Artikel_Fertigprodukt(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Combo_Einlesen_Artikel_Fertigprodukt: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Combo_Einlesen_Honigsorte(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Combo_Einlesen_Honigsorte: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Combo_Einlesen_SchleuderCharge(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Combo_Einlesen_SchleuderCharge: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Drucken_Abfüllungen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Drucken_Abfüllungen: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function GetMe(ParamArray a() As Object) As Object
        Throw New NotImplementedException("GetMe: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Hilfe_aufrufen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Hilfe_aufrufen: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Neue_Abfüllung_speichern(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Neue_Abfüllung_speichern: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
End Class
Partial Public Class frmAdresseHolen
    Public Function enumFormName(ParamArray a() As Object) As Object
        Throw New NotImplementedException("enumFormName: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
End Class
Partial Public Class frmArtikel
    Public Function Artikel_löschen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Artikel_löschen: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Artikel_speichern(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Artikel_speichern: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Combobox_Konten_laden(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Combobox_Konten_laden: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Drucken_Artikel(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Drucken_Artikel: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Hilfe_aufrufen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Hilfe_aufrufen: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Lagerbuchung_löschen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Lagerbuchung_löschen: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Lagerbuchung_speichern(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Lagerbuchung_speichern: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Summe_berechnen_Lagerbestand(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Summe_berechnen_Lagerbestand: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
End Class
Partial Public Class frmAuftrag
    Public Function Bild_Einfügen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Bild_Einfügen: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Check_Lagerbuchung(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Check_Lagerbuchung: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Drucken_Auftrag(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Drucken_Auftrag: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Drucken_AuftragsListen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Drucken_AuftragsListen: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function FillMe(ParamArray a() As Object) As Object
        Throw New NotImplementedException("FillMe: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Updaten_Auftragsstatus(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Updaten_Auftragsstatus: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
    Public Function Worddoc_fuellen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Worddoc_fuellen: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Function
End Class
Public Class frmSchleuderung
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Throw New NotImplementedException("frmSchleuderung: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Sub
End Class
Public Class frmLager
    Inherits System.Windows.Forms.Form
    Public BindingSourceLager As New BindingSource
    Public Sub New()
        Throw New NotImplementedException("frmLager: Addresses, articles and stock, honey extraction and filling, labels, orders work from the main menu")
    End Sub
End Class
