' Stand-in for the outside licence library's Licensing class (Aspose.License), which can't be had
' here. It holds only the members clsSettings calls and always refuses: it reads no licence
' file, gives no licence field and passes no check.
Namespace Global.Aspose.License

    Public Class Licensing

        Public Sub New(ByVal sPublicKey As String, ByVal sLicenseFile As String)
        End Sub

        Public Function GetCustomLicenseField(ByVal sField As String) As String
            Return ""
        End Function

        Public Sub SetCustomLicenseField(ByVal sField As String, ByVal sValue As String)
        End Sub

        Public Function CheckCompany() As Boolean
            Return False
        End Function

        Public Function CheckProduct() As Boolean
            Return False
        End Function

        Public Function CheckVersion() As Boolean
            Return False
        End Function

        Public Function CheckExpiry() As Boolean
            Return False
        End Function

        Public Function CheckOwnerName() As Boolean
            Return False
        End Function

        Public Function CheckOrganizationName() As Boolean
            Return False
        End Function

        Public Function CheckDomainNames(ByVal sUrl As String) As Boolean
            Return False
        End Function

        Public Function CheckCPUs() As Boolean
            Return False
        End Function

        Public Function CheckIpAddresses(ByVal sMachineName As String) As Boolean
            Return False
        End Function

        Public Function CheckAssemblyCompany(ByVal sAssemblyFile As String) As Boolean
            Return False
        End Function

        Public Function CheckAssemblyProduct(ByVal sAssemblyFile As String) As Boolean
            Return False
        End Function

        Public Function CheckAssemblyVersion(ByVal sAssemblyFile As String) As Boolean
            Return False
        End Function

    End Class

End Namespace
