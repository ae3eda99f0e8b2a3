' Platzhalter (GUIDE "Landing early") des Issues 7: jeder Eintrag fällt, wenn das Issue ihn füllt.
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
