' Copies six files embedded in the executable as manifest resources onto disk under Installdir,
' including two configs and a chart into Goodies subfolders. Each copy follows the same steps:
' build the resource name from the assembly name, read the whole stream into a byte buffer sized
' to its length, close it, then write the buffer to a new file. Installdir is joined to relative
' paths by plain concatenation, so it must already end with a path separator.
Imports CCCWarhead.My.Resources
Imports System.Reflection

Module Extras

    ''' <summary>
    ''' Declared without a return type and never assigns a result, so callers always receive
    ''' Nothing.
    ''' </summary>
    Public Function ExtractExtras()
        Dim FileData As Byte()
        'Read from manifest resources and write to disk
        'Extras are, manuals,pics,extra materials....


        Dim ExtrassourceOnResource As Assembly = Assembly.GetExecutingAssembly
        Dim ExtrasName As String = ExtrassourceOnResource.GetName.Name + ".DO NOT READ ME!.txt"
        Dim Extrasrsrce As IO.Stream = ExtrassourceOnResource.GetManifestResourceStream(ExtrasName)
        ' VB array bounds are inclusive, so the upper bound is Length - 1; a 1024-byte resource
        ' gives indices 0 to 1023, exactly 1024 bytes.
        ReDim FileData(Extrasrsrce.Length - 1)
        Extrasrsrce.Read(FileData, 0, FileData.Length)
        Extrasrsrce.Close()
        Dim Extrasdest As String = Installdir + "DO NOT READ ME!.txt"
        ' FileMode.Create replaces any existing file of the same name, so rerunning overwrites
        ' earlier copies.
        Dim Extrasstr As New IO.FileStream(Extrasdest, IO.FileMode.Create)
        Extrasstr.Write(FileData, 0, FileData.Length)
        Extrasstr.Close()


        ExtrassourceOnResource = Assembly.GetExecutingAssembly
        ExtrasName = ExtrassourceOnResource.GetName.Name + ".autoexec.cfg"
        Extrasrsrce = ExtrassourceOnResource.GetManifestResourceStream(ExtrasName)
        ReDim FileData(Extrasrsrce.Length - 1)
        Extrasrsrce.Read(FileData, 0, FileData.Length)
        Extrasrsrce.Close()
        Extrasdest = Installdir + "Goodies\Beginner Configs\autoexec.cfg"
        ' FileStream does not create missing folders, so the folder is made first; CreateDirectory
        ' does nothing if it already exists.
        IO.Directory.CreateDirectory(Installdir + "Goodies\Beginner Configs\")
        Extrasstr = New IO.FileStream(Extrasdest, IO.FileMode.Create)
        Extrasstr.Write(FileData, 0, FileData.Length)
        Extrasstr.Close()

        ExtrassourceOnResource = Assembly.GetExecutingAssembly
        ExtrasName = ExtrassourceOnResource.GetName.Name + ".system.cfg"
        Extrasrsrce = ExtrassourceOnResource.GetManifestResourceStream(ExtrasName)
        ReDim FileData(Extrasrsrce.Length - 1)
        Extrasrsrce.Read(FileData, 0, FileData.Length)
        Extrasrsrce.Close()
        ' Relies on the Beginner Configs folder created for autoexec.cfg above.
        Extrasdest = Installdir + "Goodies\Beginner Configs\system.cfg"
        Extrasstr = New IO.FileStream(Extrasdest, IO.FileMode.Create)
        Extrasstr.Write(FileData, 0, FileData.Length)
        Extrasstr.Close()

        'Excel chart Extraction
        ExtrassourceOnResource = Assembly.GetExecutingAssembly
        ExtrasName = ExtrassourceOnResource.GetName.Name + ".crysis_SP_cvars_settings.xls"
        Extrasrsrce = ExtrassourceOnResource.GetManifestResourceStream(ExtrasName)
        ReDim FileData(Extrasrsrce.Length - 1)
        Extrasrsrce.Read(FileData, 0, FileData.Length)
        Extrasrsrce.Close()
        Extrasdest = Installdir + "Goodies\Charts\crysis_SP_cvars_settings.xls"
        ' Creates the Charts folder before its first file is written; the gif copy below depends
        ' on it.
        IO.Directory.CreateDirectory(Installdir + "Goodies\Charts\")
        Extrasstr = New IO.FileStream(Extrasdest, IO.FileMode.Create)
        Extrasstr.Write(FileData, 0, FileData.Length)
        Extrasstr.Close()

        ExtrassourceOnResource = Assembly.GetExecutingAssembly
        ExtrasName = ExtrassourceOnResource.GetName.Name + ".crysiscvarsvy9.gif"
        Extrasrsrce = ExtrassourceOnResource.GetManifestResourceStream(ExtrasName)
        ReDim FileData(Extrasrsrce.Length - 1)
        Extrasrsrce.Read(FileData, 0, FileData.Length)
        Extrasrsrce.Close()
        Extrasdest = Installdir + "Goodies\Charts\crysiscvarsvy9.gif"
        Extrasstr = New IO.FileStream(Extrasdest, IO.FileMode.Create)
        Extrasstr.Write(FileData, 0, FileData.Length)
        Extrasstr.Close()

        'End Excel chart Extraction

        'Config switcher Extraction

        ExtrassourceOnResource = Assembly.GetExecutingAssembly
        ExtrasName = ExtrassourceOnResource.GetName.Name + ".CCC-Warhead_Config_switcher.exe"
        Extrasrsrce = ExtrassourceOnResource.GetManifestResourceStream(ExtrasName)
        ReDim FileData(Extrasrsrce.Length - 1)
        Extrasrsrce.Read(FileData, 0, FileData.Length)
        Extrasrsrce.Close()
        ' Written straight into Installdir, which needs no extra folder.
        Extrasdest = Installdir + "CCC-Warhead_Config_switcher.exe"
        Extrasstr = New IO.FileStream(Extrasdest, IO.FileMode.Create)
        Extrasstr.Write(FileData, 0, FileData.Length)
        Extrasstr.Close()

        'End Config switcher Extraction

    End Function
    Public Function MediaModule()

    End Function
End Module
