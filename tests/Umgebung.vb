Imports System.Collections.Concurrent
Imports System.Runtime.InteropServices
Imports System.Threading
Imports Imkereiverwaltung_3._0

''' <summary>
''' Hilfen der Tests: eine frische Datenbank wie beim ersten Programmstart, ein einziger UI-Thread für alle
''' Formulare, und das Schließen modaler Dialoge (MessageBox, ShowDialog), deren Texte mitgeschrieben werden.
''' </summary>
Public Module Umgebung

    Private ReadOnly Auftraege As New BlockingCollection(Of Action)
    Private UIThread As Thread
    Public ReadOnly Dialoge As New List(Of String)
    Private WithEvents Schliesser As Windows.Forms.Timer

    ''' <summary>Führt den Schritt auf dem UI-Thread aus und gibt seine Ausnahme weiter.</summary>
    Public Sub UI(ByVal Schritt As Action)
        If Thread.CurrentThread Is UIThread Then
            Schritt()
            Return
        End If
        If UIThread Is Nothing Then
            UIThread = New Thread(Sub()
                                      For Each a In Auftraege.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub)
            UIThread.IsBackground = True
            UIThread.SetApartmentState(ApartmentState.STA)
            UIThread.Start()
        End If
        Dim Fehler As Exception = Nothing
        Dim Fertig As New ManualResetEventSlim
        Auftraege.Add(Sub()
                          Try
                              If Schliesser Is Nothing Then Schliesser = New Windows.Forms.Timer With {.Interval = 150, .Enabled = True}
                              Schritt()
                              Application.DoEvents()
                          Catch ex As Exception
                              Fehler = ex
                          End Try
                          Fertig.Set()
                      End Sub)
        Fertig.Wait()
        If Fehler IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Fehler).Throw()
    End Sub

    ' Monos Form setzt is_loaded, wenn ihr Load zu Ende ist (ein Load mit DoEvents lässt den Takt schon vorher laufen).
    Private ReadOnly Geladen As Reflection.FieldInfo = GetType(Form).GetField("is_loaded", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    ''' <summary>Schließt jeden sichtbaren modalen Dialog, dessen Load zu Ende ist, und merkt sich seinen Titel und seine Texte.</summary>
    Private Sub Schliesser_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Schliesser.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible AndAlso CBool(Geladen.GetValue(f)) Then
                Dialoge.Add(f.Text & ": " & String.Join(" ", Alle_Texte(f)))
                ' Mono: die Ja-Taste der Ja/Nein-Box heißt "Yes"
                Dim Ja = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = "Yes")
                If JaSagen AndAlso Ja IsNot Nothing Then JaSagen = False : Ja.PerformClick() Else f.Close()
            End If
        Next
    End Sub

    Private JaSagen As Boolean

    ''' <summary>Die nächste Ja/Nein-Frage beantwortet der Schließer mit Ja statt sie zu schließen.</summary>
    Public Sub Ja_sagen()
        JaSagen = True
    End Sub

    Private Function Alle_Texte(ByVal c As Control) As IEnumerable(Of String)
        Return c.Controls.Cast(Of Control).SelectMany(Function(k) {k.Text}.Concat(Alle_Texte(k)))
    End Function

    ''' <summary>Frische Datenbank aus ImkerDB.sql, wie sie das Programm beim ersten Start anlegt.</summary>
    Public Sub FrischeDatenbank()
        ' Wie nach einem neuen Start ist außer dem Hauptfenster kein Formular mehr offen.
        UI(Sub()
               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                   If Not TypeOf f Is frmMain Then f.Close()
               Next
           End Sub)
        JaSagen = False
        modConnect.CloseMyConnect()
        IO.File.Delete(modConnect.MYAppPath)
        modConnect.Datenbank_anbinden()
        ' Die Geschäftsjahre, die frmMain beim Start liest.
        modVariablen.GJahr = modSubModule.Geschäftsjahr_lesen(modVariablen.GJahr)
        modVariablen.GJBeginn = modSubModule.Geschäftsjahrbeginn_lesen(modVariablen.GJBeginn)
        ' Die neuen IDs beginnen wie beim Start von frmMain im nächsten Block des Zählers dieser Datenbank.
        modVariablen.IDCounter = 0
        modSubModule.Get_New_CounterID()
    End Sub

    ''' <summary>Eine Zeile der Datenbank als Text, über die OleDb-Schicht des Programms.</summary>
    Public Function Wert(ByVal SQL As String) As Object
        Dim ds As New DataSet
        Dim da As Object = Activator.CreateInstance(GetType(frmMain).Assembly.GetType("System.Data.OleDb.OleDbDataAdapter"), SQL, modConnect.mCnnStr)
        da.Fill(ds, "t")
        If ds.Tables("t").Rows.Count = 0 Then Return Nothing
        Return ds.Tables("t").Rows(0)(0)
    End Function

    <DllImport("libc")> Private Function dup(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function dup2(ByVal alt As Integer, ByVal neu As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function open(ByVal pfad As String, ByVal flags As Integer, ByVal mode As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function setenv(ByVal name As String, ByVal wert As String, ByVal ueberschreiben As Integer) As Integer
    End Function

    ''' <summary>Setzt HOME auch für native Bibliotheken (sevLock hält dort seine Datei).</summary>
    Public Sub Home_setzen(ByVal Pfad As String)
        Environment.SetEnvironmentVariable("HOME", Pfad)
        setenv("HOME", Pfad, 1)
    End Sub

    <DllImport("libc")> Private Function close(ByVal fd As Integer) As Integer
    End Function

    ''' <summary>Was native Bibliotheken während des Schritts auf die Standardfehlerausgabe schreiben.</summary>
    Public Function Stderr_von(ByVal Schritt As Action) As String
        Dim Datei As String = IO.Path.GetTempFileName()
        Dim Gesichert As Integer = dup(2)
        Dim fd As Integer = open(Datei, 1 Or 512, 0)  ' O_WRONLY Or O_TRUNC
        dup2(fd, 2)
        Try
            Schritt()
        Finally
            dup2(Gesichert, 2)
            close(fd)
            close(Gesichert)
        End Try
        Return IO.File.ReadAllText(Datei)
    End Function

End Module
