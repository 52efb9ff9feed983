Imports Microsoft.Win32

''' <summary>
''' Reads and writes string values in the registry.
''' </summary>
Module RegistryAccess

    Public Function GetKeyValue(ByVal KeyName As String, _
    ByVal SubKeyEntry As String) As String

        Dim appKey As RegistryKey = Nothing
        Try
            ' CreateSubKey opens the key or creates it, so even a read leaves an empty key behind.
            appKey = _
                Registry.CurrentUser.CreateSubKey(KeyName)

            ' A missing value returns "" through the default argument. Only a
            ' NullReferenceException is caught, so other errors reach the caller.
            Return appKey.GetValue(SubKeyEntry, "").ToString

        Catch ex As NullReferenceException
            Return ""
        Finally
            'Clean up
            If appKey IsNot Nothing Then appKey.Close()
        End Try

    End Function


    Public Function SetKeyValue(ByVal KeyName As String, ByVal SubKeyEntry As String, _
                ByVal SubKeyValue As String) As Boolean
        ' Stores a key value under the current user key.
        Dim appKey As RegistryKey = Nothing
        ' Any failure returns False instead of throwing. The Finally block closes the key on every
        ' path.
        Try
            appKey = Registry.CurrentUser.CreateSubKey(KeyName)
            appKey.SetValue(SubKeyEntry, SubKeyValue)
            Return (True)
        Catch
            Return (False)
        Finally
            If appKey IsNot Nothing Then appKey.Close()
        End Try
    End Function

    'Code to Read HKEY_LOCAL_MACHINE register

    Public Function GetKeyValueHKLU(ByVal KeyName As String, _
    ByVal SubKeyEntry As String) As String

        Dim appKey As RegistryKey = Nothing
        Try
            ' The key is opened read-only, so no administrator rights are needed. A missing key
            ' gives Nothing, which the NullReferenceException handler turns into "".
            appKey = _
                Registry.LocalMachine.OpenSubKey(KeyName)

            Return appKey.GetValue(SubKeyEntry, "").ToString

        Catch ex As NullReferenceException
            Return ""
        Finally
            'Clean up
            If appKey IsNot Nothing Then appKey.Close()
        End Try

    End Function


    Public Function SetKeyValueHKLU(ByVal KeyName As String, ByVal SubKeyEntry As String, _
                ByVal SubKeyValue As String) As Boolean

        ' Stores a key value under the local machine key.
        Dim appKey As RegistryKey = Nothing
        ' Without write rights to LocalMachine, this returns False.
        Try
            appKey = Registry.LocalMachine.CreateSubKey(KeyName)
            appKey.SetValue(SubKeyEntry, SubKeyValue)
            Return (True)
        Catch
            Return (False)
        Finally
            If appKey IsNot Nothing Then appKey.Close()
        End Try
    End Function

End Module
