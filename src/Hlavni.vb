Imports System.Net
Imports System.IO
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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

    Friend WithEvents chkProxy As System.Windows.Forms.CheckBox
    Friend WithEvents lblError As System.Windows.Forms.Label

    Dim Point As New Point
    Dim X As Integer
    Dim Y As Integer

#Region "PromenneProgramu"
    'Promenne programu
    Public JmenoProgramu As String = "Kovy"
    Public JmenoSlozkyProgramu As String = "Kovy32"
    Public JmenoSouboruProOmezenouVerzi As String = "KovyStart"

    Public PouzivanyJazyk As String
    Public CisloProgresiku As Integer
    Public objWriter As System.IO.StreamWriter
    Public DetailedInfo As String

    Public WindowsVersion As String
    Public ServicePack As String = System.Environment.OSVersion.ServicePack
    Public Architektura As Integer = Runtime.InteropServices.Marshal.SizeOf(GetType(IntPtr)) * 8
    Public PouzitaArchitektura As Integer
    Public CodeJazyku As String = System.Globalization.CultureInfo.CurrentCulture.ThreeLetterISOLanguageName

    Public MamePDF As Boolean
    Public MameIE As Boolean
    Public MameSQL As Boolean
    Public MameProgram As Boolean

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
    Public buffe As Byte()
    Public kroku As Integer
    Public last As Long = 0
    Public s As String()
    Public lastUpdate As DateTime
#End Region

#Region "PromenneProxy"

    Public ProxyServer As String
    Public ProxyJmeno As String
    Public ProxyPass As String
    Public MameProxy As Boolean

#End Region

End Class
