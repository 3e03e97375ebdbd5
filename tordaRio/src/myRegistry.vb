' Reads and writes string and numeric values under HKEY_LOCAL_MACHINE\SOFTWARE, either in the
' subkey that createIntuitiveKey creates or in its child named by cAppName. cAppName persists
' across calls: overloads that take an application name store it for later calls, and an empty
' cAppName targets the parent subkey. Each method reopens cRegistryKey, so Close closes only the
' key opened last.
Imports System
Imports Microsoft.Win32
Public Class myRegistry

    Private cRegistryKey As RegistryKey
    ''' <summary>
    ''' Must be assigned, with an empty string allowed, before WriteValues or the one-argument
    ''' readers, which read its Length.
    ''' </summary>
    Public cAppName As String
    Private regConnectionFlag As Boolean = False

    Public Sub New()

    End Sub

    Public Sub createIntuitiveKey()
        cRegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
        cRegistryKey.CreateSubKey("Intuitive")
        regConnectionFlag = True
    End Sub

    ''' <summary>
    ''' Expects the parent subkey created by createIntuitiveKey to exist, and needs write access to
    ''' HKLM.
    ''' </summary>
    Public Sub createAppKey()
        cRegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Intuitive", True)
        cRegistryKey.CreateSubKey(cAppName)
    End Sub

    Public Sub createAppKey(ByVal inptAppName As String)
        cAppName = inptAppName
        createAppKey()
    End Sub

    Public Sub WriteValues(ByVal inptKey As String, ByVal inptValue As String)
        If cAppName.Length > 0 Then
            cRegistryKey = Registry.LocalMachine.OpenSubKey("Software\Intuitive\" & cAppName, True)
        Else
            cRegistryKey = Registry.LocalMachine.OpenSubKey("Software\Intuitive", True)
        End If

        cRegistryKey.SetValue(inptKey, inptValue)
    End Sub

    Public Sub WriteValues(ByVal inptAppName As String, ByVal inptKey As String, ByVal inptValue As String)
        cAppName = inptAppName
        WriteValues(inptKey, inptValue)
    End Sub

    ''' <summary>
    ''' Returns whether SOFTWARE\inptKey can be opened for writing; the opened key is kept in
    ''' cRegistryKey.
    ''' </summary>
    Public Function KeyExist(ByVal inptKey As String) As Boolean
        cRegistryKey = Registry.LocalMachine.OpenSubKey("Software\" & inptKey, True)

        If cRegistryKey Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    Public Function ReadValueString(ByVal inptAppName As String, ByVal inptKey As String) As String
        cAppName = inptAppName
        Return ReadValueString(inptKey)
    End Function

    Public Function ReadValueString(ByVal inptKey As String) As String

        Dim tmpStr As String
        Dim tmpPath As String = "Software\Intuitive"
        tmpStr = ""

        If cAppName.Length > 0 Then
            tmpPath = tmpPath & "\" & cAppName
        End If

        ' Any failure, including a missing key, is swallowed and the method returns "".
        Try
            cRegistryKey = Registry.LocalMachine.OpenSubKey(tmpPath, False)
            tmpStr = cRegistryKey.GetValue(inptKey, "")
        Catch

        Finally

        End Try

        Return tmpStr

    End Function

    Public Function ReadValueDouble(ByVal inptAppName As String, ByVal inptKey As String) As Double
        cAppName = inptAppName
        Return ReadValueDouble(inptKey)
    End Function

    Public Function ReadValueDouble(ByVal inptKey As String) As Double

        Dim tmpStr As String = "Software\Intuitive"

        If cAppName.Length > 0 Then
            tmpStr = tmpStr & "\" & cAppName
        End If

        cRegistryKey = Registry.LocalMachine.OpenSubKey(tmpStr, False)
        ' A missing value yields 0.0; with no Try here, the exception from a missing key reaches
        ' the caller.
        Return cRegistryKey.GetValue(inptKey, 0.0)

    End Function

    Public Function deleteKey(ByVal inptKey As String) As Boolean
        cRegistryKey = Registry.LocalMachine.OpenSubKey("Software", True)
        ' Passing False means a missing subkey raises no error; the method returns True either
        ' way.
        cRegistryKey.DeleteSubKey(inptKey, False)
        Return True
    End Function

    Public Sub Close()
        cRegistryKey.Close()
    End Sub

End Class
