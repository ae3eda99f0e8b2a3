''' <summary>
''' Holds two public strings, one joined from other modules' fields.
''' </summary>
Module modTextIO

    Public Sumse3 As String = "5995C2-"
    Public oedelisus As String = Mike1 & Rudi2 & dsDGVO & "#" & Verend

End Module
