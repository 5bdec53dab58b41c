''' <summary>
''' Registry and shell helpers the program imports.
''' </summary>
Public Module Utility

    Public Const SW_SHOWNORMAL As Integer = 1

    ''' <summary>
    ''' Reads the string value valueName of key under the registry root whose handle is given
    ''' (&amp;H80000002 is HKEY_LOCAL_MACHINE); "" when the key or the value is absent. k is not used.
    ''' </summary>
    Public Function PrendiStrRegistro(ByRef k As Short, ByVal key As String, ByVal valueName As String, ByVal root As Integer) As String
        Using rootKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.RegistryKey.OpenBaseKey(CType(root, Microsoft.Win32.RegistryHive), Microsoft.Win32.RegistryView.Default),
              subKey As Microsoft.Win32.RegistryKey = rootKey.OpenSubKey(key)
            If subKey Is Nothing Then Return ""
            Return CStr(subKey.GetValue(valueName, ""))
        End Using
    End Function

    ''' <summary>
    ''' Opens file (a path or a URL) with the desktop's default handler; there is no shell32 here.
    ''' On Unix that handler is xdg-open, started directly with file as its one argument and its
    ''' "\" turned into "/" (Mono 6 starts no handler through UseShellExecute, and maps "\" only
    ''' for its own file calls); elsewhere the shell opens it.
    ''' Returns 42 when the handler was started and 0 when it was not, as the Windows call does
    ''' (a value above 32 is success).
    ''' </summary>
    Public Function ShellExecute(ByVal hwnd As Integer, ByVal verb As String, ByVal file As String, ByVal parameters As String, ByVal directory As String, ByVal show As Integer) As Integer
        Try
            If Environment.OSVersion.Platform = PlatformID.Unix Then
                Process.Start(New ProcessStartInfo("xdg-open", """" & file.Replace("\", "/") & """") With {.UseShellExecute = False, .WorkingDirectory = directory})
            Else
                Process.Start(New ProcessStartInfo(file, parameters) With {.UseShellExecute = True, .WorkingDirectory = directory})
            End If
            Return 42
        Catch
            Return 0
        End Try
    End Function
End Module
