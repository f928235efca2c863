'Pruvodce tak, jak ho vytvari program (My.Forms.Hlavni), se stand-in serverem a vlastnim registrem
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each instance clears the three component registry keys, fills a unique temp folder with
''' installer files, and starts DownloadServer.exe on a free loopback port set as the default web
''' proxy. It then shows the program's default Hlavni form. Tests run serially because they share
''' the default forms, the proxy and the registry.
''' </summary>
Public Class Pruvodce
    Implements IDisposable

    Public ReadOnly Okno As Hlavni
    Public ReadOnly Port As Integer
    ''' <summary>
    ''' A unique folder per instance. Dispose deletes it with everything inside, including the
    ''' default target folder.
    ''' </summary>
    Public ReadOnly Slozka As String = Path.Combine(Path.GetTempPath(), "kovy-test-" & Guid.NewGuid().ToString("N"))
    Private Server As Process

    ''' <summary>
    ''' Runs once per test process, so all instances share one registry directory. This is why each
    ''' constructor deletes the component keys first.
    ''' </summary>
    Shared Sub New()
        'HKLM v souborech Mono; dedi ho i spoustene instalacky
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Path.GetTempPath(), "kovy-test-registry-" & Guid.NewGuid().ToString("N")))
    End Sub

    Public Sub New(Optional ByVal registr As String() = Nothing, Optional ByVal kultura As String = "en-US")
        ' Set before the form is created, so the form sees this culture when it is first built.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(kultura)
        For Each klic As String In {"SOFTWARE\Adobe", "SOFTWARE\Microsoft\Internet Explorer", "SOFTWARE\Microsoft\Microsoft SQL Server"}
            Registry.LocalMachine.DeleteSubKeyTree(klic, False)
        Next
        ' A Nothing argument is treated as an empty list, so no keys are added.
        For Each klic As String In If(registr, {})
            Registry.LocalMachine.CreateSubKey(klic).Close()
        Next

        'Soubory ke stazeni: stand-in instalacky z buildu stubs/Setup
        Dim stub As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Setup.exe")
        ' Every package the wizard can download is a copy of Setup.exe. Sluzba can later overwrite
        ' one with a file of a chosen size.
        For Each soubor As String In {"acrobat/pdf.exe", "ie/ie9.exe", "MSSQL/mssql-x86.exe", "MSSQL/mssql-x64.exe", "Kovy/Kovy_full.exe", "Kovy/Kovy_omez.exe", "Kovy/dll.exe", "Kovy/uninstall.exe"}
            Dim cil As String = Path.Combine(Slozka, "www", "installer", soubor)
            Directory.CreateDirectory(Path.GetDirectoryName(cil))
            File.Copy(stub, cil)
        Next

        ' Binding to port 0 lets the OS choose a free port. The listener is stopped so the server
        ' can bind the same number.
        Dim volny As New Sockets.TcpListener(IPAddress.Loopback, 0)
        volny.Start()
        Port = CType(volny.LocalEndpoint, IPEndPoint).Port
        volny.Stop()
        SpustServer()
        'Jako http_proxy=http://127.0.0.1:PORT
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & Port)

        ' The default instance from My.Forms. Dispose sets it to Nothing so the next test gets a
        ' fresh form.
        Okno = My.MyProject.Forms.Hlavni
        Okno.Show()
        Okno.txtPatch.Text = Path.Combine(Slozka, "Kovy32")
    End Sub

    Public Sub SpustServer()
        Server = Process.Start(New ProcessStartInfo(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DownloadServer.exe"), Port & " """ & Path.Combine(Slozka, "www") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the server prints its first line, so no test request is sent before then.
        Server.StandardOutput.ReadLine()
    End Sub

    Public Sub ZastavServer()
        Server.Kill()
        Server.WaitForExit()
    End Sub

    'Pusti dalsi modalni okno (MsgBox, dialog) a na nej zavola akci
    Public Shared Sub PriDialogu(ByVal akce As Action(Of Form))
        Dim casovac As New Timer With {.Interval = 100}
        AddHandler casovac.Tick, Sub()
                                     For Each f As Form In Application.OpenForms
                                         If f.Modal Then
                                             casovac.Stop()
                                             akce(f)
                                             Return
                                         End If
                                     Next
                                 End Sub
        casovac.Start()
    End Sub

    ''' <summary>
    ''' Depth-first search by caption through all nested controls. Returns Nothing when no button
    ''' matches.
    ''' </summary>
    Public Shared Function Tlacitko(ByVal okno As Control, ByVal text As String) As Button
        For Each prvek As Control In okno.Controls
            If TypeOf prvek Is Button AndAlso prvek.Text = text Then Return prvek
            Dim vnoreny As Button = Tlacitko(prvek, text)
            If vnoreny IsNot Nothing Then Return vnoreny
        Next
        Return Nothing
    End Function

    'Kroky 1 az 4 pres tlacitka NEXT; test spojeni bez proxy probehne sam
    Public Sub DoKroku4()
        Okno.nextWelcome.PerformClick()
        Okno.nextMethod.PerformClick()
        Okno.nextCheck.PerformClick()
        Assert.Equal(4, Okno.CisloProgresiku)
    End Sub

    Public Sub Sluzba(ByVal soubor As String, ByVal delka As Integer)
        ' Replaces the package with a zero-filled file of exactly delka bytes. A delka of 0 gives
        ' an empty file.
        File.WriteAllBytes(Path.Combine(Slozka, "www", "installer", soubor), New Byte(delka - 1) {})
    End Sub

    Public Shared Sub Klikni(ByVal prvek As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(prvek, {EventArgs.Empty})
    End Sub

    Public Function Log() As String
        ' Closing the writer first ensures the file holds everything written so far.
        Okno.objWriter.Close()
        Return File.ReadAllText(Okno.DetailedInfo)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stops the server, closes the log, and drops both default forms before deleting the temp
        ' folder.
        ZastavServer()
        Okno.objWriter.Close()
        My.MyProject.Forms.testconnect = Nothing
        My.MyProject.Forms.Hlavni = Nothing
        Directory.Delete(Slozka, True)
    End Sub
End Class
