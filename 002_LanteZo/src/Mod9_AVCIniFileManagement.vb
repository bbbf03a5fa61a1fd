''' <summary>
''' Wraps the Windows profile functions to read and write keys in INI files, and builds the path of
''' the settings INI in the application's folder.
''' </summary>
Module Mod9_AVCIniFileManagement
    Public TempBatFileName As String
    Public Const INI_FILE = "Default Settings.ini"
    Public Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Public Declare Function GetPrivateProfileInt Lib "kernel32" Alias "GetPrivateProfileIntA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal nDefault As Integer, ByVal lpFileName As String) As Integer
    Public Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Public Sub WriteString(ByRef Section As String, ByRef Key As String, ByRef Value As String, ByRef File As String)
        WritePrivateProfileString(Section, Key, Value, File)
    End Sub
    Public Function ReadNumber(ByRef Section As String, ByRef Key As String, ByRef FileName As String) As Integer
        ' A missing key or file yields 0, the default passed here.
        Return GetPrivateProfileInt(Section, Key, 0, FileName)
    End Function
    Public Function ReadString(ByRef Section As String, ByRef Key As String, ByRef FileName As String) As String
        ' The API fills this preallocated 255-character buffer, so longer values are cut to 254
        ' characters.
        Dim Temp As String = Strings.StrDup(255, Chr(0))
        GetPrivateProfileString(Section, Key, "", Temp, Len(Temp), FileName)
        ' Keeps the text before the first null: for "abc", InStr is 4 and Left keeps 3 characters;
        ' a missing key gives InStr 1 and an empty result.
        Temp = Microsoft.VisualBasic.Left(Temp, InStr(Temp, Chr(0)) - 1)
        Return Temp
    End Function
    Public Function GetIniFileName() As String
        ' Adds a separator only when the folder path lacks one, as with a drive root.
        If Strings.Right(My.Application.Info.DirectoryPath, 1) <> "\" Then
            Return My.Application.Info.DirectoryPath & "\" & INI_FILE
        Else
            Return My.Application.Info.DirectoryPath & INI_FILE
        End If
    End Function
End Module
