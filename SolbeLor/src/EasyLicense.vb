''' <summary>
''' The licence of the program, as the licence component reports it.
''' </summary>
Public Module EasyLicense

    ''' <summary>
    ''' Asks the licence component for this product's licence mode and keeps what it reports in the
    ''' lic* globals. The splash screen ends the program unless the mode is a full or demo one.
    ''' </summary>
    Public Function CheckProductLicense() As EasyLicense1.LicenseModeEnum
        Dim objLicense As New EasyLicense1.EasyLicense

        licLicenseMode = objLicense.CheckLicense("ZalsalioEasy")
        licProductType = objLicense.ProductType
        licNumberOfExtensions = objLicense.NumberOfExtensions
        licNumberOfDemoDays = objLicense.NumberOfDemoDays
        licRegistrationKey = objLicense.RegistrationKey
        Return licLicenseMode
    End Function

End Module
