Imports Microsoft.Win32

Public Enum RegRoot
    HKCR = 0
    HKLM = 1
End Enum

Module Registre

    ''' <summary>
    ''' Returns an empty string on any failure, including a missing key or value, so callers cannot
    ''' tell "not set" from "unreadable".
    ''' </summary>
    Public Function RegValue_Read(ByVal Racine As RegRoot, ByVal Key As String, ByVal ValueName As String) As String
        Dim k As RegistryKey

        Dim TempString As String

        Try
            ' HKCR opens the key under the current-user hive, HKLM under the local machine.
            Select Case Racine
                Case RegRoot.HKCR
                    k = Registry.CurrentUser.OpenSubKey(Key)
                Case RegRoot.HKLM
                    k = Registry.LocalMachine.OpenSubKey(Key)
            End Select

            TempString = k.GetValue(ValueName, "").ToString()

            k.Close()
        Catch ex As Exception
            TempString = ""
        End Try

        Return TempString
    End Function

    ''' <summary>
    ''' CreateSubKey creates the key path if it is absent, so the first save also builds the path.
    ''' A user without the right to write the key gets nothing stored, and no error.
    ''' </summary>
    Public Sub RegValue_Set(ByVal Racine As RegRoot, ByVal Key As String, ByVal ValueName As String, ByVal Valeur As String)
        Dim k As RegistryKey

        Try
            Select Case Racine
                Case RegRoot.HKCR
                    k = Registry.CurrentUser.CreateSubKey(Key)
                Case RegRoot.HKLM
                    k = Registry.LocalMachine.CreateSubKey(Key)
            End Select

            k.SetValue(ValueName, Valeur)
            k.Close()
        Catch ex As UnauthorizedAccessException
        Catch ex As Security.SecurityException
        End Try

    End Sub


End Module
