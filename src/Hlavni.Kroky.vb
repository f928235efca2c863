' Drives the installer's wizard steps from choosing the install method through download,
' installation and the final check. The method step checks the OS version and service pack for a
' full install, picks the SQL Server link by architecture, and offers to clear an existing install
' folder. The check and download steps then show sizes, fetch whatever is missing plus the program
' files, run them in a fixed order and report what is still absent. Fields such as FullInstall,
' the Mame* flags, CestaKInstalaci and AktivniLinkMSSQL are set in earlier steps and read in later
' ones, so the steps must run in order. DesignProgressStep switches between the numbered steps.
Imports System.Net
Imports System.IO
Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Gate from step 2 to step 3; a failed OS check sends the user back to step 2, and a declined
    ''' or failed folder deletion or connection test leaves the wizard on the current step.
    ''' </summary>
    Private Sub nextMethod_Click(sender As Object, e As EventArgs) Handles nextMethod.Click
        ' Captured first so every later step, including deletion below, works on the path the user
        ' typed.
        CestaKInstalaci = txtPatch.Text

        'Pokud je zvolena plná instalace, zjisti verzi operačního systému
        If FullInstall = True Then

            'Windows 8
            If InStr(WindowsVersion, "Windows 8") <> 0 Then
                ' Windows 8 and 7 pass with any service pack, and the detected architecture is
                ' kept.
                DetailLog("Použitá architektura pro MSSQL Server", Architektura)

                'Windows 7
            ElseIf InStr(WindowsVersion, "Windows 7") <> 0 Then
                DetailLog("Použitá architektura pro MSSQL Server", Architektura)

                'Windows Vista
            ElseIf InStr(WindowsVersion, "Windows Vista") <> 0 Then
                ' Any Vista pack other than Service Pack 2 stops the wizard unless the SQL server is
                ' already present; the user goes back to the method step.
                If ServicePack <> "Service Pack 2" And MameSQL = False Then
                    DetailLog("Chyba u operačního systému", ChybovaHlaska_ServicePack2)
                    MsgBox(ChybovaHlaska_ServicePack2)
                    DesignProgressStep(2)
                    Exit Sub
                Else
                    DetailLog("Použitá architektura pro MSSQL Server", Architektura)
                End If

                'Windows XP
            ElseIf InStr(WindowsVersion, "Windows XP") <> 0 Then
                ' On XP without SQL, anything but Service Pack 3 blocks; when it passes, the
                ' architecture is forced to 86 so the 32-bit SQL link is chosen below.
                If ServicePack <> "Service Pack 3" And MameSQL = False Then
                    DetailLog("Chyba u operačního systému", ChybovaHlaska_ServicePack3)
                    MsgBox(ChybovaHlaska_ServicePack3)
                    DesignProgressStep(2)
                    Exit Sub
                Else
                    Architektura = 86
                    DetailLog("Použitá architektura pro MSSQL Server", Architektura)
                End If

                'Windows Server 2008 R2
            ElseIf InStr(WindowsVersion, "Windows Server 2008 R2") <> 0 Then
                DetailLog("Použitá architektura pro MSSQL Server", Architektura)

                'Windows Server 2008
            ElseIf InStr(WindowsVersion, "Windows Server 2008") <> 0 Then
                If ServicePack <> "Service Pack 2" And MameSQL = False Then
                    DetailLog("Chyba u operačního systému", ChybovaHlaska_ServicePack2)
                    MsgBox(ChybovaHlaska_ServicePack2)
                    DesignProgressStep(2)
                    Exit Sub
                Else
                    DetailLog("Použitá architektura pro MSSQL Server", Architektura)
                End If

                'Windows Server 2012
            ElseIf InStr(WindowsVersion, "Windows Server 2012") <> 0 Then
                DetailLog("Použitá architektura pro MSSQL Server", Architektura)

                'Windows Server 2003
            ElseIf InStr(WindowsVersion, "Windows Server 2003") <> 0 Then
                If ServicePack <> "Service Pack 2" And MameSQL = False Then
                    DetailLog("Chyba u operačního systému", ChybovaHlaska_ServicePack2)
                    MsgBox(ChybovaHlaska_ServicePack2)
                    DesignProgressStep(2)
                    Exit Sub
                Else
                    DetailLog("Použitá architektura pro MSSQL Server", Architektura)
                End If

            Else
                ' An unrecognised OS is only logged; the wizard still continues with the detected
                ' architecture.
                DetailLog("Neznámá verze operačního systému", WindowsVersion)
            End If
        End If

        ' Runs for both install types: 32 and 86 both map to the x86 link, and any other value,
        ' for example 64, selects LinkMSSQL64.
        If Architektura = 32 Then
            Architektura = 86
        End If

        If Architektura = 86 Then
            AktivniLinkMSSQL = LinkMSSQL86
        Else
            AktivniLinkMSSQL = LinkMSSQL64
        End If

        If FullInstall = True Then
            ' The check group is 135 pixels high for a full install and 104 for a limited one.
            grpCheck.Size = New Size(510, 135)
            DetailLogOnlyText("Zvolená Kompletní instalace")
        Else
            grpCheck.Size = New Size(510, 104)
            DetailLogOnlyText("Zvolená Omezená instalace")
        End If

        'Co je již stažené a připravené
        If MameIE = True Then
            imgOKIE.Visible = True
        Else
            imgCancelIE.Visible = True
        End If

        If MamePDF = True Then
            imgOKPDF.Visible = True
        Else
            imgCancelPDF.Visible = True
        End If

        If MameSQL = True Then
            imgOKSQL.Visible = True
        Else
            imgCancelSQL.Visible = True
        End If

        'Zkontroluj složku instalace a pokud existuje a uživatel souhlasí, smaž ji
        DetailLog("Zvolená cesta pro instalaci", CestaKInstalaci)
        ' Deletion is recursive, so the user must confirm; answering No leaves the wizard on this
        ' step without deleting.
        If Directory.Exists(CestaKInstalaci) Then
            DetailLogOnlyText("Tato složka již existuje")
            If MsgBox(If(PouzivanyJazyk = "CZ", "Složka " & CestaKInstalaci & " již existuje. Smazat ji i s celým obsahem?", "The folder " & CestaKInstalaci & " already exists. Delete it with all its contents?"), MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
                Exit Sub
            End If
            Try
                ' Fails if any file inside is locked or not deletable; the error is caught and the
                ' step is not left.
                Directory.Delete(CestaKInstalaci, True)
                DetailLogOnlyText("Složka pro instalaci smazána")
            Catch ex As Exception
                DetailLog("Nepodařilo se mi smazat složku pro instalaci", ex.Message)
                MsgBox("Instalační program nemůže pokračovat. Ujistěte se, že máte zavřené všechny ostatní programy.", MsgBoxStyle.Critical)
                Exit Sub
            End Try
        End If

        'Otestuje, zda spojení funguje 
        ' Any result other than OK keeps the user on this step.
        If testconnect.ShowDialog <> DialogResult.OK Then
            ' Nothing is changed when the dialog is cancelled, so the user can retry from the same
            ' step.
            Return
        End If

        DesignProgressStep(3)
    End Sub

    ''' <summary>
    ''' Back from method to welcome; the remaining short handlers are plain step navigation.
    ''' </summary>
    Private Sub backMethod_Click(sender As Object, e As EventArgs) Handles backMethod.Click
        DesignProgressStep(1)
    End Sub

    Private Sub nextWelcome_Click(sender As Object, e As EventArgs) Handles nextWelcome.Click
        DesignProgressStep(2)
    End Sub

    Private Sub backCheck_Click(sender As Object, e As EventArgs) Handles backCheck.Click
        DesignProgressStep(2)
    End Sub

    ''' <summary>
    ''' Prepares the download step; each missing item triggers a synchronous size request on the UI
    ''' thread before the step is shown.
    ''' </summary>
    Private Sub nextCheck_Click(sender As Object, e As EventArgs) Handles nextCheck.Click
        If FullInstall = True Then
            grpDownload.Size = New Size(512, 310)
            pDownSQL.Visible = True
            pDownSQL2.Visible = True
        Else
            grpDownload.Size = New Size(512, 240)
            pDownSQL.Visible = False
            pDownSQL2.Visible = False
        End If

        If MamePDF = True Then
            lblDownPDF.ForeColor = Color.YellowGreen
            lblSpeedPDF.Visible = False
            speedPDF.Visible = False
            ' Maximum 1 with Value 1 shows a full bar for an item that is already present.
            prgDownPDF.Maximum = 1
            prgDownPDF.Value = 1
            lblStazenoPDF.Visible = True
            lblSizeTextPDF.Visible = False
            lblSizePDF.Visible = False
        Else
            lblDownPDF.ForeColor = Color.LightCoral
            lblSpeedPDF.Visible = True
            speedPDF.Visible = True
            prgDownPDF.Maximum = 1
            prgDownPDF.Value = 0
            lblStazenoPDF.Visible = False
            lblSizeTextPDF.Visible = True
            lblSizePDF.Visible = True
            ' Size in bytes divided by 1,000,000 and rounded to two places: 52,428,800 bytes shows
            ' as 52.43 MB; a failed size request gives 0 MB.
            lblSizePDF.Text = Math.Round(CheckSizeOnWeb(LinkPDF) / 1000000, 2) & " MB"
        End If

        If MameIE = True Then
            lblDownIE.ForeColor = Color.YellowGreen
            lblSpeedIE.Visible = False
            speedIE.Visible = False
            prgDownIE.Maximum = 1
            prgDownIE.Value = 1
            lblStazenoIE.Visible = True
            lblSizeTextIE.Visible = False
            lblSizeIE.Visible = False
        Else
            lblDownIE.ForeColor = Color.LightCoral
            lblSpeedIE.Visible = True
            speedIE.Visible = True
            prgDownIE.Maximum = 1
            prgDownIE.Value = 0
            lblStazenoIE.Visible = False
            lblSizeTextIE.Visible = True
            lblSizeIE.Visible = True
            lblSizeIE.Text = Math.Round(CheckSizeOnWeb(LinkInternetExplorer) / 1000000, 2) & " MB"
        End If

        If MameSQL = True Then
            lblDownSQL.ForeColor = Color.YellowGreen
            lblSpeedSQL.Visible = False
            speedSQL.Visible = False
            prgDownSQL.Maximum = 1
            prgDownSQL.Value = 1
            lblStazenoSQL.Visible = True
            lblSizeTextSQL.Visible = False
            lblSizeSQL.Visible = False
        Else
            lblDownSQL.ForeColor = Color.LightCoral
            lblSpeedSQL.Visible = True
            speedSQL.Visible = True
            prgDownSQL.Maximum = 1
            prgDownSQL.Value = 0
            lblStazenoSQL.Visible = False
            lblSizeTextSQL.Visible = True
            lblSizeSQL.Visible = True
            ' The SQL size is requested whenever SQL is missing, even for a limited install where
            ' nextCheck hides the SQL row.
            lblSizeSQL.Text = Math.Round(CheckSizeOnWeb(AktivniLinkMSSQL) / 1000000, 2) & " MB"
        End If

        lblDownProgram.ForeColor = Color.LightCoral
        lblSpeedProgram.Visible = True
        speedProgram.Visible = True
        prgDownProgram.Maximum = 1
        prgDownProgram.Value = 0
        lblStazenoProgram.Visible = False
        lblSizeTextProgram.Visible = True
        lblSizeProgram.Visible = True
        If FullInstall = True Then
            lblSizeProgram.Text = Math.Round(CheckSizeOnWeb(LinkProgram_Full) / 1000000, 2) & " MB"
        Else
            lblSizeProgram.Text = Math.Round(CheckSizeOnWeb(LinkProgram_Omez) / 1000000, 2) & " MB"
        End If

        DesignProgressStep(4)
    End Sub

    ''' <summary>
    ''' Opens a response, reads its Content-Length, closes it and returns it as Integer. On any
    ''' error it logs and falls through, returning the Integer default 0; a length too big for CInt
    ''' overflows, which is caught the same way.
    ''' </summary>
    Friend Function CheckSizeOnWeb(ByVal linkAdress As String) As Integer
        Try
            Dim wbReq As WebRequest = WebRequest.Create(linkAdress)
            NastavProxy(wbReq)
            Dim wbResponse As HttpWebResponse = wbReq.GetResponse
            ' Delka is a shared field that Stahni also writes.
            Delka = wbResponse.ContentLength
            ' Closed before returning so the connection is released; only the header length is
            ' needed.
            wbResponse.Close()
            Return CInt(Delka)
        Catch ex As Exception
            DetailLog("Chyba! Nepodařilo se mi zkontrolovat velikost souboru na webu. Link: '" & linkAdress & "'. Chyba", ex.Message)
        End Try
    End Function


    Private Sub backDownload_Click(sender As Object, e As EventArgs) Handles backDownload.Click
        DesignProgressStep(3)
    End Sub

    ''' <summary>
    ''' With a proxy configured, the request goes through that server using the stored name and
    ''' password; otherwise the request carries the current user's default credentials and keeps its
    ''' default proxy.
    ''' </summary>
    Private Sub NastavProxy(ByVal wbReq As WebRequest)
        If MameProxy = True Then
            wbReq.Proxy = New WebProxy(ProxyServer)
            wbReq.Proxy.Credentials = New NetworkCredential(ProxyJmeno, ProxyPass)
        Else
            wbReq.Credentials = CredentialCache.DefaultCredentials
        End If
    End Sub

    ''' <summary>
    ''' Creates the folder, downloads, installs and shows the final check; steps 5 and 6 are entered
    ''' from here.
    ''' </summary>
    Private Sub nextDownload_Click(sender As Object, e As EventArgs) Handles nextDownload.Click
        'Slozka pro instalaci (starou smazal uz krok 2)
        Try
            ' CreateDirectory does not fail when the folder already exists.
            Directory.CreateDirectory(CestaKInstalaci)
        Catch ex As Exception
            DetailLog("Nepodařilo se mi vytvořit složku pro instalaci", ex.Message)
            MsgBox(ErrorFolder)
            Exit Sub
        End Try

        'Stahovani: jen to, co jeste neni nainstalovane, a nakonec program
        Dim linkProgramu As String = If(FullInstall, LinkProgram_Full, LinkProgram_Omez)
        ' Disabled because DoEvents inside Stahni lets clicks through during the download; they
        ' are re-enabled only when a download fails.
        nextDownload.Enabled = False
        backDownload.Enabled = False
        Try
            ' An exception in any download skips the remaining downloads; files already saved stay
            ' in the folder.
            If MamePDF = False Then Stahni(prgDownPDF, speedPDF, lblDownPDF, lblStazenoPDF, LinkPDF)
            If MameIE = False Then Stahni(prgDownIE, speedIE, lblDownIE, lblStazenoIE, LinkInternetExplorer)
            If FullInstall = True And MameSQL = False Then Stahni(prgDownSQL, speedSQL, lblDownSQL, lblStazenoSQL, AktivniLinkMSSQL)
            ' Three files share one row; the bar is reset for each file, so it reflects only the
            ' current one.
            Stahni(prgDownProgram, speedProgram, lblDownProgram, lblStazenoProgram, linkProgramu, LinkDLL, LinkUninstall)
        Catch ex As Exception
            DetailLog("Chyba při stahování", ex.Message)
            MsgBox(ChybaPriStahovani)
            nextDownload.Enabled = True
            backDownload.Enabled = True
            Exit Sub
        End Try

        'Instalace v poradi PDF, IE, SQL, program
        DesignProgressStep(5)
        pInstSQL.Visible = FullInstall
        pInstSQL2.Visible = FullInstall
        ' All install bars start hidden; Instaluj shows each one only while its item runs.
        For Each prg As ProgressBar In {prgInstallPDF, prgInstallIE, prgInstallSQL, prgInstallProgram}
            prg.Visible = False
        Next
        lblInstallPDF.Text = If(MamePDF, Nainstalovano, CekamInstall)
        lblInstallIE.Text = If(MameIE, Nainstalovano, CekamInstall)
        lblInstallSQL.Text = If(MameSQL, Nainstalovano, CekamInstall)
        lblInstallProgram.Text = CekamInstall
        ' Snapshots taken before installing so the restart notice below fires only when IE or SQL
        ' became present during this run.
        Dim mameIEPred As Boolean = MameIE
        Dim mameSQLPred As Boolean = MameSQL
        ' Installs run in the order PDF, IE, SQL, program; Instaluj catches its own errors, so a
        ' failed item does not stop the next one.
        If MamePDF = False Then Instaluj(prgInstallPDF, lblInstallPDF, LinkPDF)
        If MameIE = False Then Instaluj(prgInstallIE, lblInstallIE, LinkInternetExplorer)
        If FullInstall = True And MameSQL = False Then Instaluj(prgInstallSQL, lblInstallSQL, AktivniLinkMSSQL)
        'uninstall.exe zustava ve slozce pro pozdejsi odinstalaci
        Instaluj(prgInstallProgram, lblInstallProgram, linkProgramu, LinkDLL)

        'Zaverecna kontrola
        DesignProgressStep(6)
        ' The final marks use the flags as they stand after this call; program presence is decided
        ' separately by whether its executable exists.
        ZjistiKomponenty()
        MameProgram = File.Exists(CestaKProgramu())
        DetailLog("Program nainstalován", MameProgram)
        imgPDFok.Visible = MamePDF
        imgPDFcancel.Visible = Not MamePDF
        imgIEok.Visible = MameIE
        imgIEcancel.Visible = Not MameIE
        imgSQLok.Visible = MameSQL
        imgSQLcancel.Visible = Not MameSQL
        panelFSQL.Visible = FullInstall
        imgProgramOK.Visible = MameProgram
        imgProgramCancel.Visible = Not MameProgram

        ' Each missing item is appended as ", name" and Substring(2) drops the first separator: ",
        ' A, B" becomes "A, B".
        Dim chybi As String = ""
        If MamePDF = False Then chybi &= ", " & lblInstallPPDF.Text
        If MameIE = False Then chybi &= ", " & lblInstallPIE.Text
        If FullInstall = True And MameSQL = False Then chybi &= ", " & lblInstallPSQL.Text
        If MameProgram = False Then chybi &= ", " & JmenoProgramu
        lblError.Text = ""
        If chybi <> "" Then
            lblError.Text = If(PouzivanyJazyk = "CZ", "Nenainstalováno: ", "Not installed: ") & chybi.Substring(2) & vbCrLf
        End If
        ' Example: IE absent before and present now adds RestartNeed; SQL counts only for a full
        ' install.
        If (MameIE And Not mameIEPred) Or (FullInstall And MameSQL And Not mameSQLPred) Then
            lblError.Text &= RestartNeed
        End If
        ' The label shows only when something is missing or a restart is needed.
        lblError.Visible = (lblError.Text <> "")
        DetailLog("Výsledek kontroly", lblError.Text)
    End Sub

    'Stahne soubory do slozky instalace; radek ukazuje prubeh a rychlost, na konci "Stazeno"
    Private Sub Stahni(ByVal prg As ProgressBar, ByVal rychlost As Label, ByVal radek As Label, ByVal hotovo As Label, ByVal ParamArray linky() As String)
        ' The local file name is the text after the last '/' of the link.
        For Each link As String In linky
            castiLinku = link.Split("/"c)
            Dim soubor As String = castiLinku(castiLinku.Length - 1)
            DetailLog("Stahuji", link)
            WReq = WebRequest.Create(link)
            NastavProxy(WReq)
            ' Request and response errors are not caught here; they propagate to nextDownload's
            ' handler.
            WRes = WReq.GetResponse
            Using WRes
                Delka = WRes.ContentLength
                ' The bar range is the file size in bytes and is reset per file, together with the
                ' speed counters.
                prg.Maximum = CInt(Delka)
                prg.Value = 0
                pozice = 0
                last = 0
                lastUpdate = Now
                ' Reads in 8 KB blocks.
                buffer = New Byte(8191) {}
                StreamFile = New FileStream(Path.Combine(CestaKInstalaci, soubor), FileMode.Create)
                Using StreamFile
                    Dim odpoved As Stream = WRes.GetResponseStream
                    Dim obnova As DateTime = Now
                    Dim precteno As Integer = odpoved.Read(buffer, 0, buffer.Length)
                    Do While precteno > 0
                        StreamFile.Write(buffer, 0, precteno)
                        pozice += precteno
                        'Okno se obnovuje desetkrat za sekundu, ne po kazdem bloku: prekresleni je pomale
                        If (Now - obnova).TotalSeconds >= 0.1 Then
                            prg.Value = CInt(pozice)
                            Application.DoEvents()
                            obnova = Now
                        End If
                        If (Now - lastUpdate).TotalSeconds >= 1 Then
                            ' Bytes since the last sample divided by 1000 and by the elapsed
                            ' seconds: 2,500,000 bytes over 1.25 s shows 2000.
                            rychlost.Text = Math.Round((pozice - last) / 1000 / (Now - lastUpdate).TotalSeconds) & " kb/s"
                            last = pozice
                            lastUpdate = Now
                        End If
                        precteno = odpoved.Read(buffer, 0, buffer.Length)
                    Loop
                    ' Set after the loop so the bar ends at the full size even when the last
                    ' blocks arrived between refreshes.
                    prg.Value = CInt(pozice)
                End Using
            End Using
            DetailLog("Staženo", soubor)
        Next
        ' Reached only when every link downloaded without an exception.
        radek.ForeColor = Color.YellowGreen
        ' Shows hotovo and hides every other control sharing its parent, such as the speed and
        ' size labels.
        For Each popisek As Control In hotovo.Parent.Controls
            popisek.Visible = popisek Is hotovo
        Next
    End Sub

    'Spusti stazene instalacky ze slozky instalace a pocka na ne; okno pritom reaguje
    Private Sub Instaluj(ByVal prg As ProgressBar, ByVal popisek As Label, ByVal ParamArray linky() As String)
        ' Runs each downloaded file in turn and waits for it to exit before starting the next.
        popisek.Text = Instaluji
        prg.Visible = True
        For Each link As String In linky
            castiLinku = link.Split("/"c)
            Dim soubor As String = castiLinku(castiLinku.Length - 1)
            DetailLog("Spouštím instalaci", soubor)
            Try
                ' The working directory is the install folder, so the installer finds files
                ' downloaded beside it.
                Dim proces As Process = Process.Start(New ProcessStartInfo(Path.Combine(CestaKInstalaci, soubor)) With {.WorkingDirectory = CestaKInstalaci})
                ' Polls every 50 ms while pumping window messages, so the form keeps repainting
                ' during a long install.
                Do Until proces.HasExited
                    Application.DoEvents()
                    Threading.Thread.Sleep(50)
                Loop
                ' The exit code is only logged; whether the item was installed is decided later by
                ' the final check.
                DetailLog("Instalace skončila s kódem", proces.ExitCode)
            Catch ex As Exception
                ' A start failure is logged and the loop moves to the next file; the label still
                ' ends as finished.
                DetailLog("Chyba při instalaci", ex.Message)
            End Try
        Next
        prg.Visible = False
        popisek.Text = DokoncenInstall
    End Sub

    ''' <summary>
    ''' The executable name is JmenoProgramu for a full install and JmenoSouboruProOmezenouVerzi for
    ''' a limited one, inside the install folder.
    ''' </summary>
    Private Function CestaKProgramu() As String
        Return Path.Combine(CestaKInstalaci, If(FullInstall, JmenoProgramu, JmenoSouboruProOmezenouVerzi) & ".exe")
    End Function

    Private Sub buttonFinish_Click(sender As Object, e As EventArgs) Handles buttonFinish.Click
        If chkFOtevrit.Checked Then
            DetailLog("Otevírám složku", CestaKInstalaci)
            Process.Start("explorer.exe", CestaKInstalaci)
        End If
        ' The program is started only if the final check found its executable.
        If chkFPortex.Checked And MameProgram Then
            DetailLog("Spouštím program", CestaKProgramu())
            Process.Start(New ProcessStartInfo(CestaKProgramu()) With {.WorkingDirectory = CestaKInstalaci})
        End If
        DetailLogOnlyText("Instalace dokončena")
        ' Closed after the last log entry so that entry is still written before the form closes.
        objWriter.Close()
        Close()
    End Sub

End Class
