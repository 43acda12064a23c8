''' <summary>
''' Reads and writes values in INI files through the ANSI profile functions of the Windows kernel32
''' library. Getini lets the API fill the module's 256-character buffer BKchrstr and keeps the text
''' before the first null. Writeini passes its arguments straight to the API and returns its result.
''' Every Getini call reuses that one buffer.
''' </summary>
Module ModuleIni

    '系统参数
    '系统参数

    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' BKchrstr is still Nothing when this runs, so LSet yields 256 spaces, which is the capacity
    ''' passed to the API as nSize.
    ''' </summary>
    Private BKchrstr As String = LSet(BKchrstr, 256)
    Public Function Getini(ByVal Section As String, ByVal appName As String, ByVal lpDefault As String, ByVal fileName As String) As String
        GetPrivateProfileString(Section, appName, lpDefault, BKchrstr, Len(BKchrstr), fileName)
        ' The API ends the value with a null character, so the text before it is the value or
        ' lpDefault; a longer value is cut to fit the buffer.
        Getini = Left(BKchrstr, InStr(BKchrstr, Chr(0)) - 1)
    End Function

    Public Function Writeini(ByVal Section As String, ByVal appName As String, ByVal lpDefault As String, ByVal fileName As String) As Long

        Writeini = WritePrivateProfileString(Section, appName, lpDefault, fileName)
    End Function

End Module
