' Platzhalter (GUIDE "Landing early") des Issues 6: jeder Eintrag fällt, wenn das Issue ihn füllt.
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
