''' <summary>
''' Shows the termineanzeigen.htm help topic when F1 is pressed, and calls CloseMyConnect and then
''' Dispose when the form closes.
''' </summary>
Public Class frmTermineAnzeigen
    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("termineanzeigen.htm")
    End Sub

    Private Sub frmTermine_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' KeyCode carries no modifier bits, so Shift+F1 or Ctrl+F1 also opens the help topic.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("termineanzeigen.htm")
        End If

    End Sub

    Private Sub frmTermineAnzeigen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        CloseMyConnect()
        Dispose()
    End Sub
End Class
