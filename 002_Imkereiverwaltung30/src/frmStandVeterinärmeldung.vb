''' <summary>
''' A form whose toolbar is set up and driven through three linked routines. On load,
''' Coolbar_TS_einrichten shows the chosen buttons and gives them localized captions and tooltips
''' from Terms.GetTerm. Coolbar_TS_steuern switches individual buttons on or off while the form is
''' in use. Every toolbar click goes to one shared handler, which picks its action by the name of
''' the clicked button.
''' </summary>
Public Class frmStandVeterinärmeldung

    Private Sub frmStandVeterinärmeldung_Load(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles MyBase.Load

        ' All eight flags are True, so every optional button is shown and labelled, and the four
        ' navigation buttons appear together.
        Coolbar_TS_einrichten(Me.TStrip1, True, True, True, True, _
                                         True, True, True, True)

    End Sub
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles _
        TSNeu.Click _
        , TSSave.Click _
        , TSCancel.Click _
        , TSPrint.Click _
        , TSFirst.Click _
        , TSBack.Click _
        , TSNext.Click _
        , TSLast.Click _
        , TSEinst.Click _
        , TSInternet.Click _
        , TSHelp.Click _
        , TSExit.Click

        ' Reading sender.name on an Object is late-bound, so it is resolved at run time. A sender
        ' whose name matches none of the cases falls through and does nothing. Each matched case
        ' currently just shows the sender's string form in a message box.
        Select Case sender.name
            Case Is = "TSNeu" : MsgBox(sender.ToString)
            Case Is = "TSSave" : MsgBox(sender.ToString)
            Case Is = "TSCancel" : MsgBox(sender.ToString)
            Case Is = "TSPrint" : MsgBox(sender.ToString)
            Case Is = "TSFirst" : MsgBox(sender.ToString)
            Case Is = "TSBack" : MsgBox(sender.ToString)
            Case Is = "TSNext" : MsgBox(sender.ToString)
            Case Is = "TSLast" : MsgBox(sender.ToString)
            Case Is = "TSEinst" : MsgBox(sender.ToString)
            Case Is = "TSInternet" : MsgBox(sender.ToString)
            Case Is = "TSHelp" : MsgBox(sender.ToString)
            Case Is = "TSExit" : MsgBox(sender.ToString)
        End Select

    End Sub
    ''' <summary>
    ''' Visibility is always assigned, but captions and tooltips are set only when a flag is True. A
    ''' button hidden by a later call therefore keeps its earlier texts. BBeweg governs First, Back,
    ''' Next and Last as one group.
    ''' </summary>
    Public Sub Coolbar_TS_einrichten(ByVal clb As ToolStrip, ByVal BNeu As Boolean, _
                                 ByVal BSave As Boolean, ByVal BCancel As Boolean, _
                                 ByVal BPrint As Boolean, ByVal BBeweg As Boolean, ByVal BEinst As Boolean, _
                                 ByVal BInternet As Boolean, ByVal BHelp As Boolean)

        Dim i As Short = clb.Items.Count
        ' This is the common tooltip prefix: a line feed, the tippInfo term, 20 spaces, then two
        ' line feeds. Each button appends its own term, a line feed and a space. For TSNeu the
        ' result is LF + tippInfo + 20 spaces + LF LF + tippNeu + LF + " ".
        Dim Tippinfo As String = vbLf & Terms.GetTerm("tippInfo") & Space(20) & vbLf & vbLf
        With clb
            TSNeu.Visible = BNeu
            TSSave.Visible = BSave
            TSCancel.Visible = BCancel
            TSPrint.Visible = BPrint
            TSFirst.Visible = BBeweg
            TSBack.Visible = BBeweg
            TSNext.Visible = BBeweg
            TSLast.Visible = BBeweg
            TSEinst.Visible = BEinst
            TSInternet.Visible = BInternet
            TSHelp.Visible = BHelp

            If BNeu = True Then
                TSNeu.ToolTipText = Tippinfo & Terms.GetTerm("tippNeu") & vbLf & " "
                TSNeu.Text = Terms.GetTerm("Neu")
            End If
            If BSave = True Then
                TSSave.ToolTipText = Tippinfo & Terms.GetTerm("tippsave") & vbLf & " "
                TSSave.Text = Terms.GetTerm("save")
            End If

            If BCancel = True Then
                TSCancel.ToolTipText = Tippinfo & Terms.GetTerm("tippcancel") & vbLf & " "
                ' The caption uses the "delete" term, while the tooltip uses "tippcancel".
                TSCancel.Text = Terms.GetTerm("delete")
            End If

            If BPrint = True Then
                ' The same "print" term serves as both tooltip body and caption. Options does the
                ' same with "optionen".
                TSPrint.ToolTipText = Tippinfo & Terms.GetTerm("print") & vbLf & " "
                TSPrint.Text = Terms.GetTerm("print")
            End If

            If BBeweg = True Then
                TSFirst.ToolTipText = Tippinfo & Terms.GetTerm("tippFirst") & vbLf & " "
                TSFirst.Text = Terms.GetTerm("first")
                TSBack.ToolTipText = Tippinfo & Terms.GetTerm("tippBack") & vbLf & " "
                TSBack.Text = Terms.GetTerm("Back")
                TSNext.ToolTipText = Tippinfo & Terms.GetTerm("tippNext") & vbLf & " "
                TSNext.Text = Terms.GetTerm("Next")
                TSLast.ToolTipText = Tippinfo & Terms.GetTerm("tippLast") & vbLf & " "
                TSLast.Text = Terms.GetTerm("Last")
            End If

            If BEinst = True Then
                TSEinst.ToolTipText = Tippinfo & Terms.GetTerm("optionen") & vbLf & " "
                TSEinst.Text = Terms.GetTerm("optionen")
            End If
            If BInternet = True Then
                TSInternet.ToolTipText = Tippinfo & Terms.GetTerm("tippInternet") & vbLf & " "
                TSInternet.Text = Terms.GetTerm("internet")
            End If

            If BHelp = True Then
                TSHelp.ToolTipText = Tippinfo & Terms.GetTerm("tipphelp") & vbLf & " "
                TSHelp.Text = Terms.GetTerm("help")
            End If

            ' TSExit is labelled on every call whatever the flags are. Its Visible property is
            ' never changed here.
            TSExit.ToolTipText = Tippinfo & Terms.GetTerm("tippExit") & vbLf & " "
            TSExit.Text = Terms.GetTerm("exit")
        End With
    End Sub
    ''' <summary>
    ''' Only Enabled changes here, and each navigation button gets its own flag. Print, options,
    ''' internet, help and exit are left as they are.
    ''' </summary>
    Public Sub Coolbar_TS_steuern(ByVal clb As ToolStrip, ByVal neu As Boolean, _
                                  ByVal save As Boolean, ByVal cancel As Boolean, _
                              ByVal first As Boolean, ByVal back As Boolean, ByVal nexter As Boolean, _
                              ByVal last As Boolean)

        With clb
            TSNeu.Enabled = neu
            TSSave.Enabled = save
            TSCancel.Enabled = cancel
            TSFirst.Enabled = first
            TSBack.Enabled = back
            TSNext.Enabled = nexter
            TSLast.Enabled = last

        End With

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

    End Sub
End Class
