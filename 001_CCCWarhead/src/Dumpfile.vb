' Writes game config files into the install folder from resources embedded in the program.
' DumpConfig picks a preset resource by joining four choice strings, loads its lines, puts user
' values into known placeholder lines and writes a new file. DumpAI_Tweaks copies embedded
' difficulty files byte for byte into Game\config. The public fields carry choices between forms,
' and Installdir must be set before either function runs; Option Compare Text makes string matches
' here case-insensitive.
Option Compare Text

Imports System.IO
Imports System.IO.StreamWriter 'main used to write to and create files.
Imports System.IO.StreamReader 'main use is to read files.
Imports System.Reflection.Assembly
Imports System.Reflection

Module Dumpfile
    Public Installdir As String
    Public StopNow As Integer

    Public DirectXVersion As String
    Public ShadowType, ConfigLevel, ConfigType, r_width, r_height, r_VSync, d3d9_TripleBuffering As String
    Public r_displayinfo, sys_physics_CPU, AITweak As String

    ''' <summary>
    ''' The parameters shadow the module fields of the same names, so only the passed values are
    ''' used.
    ''' </summary>
    Public Function DumpConfig(ByVal DirectXVersion As String, ByVal ShadowType As String, ByVal ConfigLevel As String, ByVal ConfigType As String, _
                                ByVal r_width As String, ByVal r_height As String, ByVal r_VSync As String, ByVal d3d9_TripleBuffering As String, _
                                ByVal r_displayinfo As String, ByVal sys_physics_CPU As String)

        ' The resource name is the assembly name plus this suffix, e.g. "dx10", "us", "lvl4+",
        ' "system" gives ".dx10-us-lvl4+-system.cfg".
        Dim presetName As String = "." & DirectXVersion & "-" & ShadowType & "-" & ConfigLevel & "-" & ConfigType & ".cfg"
        ' Indices 0 to 272 give 273 slots; template lines fill from slot 0 and the last slot is
        ' reserved for the fullscreen line.
        Dim newConfig(272) As String
        Dim assem As Assembly = System.Reflection.Assembly.GetEntryAssembly
        Dim realName As String = assem.GetName.Name
        Dim stream As System.IO.Stream = assem.GetManifestResourceStream(realName & presetName)
        Dim sr As System.IO.StreamReader
        Dim II As Integer
        ' When no resource has the built name the array stays all Nothing, and the output file
        ' becomes 273 empty lines.
        If Not (stream Is Nothing) Then
            sr = New System.IO.StreamReader(stream)
            While sr.Peek >= 0
                newConfig(II) = sr.ReadLine()
                II += 1
            End While
            sr.Close()
            ' Set after reading, so it replaces whatever the template held in its last slot.
            newConfig(272) = "r_fullscreen = 1"
        End If

        Dim i As Integer
        For i = 0 To newConfig.GetUpperBound(0)
            ' Matches are whole-line, so only placeholders written exactly as below are replaced;
            ' "r_width =" with r_width "1920" becomes "r_width = 1920", while "r_width = 800" is
            ' left alone.
            Select Case newConfig(i)
                Case "r_width ="
                    newConfig(i) = "r_width = " & r_width
                Case "r_height ="
                    newConfig(i) = "r_height = " & r_height
                Case "r_VSync = 0"
                    newConfig(i) = "r_VSync = " & r_VSync
                Case "d3d9_TripleBuffering = 0"
                    newConfig(i) = "d3d9_TripleBuffering = " & d3d9_TripleBuffering
                Case "r_displayinfo = 0"
                    newConfig(i) = "r_displayinfo = " & r_displayinfo
                Case "sys_physics_CPU = 0"
                    newConfig(i) = "sys_physics_CPU = " & sys_physics_CPU
                    ' Scanning stops here, so placeholders later in the template than this line
                    ' are never replaced.
                    Exit For
            End Select
        Next

        ' FileMode.Create empties any existing file, so the seek to the end leaves the writer at
        ' position 0; ConfigType "system" writes Installdir\system.cfg.
        Dim fs As New System.IO.FileStream(Installdir & "\" & ConfigType & ".cfg", FileMode.Create, FileAccess.Write)
        Dim sw As New System.IO.StreamWriter(fs)
        sw.BaseStream.Seek(0, SeekOrigin.End)
        For II = 0 To newConfig.GetUpperBound(0)
            sw.WriteLine(newConfig(II))
        Next
        sw.Close()
    End Function

    ''' <summary>
    ''' An Author of "Doom", in any letter case, writes diff_bauer.cfg and diff_hard.cfg from the
    ''' Doom_ resources; any other value writes only diff_bauer.cfg from Sin_bauer.cfg, using the
    ''' executing rather than the entry assembly.
    ''' </summary>
    Public Function DumpAI_Tweaks(ByVal Author As String)
        If Author = "Doom" Then
            Dim assem As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly()
            Dim realname As String = assem.GetName.Name & ".Doom_bauer.cfg"
            Dim stream As System.IO.Stream = assem.GetManifestResourceStream(realname)
            ' New Byte(n - 1) gives exactly n bytes, matching the resource length.
            Dim buffer As Byte() = New Byte(CInt(stream.Length) - 1) {}
            stream.Read(buffer, 0, buffer.Length)
            stream.Close()
            Dim outfile As String = Installdir & "\Game\config\diff_bauer.cfg"
            Dim fs As New System.IO.FileStream(outfile, FileMode.Create)
            fs.Write(buffer, 0, buffer.Length)
            fs.Close()

            assem = Reflection.Assembly.GetExecutingAssembly()
            realname = assem.GetName.Name & ".Doom_hard.cfg"
            stream = assem.GetManifestResourceStream(realname)
            buffer = New Byte(CInt(stream.Length) - 1) {}
            stream.Read(buffer, 0, buffer.Length)
            stream.Close()
            outfile = Installdir & "\Game\config\diff_hard.cfg"
            fs = New System.IO.FileStream(outfile, FileMode.Create)
            fs.Write(buffer, 0, buffer.Length)
            fs.Close()
        Else
            Dim assem As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly()
            Dim realname As String = assem.GetName.Name & ".Sin_bauer.cfg"
            Dim stream As System.IO.Stream = assem.GetManifestResourceStream(realname)
            Dim buffer As Byte() = New Byte(CInt(stream.Length) - 1) {}
            stream.Read(buffer, 0, buffer.Length)
            stream.Close()
            Dim outfile As String = Installdir & "\Game\config\diff_bauer.cfg"
            Dim fs As New System.IO.FileStream(outfile, FileMode.Create)
            fs.Write(buffer, 0, buffer.Length)
            fs.Close()
        End If
    End Function

End Module
