' Stand-in for every installer that the installer downloads, and for the installed program.
' It acts by its own file name: the component installers register themselves in HKLM as the
' real ones do, the program's packages copy the program into their folder.
Module Setup

    Function Main() As Integer
        Dim soubor As String = Reflection.Assembly.GetEntryAssembly().Location
        Dim slozka As String = Path.GetDirectoryName(soubor)
        Select Case Path.GetFileName(soubor).ToLower()
            Case "pdf.exe"
                Registry.LocalMachine.CreateSubKey("SOFTWARE\Adobe\Acrobat Reader\11.0").Close()
            Case "ie9.exe"
                Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Internet Explorer").SetValue("svcVersion", "9.0")
            Case "mssql-x86.exe", "mssql-x64.exe"
                Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Microsoft SQL Server").SetValue("InstalledInstances", {"SQLEXPRESS"}, RegistryValueKind.MultiString)
            Case "kovy_full.exe"
                File.Copy(soubor, Path.Combine(slozka, "Kovy.exe"), True)
            Case "kovy_omez.exe"
                File.Copy(soubor, Path.Combine(slozka, "KovyStart.exe"), True)
            Case "dll.exe"
            Case "kovy.exe", "kovystart.exe"
                Console.WriteLine(Path.GetFileName(soubor) & " běží v " & slozka)
            Case Else
                Return 1
        End Select
        Return 0
    End Function
End Module
