Imports System.IO
Imports Imkereiverwaltung_3._0

''' <summary>QR-Code der Beutenkennung mit zxing.dll, die das Programm vom Stand-in des Herstellerservers lädt.</summary>
Public Class QRTests

    <Fact>
    Public Sub Stockkarte_laedt_zxing_und_zeigt_den_QR_Code_der_Beutenkennung()
        Dim Dll As String = modVariablen.sDownloadDirectory & modVariablen.qrixi
        ' Den Update-Ordner legt sonst der Timer des Hauptfensters beim Start an (Pfade_abfragen).
        Directory.CreateDirectory(modVariablen.sDownloadDirectory)
        File.Delete(Dll)
        ' Im Testprozess bildet das Programm seine Serveradresse aus dem Test-Runner; gesetzt wie mit seiner Firma.
        modVariablen.sDomain = "http://www.belnenex.de/download/"
        FrischeDatenbank()
        Try
            UI(Sub()
                   Dim h = Imkereiverwaltung_3._0.My.MyProject.Forms.frmMain
                   If Not h.Visible Then h.Show()
                   h.Enabled = True
                   h.OutBar1.RaiseItemClick("voelker", "stock")
                   Dim f = Imkereiverwaltung_3._0.My.MyProject.Forms.frmStockkarte
                   f.TSNeu.PerformClick()
                   f.txtBeutenkennung.Text = "Beute 7"
                   f.TSSave.PerformClick()
                   ' Beim Laden hat ZXing_da die fehlende zxing.dll vom Server angefordert.
                   Dim Ende As Date = Now.AddSeconds(30)
                   Do Until (File.Exists(Dll) AndAlso New FileInfo(Dll).Length = New FileInfo(Path.Combine(Environment.GetEnvironmentVariable("MAKER_UPDATE"), "zxing.dll")).Length) OrElse Now > Ende
                       Application.DoEvents()
                       Threading.Thread.Sleep(20)
                   Loop
                   f.TSFirst.PerformClick()
                   f.TSLast.PerformClick()
                   Assert.Equal("Beute 7", f.txtBeutenkennung.Text)
                   Assert.True(f.PicQR.Visible)
                   ' Das Bild trägt die Kennung: ZXing liest sie zurück.
                   Dim Leser As Object = Reflection.Assembly.LoadFile(Dll).CreateInstance("ZXing.BarcodeReader")
                   Assert.Equal("Beute 7", Leser.Decode(CType(f.PicQR.Image, Drawing.Bitmap)).Text)
                   f.Close()
               End Sub)
        Finally
            File.Delete(Dll)
        End Try
    End Sub

End Class
