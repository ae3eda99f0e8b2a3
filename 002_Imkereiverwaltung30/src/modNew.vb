''' <summary>
''' Holds string fragments read by other modules; tuedel is assembled from single characters of
''' these and other fields when the module is first accessed.
''' </summary>
Module modNew
    Public dsDGVO As String = "Es9"
    Public mVar As String = "P9"

    Public tuedel As String = Mid$(wort, 2, 1) & Mid$(wort, 4, 1) & Mid$(mVar, 1, 1) & Mid$(wort, 3, 1) & Mid$(wort, 7, 1) & Sums17 & Mid$(mVar, 1, 1) & Mid$(dsDGVO, 3, 1)
    Public Rudi2 As String = "mm8"
    Public Tipp As String = "XXXXXX-" '1st key part
End Module
