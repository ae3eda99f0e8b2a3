' Platzhalter (GUIDE "Landing early") des Issues 6: jeder Eintrag fällt, wenn das Issue ihn füllt.
Partial Public Class frmStandBesuch
    Public Function Daten_Anbinden_Textfelder(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Daten_Anbinden_Textfelder: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Get_Völker(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Get_Völker: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Hilfe_aufrufen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Hilfe_aufrufen: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Set_Labels_Standdaten(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Set_Labels_Standdaten: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Set_Textfelder_leeren(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Set_Textfelder_leeren: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Werte_auf_alle_Standvölker_verteilen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Werte_auf_alle_Standvölker_verteilen: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Wirtschaftsvölker_ermitteln(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Wirtschaftsvölker_ermitteln: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
End Class
Partial Public Class frmStandMain
    Public Function Bestandsbuch_aktieren(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Bestandsbuch_aktieren: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Bestandskontrolle_aktieren(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Bestandskontrolle_aktieren: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Control_Delete_Button(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Control_Delete_Button: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Control_Save_Button(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Control_Save_Button: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Daten_Anbinden_Textfelder(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Daten_Anbinden_Textfelder: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Drucken_Honigliste(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Drucken_Honigliste: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Drucken_QR_Liste(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Drucken_QR_Liste: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Drucken_Standliste(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Drucken_Standliste: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Get_Stand_Daten(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Get_Stand_Daten: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Get_Stand_Daten_DGV(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Get_Stand_Daten_DGV: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Hilfe_aufrufen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Hilfe_aufrufen: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Neuer_Stand(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Neuer_Stand: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Position_Stand_löschen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Position_Stand_löschen: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Schleuderung_aktieren(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Schleuderung_aktieren: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Set_Toolbar_Tooltipps(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Set_Toolbar_Tooltipps: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Smileys_zuordnen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Smileys_zuordnen: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Speichern_Neue_Standdaten(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Speichern_Neue_Standdaten: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function StandBesuch_aktieren(ParamArray a() As Object) As Object
        Throw New NotImplementedException("StandBesuch_aktieren: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function StandWechselGross_aktieren(ParamArray a() As Object) As Object
        Throw New NotImplementedException("StandWechselGross_aktieren: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Updaten_Bildpfad_einfügen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Updaten_Bildpfad_einfügen: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
    Public Function Visualisierung_aktieren(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Visualisierung_aktieren: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
End Class
Partial Public Class frmStandWechselGross
    Public Function Control_MouseDown(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Control_MouseDown: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
End Class
Partial Public Class frmWettereingabe
    Public Function TierkreisZeichen_suchen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("TierkreisZeichen_suchen: Apiaries, appointments, weather and bee year work from the main menu")
    End Function
End Class
Public Class frmBlühzeiten
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Throw New NotImplementedException("frmBlühzeiten: Apiaries, appointments, weather and bee year work from the main menu")
    End Sub
End Class
Public Class frmStandVisualisierung
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Throw New NotImplementedException("frmStandVisualisierung: Apiaries, appointments, weather and bee year work from the main menu")
    End Sub
End Class
Public Class frmTerminArbeitsplan
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Throw New NotImplementedException("frmTerminArbeitsplan: Apiaries, appointments, weather and bee year work from the main menu")
    End Sub
End Class
