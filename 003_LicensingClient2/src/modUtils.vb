' Reads and writes string values under HKEY_LOCAL_MACHINE subkeys, with the get side opening
' read-only and falling back to a default, and the set side opening writable and creating the
' subkey when absent.
Option Explicit On 
Imports Microsoft.Win32

Module modUtils

    '//generic function to get a String value from Registry
    Public Function GetRegistryValueForHKLM(ByVal sRegPath As String, ByVal sValueName As String, _
                                            Optional ByVal sDefaultValue As String = "") As String

        Dim key As RegistryKey
        Dim oValue As Object = Nothing

        key = My.Computer.Registry.LocalMachine.OpenSubKey(sRegPath)
        If Not key Is Nothing Then
            ' The default covers a missing value name within an existing subkey.
            oValue = key.GetValue(sValueName, sDefaultValue)
            key.Close()
        End If

        ' oValue stays Nothing only when the subkey is missing; non-string values are returned via
        ' ToString.
        If oValue Is Nothing Then
            Return sDefaultValue
        Else
            Return oValue.ToString
        End If

    End Function

    '//generic function to set a String value in Registry
    Public Sub SetRegistryValueForHKLM(ByVal sRegPath As String, ByVal sValueName As String, _
                                       ByVal sValue As String)

        Dim key As RegistryKey

        key = My.Computer.Registry.LocalMachine.OpenSubKey(sRegPath, True)
        ' CreateSubKey also creates any missing parent keys along sRegPath.
        If key Is Nothing Then key = My.Computer.Registry.LocalMachine.CreateSubKey(sRegPath)
        ' Nothing becomes "" so an empty string value is always written.
        If String.IsNullOrEmpty(sValue) Then sValue = ""
        Try
            key.SetValue(sValueName, sValue, RegistryValueKind.String)
        Finally
            ' The Finally block closes the key even when SetValue throws.
            key.Close()
        End Try
    End Sub

End Module
