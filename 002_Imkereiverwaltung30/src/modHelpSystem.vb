''' <summary>
''' Opens the program's compiled HTML help file, Beekeeper3.chm, through the HtmlHelpA export of
''' hhctrl.ocx, either at its default page or at a named topic.
''' </summary>
Module modHelpSystem

    Private Declare Function HtmlHelp Lib "hhctrl.ocx" _
    Alias "HtmlHelpA" (ByVal hwndCaller As Integer, _
    ByVal pszFile As String, ByVal uCommand As Integer, _
    ByVal dwData As Integer) As Integer
    ''' <summary>
    ''' Second declaration of the same export with dwData as String, so a topic name can be passed
    ''' where the first declaration passes 0.
    ''' </summary>
    Private Declare Function HtmlHelpTopic Lib _
    "hhctrl.ocx" Alias "HtmlHelpA" (ByVal hWnd As Integer, ByVal lpHelpFile As String, ByVal wCommand As Integer, _
    ByVal dwData As String) As Integer
    Private Const HH_DISPLAY_TOPIC As Integer = &H0

    ''' <summary>
    ''' Owner window 0 leaves the help window without a parent; an empty topic opens the file's
    ''' default page.
    ''' </summary>
    Public Sub HTMLHelp_ShowTopic(Optional ByVal sTopicFile As String = "")
        Dim sHelpFile As String
        sHelpFile = My.Application.Info.DirectoryPath & "\Beekeeper3.chm"
        If sTopicFile = "" Then
            HtmlHelp(0, sHelpFile, HH_DISPLAY_TOPIC, 0)
        Else
            HtmlHelpTopic( _
            0, sHelpFile, HH_DISPLAY_TOPIC, sTopicFile)
        End If
    End Sub
End Module
