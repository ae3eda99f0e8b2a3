' Wraps the exports of sevLock.dll and uses them at startup to decide whether the program runs
' registered or as a limited demo. RegistriertJaNein initialises the DLL with the key built by
' GetLicKey and checks the DLL's verify string against GetVerifyKey. It then starts the DLL for
' the application ID and either calls Version_abfragen to set the module flags from the stored
' license level, or enforces the start-count limit. The result lands in the shared BIsReg field,
' which ShowTitel reads, so ShowTitel gives the right caption only after RegistriertJaNein has
' run.
Imports System.Data.Odbc
Imports System.Runtime.InteropServices

Module modDialog

    ''' <summary>
    ''' Set from sevLock_StartedCount only in the unregistered branch of RegistriertJaNein; it stays
    ''' 0 on registered runs.
    ''' </summary>
    Public StartedCount As Integer                      ' Anzahl der bisherigen Programmstarts

    ''' <summary>
    ''' Becomes True once sevLock_IsRegistered reports a registration in RegistriertJaNein; nothing
    ''' in this module sets it back to False.
    ''' </summary>
    Public BIsReg As Boolean
    ''' <summary>
    ''' Filled by RegistriertJaNein with the DLL's serial-number lookup for drive "c".
    ''' </summary>
    Public sVolumeID As String
    ''' <summary>
    ''' Index values passed as nData to sevLock_GetUserData and sevLock_SetUserData; UserKey jumps
    ''' from 5 to 9.
    ''' </summary>
    Public Enum eUserData
        UserName = 0
        UserCompany = 1
        UserAddress = 2
        UserPostalcode = 3
        UserCity = 4
        UserOtherInfo = 5
        UserKey = 9
    End Enum
    Public Enum eErrorCode
        ErrorCode_None = 0
        ErrorCode_NoDevLicense = 1
        ErrorCode_NoInit = 2
        ErrorCode_NoAppID = 3
        ErrorCode_MissingUserData = 4
        ErrorCode_SaveReg = 5
        ErrorCode_DeleteReg = 6
        ErrorCode_WrongDate = 7
        ErrorCode_RestartExceeded = 8
        ErrorCode_InvalidFile = 9
        ErrorCode_NoUserData = 10
        ErrorCode_DeleteFile = 11
        ErrorCode_Unknown = 99
    End Enum
    'Die folgenden Deklarationen sind für das Laden der DLL und den Zugriff auf die
    'Export Funktionen notwendig
    ' Strings go in as plain ANSI (LPStr): Mono copies a VB string parameter back, cut short at a non-ASCII letter.
    Public Declare Function sevLock_Init Lib "sevLock.dll" Alias "Init" (<MarshalAs(UnmanagedType.LPStr)> ByVal sUserName As String, <MarshalAs(UnmanagedType.LPStr)> ByVal sOrganization As String, <MarshalAs(UnmanagedType.LPStr)> ByVal sLicenseKey As String) As Integer
    Public Declare Function sevLock_VerifyDLL Lib "sevLock.dll" Alias "VerifyDLL" () As String
    Public Declare Function sevLock_SetDataFile Lib "sevLock.dll" Alias "SetDataFile" (<MarshalAs(UnmanagedType.LPStr)> ByVal sFilename As String) As Integer
    Public Declare Function sevLock_StartUp Lib "sevLock.dll" Alias "StartUp" (<MarshalAs(UnmanagedType.LPStr)> ByVal sAppID As String) As Boolean
    Public Declare Function sevLock_AppID Lib "sevLock.dll" Alias "AppID" () As String
    Public Declare Function sevLock_InstallDate Lib "sevLock.dll" Alias "InstallDate" () As String
    Public Declare Function sevLock_StartedCount Lib "sevLock.dll" Alias "StartedCount" () As Integer
    Public Declare Function sevLock_DaysUsed Lib "sevLock.dll" Alias "DaysUsed" () As Integer
    Public Declare Function sevLock_LastRunDate Lib "sevLock.dll" Alias "LastRunDate" () As String
    Public Declare Function sevLock_IsRegistered Lib "sevLock.dll" Alias "IsRegistered" () As Boolean
    Public Declare Function sevLock_HasExpired Lib "sevLock.dll" Alias "HasExpired" () As Integer
    Public Declare Function sevLock_SetExpired Lib "sevLock.dll" Alias "SetExpired" (ByVal nExpired As Integer) As Integer
    Public Declare Function sevLock_GetUserCounter Lib "sevLock.dll" Alias "GetUserCounter" (ByVal Index As Integer) As Integer
    Public Declare Function sevLock_IncUserCounter Lib "sevLock.dll" Alias "IncUserCounter" (ByVal Index As Integer) As Integer
    Private keykey As String = ""
    Public Rudi33 As String = "mm8" ' bildBeschriftung Zuchtmodul
    ''' <summary>
    ''' Number of demo starts allowed; compared with the DLL's start counter in both
    ''' RegistriertJaNein and ShowTitel.
    ''' </summary>
    Public StartedCountID As Integer = 30
    ''' <summary>
    ''' Copied from modNew.Tipp when this module is initialised, and then used as the first part in
    ''' GetLicKey.
    ''' </summary>
    Private Sumse1 As String = modNew.Tipp
    Public Function GetVerifyKey() As String
        ' Hier testen wir unseren User Key
        Return modError.verityKey
    End Function
    ''' <summary>
    ''' Joins four key parts in a fixed order; the result is the third argument to sevLock_Init, so
    ''' changing any part or the order changes the key the DLL receives.
    ''' </summary>
    Public Function GetLicKey() As String
        Return Sumse1 & Tippi & Sumse3 & Sumse4
    End Function
    Public Declare Function sevLock_GetUserData Lib "sevLock.dll" Alias "GetUserData" (ByVal nData As Integer) As String
    Public Declare Function sevLock_SetUserData Lib "sevLock.dll" Alias "SetUserData" (ByVal nData As Integer, <MarshalAs(UnmanagedType.LPStr)> ByVal sData As String) As Integer
    Public Declare Function sevLock_LastErrorCode Lib "sevLock.dll" Alias "LastErrorCode" () As Integer
    Public Declare Function sevLock_Version Lib "sevLock.dll" Alias "Version" () As String
    Public Declare Function sevLock_CheckKey Lib "sevLock.dll" Alias "CheckKey" (<MarshalAs(UnmanagedType.LPStr)> ByVal sKey As String) As Integer
    Public Declare Function sevLock_SaveUserData Lib "sevLock.dll" Alias "SaveUserData" () As Integer
    Public Declare Function sevLock_ReadKeyFile Lib "sevLock.dll" Alias "ReadKeyFile" (<MarshalAs(UnmanagedType.LPStr)> ByVal sFile As String, ByVal bDeleteFile As Integer) As Integer
    Public Declare Sub sevLock_ReadUserData Lib "sevLock.dll" Alias "ReadUserData" ()
    Public Declare Function sevLock_RemoveData Lib "sevLock.dll" Alias "RemoveData" (ByVal nOption As Integer) As Integer
    Public Declare Function sevLock_ResetData Lib "sevLock.dll" Alias "ResetData" (ByVal nData As Integer, ByVal nMaxRestart As Integer) As Integer
    Public Declare Function sevLock_ResetUserCounter Lib "sevLock.dll" Alias "ResetUserCounter" (ByVal Index As Integer) As Integer
    Public Declare Function sevLock_WriteKeyFile Lib "sevLock.dll" Alias "WriteKeyFile" (<MarshalAs(UnmanagedType.LPStr)> ByVal sFile As String) As Integer
    Public Declare Function sevLock_CreateNewKey Lib "sevLock.dll" Alias "CreateNewKey" (<MarshalAs(UnmanagedType.LPStr)> ByVal sAppID As String) As String
    Public Declare Function sevLock_EnumMacAddresses Lib "sevLock.dll" Alias "EnumMacAddresses" () As Integer
    Public Declare Function sevLock_MacAddress Lib "sevLock.dll" Alias "MacAddress" (ByVal nIndex As Integer) As String
    Public Declare Function sevLock_MacAdapter Lib "sevLock.dll" Alias "MacAdapter" (ByVal nIndex As Integer) As String
    Public Declare Function sevLock_VolumeID Lib "sevLock.dll" Alias "VolumeSerialNumber" (<MarshalAs(UnmanagedType.LPStr)> ByVal sDriveLetter As String) As String
    Private nResult As eErrorCode

    ''' <summary>
    ''' Builds a string from frmRegistrieren: the first character of the selected version, then
    ''' VerschluesselnText of the version text and both user-name boxes. It stores the string in
    ''' Knuetenmoker and returns it.
    ''' </summary>
    Public Function sevLock_GetUserDataVerinox(ByVal nData As String) As String
        Knuetenmoker = Mid$(frmRegistrieren.ComboVersion.Text, 1, 1) & VerschluesselnText(frmRegistrieren.ComboVersion.Text & frmRegistrieren.txtUserName1.Text & frmRegistrieren.txtUserName2.Text)
        Return Knuetenmoker
    End Function
    ''' <summary>
    ''' Returns has when the DLL reports expiry and Not has otherwise, so the result is True exactly
    ''' when has matches the expiry state: with has = True, an expired trial gives True and a
    ''' running one gives False.
    ''' </summary>
    Public Function isValidHasExpired(ByVal has As Boolean) As Boolean

        If (sevLock_HasExpired() <> 0) Then ' 0=not expired 1=expired
            Return has
        End If
        Return Not has
    End Function
    ''' <summary>
    ''' Marks the trial expired in the DLL, the same call RegistriertJaNein makes when the start
    ''' limit is reached.
    ''' </summary>
    Public Function SetExpired()
        Call sevLock_SetExpired(1)
    End Function
    Public Sub RegistriertJaNein()
        mkey &= Mid$(My.Application.Info.Copyright, 1, 16)
        Dim nKey As String = "ZalraRen"
        Dim nKey1 As String = ""
        Dim nKey2 As String = GetLicKey()
        ' Init comes before every other DLL call here; it receives a fixed name, an empty
        ' organisation and the key from GetLicKey.
        Call sevLock_Init(nKey, nKey1, nKey2)
        ' nKey2 is reused to carry the drive letter for the volume-serial lookup.
        nKey2 = "c"

        sVolumeID = (sevLock_VolumeID(nKey2))

        ' Now test our DLL verify key (Code Borrowing Prevention System)

        If sevLock_VerifyDLL() <> GetVerifyKey() Then
            ' When the verify strings differ, the warning is shown and End stops the whole
            ' process, so no later step runs.
            msg = GetMessage("msgsevlockungueltig")
            msgTopp = GetTerm("achtung")
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If
        If sevLock_IsRegistered() Then
        End If

        ' Application ID built from three pieces; the same text goes to both StartUp calls in the
        ' block below.
        keykey = "Imkereiverwaltung"
        keykey &= " 3.0_Release_"
        keykey &= "APPID-PLACEHOLDER"
        ' If StartUp succeeds and the stored user key equals this value, all registration data is
        ' removed and the DLL is re-initialised and restarted. The trial is then marked expired,
        ' so the run continues as unregistered and expired.
        If sevLock_StartUp(keykey) And sevLock_GetUserData(eUserData.UserKey) = "GODKEY-PLACEHOLDER" Then
            ' Erst mal alle alten Registrierdaten löschen
            Call sevLock_RemoveData(0)
            nKey2 = "ZalraRen"
            nKey1 = ""
            nKey = GetLicKey()
            Call sevLock_Init(nKey2, nKey1, nKey)
            Call sevLock_StartUp(keykey)
            Call sevLock_SetExpired(1)
        End If

        ' A second StartUp with mkey; on failure the error code is read, and the routine continues
        ' either way.
        If Not sevLock_StartUp(mkey) Then
            Dim mdllCodeErr As Integer = sevLock_LastErrorCode()
        End If

        If sevLock_IsRegistered() Then
            BIsReg = True
        End If
        ' Registered runs take their module flags from Version_abfragen and skip the start limit
        ' entirely.
        If BIsReg = True Then
            Version_abfragen()
        Else
            ' Begrenzung der Programmstarts
            StartedCount = sevLock_StartedCount()
            ' With StartedCountID = 30, a counter of 31 gives 30 >= 30 and expires the trial; a
            ' counter of 30 does not.
            If StartedCount - 1 >= StartedCountID Then
                Call sevLock_SetExpired(1)
            End If
            ' Testzeit abgelaufen
            If sevLock_HasExpired() <> 0 Then
                frmMain.Hide()
                frmMain.OutBar1.Enabled = False
                frmEndeTestZeit.ShowDialog()
            End If
        End If
    End Sub
    Public Sub ShowTitel()
        If BIsReg = True Then
            frmMain.Text = AppName & "  " & TitleVersion & " © " & meinName & " 2005-" & Date.Today.Year & "   " & Programmversion
        Else
            ' The caption shows StartedCountID - n remaining starts, e.g. 30 - 25 = 5.
            n = sevLock_StartedCount() ' Programmstartzähler für die Demoversion
            If n < StartedCountID Then
                frmMain.Text = AppName & " Demoversion von © " & meinName & " 2005-" & Date.Today.Year & "   " & Programmversion & "   >>>  Zum Test noch " & StartedCountID - n & " Programm-Starts <<< "
            Else
                frmMain.Text = AppName & " Demoversion von © " & meinName & " 2005-" & Date.Today.Year & "   " & Programmversion & "   >>>  Zum Test noch " & StartedCountID - n & " Programm-Starts <<< "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the first character of UserOtherInfo decides: 1 is Basis, 2 adds Auftrag, 3 adds Zucht
    ''' and 4 adds both, while 5 to 8 repeat 1 to 4 with AppModul set. Any other character leaves
    ''' MeineVersion, TitleVersion and the four flags unchanged.
    ''' </summary>
    Public Sub Version_abfragen()
        Dim sVersion As String
        ' Nothing changes when the DLL reports no registration.
        If sevLock_IsRegistered() Then

            ' Get the license level from the level info
            sVersion = Mid$(sevLock_GetUserData(eUserData.UserOtherInfo), 1, 1)
            If sVersion = "1" Then
                MeineVersion = "Basis"
                TitleVersion = GetTerm("Basismodul")
                BasisModul = True
                AuftragsModul = False
                ZuchtModul = False
                AppModul = False
            End If
            If sVersion = "2" Then
                MeineVersion = "Basis+Auftrag"
                TitleVersion = GetTerm("Basismodul") & " + " & GetTerm("auftragsmodul")
                BasisModul = True
                AuftragsModul = True
                ZuchtModul = False
                AppModul = False
            End If
            If sVersion = "3" Then
                MeineVersion = "Basis+Zucht"
                TitleVersion = GetTerm("Basismodul") & " + " & GetTerm("zuchtmodul")
                BasisModul = True
                AuftragsModul = False
                ZuchtModul = True
                AppModul = False
            End If
            If sVersion = "4" Then
                MeineVersion = "Vollversion"
                TitleVersion = GetTerm("versionvoll")
                BasisModul = True
                AuftragsModul = True
                ZuchtModul = True
                AppModul = False
            End If
            If sVersion = "5" Then
                MeineVersion = "Basis+App"
                TitleVersion = GetTerm("Basismodul") & " + Android-App"
                BasisModul = True
                AuftragsModul = False
                ZuchtModul = False
                AppModul = True
            End If
            If sVersion = "6" Then
                MeineVersion = "Basis+Auftrag+App"
                TitleVersion = GetTerm("Basismodul") & " + " & GetTerm("auftragsmodul") & " + Android-App"
                BasisModul = True
                AuftragsModul = True
                ZuchtModul = False
                AppModul = True
            End If
            If sVersion = "7" Then
                MeineVersion = "Basis+Zucht+App"
                TitleVersion = GetTerm("Basismodul") & " + " & GetTerm("zuchtmodul") & " + Android-App"
                BasisModul = True
                AuftragsModul = False
                ZuchtModul = True
                AppModul = True
            End If
            If sVersion = "8" Then
                MeineVersion = "Basis+Auftrag+Zucht+App"
                TitleVersion = "App +" & GetTerm("versionvoll")
                BasisModul = True
                AuftragsModul = True
                ZuchtModul = True
                AppModul = True
            End If
        End If
    End Sub

End Module
