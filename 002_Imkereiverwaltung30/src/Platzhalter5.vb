' Platzhalter (GUIDE "Landing early") des Issues 5: jeder Eintrag fällt, wenn das Issue ihn füllt.
Partial Public Class frmStockBeurteilung
    Public Function Beurteilungs_PruefErgebnisse_speichern(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Beurteilungs_PruefErgebnisse_speichern: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function Control_Delete_Button(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Control_Delete_Button: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function Control_Neu_Button(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Control_Neu_Button: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function Control_Save_Button(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Control_Save_Button: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function Control_Settings(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Control_Settings: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function Daten_Anbinden_Textfelder(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Daten_Anbinden_Textfelder: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function FillMe(ParamArray a() As Object) As Object
        Throw New NotImplementedException("FillMe: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function FillUrteil(ParamArray a() As Object) As Object
        Throw New NotImplementedException("FillUrteil: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function FillZuchtbuch(ParamArray a() As Object) As Object
        Throw New NotImplementedException("FillZuchtbuch: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function GetEinstellungen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("GetEinstellungen: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function Löschen_PruefErgebnisse(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Löschen_PruefErgebnisse: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function PruefErgebnisse_holen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("PruefErgebnisse_holen: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function PruefWichtungen_holen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("PruefWichtungen_holen: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function Rechnen_Futter(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Rechnen_Futter: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function Rechnen_Honig(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Rechnen_Honig: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function Set_Toolbar_Tooltipps(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Set_Toolbar_Tooltipps: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function Wichtung_ein(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Wichtung_ein: Colonies: the colony card and everything it opens work from the main menu")
    End Function
End Class
Partial Public Class frmStockWaben
    Public Function Alles_Gleiche_Farbe(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Alles_Gleiche_Farbe: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function Zargenfarbe1_speichern(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Zargenfarbe1_speichern: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function Zargenfarbe2_speichern(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Zargenfarbe2_speichern: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function Zargenfarbe3_speichern(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Zargenfarbe3_speichern: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function Zargenfarbe4_speichern(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Zargenfarbe4_speichern: Colonies: the colony card and everything it opens work from the main menu")
    End Function
    Public Function Zargenfarbe_Brutzarge_speichern(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Zargenfarbe_Brutzarge_speichern: Colonies: the colony card and everything it opens work from the main menu")
    End Function
End Class
