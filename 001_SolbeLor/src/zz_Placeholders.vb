' TEMPORARY: members that the first commit calls and that are still being written. Each is
' replaced by its real code; this file goes when it is empty.
Partial Public Class frm_Main
    Private Sub CalculateScrollObjectPositions()
        Throw New NotImplementedException()
    End Sub
    Private Sub CheckScrollLimits(ByVal intTop As Integer)
        Throw New NotImplementedException()
    End Sub
    Private Sub WndFullScreen(ByVal blnFull As Boolean)
        Throw New NotImplementedException()
    End Sub
    Private Sub UnselectAllTabs()
        Throw New NotImplementedException()
    End Sub
    Private Sub PreparePanel(ByVal objTag As Object)
        Throw New NotImplementedException()
    End Sub
    Private Sub CheckRefresh()
        Throw New NotImplementedException()
    End Sub
    Private Sub InitDahililer()
        Throw New NotImplementedException()
    End Sub
    Private Sub InitKullaniciKodlari()
        Throw New NotImplementedException()
    End Sub
    Private Sub UpdateRehberList()
        Throw New NotImplementedException()
    End Sub
    Private Sub UpdateRehberArama()
        Throw New NotImplementedException()
    End Sub
    Private Sub CheckCollidingPhonenumbers()
        Throw New NotImplementedException()
    End Sub
    Private Sub ImportRehberFromExcel()
        Throw New NotImplementedException()
    End Sub
End Class

Partial Public Class OperatorSecici
    Private Sub OperatorSecici_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class

Module mdl_Placeholders
    Public Function CalculateCost(ByVal strDate As String, ByVal strTime As String, ByVal strDuration As String, ByVal intCounter As Integer, ByVal strPhonenumber As String, ByVal strTariffKey As String, ByVal blnInternalTransfer As Boolean, ByVal intBillingType As Integer) As Double
        Throw New NotImplementedException()
    End Function
    Public Function CheckProductLicense() As EasyLicense1.LicenseModeEnum
        Return EasyLicense1.LicenseModeEnum.LicenseModeNone
    End Function
End Module

Public Class cls_zLib
    Public Structure struczLibResult
        Public byteResult As Object
    End Structure
    Public Function funcCompByteArray(ByVal bytData() As Byte) As struczLibResult
        Throw New NotImplementedException()
    End Function
    Public Function funcDecompByteArray(ByVal bytData() As Byte, ByVal intOriginalLength As Integer) As struczLibResult
        Throw New NotImplementedException()
    End Function
End Class

Public Class frm_DahiliTanimlama
    Inherits Form
End Class

Public Class frm_HatTanimlama
    Inherits Form
End Class
