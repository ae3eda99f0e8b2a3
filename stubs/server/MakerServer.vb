' Stand-in for the maker's web server and mail server.
' HTTP on port 80 for any host name; a path is matched on its tail, so the program's hidden base URLs stay as they are:
'   .../download/<x>/<file>        a file from the update folder (Version.txt, Imkereiverwaltung 3.0.exe, Beekeeper3.chm,
'                                  zxing.dll: start.sh puts it there)
'   .../activate/getmy.php?mKey=   the licence records of that key (none is registered here, so the answer is empty)
'   .../app/<name>.php             frmAppPro's sync: get_userdaten_me, go_userdaten_new, get_/create_ stand, honey,
'                                  futter, medikamente, get_hives, create_new_hive, delete_hive
' SMTP on port 25 with STARTTLS: the order, confirmation and activation mails, each kept as a file.
' It never marks anything as paid or registered.
' Usage: mono MakerServer.exe <update-folder> <data-folder> <ca-folder>     (start.sh builds and starts it)
'
' Data folder: text files, one record a line, fields separated by "|" (a get answer joins the fields of a record
' with "|" and the records with "~", an empty field is sent as " ", a line break in a value is kept as "\n"):
'   licences.txt     id|mkey|vorname|name|activated|appID|applikation|gesperrt|bemerkung  (getmy.php; only read)
'   userdaten.txt    mkey|standid|stand|verkaufsmenge|verkaufssorte|verkaufspreis|schleuderdatum|schleudersorteid|
'                    schleudersorte|schleudermenge|futterdatum|futtermenge|futtersorteid|futtersorte|futterart|
'                    medikamentdatum|medikament|medikamentid|medikamentmengeml|varroabehandlung
'                    (the app's transfer data; put in by hand or by a test; go_userdaten_new deletes the key's lines)
'   stand.txt        id|mkey|standid|standname
'   honey.txt        id|mkey|sorte
'   futter.txt       id|mkey|sorte|art
'   medikamente.txt  id|mkey|medikament
'   hives.txt        the 56 fields of get_hives in the order of Spalten("hives") (field 1 is the mkey)
'   A create_* request sets the fields named in its query on the record with its id (create_new_hive: its mKey and
'   volkID). The program sends create_stand/honey/futter/medikamente without mKey, so these change only records that
'   exist; a request that also carries mKey (and id) adds a missing record: that is how a test puts records in.
'   delete_hive deletes the key's hives.
'   mail/*.eml       every mail received, as sent (DATA). A login (AUTH) is accepted and not kept.
' <ca-folder>/ca.crt, ca.key: the certificate authority start.sh made and Mono trusts. The program checks the mail
' server's certificate against the host name it connects to, so the server signs one with it for the name the client
' sends in its TLS hello (server name), kept in memory only.
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading

