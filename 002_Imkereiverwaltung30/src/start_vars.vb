''' <summary>
''' Public class with no members, so it holds no state or behavior.
''' </summary>
Public Class start_vars

End Class
