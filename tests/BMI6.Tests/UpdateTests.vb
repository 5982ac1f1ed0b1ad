Imports System.IO

Public Class UpdateTests
    ''' <summary>
    ''' Builds the reply table for the single path "/version.txt" with the given status and UTF-8
    ''' body; Hilfe.Server looks up each request's path in it.
    ''' </summary>
    Private Shared Function Antwort(status As Integer, inhalt As String) As Dictionary(Of String, Tuple(Of Integer, Byte()))
        Return New Dictionary(Of String, Tuple(Of Integer, Byte())) From {{"/version.txt", Tuple.Create(status, Text.Encoding.UTF8.GetBytes(inhalt))}}
    End Function

    <Fact>
    Sub NeuereVersionBietetDenDownloadAn()
        AmUI(Sub()
                 ' An https address is kept as it is.
                 For Each datei In {"http://127.0.0.1/BMI6-6.1.0.0.exe", "https://127.0.0.1/BMI6-6.1.0.0.exe"}
                     Dim server = Hilfe.Server(Antwort(200, "6.1.0.0" & vbLf & datei & vbLf))
                     Dim frage = "", ziel = ""
                     ' Starting the form runs the update check. The first window must be the
                     ' question, answered with "&Ja". The second must be frmDownload, whose
                     ' address label is read. No other window may appear.
                     MitDialogen(Sub() Starten(Adresse(server, "/version.txt")),
                                 Sub(box) frage = Antworten(box, "&Ja"),
                                 Sub(download)
                                     ziel = DirectCast(download, frmDownload).lblDownloadURL.Text
                                     download.Close()
                                 End Sub)
                     server.Stop()
                     Assert.Contains("6.1.0.0", frage)
                     Assert.Equal(datei, ziel)
                 Next
             End Sub)
    End Sub

    <Fact>
    Sub OhneNeuereLesbareVersionOeffnetSichNichts()
        AmUI(Sub()
                 ' The first start asks the default closed port. Then the same version and an
                 ' unreadable version are served. In all three cases no window may open, since
                 ' MitDialogen without answers asserts that none was seen.
                 MitDialogen(Sub() Starten())
                 For Each inhalt In {"6.0.0.0" & vbLf & "http://127.0.0.1/BMI6-6.0.0.0.exe", "keine Version" & vbLf & "http://127.0.0.1/"}
                     Dim server = Hilfe.Server(Antwort(200, inhalt))
                     MitDialogen(Sub() Starten(Adresse(server, "/version.txt")))
                     server.Stop()
                 Next
             End Sub)
    End Sub

    ''' <summary>Downloads through frmDownload into a folder saved as its path; returns the
    ''' caption and text of the message that ends the download.</summary>
    Private Shared Function Herunterladen(status As Integer, daten() As Byte, ordner As String, ByRef form As frmDownload) As String()
        ' Serves the file under one path and saves LocalPfad_Check and LocalPfad, so frmDownload
        ' is pointed at the given folder.
        Dim server = Hilfe.Server(New Dictionary(Of String, Tuple(Of Integer, Byte())) From {{"/BMI6-6.1.0.0.exe", Tuple.Create(status, daten)}})
        My.Settings.LocalPfad_Check = True
        My.Settings.LocalPfad = ordner
        Dim fenster As New frmDownload With {.DownloadPfad2 = Adresse(server, "/BMI6-6.1.0.0.exe")}
        fenster.Show()
        Dim meldung() As String = Nothing
        MitDialogen(Sub()
                        fenster.Button1.PerformClick()
                        ' Warten keeps processing window messages, for up to 20 seconds, so that
                        ' the download can finish and its closing message box is shown and
                        ' answered.
                        Warten(Function() meldung IsNot Nothing)
                    End Sub,
                    Sub(box) meldung = {box.Text, Antworten(box, "OK")})
        server.Stop()
        form = fenster
        Return meldung
    End Function

    <Fact>
    Sub DownloadLaedtDieDateiInDenGewaehltenOrdner()
        AmUI(Sub()
                 ' 5000 bytes cycling through 0 to 250, so a shortened or reordered file would
                 ' differ from the served data.
                 Dim daten = Enumerable.Range(0, 5000).Select(Function(i) CByte(i Mod 251)).ToArray()
                 ' A new uniquely named temporary folder, so a file left by an earlier run cannot
                 ' satisfy the check.
                 Dim ordner = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
                 Dim form As frmDownload = Nothing
                 Dim meldung = Herunterladen(200, daten, ordner, form)
                 Assert.Equal({"Download abgeschlossen", "Der Download wurde erfolgreich abgeschlossen."}, meldung)
                 Assert.Equal(daten, File.ReadAllBytes(Path.Combine(ordner, "BMI6-6.1.0.0.exe")))
                 Assert.False(form.ProgressBar1.Visible)
                 Assert.False(form.lblProgress.Visible)
                 Assert.True(form.Button1.Enabled)
                 Assert.True(form.Button2.Enabled)
             End Sub)
    End Sub

    <Fact>
    Sub ServerfehlerMeldetFehlerUndErlaubtNeuenVersuch()
        AmUI(Sub()
                 Dim form As frmDownload = Nothing
                 ' Status 500 with an empty body must end in a message captioned "Fehler". The
                 ' progress bar is hidden, Button1 stays enabled for another try and Button2 stays
                 ' disabled.
                 Dim meldung = Herunterladen(500, {}, Path.GetTempPath().TrimEnd("/"c), form)
                 Assert.Equal("Fehler", meldung(0))
                 Assert.False(form.ProgressBar1.Visible)
                 Assert.True(form.Button1.Enabled)
                 Assert.False(form.Button2.Enabled)
             End Sub)
    End Sub
End Class
