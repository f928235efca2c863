Imports System.Net
Imports System.IO
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The constructor only builds the designer controls; the field initializers below have already
    ''' run by then, and the log, texts and component checks are set up later in Hlavni_Load.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Both controls are declared here with WithEvents, so Handles clauses can attach to them like
    ''' the designer-made controls.
    ''' </summary>
    Friend WithEvents chkProxy As System.Windows.Forms.CheckBox
    Friend WithEvents lblError As System.Windows.Forms.Label

    ''' <summary>
    ''' Point, X and Y are used only for dragging the borderless window. X and Y keep where the
    ''' mouse grabbed the header, and Point is scratch space for the new window location.
    ''' </summary>
    Dim Point As New Point
    Dim X As Integer
    Dim Y As Integer

#Region "PromenneProgramu"
    'Promenne programu
    Public JmenoProgramu As String = "Kovy"
    ''' <summary>
    ''' This folder name is appended to whatever folder the user picks in btnPatch_Click.
    ''' </summary>
    Public JmenoSlozkyProgramu As String = "Kovy32"
    Public JmenoSouboruProOmezenouVerzi As String = "KovyStart"

    Public PouzivanyJazyk As String
    Public CisloProgresiku As Integer
    Public objWriter As System.IO.StreamWriter
    Public DetailedInfo As String

    Public WindowsVersion As String
    ''' <summary>
    ''' ServicePack, Architektura and CodeJazyku are read once, when the form is constructed.
    ''' Architektura is the pointer size in bits: 4 bytes * 8 = 32 for a 32-bit process, 8 * 8 = 64
    ''' for a 64-bit one.
    ''' </summary>
    Public ServicePack As String = System.Environment.OSVersion.ServicePack
    Public Architektura As Integer = Runtime.InteropServices.Marshal.SizeOf(GetType(IntPtr)) * 8
    Public PouzitaArchitektura As Integer
    Public CodeJazyku As String = System.Globalization.CultureInfo.CurrentCulture.ThreeLetterISOLanguageName

    Public MamePDF As Boolean
    Public MameIE As Boolean
    Public MameSQL As Boolean
    Public MameProgram As Boolean

    ''' <summary>
    ''' Field initializers run in declaration order, so JmenoProgramu is already set when these
    ''' download paths are joined. Changing JmenoProgramu later does not rebuild them.
    ''' </summary>
    Public LinkProgram_Full As String = "http://downloads.example/installer/" + JmenoProgramu + "/" + JmenoProgramu + "_full.exe"
    Public LinkProgram_Omez As String = "http://downloads.example/installer/" + JmenoProgramu + "/" + JmenoProgramu + "_omez.exe"
    Public LinkUninstall As String = "http://downloads.example/installer/" + JmenoProgramu + "/uninstall.exe"
    Public LinkDLL As String = "http://downloads.example/installer/" + JmenoProgramu + "/dll.exe"
    Public LinkMSSQL64 As String = "http://downloads.example/installer/MSSQL/mssql-x64.exe"
    Public LinkMSSQL86 As String = "http://downloads.example/installer/MSSQL/mssql-x86.exe"
    Public AktivniLinkMSSQL As String
    Public LinkPDF As String = "http://downloads.example/installer/acrobat/pdf.exe"
    Public LinkInternetExplorer As String = "http://downloads.example/installer/ie/ie9.exe"

    'Texty vyuzivane v programu
    Public Vitejte As String
    Public Zpusob As String
    Public Potrebne As String
    Public Downloading As String
    Public RestartNeed As String
    Public ErrorFolder As String
    Public NoConnect As String
    Public Install As String
    Public FControl As String
    Public Finish As String
    Public Dalsi As String
    Public Predchozi As String
    Public Stazeno As String
    Public UkoncitText As String
    Public ChybaPriStahovani As String
    Public Nainstalovano As String
    Public FinalTextForCHK As String
    Public FinalTextForCHK2 As String
    Public Instaluji As String
    Public CekamInstall As String
    Public DokoncenInstall As String
    Public ChybovaHlaska_ServicePack2 As String
    Public ChybovaHlaska_ServicePack3 As String

    'Pomocne promenne
    Public FullInstall As Boolean
    Public CestaKInstalaci As String
    Public dlgResult As DialogResult
    Public WReq As WebRequest
    Public WRes As HttpWebResponse
    Public StreamW As StreamWriter
    Public StreamR As StreamReader
    Public StreamFile As FileStream
    Public Delka As Long
    Public pozice As Long
    Public zbytek As Integer
    Public buffer As Byte()
    Public kroku As Integer
    Public last As Long = 0
    Public castiLinku As String()
    Public lastUpdate As DateTime
#End Region

#Region "PromenneProxy"

    Public ProxyServer As String
    Public ProxyJmeno As String
    Public ProxyPass As String
    Public MameProxy As Boolean

#End Region

    Private Sub Hlavni_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Jen levy panel, zahlavi a jeden krok (754 x 524 bez zmeny meritka)
        ClientSize = New Size(Panel1.Right, panelLeft.Bottom)
        ' The order matters here: the log writer must exist before any DetailLog call, including
        ' the ones inside ZjistiKomponenty. NastavJazyk must run before DesignProgressStep, which
        ' reads the step titles.
        WindowsVersion = My.Computer.Info.OSFullName

        'Log instalace v docasne slozce
        DetailedInfo = Path.Combine(Path.GetTempPath(), "Install" & JmenoProgramu & ".log")
        ' This constructor creates the log file or overwrites one from an earlier run. AutoFlush
        ' writes every line at once, so the log stays complete even when the program stops with
        ' End.
        objWriter = New StreamWriter(DetailedInfo)
        objWriter.AutoFlush = True
        DetailLog("Verze operačního systému", WindowsVersion)
        DetailLog("Service Pack", ServicePack)
        DetailLog("Architektura", Architektura)
        DetailLog("Jazyk systému", CodeJazyku)

        ' "ces" is the three-letter ISO code for Czech. Any other system culture gets the English
        ' texts.
        If CodeJazyku = "ces" Then
            NastavJazyk("CZ")
        Else
            NastavJazyk("EN")
        End If
        ZjistiKomponenty()
        DesignProgressStep(1)
    End Sub

    ''' <summary>
    ''' Callers also pass Boolean and Integer values, which Visual Basic converts to text, so True
    ''' is logged as "Popis: True" and an architecture of 64 as "Architektura: 64".
    ''' </summary>
    Public Sub DetailLog(ByVal popis As String, ByVal hodnota As String)
        objWriter.WriteLine(popis & ": " & hodnota)
    End Sub

    Public Sub DetailLogOnlyText(ByVal text As String)
        objWriter.WriteLine(text)
    End Sub

    ''' <summary>
    ''' Shows the panel of step krok (1 to 6) under the header, at (225, 112) at the designer's scale,
    ''' marks its entry in the left menu and puts its title into lblMenuProgress.
    ''' </summary>
    Public Sub DesignProgressStep(ByVal krok As Integer)
        ' The three arrays run in parallel and are indexed by krok - 1, so all must keep the same
        ' six-step order. With krok outside 1 to 6 the indexing below throws
        ' IndexOutOfRangeException.
        Dim panely() As Panel = {panelWelcome, panelMethod, panelCheck, panelDownload, panelInstall, panelFControl}
        Dim menu() As Panel = {pnlWelcome, pnlZpusob, pnlReq, pnlDownload, pnlInstall, pnlFinalControl}
        Dim nazvy() As String = {Vitejte, Zpusob, Potrebne, Downloading, Install, FControl}

        CisloProgresiku = krok
        ' Each pass shows only the chosen panel and hides the other five. For krok = 3, index 2 is
        ' the only one shown (panelCheck), and only pnlReq turns SteelBlue.
        For i As Integer = 0 To 5
            panely(i).Visible = (i = krok - 1)
            menu(i).BackColor = If(i = krok - 1, Color.SteelBlue, SystemColors.ControlDarkDark)
        Next
        panely(krok - 1).Location = New Point(Panel1.Left, Panel1.Bottom)
        lblMenuProgress.Text = nazvy(krok - 1)
    End Sub

    'Nastavi texty programu: "CZ" cesky, jinak anglicky
    Public Sub NastavJazyk(ByVal jazyk As String)
        ' PouzivanyJazyk stores the code as passed, but any value other than "CZ" selects the
        ' English texts below.
        PouzivanyJazyk = jazyk
        If jazyk = "CZ" Then
            Vitejte = "VÍTEJTE"
            Zpusob = "ZPŮSOB INSTALACE"
            Potrebne = "POTŘEBNÉ"
            Downloading = "STAHOVÁNÍ"
            Install = "INSTALACE"
            FControl = "KONTROLA"
            Finish = "DOKONČENÍ"
            Dalsi = "DALŠÍ"
            Predchozi = "ZPĚT"
            Stazeno = "Staženo"
            Nainstalovano = "Nainstalováno"
            Instaluji = "Instaluji..."
            CekamInstall = "Čekám na instalaci"
            DokoncenInstall = "Instalace dokončena"
            FinalTextForCHK = "Otevřít složku s programem"
            FinalTextForCHK2 = "Spustit " & JmenoProgramu
            UkoncitText = "Opravdu chcete ukončit instalaci?"
            NoConnect = "Nepodařilo se spojit se serverem. Zkontrolujte připojení k internetu a nastavení proxy serveru."
            ChybaPriStahovani = "Při stahování došlo k chybě. Zkuste to prosím znovu."
            ErrorFolder = "Nepodařilo se vytvořit složku pro instalaci. Zvolte prosím jinou cestu."
            RestartNeed = "Pro dokončení instalace je nutné restartovat počítač."
            ChybovaHlaska_ServicePack2 = "Pro instalaci SQL Serveru je nutný Service Pack 2."
            ChybovaHlaska_ServicePack3 = "Pro instalaci SQL Serveru je nutný Service Pack 3."
        Else
            Vitejte = "WELCOME"
            Zpusob = "INSTALL METHOD"
            Potrebne = "REQUIREMENT"
            Downloading = "DOWNLOADING"
            Install = "INSTALLING"
            FControl = "FINAL CONTROL"
            Finish = "FINISH"
            Dalsi = "NEXT"
            Predchozi = "BACK"
            Stazeno = "Downloaded"
            Nainstalovano = "Installed"
            Instaluji = "Installing..."
            CekamInstall = "Waiting for installation"
            DokoncenInstall = "Installation finished"
            FinalTextForCHK = "Open the program folder"
            FinalTextForCHK2 = "Run " & JmenoProgramu
            UkoncitText = "Do you really want to quit the installation?"
            NoConnect = "Could not connect to the server. Check the internet connection and the proxy settings."
            ChybaPriStahovani = "An error occurred while downloading. Please try again."
            ErrorFolder = "Could not create the installation folder. Please choose another path."
            RestartNeed = "Restart the computer to finish the installation."
            ChybovaHlaska_ServicePack2 = "SQL Server needs Service Pack 2."
            ChybovaHlaska_ServicePack3 = "SQL Server needs Service Pack 3."
        End If

        lblVitejte.Text = Vitejte
        lblZpusobInstalace.Text = Zpusob
        lblPotrebne.Text = Potrebne
        lblStahovani.Text = Downloading
        lblInstalace.Text = Install
        lblFinalControl.Text = FControl
        lblFinish.Text = Finish
        ' Only the first three steps have Next buttons, and only steps two to four have Back
        ' buttons.
        For Each tlacitko As Button In {nextWelcome, nextMethod, nextCheck}
            tlacitko.Text = Dalsi
        Next
        For Each tlacitko As Button In {backMethod, backCheck, backDownload}
            tlacitko.Text = Predchozi
        Next
        For Each popisek As Label In {lblStazenoPDF, lblStazenoIE, lblStazenoSQL, lblStazenoProgram}
            popisek.Text = Stazeno
        Next
        For Each popisek As Label In {lblInstalled1, lblInstalled2, lblInstalled3, lblInstalled4}
            popisek.Text = Nainstalovano
        Next
        chkFOtevrit.Text = FinalTextForCHK
        chkFPortex.Text = FinalTextForCHK2
        WelcomeMessageCZ.Visible = (jazyk = "CZ")
        WelcomeMessageEN.Visible = (jazyk <> "CZ")
        ' On the first call from Hlavni_Load, CisloProgresiku is still 0, so no step is redrawn.
        ' After a language switch, the current step is redrawn so lblMenuProgress shows its title
        ' in the new language.
        If CisloProgresiku > 0 Then
            DesignProgressStep(CisloProgresiku)
        End If
    End Sub

    'Zjisti z registru, ktere komponenty uz jsou nainstalovane
    Public Sub ZjistiKomponenty()
        ' For Acrobat Reader, only the presence of the key counts; no version is checked.
        Dim klic As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Adobe\Acrobat Reader")
        MamePDF = klic IsNot Nothing
        If MamePDF Then klic.Close()

        klic = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Internet Explorer")
        MameIE = False
        If klic IsNot Nothing Then
            ' svcVersion is read first and Version is the fallback. Val reads only the leading
            ' number, so "9.11.9600.0" gives 9.11 (true) and "8.0.7601.17514" gives 8 (false). A
            ' missing value gives "", which Val turns into 0.
            MameIE = Val(klic.GetValue("svcVersion", klic.GetValue("Version", ""))) >= 9
            klic.Close()
        End If

        klic = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Microsoft SQL Server")
        MameSQL = False
        If klic IsNot Nothing Then
            ' InstalledInstances is a multi-string registry value returned as a String array. SQL
            ' counts as installed only when that value exists and lists at least one instance.
            Dim instance As String() = klic.GetValue("InstalledInstances")
            MameSQL = instance IsNot Nothing AndAlso instance.Length > 0
            klic.Close()
        End If

        ' The Boolean results are logged as "True" or "False" text through DetailLog.
        DetailLog("Adobe Reader nainstalován", MamePDF)
        DetailLog("Internet Explorer 9 nebo vyšší nainstalován", MameIE)
        DetailLog("SQL Server nainstalován", MameSQL)
    End Sub

    Private Sub radFull_CheckedChanged(sender As Object, e As EventArgs) Handles radFull.CheckedChanged
        ' CheckedChanged also fires on radFull when another option in its group is checked, so
        ' FullInstall follows radFull in both directions.
        FullInstall = radFull.Checked
    End Sub

    Private Sub NastavCZ_Click(sender As Object, e As EventArgs) Handles NastavCZ.Click
        NastavJazyk("CZ")
        ' The language is logged after NastavJazyk so the entry records the value it actually
        ' stored.
        DetailLog("Změna jazyka", PouzivanyJazyk)
    End Sub

    Private Sub NastavEN_Click(sender As Object, e As EventArgs) Handles NastavEN.Click
        NastavJazyk("EN")
        DetailLog("Změna jazyka", PouzivanyJazyk)
    End Sub

    'Vybrana slozka + slozka programu, aby se pri instalaci nikdy nemazala slozka, kterou vybral uzivatel
    Private Sub btnPatch_Click(sender As Object, e As EventArgs) Handles btnPatch.Click
        ' The folder dialog opens at the current text of txtPatch.
        PathDialog.SelectedPath = txtPatch.Text
        If PathDialog.ShowDialog() = DialogResult.OK Then
            ' Example: choosing C:\Programs fills in C:\Programs\Kovy32.
            txtPatch.Text = Path.Combine(PathDialog.SelectedPath, JmenoSlozkyProgramu)
        End If
    End Sub

    Private Sub vypnout_Click(sender As Object, e As EventArgs) Handles vypnout.Click
        If MsgBox(UkoncitText, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            DetailLogOnlyText("Instalace ukončena uživatelem")
            ' The log is closed before End because End stops the process at once, without running
            ' the normal form closing events.
            objWriter.Close()
            End
        End If
    End Sub

    Private Sub minimize_Click(sender As Object, e As EventArgs) Handles minimize.Click
        WindowState = FormWindowState.Minimized
    End Sub

    'Okno nema ramecek, takze se posouva tazenim za zahlavi
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        ' These are the grab coordinates relative to Panel1, kept for the whole drag.
        X = e.X
        Y = e.Y
    End Sub

    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        If e.Button = MouseButtons.Left Then
            Point = Location
            ' The header moves with the window, so e.X and e.Y stay relative to the grab point.
            ' Grabbing at (50, 10) and moving to (58, 7) shifts the window by (8, -3).
            Point.Offset(e.X - X, e.Y - Y)
            Location = Point
        End If
    End Sub

End Class