Module MakerServer
    Dim UpdateOrdner, DatenOrdner, CAOrdner As String
    Dim MailNr As Integer
    ReadOnly Zertifikate As New Dictionary(Of String, X509Certificate2)
    ReadOnly Spalten As New Dictionary(Of String, String()) From {
        {"licences", Split("id mkey vorname name activated appid applikation gesperrt bemerkung")},
        {"userdaten", Split("mkey standid stand verkaufsmenge verkaufssorte verkaufspreis schleuderdatum schleudersorteid schleudersorte schleudermenge futterdatum futtermenge futtersorteid futtersorte futterart medikamentdatum medikament medikamentid medikamentmengeml varroabehandlung")},
        {"stand", Split("id mkey standid standname")},
        {"honey", Split("id mkey sorte")},
        {"futter", Split("id mkey sorte art")},
        {"medikamente", Split("id mkey medikament")},
        {"hives", Split("volkid mkey standid stand beutenkennung beutentyp zargenzahl brutwaben honigwaben mittelwand wabezu wabeab drohnenschnitt trenngitter honigraummenge honigraumdatum gewicht rasse schlupf eilage eingeweiselt zeichenfarbe zeichennr zuechter abstammungm abstammungd paarung zuchtbuchnr sanftmut schwarm volksstaerke wabensitz volkok koeda weiselzellen stifte aend varroastaerke varroazahl varroadatum varroamedikament varroabehandlung varroamengeml futterdatum futtermenge futtersorte futterart futterzustand futtervorrat honigdatum honigsorte honigmenge pollen status datum bemerkung")}}

    Sub Main(args As String())
        UpdateOrdner = args(0) : DatenOrdner = args(1) : CAOrdner = args(2)
        Directory.CreateDirectory(Path.Combine(DatenOrdner, "mail"))
        Dim smtp As New TcpListener(IPAddress.Any, 25)
        smtp.Start()
        Dim t As New Thread(Sub()
                                Do
                                    Dim c = smtp.AcceptTcpClient()
                                    Dim s As New Thread(Sub() Mail_Sitzung(c)) With {.IsBackground = True}
                                    s.Start()
                                Loop
                            End Sub) With {.IsBackground = True}
        t.Start()
        Dim http As New HttpListener
        http.Prefixes.Add("http://*:80/")
        http.Start()
        Console.WriteLine("MakerServer listening: http 80, smtp 25, data " & DatenOrdner)
        Do
            Dim k = http.GetContext()
            Try
                Beantworten(k)
            Catch ex As Exception
                Console.WriteLine(ex.ToString)
                k.Response.StatusCode = 500
            End Try
            Console.WriteLine(k.Response.StatusCode & " " & k.Request.RawUrl)
            k.Response.Close()
        Loop
    End Sub

    Sub Beantworten(k As HttpListenerContext)
        Dim roh = k.Request.RawUrl & "?"
        Dim pfad = Uri.UnescapeDataString(roh.Substring(0, roh.IndexOf("?"c)))
        Dim p As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each teil In roh.Substring(roh.IndexOf("?"c) + 1).TrimEnd("?"c).Split("&"c)
            Dim i = teil.IndexOf("="c)
            ' Query values come unencoded from the program; a name sent twice keeps its first value.
            If i > 0 AndAlso Not p.ContainsKey(teil.Substring(0, i)) Then p.Add(teil.Substring(0, i), Uri.UnescapeDataString(teil.Substring(i + 1)))
        Next
        Dim mKey = If(p.ContainsKey("mkey"), p("mkey"), "")
        Dim name = Path.GetFileName(pfad), antwort As String = Nothing
        If pfad.Contains("/download/") Then
            Dim datei = Path.Combine(UpdateOrdner, name)
            If File.Exists(datei) Then Senden(k, File.ReadAllBytes(datei), "application/octet-stream") Else k.Response.StatusCode = 404
            Return
        ElseIf pfad.EndsWith("/activate/getmy.php") Then
            antwort = Ausgeben("licences", mKey)
        ElseIf pfad.Contains("/app/") Then
            Select Case name
                Case "get_userdaten_me.php" : antwort = Ausgeben("userdaten", mKey)
                Case "get_stand.php", "get_honey.php", "get_futter.php", "get_medikamente.php", "get_hives.php"
                    antwort = Ausgeben(name.Substring(4, name.Length - 8), mKey)
                Case "create_stand.php", "create_honey.php", "create_futter.php", "create_medikamente.php"
                    Speichern(name.Substring(7, name.Length - 11), p, {"id"}) : antwort = "OK"
                Case "create_new_hive.php" : Speichern("hives", p, {"mkey", "volkid"}) : antwort = "OK"
                Case "delete_hive.php" : Schreiben("hives", Lesen("hives").Where(Function(f) f(1) <> mKey)) : antwort = "OK"
                Case "go_userdaten_new.php" : Schreiben("userdaten", Lesen("userdaten").Where(Function(f) f(0) <> mKey)) : antwort = "OK"
            End Select
        End If
        If antwort Is Nothing Then k.Response.StatusCode = 404 Else Senden(k, Encoding.UTF8.GetBytes(antwort), "text/plain; charset=utf-8")
    End Sub

    Sub Senden(k As HttpListenerContext, daten As Byte(), typ As String)
        k.Response.ContentType = typ
        k.Response.ContentLength64 = daten.Length
        k.Response.OutputStream.Write(daten, 0, daten.Length)
    End Sub

    Function Lesen(tabelle As String) As List(Of String())
        Dim datei = Path.Combine(DatenOrdner, tabelle & ".txt"), n = Spalten(tabelle).Length
        If Not File.Exists(datei) Then Return New List(Of String())
        Return (From z In File.ReadAllLines(datei) Where z.Trim <> "" Select z.Split("|"c).Concat(Enumerable.Repeat("", n)).Take(n).ToArray).ToList
    End Function

    Sub Schreiben(tabelle As String, zeilen As IEnumerable(Of String()))
        File.WriteAllLines(Path.Combine(DatenOrdner, tabelle & ".txt"), zeilen.Select(Function(f) String.Join("|", f)).ToArray)
    End Sub

    ' The records of one key; get_userdaten_me answers without the key field.
    Function Ausgeben(tabelle As String, mKey As String) As String
        Dim m = Array.IndexOf(Spalten(tabelle), "mkey")
        Return String.Join("~", From f In Lesen(tabelle) Where f(m) = mKey
                                Select String.Join("|", f.Skip(If(tabelle = "userdaten", 1, 0)).Select(Function(w) If(w.Trim = "", " ", w.Replace("\n", vbLf)))))
    End Function

    Sub Speichern(tabelle As String, p As Dictionary(Of String, String), schluessel As String())
        Dim sp = Spalten(tabelle), zeilen = Lesen(tabelle)
        Dim z = zeilen.FirstOrDefault(Function(f) schluessel.All(Function(s) p.ContainsKey(s) AndAlso f(Array.IndexOf(sp, s)) = p(s)))
        If z Is Nothing Then
            If Not p.ContainsKey("mkey") OrElse Not schluessel.All(AddressOf p.ContainsKey) Then Return
            z = Enumerable.Repeat("", sp.Length).ToArray
            zeilen.Add(z)
        End If
        For i = 0 To sp.Length - 1
            If p.ContainsKey(sp(i)) Then z(i) = p(sp(i)).Replace("|", " ").Replace("~", " ").Replace(vbCr, "").Replace(vbLf, "\n")
        Next
        Schreiben(tabelle, zeilen)
    End Sub

    Sub Mail_Sitzung(c As TcpClient)
        Dim s As Stream = c.GetStream()
        Try
            Senden(s, "220 ESMTP")
            Do
                Dim z = Zeile(s)
                If z Is Nothing Then Exit Do
                Dim b = z.ToUpperInvariant
                If b.StartsWith("EHLO") Then
                    Senden(s, "250-Hello" & vbCrLf & If(TypeOf s Is SslStream, "250 AUTH LOGIN PLAIN", "250 STARTTLS"))
                ElseIf b = "STARTTLS" Then
                    Senden(s, "220 Ready to start TLS")
                    Dim ssl As New SslStream(s)
                    ssl.AuthenticateAsServer(Zertifikat(Servername(c.Client)))
                    s = ssl
                ElseIf b.StartsWith("AUTH") Then
                    ' AUTH LOGIN asks for name and password, AUTH PLAIN for both in one line, unless sent with the command.
                    For i = z.Split(" "c).Length To If(b.StartsWith("AUTH LOGIN"), 3, 2)
                        Senden(s, "334 ")
                        Zeile(s)
                    Next
                    Senden(s, "235 Authenticated")
                ElseIf b = "DATA" Then
                    Senden(s, "354 End data with <CR><LF>.<CR><LF>")
                    Dim mail As New StringBuilder
                    z = Zeile(s)
                    Do Until z Is Nothing OrElse z = "."
                        mail.Append(If(z.StartsWith("."), z.Substring(1), z) & vbCrLf)
                        z = Zeile(s)
                    Loop
                    Dim datei = Path.Combine(DatenOrdner, "mail", Now.ToString("yyyyMMdd-HHmmss-fff") & "-" & Interlocked.Increment(MailNr) & ".eml")
                    File.WriteAllText(datei, mail.ToString)
                    Console.WriteLine("mail " & datei)
                    Senden(s, "250 OK")
                ElseIf b = "QUIT" Then
                    Senden(s, "221 Bye")
                    Exit Do
                Else
                    Senden(s, "250 OK")
                End If
            Loop
        Catch ex As Exception
            Console.WriteLine("smtp: " & ex.Message)
        End Try
        c.Close()
    End Sub

    Sub Senden(s As Stream, text As String)
        Dim b = Encoding.ASCII.GetBytes(text & vbCrLf)
        s.Write(b, 0, b.Length)
        s.Flush()
    End Sub

    Function Zeile(s As Stream) As String
        Dim b As New List(Of Byte)
        Do
            Dim x = s.ReadByte()
            If x < 0 Then Return Nothing
            If x = 10 Then Return Encoding.UTF8.GetString(b.ToArray).TrimEnd(ChrW(13))
            b.Add(CByte(x))
        Loop
    End Function

    ' The host name in the client's TLS hello, read without taking it off the socket.
    Function Servername(so As Socket) As String
        Dim b(16383) As Byte, n As Integer
        For versuch = 1 To 100
            n = so.Receive(b, SocketFlags.Peek)
            If n >= 5 AndAlso n >= 5 + b(3) * 256 + b(4) Then Exit For
            Thread.Sleep(20)
        Next
        Try
            ' record header 5, handshake header 4, version 2, random 32; then session id, cipher suites, compression
            Dim i = 43
            i += 1 + b(i)
            i += 2 + b(i) * 256 + b(i + 1)
            i += 1 + b(i)
            Dim ende = i + 2 + b(i) * 256 + b(i + 1)
            i += 2
            Do While i + 4 <= ende
                ' extension 0 (server name): list length 2, name type 1, name length 2, name
                If b(i) = 0 AndAlso b(i + 1) = 0 Then
                    Dim h = Encoding.ASCII.GetString(b, i + 9, b(i + 7) * 256 + b(i + 8))
                    If RegularExpressions.Regex.IsMatch(h, "^[A-Za-z0-9.-]+$") Then Return h
                End If
                i += 4 + b(i + 2) * 256 + b(i + 3)
            Loop
        Catch
        End Try
        Return "localhost"
    End Function

    ' A certificate for that name, signed with ca.key by openssl.
    Function Zertifikat(name As String) As X509Certificate2
        SyncLock Zertifikate
            If Not Zertifikate.ContainsKey(name) Then
                Dim t = Path.Combine(Path.GetTempPath, "makercert-" & Guid.NewGuid.ToString("N"))
                Dim pi As New ProcessStartInfo("sh") With {.UseShellExecute = False, .RedirectStandardInput = True}
                pi.EnvironmentVariables("H") = name
                pi.EnvironmentVariables("T") = t
                pi.EnvironmentVariables("D") = CAOrdner
                Dim pr = Process.Start(pi)
                pr.StandardInput.Write("set -e; exec 2>/dev/null
openssl req -new -newkey rsa:2048 -nodes -subj ""/CN=$H"" -keyout ""$T.key"" -out ""$T.csr""
printf 'subjectAltName=DNS:%s\n' ""$H"" > ""$T.ext""
openssl x509 -req -in ""$T.csr"" -CA ""$D/ca.crt"" -CAkey ""$D/ca.key"" -set_serial ""0x$(openssl rand -hex 8)"" -days 825 -extfile ""$T.ext"" -out ""$T.crt""
openssl pkcs12 -export -inkey ""$T.key"" -in ""$T.crt"" -passout pass:x -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1 -out ""$T.pfx""
")
                pr.StandardInput.Close()
                pr.WaitForExit()
                Zertifikate(name) = New X509Certificate2(File.ReadAllBytes(t & ".pfx"), "x", X509KeyStorageFlags.Exportable)
                For Each d In Directory.GetFiles(Path.GetDirectoryName(t), Path.GetFileName(t) & ".*")
                    File.Delete(d)
                Next
            End If
            Return Zertifikate(name)
        End SyncLock
    End Function
End Module
