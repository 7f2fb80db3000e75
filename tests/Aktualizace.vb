''' <summary>
''' The update check and the web page at start (Aktualizace1), against a version file that a
''' listener on this machine serves.
''' </summary>
Public Class Aktualizace

    ''' <summary>Serves the text to every request until disposed; returns its address.</summary>
    Private Shared Function Server(ByVal obsah As String, ByRef listener As Net.HttpListener) As String
        ' Port 0 makes the system pick a free port. The listener stops at once so that the
        ' HttpListener can bind the same port.
        Dim volny As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        volny.Start()
        Dim adresa As String = "http://127.0.0.1:" & CType(volny.LocalEndpoint, Net.IPEndPoint).Port & "/"
        volny.Stop()
        Dim http As New Net.HttpListener()
        http.Prefixes.Add(adresa)
        http.Start()
        ' The listener is handed back through ByRef so the test can close it. Closing it makes
        ' GetContext throw, and the empty Catch then ends the loop and the thread.
        listener = http
        Dim vlakno As New Thread(Sub()
                                     Try
                                         Do
                                             Dim kontext = http.GetContext()
                                             ' Every request, whatever its path, gets the same
                                             ' ASCII text.
                                             Dim data = Text.Encoding.ASCII.GetBytes(obsah)
                                             kontext.Response.OutputStream.Write(data, 0, data.Length)
                                             kontext.Response.Close()
                                         Loop
                                     Catch ex As Exception
                                     End Try
                                 End Sub)
        ' A background thread cannot keep the test process alive after the tests end.
        vlakno.IsBackground = True
        vlakno.Start()
        ' The file name only shapes the URL; the server answers any path with the same text.
        Return adresa & "verzeEv.txt"
    End Function

    Private Shared Function Kontrola(ByVal adresa As String) As Aktualizace1
        Dim ad As New Aktualizace1()
        ' The version to compare with. The tests below expect an update only when the served
        ' version differs from 0.90.
        ad.VerzeJakaMaByt = "0.90"
        ' A new temporary file for each check, so runs never share the downloaded version file.
        ad.SouborSVerzi = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        ad.souborNaWWW = adresa
        ad.zjistiAktualizaci()
        Return ad
    End Function

    ''' <summary>
    ''' The version 0.91 reports an update and the expected counter bounds, while the same version
    ''' 0.90 reports none.
    ''' </summary>
    <Fact>
    Public Sub JinaVerzeZnamenaAktualizaci()
        Dim listener As Net.HttpListener = Nothing
        Try
            Dim ad = Kontrola(Server("0.91 1053", listener))
            Assert.True(ad.aktualizaceJe)
            Assert.False(ad.aktualizaceNelzeZjistit)
            Assert.Equal(CByte(1), ad.nacistWWW)
            Assert.Equal(CByte(5), ad.generujMax)
            Assert.Equal(CByte(3), ad.generujMin)
            ' Closed here because the next call to Server replaces the listener, and Finally
            ' closes only the last one.
            listener.Close()
            ad = Kontrola(Server("0.90 0053", listener))
            Assert.False(ad.aktualizaceJe)
            Assert.False(ad.aktualizaceNelzeZjistit)
        Finally
            listener.Close()
        End Try
    End Sub

    <Fact>
    Public Sub NeuspesneStazeniNelzeZjistit()
        Dim listener As Net.HttpListener = Nothing
        ' The listener is closed before any request, so the download fails and no version can be
        ' read.
        Dim adresa = Server("", listener)
        listener.Close()
        Dim ad = Kontrola(adresa)
        Assert.True(ad.aktualizaceNelzeZjistit)
        Assert.False(ad.aktualizaceJe)
        Assert.Equal(CByte(0), ad.nacistWWW)
    End Sub

    <Fact>
    Public Sub OdpocetJednouZaDen()
        VProgramu(Sub()
                      Dim nastaveni = Global.Evidence_tiketu.My.MySettings.Default
                      ' Setting the last run to yesterday makes start count one new day.
                      nastaveni.PosledniSpusteni = Now.Date.AddDays(-1)
                      nastaveni.AdKolik = 2
                      ' One start on a new day lowers AdKolik from 2 to 1.
                      Call New Aktualizace1().start()
                      Assert.Equal(CByte(1), nastaveni.AdKolik)
                      ' As when the program closes: the same day again counts nothing.
                      Call New Aktualizace1().PosledniSPusteniDnesniDatum()
                      Call New Aktualizace1().start()
                      Assert.Equal(CByte(1), nastaveni.AdKolik)
                  End Sub)
    End Sub

    ''' <summary>
    ''' The page opens once, on the start that counts down to 0 and can read the version file, and
    ''' not when the file could not be read.
    ''' </summary>
    <Fact>
    Public Sub StrankaJenPriNuleANacistWWW()
        Dim zaznam As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".zaznam")
        Environment.SetEnvironmentVariable("XDG_OPEN_ZAZNAM", zaznam)
        ' Puts the repository's stubs folder, four levels above the test output, first on PATH.
        ' The program that opens the page is then found there, and it records each address it gets
        ' in the file named by XDG_OPEN_ZAZNAM.
        Environment.SetEnvironmentVariable("PATH", Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs")) & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Dim listener As Net.HttpListener = Nothing
        Try
            VProgramu(Sub()
                          Dim nastaveni = Global.Evidence_tiketu.My.MySettings.Default
                          nastaveni.PosledniSpusteni = Now.Date.AddDays(-1)
                          nastaveni.AdKolik = 1
                          ' The version file could not be read: nacistWWW is 0.
                          Dim adresa = Server("", listener)
                          listener.Close()
                          Kontrola(adresa).start()
                          Assert.Equal(CByte(0), nastaveni.AdKolik)

                          Kontrola(Server("0.90 1053", listener)).start()
                          ' After the page opened, the count starts again between 3 and 5.
                          Assert.InRange(nastaveni.AdKolik, CByte(3), CByte(5))
                      End Sub)
            ' The page is opened by another process, so the test waits up to 10 seconds for the
            ' record file to appear.
            Dim konec = Now.AddSeconds(10)
            Do Until File.Exists(zaznam) OrElse Now > konec
                Thread.Sleep(100)
            Loop
            ' A short pause so the writer can finish the file before it is read.
            Thread.Sleep(200)
            ' Exactly one line: only the second start opened the page.
            Assert.Equal({"http://tikety.example"}, File.ReadAllLines(zaznam))
        Finally
            listener.Close()
        End Try
    End Sub
End Class
