' Platzhalter (GUIDE "Landing early") des Issues 5: jeder Eintrag fällt, wenn das Issue ihn füllt.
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
