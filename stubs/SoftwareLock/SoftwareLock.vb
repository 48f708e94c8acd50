' Stand-in for the SoftwareLock licence library: there is no licence server here, so the copy is never registered.
Namespace SoftwareLock
    Public Class SoftwareLock
        Public Enum HashAlgorithms
            MD5
            SHA1
        End Enum

        Public Property AppName As String
        Public Property Password As String
        Public Property HashAlgorithm As HashAlgorithms
        Public Property ReferenceLength As Integer
        Public Property RegistryBaseKey As String
        Public Property RegistrySubKey As String

        Public ReadOnly Property isRegistered As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property SerialKey As String
            Get
                Return ""
            End Get
        End Property

        ' The maker's key check is not here, so no serial key is accepted.
        Public Function Register(ByVal SerialKey As String) As Boolean
            Return False
        End Function

        Public Function CancelRegistration() As Boolean
            Return False
        End Function
    End Class
End Namespace
