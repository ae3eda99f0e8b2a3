' Platzhalter (GUIDE "Landing early") des Issues 11: jeder Eintrag fällt, wenn das Issue ihn füllt.
Public Class frmVersionen
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Throw New NotImplementedException("frmVersionen: Licence, ordering and registration, program updates and the updater, the maker's web and mail server")
    End Sub
End Class
