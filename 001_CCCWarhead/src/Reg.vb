Option Compare Text
Imports System.Windows.Forms.Application
Imports Microsoft.Win32
Module Reg

    ''' <summary>
    ''' Returns a string value from the register.
    ''' </summary>
    ''' <param name="Hive">
    ''' The hive to search in:
    ''' [Microsoft.Win32.RegistryHive]
    ''' ClassesRoot Registry base key HKEY_CLASSES_ROOT.
    ''' CurrentConfig Registry base key HKEY_CURRENT_CONFIG.
    ''' CurrentUser Registry base key HKEY_CURRENT_USER.
    ''' DynData This value is not supported and should not be used.
    ''' LocalMachine Registry base key HKEY_LOCAL_MACHINE.
    ''' PerformanceData Registry base key HKEY_PERFORMANCE_DATA.
    ''' Users Registry base key HKEY_USERS.
    ''' </param>
    ''' <param name="Key">
    ''' The registry key to look for.
    ''' If the key doesn't exist, returns an empty string and populates 
    ''' ErrInfo with a message.
    ''' </param>
    ''' <param name="ValueName">
    ''' The name of the value to retrieve
    ''' </param>
    ''' <param name="ErrInfo">
    ''' On error, populates this string variable with an error message. 
    ''' The subroutine only populates this string on error. On success 
    ''' the content of ErrInfo is not changed. Therefore in the calling 
    ''' subroutine, clear the contents of the ErrInfo string before calling 
    ''' this routine.
    ''' </param>
    ''' <returns>String value of registry value</returns>
    Public Function RegValue( _
            ByVal Hive As RegistryHive, _
            ByVal Key As String, _
            ByVal ValueName As String, _
            ByRef ErrInfo As String) _
            As String

        Dim RegBase As RegistryKey
        ' Maps the enum value to the matching predefined root key.
        Select Case Hive
            Case Is = RegistryHive.ClassesRoot
                RegBase = Registry.ClassesRoot

            Case Is = RegistryHive.CurrentConfig
                RegBase = Registry.CurrentConfig

            Case Is = RegistryHive.CurrentUser
                RegBase = Registry.CurrentUser

            Case Is = RegistryHive.DynData
                RegBase = Registry.DynData

            Case Is = RegistryHive.LocalMachine
                RegBase = Registry.LocalMachine

            Case Is = RegistryHive.PerformanceData
                RegBase = Registry.PerformanceData

            Case Is = RegistryHive.Users
                RegBase = Registry.Users

        End Select

        Dim RegK As RegistryKey

        Dim ErReply As String
        Try
            ' OpenSubKey opens the key read-only and returns Nothing when it does not exist, so a
            ' missing key skips the read instead of throwing.
            RegK = RegBase.OpenSubKey(Key)
            If Not RegK Is Nothing Then
                ' A missing value comes back as Nothing. Non-string data is converted by CStr, and
                ' data it cannot convert throws into the catch below.
                ErReply = CStr(RegK.GetValue(ValueName))
            End If

        Catch ex As Exception
            ErrInfo = ex.Message

        Finally
            If Not RegK Is Nothing Then RegK.Close()
            ' This runs after success or failure. In VB, Nothing equals an empty string here, so a
            ' missing key, a missing value and an empty value all get this same message.
            If ErrInfo = "" And ErReply = "" Then
                ErrInfo = "No value found for requested registry key"
            End If

        End Try
        Return ErReply
    End Function

End Module
