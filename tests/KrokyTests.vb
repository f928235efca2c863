'Start a kroky 1 az 4
Public Class KrokyTests

    ''' <summary>
    ''' Starts the wizard under the cs-CZ culture and checks step 1. The window ends at Panel1's
    ''' right edge and panelLeft's bottom, the welcome panel sits directly under Panel1, and the
    ''' step 1 indicator is SteelBlue while step 2 is ControlDarkDark. The log records the OS
    ''' version and the three-letter system language "ces". A second wizard under de-DE gets the
    ''' English heading and message.
    ''' </summary>
    <Fact>
    Public Sub StartUkazeKrok1VJazyceSystemu()
        Using p As New Pruvodce(kultura:="cs-CZ")
            Dim f As Hlavni = p.Okno
            Assert.Equal(New Size(f.Panel1.Right, f.panelLeft.Bottom), f.ClientSize)
            Assert.True(f.panelWelcome.Visible)
            Assert.False(f.panelMethod.Visible)
            Assert.Equal(New Point(f.Panel1.Left, f.Panel1.Bottom), f.panelWelcome.Location)
            Assert.Equal("VÍTEJTE", f.lblMenuProgress.Text)
            Assert.True(f.WelcomeMessageCZ.Visible)
            Assert.False(f.WelcomeMessageEN.Visible)
            Assert.Equal(Color.SteelBlue, f.pnlWelcome.BackColor)
            Assert.Equal(SystemColors.ControlDarkDark, f.pnlZpusob.BackColor)
            Dim log As String = p.Log()
            Assert.Contains("Verze operačního systému: " & f.WindowsVersion, log)
            Assert.Contains("Jazyk systému: ces", log)
        End Using
        ' Dispose clears My.Forms.Hlavni, so this second Using gets a newly created form that
        ' reads the de-DE culture set by the constructor.
        Using p As New Pruvodce(kultura:="de-DE")
            Assert.Equal("WELCOME", p.Okno.lblMenuProgress.Text)
            Assert.True(p.Okno.WelcomeMessageEN.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' CisloProgresiku holds the current step. Each NEXT raises it by one and each BACK lowers it
    ''' by one.
    ''' </summary>
    <Fact>
    Public Sub NextABackProjdouKroky()
        Using p As New Pruvodce()
            Dim f As Hlavni = p.Okno
            f.nextWelcome.PerformClick()
            Assert.Equal(2, f.CisloProgresiku)
            f.backMethod.PerformClick()
            Assert.Equal(1, f.CisloProgresiku)
            ' DoKroku4 presses NEXT from step 1 and asserts it lands on 4, so the BACK to step 1
            ' just above is required.
            p.DoKroku4()
            Assert.True(f.panelDownload.Visible)
            Assert.False(f.panelCheck.Visible)
            f.backDownload.PerformClick()
            Assert.Equal(3, f.CisloProgresiku)
            f.backCheck.PerformClick()
            Assert.Equal(2, f.CisloProgresiku)
            ' The default culture here is en-US, so the step 2 heading is English.
            Assert.Equal("INSTALL METHOD", f.lblMenuProgress.Text)
            'Dialog se pouziva znovu a test spojeni probehne i podruhe
            f.nextMethod.PerformClick()
            Assert.Equal(3, f.CisloProgresiku)
        End Using
    End Sub

    ''' <summary>
    ''' Only the Adobe Reader key is created; the constructor deleted the IE and SQL Server keys. So
    ''' PDF counts as present and IE and SQL as missing.
    ''' </summary>
    <Fact>
    Public Sub UplnaInstalaceSmazeSlozkuAUkazeKomponentyAVelikosti()
        Using p As New Pruvodce({"SOFTWARE\Adobe\Acrobat Reader\11.0"})
            Dim f As Hlavni = p.Okno
            ' A target folder that already exists and holds a file makes step 2's NEXT ask whether
            ' to delete it.
            Directory.CreateDirectory(f.txtPatch.Text)
            File.WriteAllText(Path.Combine(f.txtPatch.Text, "stary.txt"), "")
            ' Makes the IE package 1,500,000 bytes long. Step 4 shows this as "1.5 MB" (1,500,000
            ' / 1,000,000).
            p.Sluzba("ie/ie9.exe", 1500000)
            Assert.True(f.FullInstall)
            f.nextWelcome.PerformClick()
            'Slozka se smaze jen na Ano; na Ne zustane i s obsahem a pruvodce na kroku 2
            Pruvodce.PriDialogu(Sub(d) d.DialogResult = DialogResult.No)
            f.nextMethod.PerformClick()
            Assert.Equal(2, f.CisloProgresiku)
            Assert.True(File.Exists(Path.Combine(f.txtPatch.Text, "stary.txt")))
            Pruvodce.PriDialogu(Sub(d) d.DialogResult = DialogResult.Yes)
            f.nextMethod.PerformClick()
            Assert.Equal(3, f.CisloProgresiku)
            Assert.False(Directory.Exists(f.txtPatch.Text))
            ' The component icons follow the registry: OK for PDF, Cancel for IE and SQL.
            Assert.True(f.imgOKPDF.Visible)
            Assert.False(f.imgCancelPDF.Visible)
            Assert.True(f.imgCancelIE.Visible)
            Assert.True(f.imgCancelSQL.Visible)
            f.nextCheck.PerformClick()
            Assert.Equal(4, f.CisloProgresiku)
            Assert.Equal("1.5 MB", f.lblSizeIE.Text)
            ' The SQL package is still the copied Setup.exe, and its size is expected to show as
            ' 0.01 MB.
            Assert.Equal("0.01 MB", f.lblSizeSQL.Text)
            Assert.True(f.pDownSQL.Visible)
            Assert.True(f.lblStazenoPDF.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Checking radOmez before leaving step 1 clears FullInstall. Step 4 then sizes Kovy_omez.exe
    ''' (1,500,000 bytes, so "1.5 MB") and hides pDownSQL even though SQL Server is missing from the
    ''' registry.
    ''' </summary>
    <Fact>
    Public Sub OmezenaInstalaceBeziSVlastnimBalickem()
        Using p As New Pruvodce()
            Dim f As Hlavni = p.Okno
            p.Sluzba("Kovy/Kovy_omez.exe", 1500000)
            f.radOmez.Checked = True
            Assert.False(f.FullInstall)
            p.DoKroku4()
            Assert.Equal("1.5 MB", f.lblSizeProgram.Text)
            Assert.False(f.pDownSQL.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' With the download server killed, the connection test opened by step 2's NEXT fails. The
    ''' handler reads the dialog's status text, which must equal NoConnect, then presses Zrusit, and
    ''' the wizard stays on step 2.
    ''' </summary>
    <Fact>
    Public Sub BezServeruUkazeNoConnectAZrusitZustaneNaKroku2()
        Using p As New Pruvodce()
            Dim f As Hlavni = p.Okno
            p.ZastavServer()
            Dim hlaska As String = Nothing
            Pruvodce.PriDialogu(Sub(d)
                                    hlaska = CType(d, testconnect).lblStav.Text
                                    CType(d, testconnect).btnZrusit.PerformClick()
                                End Sub)
            f.nextWelcome.PerformClick()
            f.nextMethod.PerformClick()
            Assert.Equal(f.NoConnect, hlaska)
            Assert.Equal(2, f.CisloProgresiku)
            ' Restarted so that Dispose, which kills Server, has a running process to stop.
            p.SpustServer()
        End Using
    End Sub

    ''' <summary>
    ''' With chkProxy checked, step 2's NEXT opens testconnect with ProxyJmeno already in txtJmeno.
    ''' The handler points the server field at the local download server and presses Test. After
    ''' success the wizard reaches step 3 and keeps MameProxy and ProxyServer from the dialog.
    ''' </summary>
    <Fact>
    Public Sub ProxyServerZDialoguSePouzije()
        Using p As New Pruvodce()
            Dim f As Hlavni = p.Okno
            ' Drops the proxy set by the Pruvodce constructor, so the only proxy in play is the
            ' one entered in the dialog.
            WebRequest.DefaultWebProxy = Nothing
            f.chkProxy.Checked = True
            f.ProxyJmeno = "jmeno"
            Dim jmeno As String = Nothing
            Pruvodce.PriDialogu(Sub(d)
                                    Dim dialog As testconnect = d
                                    jmeno = dialog.txtJmeno.Text
                                    dialog.txtServer.Text = "http://127.0.0.1:" & p.Port
                                    dialog.btnTest.PerformClick()
                                End Sub)
            f.nextWelcome.PerformClick()
            f.nextMethod.PerformClick()
            Assert.Equal("jmeno", jmeno)
            Assert.Equal(3, f.CisloProgresiku)
            Assert.True(f.MameProxy)
            Assert.Equal("http://127.0.0.1:" & p.Port, f.ProxyServer)
        End Using
    End Sub

    ''' <summary>
    ''' ZjistiKomponenty reads HKLM. A "Version" of 8.0.7601 alone and an empty InstalledInstances
    ''' list give false for both. Adding svcVersion 11.0.9600 and one instance name gives true.
    ''' MamePDF stays false because the constructor deleted the Adobe key.
    ''' </summary>
    <Fact>
    Public Sub KomponentyPodleRegistru()
        Using p As New Pruvodce()
            Dim f As Hlavni = p.Okno
            Dim ie As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Internet Explorer")
            Dim sql As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Microsoft SQL Server")
            ie.SetValue("Version", "8.0.7601")
            sql.SetValue("InstalledInstances", New String() {}, RegistryValueKind.MultiString)
            f.ZjistiKomponenty()
            Assert.False(f.MameIE)
            Assert.False(f.MameSQL)
            ie.SetValue("svcVersion", "11.0.9600")
            sql.SetValue("InstalledInstances", {"MSSQLSERVER"}, RegistryValueKind.MultiString)
            ie.Close()
            sql.Close()
            f.ZjistiKomponenty()
            Assert.True(f.MameIE)
            Assert.True(f.MameSQL)
            Assert.False(f.MamePDF)
        End Using
    End Sub

    ''' <summary>
    ''' Simulates Windows XP with Service Pack 2. The message box raised on step 2's NEXT is
    ''' answered OK, the wizard stays on step 2, and the log records the ServicePack3 error text.
    ''' </summary>
    <Fact>
    Public Sub WindowsXPBezServicePacku3ZustaneNaKroku2()
        Using p As New Pruvodce()
            Dim f As Hlavni = p.Okno
            f.WindowsVersion = "Microsoft Windows XP Professional"
            f.ServicePack = "Service Pack 2"
            Pruvodce.PriDialogu(Sub(d) d.DialogResult = DialogResult.OK)
            f.nextWelcome.PerformClick()
            f.nextMethod.PerformClick()
            Assert.Equal(2, f.CisloProgresiku)
            Assert.Contains("Chyba u operačního systému: " & f.ChybovaHlaska_ServicePack3, p.Log())
        End Using
    End Sub
End Class
