' Platzhalter (GUIDE "Landing early") des Issues 9: jeder Eintrag fällt, wenn das Issue ihn füllt.
Partial Public Class frmBestandskontrolle
    Public Function Get_Jahreswerte_Bewegung(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Get_Jahreswerte_Bewegung: Cash book, accounts, inventory and depreciation, profit and loss, vehicles, stock book and stock control")
    End Function
    Public Function Get_Jahreswerte_Bewegung_Abgang(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Get_Jahreswerte_Bewegung_Abgang: Cash book, accounts, inventory and depreciation, profit and loss, vehicles, stock book and stock control")
    End Function
    Public Function Get_Jahreswerte_Bewegung_Zugang(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Get_Jahreswerte_Bewegung_Zugang: Cash book, accounts, inventory and depreciation, profit and loss, vehicles, stock book and stock control")
    End Function
    Public Function Get_Jahreswerte_StandBestandskontrolle(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Get_Jahreswerte_StandBestandskontrolle: Cash book, accounts, inventory and depreciation, profit and loss, vehicles, stock book and stock control")
    End Function
    Public Function Speichern_Stand_Bestandskontrolle(ParamArray a() As Object) As Object
        Throw New NotImplementedException("Speichern_Stand_Bestandskontrolle: Cash book, accounts, inventory and depreciation, profit and loss, vehicles, stock book and stock control")
    End Function
End Class
Public Class frmKasseMain
    Inherits System.Windows.Forms.Form
    Public DGVKasse As New DataGridView, JahrTextBox As New TextBox, TabControl1 As New TabControl
    Public Sub GetKasse(ByVal b As Boolean)
    End Sub
    Public Sub New()
        Throw New NotImplementedException("frmKasseMain: Cash book, accounts, inventory and depreciation, profit and loss, vehicles, stock book and stock control")
    End Sub
End Class
