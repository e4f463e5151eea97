' Stand-in for the EasyLicense1 licence component (a COM interop library). It holds no keys and
' grants no mode: every question it is asked is answered with LicenseModeNone, whatever the
' product, key, setting or date.
Namespace EasyLicense1

    Public Enum LicenseModeEnum
        LicenseModeNone
        LicenseModeTimeTrial
        LicenseModeUse
        LicenseModePerOrganization
        LicenseModeDemo
    End Enum

    Public Enum ProductTypeConstants
        ProductTypeNone
    End Enum

    Public Class EasyLicense
        Public Function CheckLicense(ByVal strProduct As String) As LicenseModeEnum
            Return LicenseModeEnum.LicenseModeNone
        End Function

        Public ReadOnly Property ProductType() As ProductTypeConstants
            Get
                Return ProductTypeConstants.ProductTypeNone
            End Get
        End Property

        Public ReadOnly Property NumberOfExtensions() As Integer
            Get
                Return 0
            End Get
        End Property

        Public ReadOnly Property NumberOfDemoDays() As Integer
            Get
                Return 0
            End Get
        End Property

        Public ReadOnly Property RegistrationKey() As String
            Get
                Return ""
            End Get
        End Property
    End Class

End Namespace
