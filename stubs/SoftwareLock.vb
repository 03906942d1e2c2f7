' Stand-in for the outside licensing component SoftwareLock, which can't be had here.
' It holds only the members the program uses. No key is ever accepted: isRegistered is always False.
Imports Microsoft.Win32

Public Class SoftwareLock

    Public Enum HashAlgorithms
        MD5
    End Enum

    Public AppName As String
    Public Password As String
    Public HashAlgorithm As HashAlgorithms
    Public ReferenceLength As Integer
    Public RegistryBaseKey As String
    Public RegistrySubKey As String

    Public ReadOnly Property isRegistered() As Boolean
        Get
            Return False
        End Get
    End Property

    ' Removes the stored serial: the value RegistrySubKey under HKEY_CURRENT_USER\Software\RegistryBaseKey.
    Public Function CancelRegistration() As Boolean
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\" & RegistryBaseKey, True)
            If key IsNot Nothing Then key.DeleteValue(RegistrySubKey, False)
        End Using
        Return True
    End Function
End Class
