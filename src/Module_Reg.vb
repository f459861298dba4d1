Imports Microsoft.Win32

''' <summary>
''' Reads, writes and deletes named values under HKEY_CURRENT_USER keys, returning a result instead
''' of throwing on failure.
''' </summary>
Module Module_Reg

    ''' <summary>
    ''' A missing key is created. A missing value is stored with the default Value and that default
    ''' is returned. Any error also returns Value.
    ''' </summary>
    Public Function ReadData(ByVal Key As String, ByVal Name As String, ByVal Value As Object) As Object
        Try
            Using xKey As RegistryKey = Registry.CurrentUser.CreateSubKey(Key)
                ReadData = xKey.GetValue(Name)
                If ReadData Is Nothing Then
                    xKey.SetValue(Name, Value)
                    ReadData = Value
                Else
                    Registry.CurrentUser.Close()
                End If
            End Using
        Catch
            Return Value
        End Try
    End Function

    Public Function WriteData(ByVal Key As String, ByVal Name As String, ByVal Value As Object) As Boolean
        Try
            Using xKey As RegistryKey = Registry.CurrentUser.CreateSubKey(Key)
                xKey.SetValue(Name, Value)
            End Using
            Registry.CurrentUser.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function DeleteData(ByVal Key As String, ByVal Name As String) As Boolean
        Try
            ' OpenSubKey returns Nothing for a missing key, so DeleteValue throws in that case and
            ' the function returns False.
            Using xKey As RegistryKey = Registry.CurrentUser.OpenSubKey(Key, True)
                xKey.DeleteValue(Name)
            End Using
            Registry.CurrentUser.Close()
            Return True
        Catch
            Return False
        End Try
    End Function
End Module
