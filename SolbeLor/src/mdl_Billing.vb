Option Explicit On

Module mdl_Billing

    ''' <summary>
    ''' The cost of one call under a tariff. blTariff gives the prefix table in force on the call's
    ''' date: the tariff's row with the latest start_date on or before it, where a row that is not
    ''' continuous holds only on its own day. Of that table's blPrefix rows whose time window
    ''' (start_time to end_time, both ends included, across midnight when start is later than end)
    ''' holds the call's start time, the one with the longest prefix that starts the number prices
    ''' the whole call: by duration (billing type 0) each pulse of seconds begun costs the row's
    ''' cost, and a zero pulse is one charge for the call; by pulse counter (billing type 1) each
    ''' counted pulse costs the row's cost. No matching row, and an internal transfer, cost 0.
    ''' </summary>
    Public Function CalculateCost(ByVal strDate As String, ByVal strTime As String, ByVal strDuration As String, ByVal intCounter As Integer, ByVal strPhonenumber As String, ByVal strTariffKey As String, ByVal blnInternalTransfer As Boolean, ByVal intBillingType As Integer) As Double
        Dim odc As OdbcCommand
        Dim odr As OdbcDataReader
        Dim strCallTime, strStart, strEnd, strPrefix As String
        Dim intPrefixLength As Integer = -1
        Dim dblPulse, dblCost As Double
        Dim blnInWindow As Boolean
        Dim strParts() As String
        Dim intSeconds As Integer

        If blnInternalTransfer Then Return 0

        ' Times are compared as HHMM text, so "08:00" and "0800" in a price row read alike.
        strCallTime = strTime.Replace(":", "").Substring(0, 4)

        odc = New OdbcCommand("SELECT blPrefix.prefix, blPrefix.start_time, blPrefix.end_time, blPrefix.pulse, blPrefix.cost " & _
                              "FROM blPrefix INNER JOIN blTariff ON blTariff.prefix_key = blPrefix.prefix_key " & _
                              "WHERE blTariff.tariff_key = ? AND blTariff.start_date = " & _
                              "(SELECT MAX(start_date) FROM blTariff WHERE tariff_key = ? AND (start_date = ? OR (start_date < ? AND continuous = 1)))", oc2)
        odc.Parameters.Add(New OdbcParameter("@tariff_key", strTariffKey))
        odc.Parameters.Add(New OdbcParameter("@tariff_key2", strTariffKey))
        odc.Parameters.Add(New OdbcParameter("@date", strDate))
        odc.Parameters.Add(New OdbcParameter("@date2", strDate))
        odr = odc.ExecuteReader
        Do While odr.Read
            strPrefix = Trim(CStr(odr("prefix")))
            strStart = CStr(odr("start_time")).Replace(":", "")
            strEnd = CStr(odr("end_time")).Replace(":", "")
            ' A window whose start is later than its end runs across midnight.
            blnInWindow = IIf(strStart <= strEnd, strCallTime >= strStart And strCallTime <= strEnd, strCallTime >= strStart Or strCallTime <= strEnd)
            If blnInWindow And strPhonenumber.StartsWith(strPrefix) And strPrefix.Length > intPrefixLength Then
                intPrefixLength = strPrefix.Length
                dblPulse = CDbl(odr("pulse"))
                dblCost = CDbl(odr("cost"))
            End If
        Loop
        odr.Close()

        If intPrefixLength < 0 Then Return 0

        If intBillingType = 1 Then
            Return intCounter * dblCost
        End If

        If dblPulse = 0 Then Return dblCost

        strParts = strDuration.Split(":"c)
        intSeconds = CInt(strParts(0)) * 3600 + CInt(strParts(1)) * 60 + CInt(strParts(2))
        Return Math.Ceiling(intSeconds / dblPulse) * dblCost
    End Function

End Module
