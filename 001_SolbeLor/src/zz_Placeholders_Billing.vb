' TEMPORARY: billing members (issue 12) still to write; this file goes then.
Partial Public Class OperatorSecici
    Private Sub OperatorSecici_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class

Module mdl_Placeholders_Billing
    Public Function CalculateCost(ByVal strDate As String, ByVal strTime As String, ByVal strDuration As String, ByVal intCounter As Integer, ByVal strPhonenumber As String, ByVal strTariffKey As String, ByVal blnInternalTransfer As Boolean, ByVal intBillingType As Integer) As Double
        Throw New NotImplementedException()
    End Function
End Module
