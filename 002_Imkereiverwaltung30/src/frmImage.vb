''' <summary>
''' Declares an empty public class that defines no fields, properties or methods.
''' </summary>
Public Class frmImage


End Class
