Imports System.Net
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Runs tests on one UI thread with fresh settings, answers the dialogs they open and
''' serves HTTP answers on this machine.</summary>
Module Hilfe
    Private ReadOnly Auftraege As New Concurrent.BlockingCollection(Of Action)

    ''' <summary>Starts one STA thread for all tests: WinForms under Mono keeps its synchronisation
    ''' context's control on the thread that made it first.</summary>
    Sub New()
        Dim faden As New Thread(Sub()
                                    SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                    For Each auftrag In Auftraege.GetConsumingEnumerable()
                                        auftrag()
                                    Next
                                End Sub) With {.IsBackground = True}
        faden.SetApartmentState(ApartmentState.STA)
        faden.Start()
    End Sub

    ''' <summary>Runs the test on the UI thread with the settings reset.</summary>
    Sub AmUI(test As Action)
        Dim fehler As Exception = Nothing
        Using fertig As New ManualResetEventSlim
            Auftraege.Add(Sub()
                              Try
                                  My.Settings.Reset()
                                  ' Not a first start, so that no Upgrade reloads an address that a test sets.
                                  My.Settings.Upgraded = True
                                  My.Settings.Save()
                                  test()
                              Catch ex As Exception
                                  fehler = ex
                              Finally
                                  For Each form In Application.OpenForms.Cast(Of Form).ToList()
                                      form.Dispose()
                                  Next
                                  fertig.Set()
                              End Try
                          End Sub)
            fertig.Wait()
        End Using
        If fehler IsNot Nothing Then Throw New Exception(fehler.Message, fehler)
    End Sub

    ''' <summary>Shows Form1 as the program does, so that Form1_Load runs; its update check asks
    ''' the given address, by default a closed port.</summary>
    Function Starten(Optional updateAdresse As String = "http://127.0.0.1:1/version.txt") As Form1
        My.Settings("UpdateURL") = updateAdresse
        Dim form As New Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Runs the action; each modal window that it opens goes in turn to the next answer,
    ''' which closes it. A window beyond the answers is closed and fails the test.</summary>
    Sub MitDialogen(aktion As Action, ParamArray antworten() As Action(Of Form))
        Dim bekannt = Application.OpenForms.Cast(Of Form).ToList()
        Dim gesehen = 0
        Dim uhr As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler uhr.Tick, Sub()
                                 Dim neu = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso f.Modal AndAlso Not bekannt.Contains(f))
                                 If neu Is Nothing Then Return
                                 bekannt.Add(neu)
                                 gesehen += 1
                                 If gesehen > antworten.Length Then neu.Close() Else antworten(gesehen - 1)(neu)
                             End Sub
        uhr.Start()
        Try
            aktion()
        Finally
            uhr.Dispose()
        End Try
        Assert.Equal(antworten.Length, gesehen)
    End Sub

    ''' <summary>The text of the message box, after which its button of that text is clicked.</summary>
    Function Antworten(box As Form, knopf As String) As String
        Dim text = box.Controls.OfType(Of Label).Single().Text
        box.Controls.OfType(Of Button).Single(Function(b) b.Text = knopf).PerformClick()
        Return text
    End Function

    Sub Warten(bis As Func(Of Boolean))
        Dim ende = Date.Now.AddSeconds(20)
        Do Until bis() OrElse Date.Now > ende
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Assert.True(bis())
    End Sub

    ''' <summary>Answers each request for a path with its status and body, on 127.0.0.1 at a free port.</summary>
    Function Server(antworten As Dictionary(Of String, Tuple(Of Integer, Byte()))) As HttpListener
        Dim frei As New Sockets.TcpListener(IPAddress.Loopback, 0)
        frei.Start()
        Dim port = CType(frei.LocalEndpoint, IPEndPoint).Port
        frei.Stop()
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Dim faden As New Thread(Sub()
                                    Try
                                        Do
                                            Dim context = listener.GetContext()
                                            Dim antwort = antworten(context.Request.Url.AbsolutePath)
                                            context.Response.StatusCode = antwort.Item1
                                            context.Response.OutputStream.Write(antwort.Item2, 0, antwort.Item2.Length)
                                            context.Response.Close()
                                        Loop
                                    Catch ex As Exception
                                    End Try
                                End Sub) With {.IsBackground = True}
        faden.Start()
        Return listener
    End Function

    Function Adresse(server As HttpListener, pfad As String) As String
        Return server.Prefixes.Single().TrimEnd("/"c) & pfad
    End Function
End Module
