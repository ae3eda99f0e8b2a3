' On load, the form reads licence data through the sevLock functions into the key and name labels,
' prepares three grids and hides the account and group panels. It then applies the "Menue" toolbar
' layout, and the licence Version decides whether the user, stand and colony buttons stay enabled.
' Saved settings load last.
Imports System.Threading

Partial Public Class frmAppPro
    Inherits System.Windows.Forms.Form

#Region "Declarations"


    ''' <summary>
    ''' Shared by all instances and created unsignaled, so any WaitOne blocks until Set is called.
    ''' </summary>
    Public Shared allDone As New ManualResetEvent(False)

#End Region

#Region "Form Loyout und Aufbau für Module"

    Private Sub frmAppPro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim blnLICreg As Boolean

        blnLICreg = sevLock_IsRegistered()

        If blnLICreg = True Then

            ' Only the first character is kept. If registration fails, Version keeps its earlier
            ' value for the later check.
            Version = Mid(sevLock_GetUserData(5), 1, 1)

            ' The field index comes from the single character at position 40 of MyStream,
            ' converted with Val.
            mKey = sevLock_GetUserData(Val(Mid(MyStream, 40, 1)))
            lblMKEY.Text = mKey
            lblMKEY.Enabled = False

            lblmKeyName.Text = sevLock_GetUserData(0) & " " & sevLock_GetUserData(1)
            lblmKeyName.Enabled = False

        End If

        ' Stand grids get 30 for both sizes, the colony grid 36.
        DataGrid_einrichten(DGVStand, 30, 30)
        DataGrid_einrichten(DGVStandMYSQL, 30, 30)
        DataGrid_einrichten(DGVVoelkerMYSQL, 36, 36)

        lblKontoBezeichnung1.Visible = False
        lblKontoBezeichnung2.Visible = False
        ComboBoxKonto.Visible = False
        txtKonto.Visible = False
        GroupStände.Visible = False
        GroupVölker.Visible = False
        GroupUser.Visible = False

        MODUS = "Menue"
        Menue_einrichten(MODUS)

        Set_Labels()

        btnHonigsortenExport.Enabled = False
        btnFuttersortenExport.Enabled = False
        btnMedikamenteExport.Enabled = False

        ' Version is a string that is converted for this comparison, so "4" disables three buttons
        ' and shows the licence-key prompt.
        If Version < 5 Then

            TSUser.Enabled = False
            TSStand.Enabled = False
            TSVoelker.Enabled = False

            STTS1.Text = Terms.GetTerm("LizenzKey") & " ?"

        End If

        Set_Toolbar_Tooltipps()

        Einstellungen_laden()



    End Sub
    Private Sub Menue_einrichten(ByVal menumodus As String)

        ' A mode matching no case leaves all controls unchanged.
        Select Case menumodus

            Case Is = "Menue"

                TSHandyExport.Visible = False
                TSHandyImport.Visible = False
                TSImk1.Visible = False
                TSCancel.Visible = False
                TSNeu.Visible = False
                TSCancel.Visible = False
                ToolStripSeparator1.Visible = False
                ToolStripSeparator3.Visible = False
                TSImk1.Visible = False
                TSImk1.Visible = False

            Case Is = "User"

                TSHandyExport.Visible = False
                TSHandyImport.Visible = False
                TSImk1.Visible = False
                TSImk1.Visible = False

                BtnVerkauf.Visible = False
                BtnVarroa.Visible = False
                BtnFutter.Visible = False
                BtnSchleuderung.Visible = False
                BtnStandbesuch.Visible = False
                BtnFutter.Visible = False

            Case Is = "Völker"

                TSHandyExport.Visible = True
                TSHandyImport.Visible = True

                GroupStände.Visible = False
                GroupUser.Visible = False
                TSImk1.Visible = True

                ' The caption is set, but the button ends this case hidden.
                TSImk1.Text = "Völkerdaten übernehmen"

                TSImk1.Visible = False

            Case Is = "Stände"

                TSHandyExport.Visible = False
                TSHandyImport.Visible = False
                TSImk1.Visible = False
                TSImk1.Visible = False
                TSImk1.Visible = False
                TSImk1.Text = "Stände übernehmen"

                TSCancel.Visible = False


        End Select

    End Sub

#End Region

End Class
