'Stazeni, instalace, zaverecna kontrola a dokonceni
Public Class InstalaceTests

    <Fact>
    Public Sub UplnaInstalaceStahneANainstalujeVse()
        Using p As New Pruvodce()
            Dim f As Hlavni = p.Okno
            p.Sluzba("Kovy/uninstall.exe", 300000)
            p.DoKroku4()
            ' Stahni sets the bar's Maximum again for each link, so the program row ends on its
            ' last link, uninstall.exe, and its 300000 bytes appear as both Maximum and Value.
            f.nextDownload.PerformClick()
            Assert.Equal(6, f.CisloProgresiku)
            Assert.Equal(300000, f.prgDownProgram.Maximum)
            Assert.Equal(300000, f.prgDownProgram.Value)
            ' In a full install the SQL row turns green only after Stahni has downloaded the SQL
            ' package.
            Assert.Equal(Color.YellowGreen, f.lblDownSQL.ForeColor)
            Assert.Equal(f.DokoncenInstall, f.lblInstallSQL.Text)
            Assert.Equal(f.DokoncenInstall, f.lblInstallProgram.Text)
            ' Kovy.exe exists only because the stub run as Kovy_full.exe copies itself under that
            ' name; uninstall.exe is downloaded but never run.
            For Each soubor As String In {"pdf.exe", "ie9.exe", "mssql-x64.exe", "Kovy_full.exe", "dll.exe", "uninstall.exe", "Kovy.exe"}
                Assert.True(File.Exists(Path.Combine(f.CestaKInstalaci, soubor)), soubor)
            Next
            For Each znacka As PictureBox In {f.imgPDFok, f.imgIEok, f.imgSQLok, f.imgProgramOK}
                Assert.True(znacka.Visible, znacka.Name)
            Next
            Assert.False(f.imgSQLcancel.Visible)
            ' Nothing is missing, so the list stays empty, but IE and SQL went from missing to
            ' present, so only RestartNeed remains.
            Assert.Equal(f.RestartNeed, f.lblError.Text)
            Assert.True(f.lblError.Visible)
            'Radky kroku 4 (Visible plati jen na zobrazenem kroku)
            f.DesignProgressStep(4)
            Assert.True(f.lblStazenoSQL.Visible)
            Assert.False(f.lblSizeSQL.Visible)
            Assert.False(f.speedSQL.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub OmezenaInstalaceVynechaNainstalovanyReader()
        Using p As New Pruvodce({"SOFTWARE\Adobe\Acrobat Reader\11.0", "SOFTWARE\Microsoft\Microsoft SQL Server"})
            Dim f As Hlavni = p.Okno
            ' ZjistiKomponenty runs again after the IE key is written, so the component flags
            ' include it before the wizard starts.
            Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Internet Explorer").SetValue("svcVersion", "11.0")
            f.ZjistiKomponenty()
            f.radOmez.Checked = True
            p.DoKroku4()
            f.nextDownload.PerformClick()
            Assert.Equal(6, f.CisloProgresiku)
            ' Components already present are neither downloaded nor installed, so their files are
            ' absent.
            Assert.False(File.Exists(Path.Combine(f.CestaKInstalaci, "pdf.exe")))
            Assert.False(File.Exists(Path.Combine(f.CestaKInstalaci, "mssql-x64.exe")))
            ' KovyStart.exe is the copy made by the stub run as Kovy_omez.exe, which is what
            ' CestaKProgramu checks for in a limited install.
            Assert.True(File.Exists(Path.Combine(f.CestaKInstalaci, "KovyStart.exe")))
            Assert.True(f.MameProgram)
            ' The error stays hidden because the list is empty and neither IE nor SQL changed from
            ' missing to present.
            Assert.False(f.lblError.Visible)
            Assert.False(f.panelFSQL.Visible)
            Assert.True(f.panelFProgram.Visible)
            f.DesignProgressStep(5)
            Assert.Equal(f.Nainstalovano, f.lblInstallPDF.Text)
            Assert.False(f.pInstSQL.Visible)
            Assert.True(f.pInstProgram.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ChybejiciKomponentaSeUkazeVChybe()
        Using p As New Pruvodce()
            Dim f As Hlavni = p.Okno
            p.Sluzba("ie/ie9.exe", 100)
            p.DoKroku4()
            f.nextDownload.PerformClick()
            Assert.True(f.imgIEcancel.Visible)
            ' Substring(2) removes the leading ", " from the list, and RestartNeed still follows
            ' because SQL was newly installed.
            Assert.Equal("Not installed: " & f.lblInstallPIE.Text & vbCrLf & f.RestartNeed, f.lblError.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BezServeruZustaneNaKroku4()
        Using p As New Pruvodce()
            Dim f As Hlavni = p.Okno
            p.DoKroku4()
            ' With the server stopped after step 4, Stahni throws. The catch re-enables both
            ' buttons and the wizard stays on step 4.
            p.ZastavServer()
            Pruvodce.PriDialogu(Sub(d) d.DialogResult = DialogResult.OK)
            f.nextDownload.PerformClick()
            Assert.Equal(4, f.CisloProgresiku)
            Assert.True(f.nextDownload.Enabled)
            Assert.True(f.backDownload.Enabled)
            p.SpustServer()
            Assert.Contains("Chyba při stahování", p.Log())
        End Using
    End Sub

    <Fact>
    Public Sub SlozkuNelzeVytvorit()
        Using p As New Pruvodce()
            Dim f As Hlavni = p.Okno
            p.DoKroku4()
            ' One part of the path is an existing file, so CreateDirectory throws and
            ' nextDownload_Click exits before downloading.
            f.CestaKInstalaci = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Setup.exe", "Kovy32")
            Pruvodce.PriDialogu(Sub(d) d.DialogResult = DialogResult.OK)
            f.nextDownload.PerformClick()
            Assert.Equal(4, f.CisloProgresiku)
            Assert.Contains("Nepodařilo se mi vytvořit složku pro instalaci", p.Log())
        End Using
    End Sub

    <Fact>
    Public Sub DokoncitOtevreSlozkuASpustiProgram()
        Dim cesta As String = Environment.GetEnvironmentVariable("PATH")
        ' The stubs folder goes first on PATH so the explorer.exe started by buttonFinish is
        ' looked up there; the Finally block restores PATH.
        Environment.SetEnvironmentVariable("PATH", Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs")) & ":" & cesta)
        Try
            Using p As New Pruvodce()
                Dim f As Hlavni = p.Okno
                p.DoKroku4()
                f.nextDownload.PerformClick()
                f.chkFOtevrit.Checked = True
                f.chkFPortex.Checked = True
                f.buttonFinish.PerformClick()
                Assert.True(f.IsDisposed)
                ' buttonFinish closes objWriter before the form, so the log is complete and its
                ' last line is the closing entry.
                Dim log As String = File.ReadAllText(f.DetailedInfo)
                Assert.Contains("Otevírám složku: " & f.CestaKInstalaci, log)
                Assert.Contains("Spouštím program: " & Path.Combine(f.CestaKInstalaci, "Kovy.exe"), log)
                Assert.EndsWith("Instalace dokončena" & Environment.NewLine, log)
            End Using
        Finally
            Environment.SetEnvironmentVariable("PATH", cesta)
        End Try
    End Sub
End Class
