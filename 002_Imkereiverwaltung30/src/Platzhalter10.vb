' Platzhalter (GUIDE "Landing early") des Issues 10: jeder Eintrag fällt, wenn das Issue ihn füllt.
Public Class frmImkerDaten
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Throw New NotImplementedException("frmImkerDaten: System: settings, my data, language, database backup, restore, cloud and reset, new year, what's new, help")
    End Sub
End Class
Public Class frmSpracheEinstellen
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Throw New NotImplementedException("frmSpracheEinstellen: System: settings, my data, language, database backup, restore, cloud and reset, new year, what's new, help")
    End Sub
End Class
