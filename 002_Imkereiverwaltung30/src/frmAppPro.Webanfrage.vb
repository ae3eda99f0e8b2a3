' Sends one GET request to a PHP endpoint under WebstringMain, with the endpoint chosen by a mode
' number, and reads the reply asynchronously while the calling form waits.
' Daten_in_der_MySQL_Datenbank_ändern builds the URL, starts BeginGetResponse with a RequestState
' and registers TimeoutCallback as a five-second limit. RespCallback then opens the response
' stream, and ReadCallBack reads it in chunks of up to 1024 bytes into the same RequestState.
' Whichever callback finishes or fails sets the shared allDone event, which releases the waiting
' caller. The form also opens help on F1 and calls CloseMyConnect when it closes.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading

Partial Public Class frmAppPro
    Inherits System.Windows.Forms.Form

    Private Sub Daten_in_der_MySQL_Datenbank_ändern(ByVal sorte As String,
                                                    ByVal id As Integer,
                                                    ByVal art As String,
                                                    ByVal modi As Byte)

        Dim vtoken As String = ""


        ' Modes 1 to 4 escape the user values with Uri.EscapeDataString, so a space or ampersand
        ' in a name cannot split the query. For example, sorte "Raps Honig" with id 7 in mode 1
        ' gives create_honey.php?sorte=Raps%20Honig&id=7. In mode 3, sorte and art carry the stand
        ' name and stand id. Modes 5 and 6 send only mKey and ignore sorte, art and id.
        Select Case modi

            Case 1
                vtoken = WebstringMain & "app/create_honey.php?" & "sorte=" & Uri.EscapeDataString(sorte) & "&" & "id=" & id

            Case 2
                vtoken = WebstringMain & "app/create_futter.php?" & "sorte=" & Uri.EscapeDataString(sorte) & "&" & "art=" & Uri.EscapeDataString(art) & "&" & "id=" & id

            Case 3
                vtoken = WebstringMain & "app/create_stand.php?" & "standname=" & Uri.EscapeDataString(sorte) & "&" & "standid=" & Uri.EscapeDataString(art) & "&" & "id=" & id

            Case 4
                vtoken = WebstringMain & "app/create_medikamente.php?" & "medikament=" & Uri.EscapeDataString(sorte) & "&" & "id=" & id

            Case 5
                vtoken = WebstringMain & "app/create_new_stand.php?" & "mKey=" & mKey

            Case 6
                vtoken = WebstringMain & "app/delete_hive.php?" & "mKey=" & mKey
        End Select

        Dim wRequest As HttpWebRequest = CType(WebRequest.Create(vtoken), HttpWebRequest)
        ' RequestState is passed as the async state object, so both callbacks reach the request,
        ' stream and buffer through it.
        Dim rs As RequestState = New RequestState()
        rs.request = wRequest

        Dim wroStatus As WebRequest_BeginGetResponse = New WebRequest_BeginGetResponse()

        ' Reset before each request, or only the first request waits.
        allDone.Reset()
        Dim result As IAsyncResult =
            CType(wRequest.BeginGetResponse(
                AddressOf RespCallback, rs), IAsyncResult)

        ' If no response arrives within 5000 ms, TimeoutCallback aborts the request.
        ' EndGetResponse then throws a WebException, and RespCallback's catch sets allDone, so the
        ' wait loop below still ends. True makes the wait fire only once.
        ThreadPool.RegisterWaitForSingleObject(
            result.AsyncWaitHandle,
            New WaitOrTimerCallback(AddressOf TimeoutCallback),
            wRequest, 5000, True)

        ' Blocks until RespCallback or ReadCallBack sets allDone, so the request has finished or
        ' failed before this method returns.
        ' Mono completes the request through this (UI) thread's message loop, so it is pumped while waiting.
        Do Until allDone.WaitOne(50)
            Application.DoEvents()
        Loop

    End Sub


    Private Shared Sub RespCallback(ByVal asynchronousResult As IAsyncResult)
        Try

            Dim rs As RequestState = CType(asynchronousResult.AsyncState, RequestState)
            Dim request As HttpWebRequest = CType(rs.request, HttpWebRequest)

            ' EndGetResponse rethrows any failure of the request here, including an abort by
            ' TimeoutCallback.
            rs.response = CType(request.EndGetResponse(asynchronousResult), HttpWebResponse)


            Dim responseStream As Stream = rs.response.GetResponseStream()
            rs.streamResponse = responseStream

            ' Return skips allDone.Set, which is left to ReadCallBack once the stream has been
            ' read to its end.
            Dim asyncRead As IAsyncResult =
                responseStream.BeginRead(rs.bufferRead, 0, 1024, AddressOf ReadCallBack, rs)
            Return

        Catch ex As WebException
            Console.WriteLine(vbLf & "RespCallback Exception raised!")
            Console.WriteLine(vbLf & "Message:{0}", ex.Message)
            Console.WriteLine(vbLf & "Status:{0}", ex.Status)
        End Try
        ' This line is reached only after a WebException, so the caller is released even though no
        ' body was read.
        allDone.Set()
    End Sub 'RespCallback


    Public Shared Sub ReadCallBack(ByVal asyncResult As IAsyncResult)
        Try

            Dim rs As RequestState = CType(asyncResult.AsyncState, RequestState)
            Dim responseStream As Stream = rs.streamResponse


            ' EndRead returns 0 at the end of the stream; each positive count is one chunk of at
            ' most 1024 bytes.
            Dim read As Integer = responseStream.EndRead(asyncResult)

            If read > 0 Then

                ' Each chunk is decoded as ASCII, so any non-ASCII byte in the reply becomes '?'.
                rs.requestData.Append(Encoding.ASCII.GetString(rs.bufferRead, 0, read))
                ' Starting the next BeginRead from inside this callback keeps reading until
                ' EndRead reports zero. Return again defers allDone.
                Dim asyncRead As IAsyncResult =
                    responseStream.BeginRead(rs.bufferRead, 0, 1024, AddressOf ReadCallBack, rs)

                Return
            Else

                Console.WriteLine(vbLf & "The contents of the Html page are : ")

                ' The reply is only written to the console; nothing is handed back to the caller.
                If rs.requestData.Length > 1 Then

                    Dim stringContent As String
                    stringContent = rs.requestData.ToString()
                    Console.WriteLine(stringContent)

                End If


                responseStream.Close()

            End If


        Catch e As WebException
            ' The state still holds the stream and response opened by RespCallback, so both are
            ' closed before the caller is released.
            Dim failedState As RequestState = CType(asyncResult.AsyncState, RequestState)
            failedState.streamResponse.Close()
            failedState.response.Close()
            Console.WriteLine(vbLf & "ReadCallBack Exception raised!")
            Console.WriteLine(vbLf & "Message:{0}", e.Message)
            Console.WriteLine(vbLf & "Status:{0}", e.Status)

        End Try
        allDone.Set()
    End Sub 'ReadCallBack

    Private Shared Sub TimeoutCallback(ByVal state As Object, ByVal timedOut As Boolean)
        If timedOut Then
            ' state is the HttpWebRequest that was passed to RegisterWaitForSingleObject.
            Dim request As HttpWebRequest = state
            If state IsNot Nothing Then
                request.Abort()

            End If

        End If

    End Sub 'TimeoutCallback


    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("apppro.htm")
    End Sub

    ''' <summary>
    ''' Holds the state of one request, shared by the starting method and both callbacks.
    ''' RespCallback stores the stream in streamResponse, and ReadCallBack reads from that.
    ''' </summary>
    Public Class RequestState

        Private Shared BUFFER_SIZE As Integer = 1024
        Public requestData As StringBuilder
        Public bufferRead As Byte()
        Public request As WebRequest
        Public response As WebResponse
        Public responseStream As Stream

        Public Property streamResponse As Stream

        Public Sub New()
            ' New Byte(BUFFER_SIZE) sets an upper bound of 1024, giving 1025 bytes; each read asks
            ' for at most 1024 of them.
            bufferRead = New Byte(BUFFER_SIZE) {}
            requestData = New StringBuilder("")
            request = Nothing
            responseStream = Nothing
        End Sub 'New
    End Class

    Public Class WebRequest_BeginGetResponse
        ''' <summary>
        ''' The event starts unsignaled and, as a ManualResetEvent, stays set until Reset, which the
        ''' request method calls before each request.
        ''' </summary>
        Public Shared allDone As New ManualResetEvent(False)

        Private Shared BUFFER_SIZE As Integer = 1024

    End Class

    Private Sub frmAppPro_KeyDown(eventSender As Object, eventArgs As KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' F1 opens the help topic apppro.htm.
        If KeyCode = System.Windows.Forms.Keys.F1 Then KeyCode = 0 : Call Hilfe_aufrufen()

    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    Private Sub frmAppPro_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' CloseMyConnect runs on every close of this form, since e.Cancel is never set.
        Call CloseMyConnect()
        ' The close goes on (cancelling it and disposing the form here left the main window locked on Mono);
        ' TSExit disposes the form after Close.

    End Sub
End Class
