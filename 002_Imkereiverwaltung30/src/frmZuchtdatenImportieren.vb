''' <summary>
''' Declares a class that has no members, fields or behavior here.
''' </summary>
Public Class frmZuchtdatenImportieren

End Class
