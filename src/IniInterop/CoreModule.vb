' Reads and writes string values in INI files through the Windows ANSI profile API. GetIniString
' and WriteIniString take any section, key and file, while ReadIni and WriteIni always use App.ini
' beside the executing assembly; a second module holds shared public fields for a save time and
' two counts.
Namespace IniInterop
Module IniFileNative

    Private Declare Ansi Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, _
                        ByVal lpKeyName As String, ByVal lpDefault As String, ByVal _
                        lpReturnedString As String, ByVal nSize As Integer, ByVal _
                        lpFileName As String) As Integer

    Private Declare Ansi Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, _
                        ByVal lpKeyName As String, ByVal lpString As String, ByVal _
                        lpFileName As String) As Integer


    Public Function GetIniString(ByVal keyName As Object, ByVal sectionName As Object, ByVal defaultText As Object, ByVal fileName As Object) As String


        '读取指定文件中的相应参数

        Dim buffer As String

        ' The 255-space buffer limits a read value to 254 characters, because the API truncates
        ' and still writes a terminating null.
        buffer = Space(255)

        GetPrivateProfileString(sectionName, keyName, defaultText, buffer, Len(buffer), fileName)
        ' The API writes a null after the value, so the text before the first Chr(0) is the
        ' result; for example, "COM3" plus a null plus leftover spaces returns "COM3".
        Return Split(buffer, Chr(0))(0)

    End Function


    Public Function WriteIniString(ByVal keyName As Object, ByVal sectionName As Object, ByVal fileName As Object, ByVal value As Object) As Long


        '写入参数到指定文件中
        Return WritePrivateProfileString(sectionName, keyName, value, fileName)

    End Function


    ''' <summary>
    ''' The path is worked out once, when the module is first used.
    ''' </summary>
    Private ReadOnly IniPath As String = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location), "App.ini")

    Public Function ReadIni(ByVal sectionName As String, ByVal keyName As String) As String
        ' A missing key or file yields the empty default.
        Return GetIniString(keyName, sectionName, "", IniPath)
    End Function

    Public Function WriteIni(ByVal sectionName As String, ByVal keyName As String, ByVal value As String) As Long
        ' The API returns nonzero on success and zero on failure.
        Return WriteIniString(keyName, sectionName, IniPath, value)
    End Function
End Module
End Namespace
Namespace SharedData
Module SharedState
    Public LastSaveTime As DateTime
    Public ResultCount As Integer
    Public ErrorCount As Integer
End Module
End Namespace
