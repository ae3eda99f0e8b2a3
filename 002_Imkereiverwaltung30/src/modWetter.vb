''' <summary>
''' Holds twelve public String fields as program-wide shared state with no methods, so any code can
''' read or overwrite them, and each stays Nothing until assigned.
''' </summary>
Module modWetter
    Public var_Wind As String
    Public var_Windrichtung As String
    Public var_Windstaerke As String
    Public var_Niederschlag As String
    Public var_Sternzeichen As String
    Public var_Mondphasen As String
    Public var_Elemente As String
    Public var_Hygrometer As String
    Public var_Barometer As String
    Public var_Temperatur As String
    Public var_TemperaturVon As String
    Public var_TemperaturBis As String

End Module
