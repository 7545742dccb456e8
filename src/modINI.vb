''' <summary>
''' Reads and writes single values in INI files through the kernel32 Unicode profile-string
''' functions. writeIni passes its arguments straight through, while ReadIni fills a fixed buffer
''' and trims it to the length the API reports, which yields ParamDefault when the key is absent.
''' </summary>
Module modINI
    Private Declare Unicode Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringW" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Private Declare Unicode Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringW" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    Public Sub writeIni(ByVal iniFileName As String, ByVal Section As String, ByVal ParamName As String, ByVal ParamVal As String)
        WritePrivateProfileString(Section, ParamName, ParamVal, iniFileName)
    End Sub
    Public Function ReadIni(ByVal IniFileName As String, ByVal Section As String, ByVal ParamName As String, ByVal ParamDefault As String) As String
        Dim lResult As Long
        ' The 1024-character buffer caps the value: longer values come back truncated.
        Dim lpReturnedString As String = Space(1024)
        lResult = GetPrivateProfileString(Section, ParamName, ParamDefault, lpReturnedString, Len(lpReturnedString), IniFileName)
        ' lResult counts the characters copied, excluding the terminating null, so Left drops the
        ' null and the leftover spaces; a stored "abc" returns 3 and gives "abc".
        Return Left(lpReturnedString, CInt(lResult))
    End Function
End Module
