' Platzhalter (GUIDE "Landing early") des Issues 7: jeder Eintrag fällt, wenn das Issue ihn füllt.
Partial Public Class frmZuchtBesamungsbuch
    Public Function Besamung_löschen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Besamung_löschen: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function Besamungsstelle_ändern(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Besamungsstelle_ändern: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function Daten_Anbinden_Textfelder_Zucht(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Daten_Anbinden_Textfelder_Zucht: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function Drucken_Besamungsbuch(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Drucken_Besamungsbuch: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function Grid_einrichten(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Grid_einrichten: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function Neue_Besamung_anlegen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Neue_Besamung_anlegen: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function Neue_Eingabe(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Neue_Eingabe: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function SetMaxLength_Textfelder(ParamArray a() As Object) As Object
        Throw New NotImplementedException("SetMaxLength_Textfelder: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function Set_Labels_Adressen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Set_Labels_Adressen: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function TabsEinlesen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("TabsEinlesen: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
End Class
Partial Public Class frmZuchtKönigin
    Public Function Beurteilung_löschen_abfragen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Beurteilung_löschen_abfragen: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function Box_Vater_De_aktivieren(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Box_Vater_De_aktivieren: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function Box_Vater_aktivieren(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Box_Vater_aktivieren: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function Box_Vater_löschen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Box_Vater_löschen: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function FillDGVZucht(ParamArray a() As Object) As Object
        Throw New NotImplementedException("FillDGVZucht: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function KöniginFarbeAnzeigen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("KöniginFarbeAnzeigen: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function Tooltipps_einlesen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Tooltipps_einlesen: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function Tooltipps_löschen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Tooltipps_löschen: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function Updaten_Stockkarte_hier(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Updaten_Stockkarte_hier: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
End Class
Partial Public Class frmZuchtbuch
    Public Function FillMe(ParamArray a() As Object) As Object
        Throw New NotImplementedException("FillMe: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function Hilfe_aufrufen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Hilfe_aufrufen: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
End Class
Partial Public Class frmZuchtserien
    Public Function Control_Save_Button(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Control_Save_Button: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function NextDay(ParamArray a() As Object) As Object
        Throw New NotImplementedException("NextDay: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
    Public Function Zuchtserie_Neu_anlegen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Zuchtserie_Neu_anlegen: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Function
End Class
Public Class frmZuchtExport
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Throw New NotImplementedException("frmZuchtExport: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Sub
End Class
Public Class frmZuchtLandesverbaende
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Throw New NotImplementedException("frmZuchtLandesverbaende: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Sub
End Class
Public Class frmZuchtStammbaumZwerg
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Throw New NotImplementedException("frmZuchtStammbaumZwerg: Breeding: series, breeding book, insemination book, queens, mating stations work from the main menu")
    End Sub
End Class
