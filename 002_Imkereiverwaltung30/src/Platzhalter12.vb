' Platzhalter (GUIDE "Landing early") des Issues 12: jeder Eintrag fällt, wenn das Issue ihn füllt.
Partial Public Class frmAppPro
    Public Function Voelker_Neu_anlegen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Voelker_Neu_anlegen: Mobile app sync (ImkerAppPro, ImkerApp) against a stand-in of the app server")
    End Function
    Public Function Voelker_loeschen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Voelker_loeschen: Mobile app sync (ImkerAppPro, ImkerApp) against a stand-in of the app server")
    End Function
    Public Function Zeilenstatus_erfassen(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Zeilenstatus_erfassen: Mobile app sync (ImkerAppPro, ImkerApp) against a stand-in of the app server")
    End Function
End Class
Public Class frmApp
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Throw New NotImplementedException("frmApp: Mobile app sync (ImkerAppPro, ImkerApp) against a stand-in of the app server")
    End Sub
End Class
