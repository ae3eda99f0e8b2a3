Partial Public Class frmStockWaben
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because mTA is WithEvents, assigning a different adapter moves the Handles-bound handlers
    ''' from the old instance to the new one. Setting it to Nothing stops those events from reaching
    ''' this form.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter 'verschiebt die Table-adapters nach out... damit dieFenster jederzeit neu geöffnet werden können

End Class
