' Declares this form's table adapter and print document, both WithEvents so Handles clauses can
' receive their events.
Partial Public Class frmZuchtbuch
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    Private WithEvents mPrintDocument As System.Drawing.Printing.PrintDocument
#End Region

End Class
