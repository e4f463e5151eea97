' Recomputes the stored cost of every sec_log1 call row with direction = 0 that matches the chosen
' date range and trunk, and shows counts and cost sums for all such rows and for the filtered
' ones. Load fills the trunk combo from dtsHatlar and the tariff combo from blTariffDescription,
' then CalculateTotals fills the labels. Every filter control reruns CalculateTotals, and that
' method and the recalculation share GetWherePart, so the recalculation visits the rows that were
' counted. The recalculation reads rows through oc1, prices each with CalculateCost and writes the
' cost through oc4 inside one transaction. The progress bar's maximum comes from lbl_SecilenAdet,
' so CalculateTotals must have run for the current filters first.
Option Strict Off
Option Explicit On

Imports Microsoft.Data.Odbc

Public Class frm_UcretlendirmeAraci
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by KeyDown only while a recalculation runs; the loop resets it when it acts on it.
    ''' </summary>
    Dim blnEscapePressed As Boolean = False
    ''' <summary>
    ''' True only during the recalculation loop, so Escape pressed at other times is ignored.
    ''' </summary>
    Dim blnBillingProcess As Boolean = False

    ''' <summary>
    ''' The paint styles make the form double-buffered, which reduces flicker while the loop
    ''' repaints labels and the progress bar on every row.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
    End Sub

    Private Sub frm_UcretlendirmeAraci_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The DataView sorts the trunks by tnk_trunk for display without reordering the underlying
        ' table.
        Dim dvHatlar As New DataView(dtsHatlar.Tables(0))

        SetLanguage()

        ' Sets the start to the first day of the current month, keeping the time of day: on the
        ' 17th, -17 + 1 = -16 days. Setting these values can fire the ValueChanged handlers, so
        ' CalculateTotals may run before the combos are filled; GetWherePart then adds no trunk
        ' filter because the index is -1.
        dtp_Tarih1.Value = DateAdd(DateInterval.Day, -Now.Day + 1, Now)
        dtp_Tarih2.Value = Now

        'adding the external lines to combobox and delete there
        cmb_Hatlar.Items.Clear()
        ' Index 0 is the "All" entry; GetWherePart filters only when the index is above 0, so this
        ' entry's "0" value is never used as a trunk.
        cmb_Hatlar.Items.Add(New clsItemData("-" & myDictionary("All") & "-", "0"))
        dvHatlar.Sort = "tnk_trunk"
        For intCounter As Integer = 0 To dvHatlar.Count - 1
            ' Shows "trunk (name)" and keeps the bare trunk as the item value used in the filter.
            cmb_Hatlar.Items.Add(New clsItemData(dvHatlar(intCounter)("tnk_trunk") & " (" & dvHatlar(intCounter)("tnk_name") & ")", CType(dvHatlar(intCounter)("tnk_trunk"), String)))
        Next
        cmb_Hatlar.SelectedIndex = 0

        'adding the pricing tariffs to combobox
        cmb_Ucretlendirme.Items.Clear()
        ' The LEFT JOIN keeps tariffs that have no operator, and the ordering groups tariffs by
        ' operator and then by name.
        Dim ocCommand As New OdbcCommand _
            ("SELECT blTariffDescription.tariff_key, blOperator.name AS operatorName, blTariffDescription.name AS tariffName, blTariffDescription.description AS tariffDesc FROM blTariffDescription LEFT JOIN blOperator ON blTariffDescription.operator_key = blOperator.operator_key ORDER BY blOperator.name, blTariffDescription.name, blTariffDescription.description", oc2)
        Dim odrReader As OdbcDataReader = ocCommand.ExecuteReader()
        Do While odrReader.Read()
            cmb_Ucretlendirme.Items.Add(New clsItemData _
                (odrReader("operatorName") & " - " & odrReader("tariffName") & _
                 IIf(odrReader("tariffDesc") = "", "", " (" & odrReader("tariffDesc") & ")"), _
                 IIf(IsDBNull(odrReader("tariff_key")), "NULL", odrReader("tariff_key").ToString())))
            ' Preselects the tariff whose key matches the stored default; if several match, the
            ' last one wins.
            If strDefaultPriceDescriptionKey = CStr(IIf(IsDBNull(odrReader("tariff_key")), "NULL", odrReader("tariff_key").ToString())) Then
                cmb_Ucretlendirme.SelectedIndex = cmb_Ucretlendirme.Items.Count - 1
            End If
        Loop
        odrReader.Close()
        ' Falls back to the first tariff when none matched; an empty list stays at -1.
        If cmb_Ucretlendirme.SelectedIndex = -1 And cmb_Ucretlendirme.Items.Count > 0 Then cmb_Ucretlendirme.SelectedIndex = 0

        CalculateTotals()

        lbl_StatusBar.Text = myDictionary("Ready.")

    End Sub

    Private Sub frm_UcretlendirmeAraci_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape And blnBillingProcess Then
            blnEscapePressed = True
        End If
    End Sub

    Private Sub btn_Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kapat.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reprices each filtered row and writes the new cost back, updating counters and progress per
    ''' row until the rows run out, an update fails or Escape is pressed.
    ''' </summary>
    Private Sub btn_YenidenUcretleriHesapla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_YenidenUcretleriHesapla.Click
        Dim dblTotalCosts As Double
        Dim blnTransaction As Boolean
        Dim strQuery As String

        ' The disabled controls block other clicks while DoEvents runs in the loop, so the filters
        ' cannot change and a second pass cannot start mid-run.
        EnableFormControls(Me, False)
        lbl_StatusBar.Text = myDictionary("Calculating costs...")
        blnBillingProcess = True

        ' The chosen tariff replaces the shared default key, which the loop below uses for rows
        ' without a tariff and which Load uses to preselect the combo.
        If cmb_Ucretlendirme.SelectedIndex >= 0 Then
            strDefaultPriceDescriptionKey = CType(cmb_Ucretlendirme.SelectedItem, clsItemData).ItemData
        End If

        Dim strWherePart As String
        strWherePart = GetWherePart()
        Select Case cfgDatabaseType
            Case DatabaseType.SQLite
                ' SQLite rows are keyed by rowid and SQL Server rows by id; column 0 is read as
                ' that key for the UPDATE.
                strQuery = "SELECT sec_log1.rowid, sec_log1.calldatetime, sec_log1.callduration, sec_log1.phonenumber, sec_log1.internaltransfer, sec_log1.counter, tnk_main.tariff_key, tnk_main.billing_type FROM sec_log1 LEFT JOIN tnk_main ON tnk_main.tnk_trunk = sec_log1.trunk" & strWherePart
            Case DatabaseType.SQLServer
                strQuery = "SELECT sec_log1.id, sec_log1.calldatetime, sec_log1.callduration, sec_log1.phonenumber, sec_log1.internaltransfer, sec_log1.counter, tnk_main.tariff_key, tnk_main.billing_type FROM sec_log1 LEFT JOIN tnk_main ON tnk_main.tnk_trunk = sec_log1.trunk" & strWherePart
        End Select

        Dim ocCommand As New OdbcCommand _
            (strQuery, oc1)
        Dim odrReader As OdbcDataReader = ocCommand.ExecuteReader()
        Dim intRecords As Integer = 0

        epr_Billing.Value = 0
        epr_Billing.Minimum = 0
        ' The maximum is the selected count that CalculateTotals last wrote, so the bar assumes
        ' the reader returns that many rows.
        epr_Billing.Maximum = CType(lbl_SecilenAdet.Text, Integer)
        ' If BEGIN fails, the code commits whatever is pending on oc4 and issues BEGIN again
        ' before the loop starts.
        strQuery = "BEGIN TRANSACTION"
        ocCommand = New OdbcCommand(strQuery, oc4)
        Try
            ocCommand.ExecuteNonQuery()
        Catch except As Exception
            strQuery = "COMMIT"
            ocCommand = New OdbcCommand(strQuery, oc4)
            ocCommand.ExecuteNonQuery()
            strQuery = "BEGIN TRANSACTION"
            ocCommand = New OdbcCommand(strQuery, oc4)
            ocCommand.ExecuteNonQuery()
        End Try
        Do While odrReader.Read()
            Dim intID As Integer = CType(odrReader(0), Integer)
            Dim dblCost As Double
            ' The format gives "yyyy-MM-dd HH:mm:ss"; the first 10 characters are the date, and
            ' the rest is " HH:mm:ss", whose leading space Trim removes.
            Dim strDate As String = Trim(Format(odrReader("calldatetime"), "yyyy-MM-dd HH:mm:ss").Substring(0, 10))
            Dim strTime As String = Trim(Format(odrReader("calldatetime"), "yyyy-MM-dd HH:mm:ss").Substring(10))
            Dim strCallDuration As String = Trim(CType(odrReader("callduration"), String))
            Dim intCounter As Integer = CType(odrReader("counter"), Integer)
            Dim strPhoneNumber As String = Trim(CType(odrReader("phonenumber"), String))
            ' Asterisks are removed before the emptiness test below, so a value made only of
            ' asterisks counts as no transfer.
            Dim strInTransfer As String = Trim(CType(odrReader("internaltransfer"), String)).Replace("*", "")
            Dim blnInternalTransfer As Boolean
            Dim strPricingTariff As String
            ' A null tariff key, which includes a trunk with no tnk_main row under the LEFT JOIN,
            ' gets a fixed marker that the check below replaces with the default key. A stored key
            ' equal to the marker is replaced the same way.
            If TypeOf (odrReader("tariff_key")) Is System.DBNull Then
                strPricingTariff = "DEF29A3D-7AF7-49E4-9530-04D441B12DEF"
            Else
                strPricingTariff = odrReader("tariff_key").ToString()
            End If
            Dim intBillingType As Integer
            ' A null billing type is priced as type 0.
            If Not (TypeOf (odrReader("billing_type")) Is System.DBNull) Then
                intBillingType = CInt(odrReader("billing_type"))
            Else
                intBillingType = 0
            End If

            ' An empty value or "n/a" in any letter case means no internal transfer.
            If strInTransfer = "" Or LCase(strInTransfer) = "n/a" Then
                blnInternalTransfer = False
            Else
                blnInternalTransfer = True
            End If

            If strPricingTariff = "DEF29A3D-7AF7-49E4-9530-04D441B12DEF" Then
                strPricingTariff = strDefaultPriceDescriptionKey
            End If

            dblCost = CalculateCost(strDate, strTime, strCallDuration, intCounter, strPhoneNumber, strPricingTariff, blnInternalTransfer, intBillingType)
            dblTotalCosts += dblCost

            ' Six decimals, a leading zero and no grouping, so the only comma is a decimal
            ' separator; replacing it gives SQL a period, for example "1,5" becomes "1.500000".
            Dim strCost As String = FormatNumber(dblCost, 6, TriState.True, TriState.False, TriState.False).Replace(",", ".")

            Select Case cfgDatabaseType
                Case DatabaseType.SQLite
                    strQuery = "UPDATE sec_log1 SET cost = " & strCost & " WHERE rowid = " & intID
                Case DatabaseType.SQLServer
                    strQuery = "UPDATE sec_log1 SET cost = " & strCost & " WHERE id = " & intID
            End Select
            ocCommand = New OdbcCommand(strQuery, oc4)
            ' On failure the error is logged, the reader is closed, the query and message are
            ' shown and the loop ends. The COMMIT after the loop still runs, so earlier updates
            ' are kept.
            Try
                ocCommand.ExecuteNonQuery()
            Catch except As Exception
                ErrorHandler(except, "frm_UcretlendirmeAraci->btn_YenidenUcretleriHesapla_Click")
                odrReader.Close()
                MessageBox.Show(strQuery & vbCrLf & _
                                myDictionary("An Error Occured While Updating A Record") & vbCrLf & _
                                vbCrLf & _
                                myDictionary("Error Message:") & vbCrLf & _
                                except.Message, _
                                myDictionary("Error!"), _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
                Exit Do
            End Try
            intRecords += 1
            epr_Billing.Value += 1
            lbl_HesaplananAdet.Text = CStr(intRecords)
            ' The running total uses two decimals with digit grouping, like the other cost labels.
            lbl_HesaplananUcret.Text = FormatNumber(dblTotalCosts, 2, TriState.True, TriState.False, TriState.True)
            lbl_StatusBar.Text = myDictionary("Calculating costs...") & " " & CType(intRecords, String) & "/" & lbl_SecilenAdet.Text
            ' Escape is checked once per row. DoEvents lets the KeyDown event and repaints run
            ' between rows, and rows finished before stopping are committed below.
            If blnEscapePressed Then
                blnEscapePressed = False
                odrReader.Close()
                Exit Do
            Else
                System.Windows.Forms.Application.DoEvents()
            End If
        Loop
        ' The error and Escape branches may already have closed the reader.
        If Not odrReader.IsClosed Then odrReader.Close()
        strQuery = "COMMIT"
        ocCommand = New OdbcCommand(strQuery, oc4)
        ocCommand.ExecuteNonQuery()

        ' Only the counters for this run were updated; the Toplam and Secilen labels change only
        ' when CalculateTotals runs again, for example through the refresh button.
        EnableFormControls(Me, True)
        lbl_StatusBar.Text = myDictionary("Ready.")
        blnBillingProcess = False
    End Sub

    Private Sub btn_Yenile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Yenile.Click
        CalculateTotals()
    End Sub

    Private Sub chk_TarihAraligiEtkin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_TarihAraligiEtkin.CheckedChanged
        dtp_Tarih1.Enabled = chk_TarihAraligiEtkin.Checked
        dtp_Tarih2.Enabled = chk_TarihAraligiEtkin.Checked
        CalculateTotals()
    End Sub

    Private Sub cmb_Hatlar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Hatlar.SelectedIndexChanged
        CalculateTotals()
    End Sub

    Private Sub dtp_Tarih1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtp_Tarih1.ValueChanged
        CalculateTotals()
    End Sub

    Private Sub dtp_Tarih2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtp_Tarih2.ValueChanged
        CalculateTotals()
    End Sub

    ''' <summary>
    ''' Passes each caption's English text through myDictionary and assigns the result.
    ''' </summary>
    Private Sub SetLanguage()
        Me.Text = myDictionary("Billing Tool")
        grb_Ayarlar.Text = myDictionary("Options")
        grb_TarihAraligi.Text = myDictionary("Date Interval")
        grb_Hat.Text = myDictionary("External Lines")
        grb_AdetUcret.Text = myDictionary("Numbers and Costs")
        grb_Toplam.Text = myDictionary("Total")
        grb_Secilen.Text = myDictionary("Selected")
        grb_Hesaplanan.Text = myDictionary("Calculated")
        grb_VarsayilanUcretlendirmeTablosu.Text = myDictionary("Default Billing Table")
        btn_YenidenUcretleriHesapla.Text = myDictionary("Recalculate Costs")
        btn_Kapat.Text = myDictionary("Close")
        btn_Yenile.Text = myDictionary("Refresh")
        chk_TarihAraligiEtkin.Text = myDictionary("Date Interval Activation")
        lbl_ToplamAdetLabel.Text = myDictionary("Number")
        lbl_ToplamUcretLabel.Text = myDictionary("Cost")
        lbl_SecilenAdetLabel.Text = myDictionary("Number")
        lbl_SecilenUcretLabel.Text = myDictionary("Cost")
        lbl_HesaplananAdetLabel.Text = myDictionary("Number")
        lbl_HesaplananUcretLabel.Text = myDictionary("Cost")
    End Sub

    ''' <summary>
    ''' Runs two queries: one counts and sums every direction = 0 row, and the other counts and sums
    ''' only the rows passing the current filters.
    ''' </summary>
    Private Sub CalculateTotals()
        Dim dblTotalSelectedCost As Double, dblTotalCost As Double
        Dim intSelectedCalls As Integer, intTotalCalls As Integer
        Dim strQuery As String

        ' We will calculate totals first
        Dim ocCommand As OdbcCommand
        Dim odrReader As OdbcDataReader
        strQuery = "SELECT COUNT(*), SUM(sec_log1.cost) FROM sec_log1 WHERE sec_log1.direction = 0"
        ocCommand = New OdbcCommand(strQuery, oc1)
        odrReader = ocCommand.ExecuteReader()
        If odrReader.Read() Then
            ' Concatenating with an empty string turns a null count into "", which Val converts to
            ' 0.
            intTotalCalls = CInt(Val((odrReader(0) & CStr(Nothing))))
            ' SUM returns null when no rows match, which is shown as 0.
            If IsDBNull(odrReader(1)) Then
                dblTotalCost = 0
            Else
                dblTotalCost = CType(odrReader(1), Double)
            End If
        End If
        odrReader.Close()

        ' Now, calculate selected field

        Dim strWherePart As String
        strWherePart = GetWherePart()
        ' GetWherePart always returns a clause that starts with " WHERE ", so the concatenation
        ' needs no check.
        strQuery = "SELECT COUNT(*), SUM(sec_log1.cost) FROM sec_log1" & strWherePart
        ocCommand = New OdbcCommand(strQuery, oc1)
        odrReader = ocCommand.ExecuteReader()
        If odrReader.Read() Then
            intSelectedCalls = CInt(Val((odrReader(0) & CStr(Nothing))))
            If IsDBNull(odrReader(1)) Then
                dblTotalSelectedCost = 0
            Else
                dblTotalSelectedCost = CType(odrReader(1), Double)
            End If
        End If
        odrReader.Close()

        lbl_ToplamAdet.Text = CType(intTotalCalls, String)
        lbl_ToplamUcret.Text = FormatNumber(dblTotalCost, 2, TriState.True, TriState.False, TriState.True)
        lbl_SecilenAdet.Text = CType(intSelectedCalls, String)
        lbl_SecilenUcret.Text = FormatNumber(dblTotalSelectedCost, 2, TriState.True, TriState.False, TriState.True)
    End Sub

    ''' <summary>
    ''' Builds a filter string with a leading space from the date checkbox and trunk combo, and
    ''' always ends it with direction = 0. Dates are compared as their first 10 characters, so both
    ''' ends are inclusive and a call late on the end date still matches.
    ''' </summary>
    Private Function GetWherePart() As String
        Dim strWherePart As String = ""
        If chk_TarihAraligiEtkin.Checked Then
            Select Case cfgDatabaseType
                Case DatabaseType.SQLite
                    ' SQLite compares the first 10 characters of the stored text with the picker
                    ' dates in yyyy-MM-dd form.
                    strWherePart = " WHERE (SUBSTR(calldatetime, 1, 10) BETWEEN '" & _
                                        CType(Format(dtp_Tarih1.Value, "yyyy-MM-dd"), String) & _
                                        "' AND '" & _
                                        CType(Format(dtp_Tarih2.Value, "yyyy-MM-dd"), String) & _
                                        "')"
                Case DatabaseType.SQLServer
                    ' CONVERT style 120 gives yyyy-mm-dd text, and VARCHAR(10) keeps only the date
                    ' part.
                    strWherePart = " WHERE (CONVERT(VARCHAR(10), sec_log1.calldatetime, 120) BETWEEN '" & _
                        CType(Format(dtp_Tarih1.Value, "yyyy-MM-dd"), String) & _
                        "' AND '" & _
                        CType(Format(dtp_Tarih2.Value, "yyyy-MM-dd"), String) & _
                        "')"
            End Select
        End If
        ' Index 0 is "All", so a trunk condition is added only for a real trunk.
        If cmb_Hatlar.SelectedIndex > 0 Then
            If strWherePart = "" Then
                strWherePart = strWherePart & " WHERE "
            Else
                strWherePart = strWherePart & " AND "
            End If
            ' Single quotes in the trunk value are doubled so the string literal stays intact.
            strWherePart = strWherePart & "sec_log1.trunk = '" & Replace(CType(cmb_Hatlar.SelectedItem, clsItemData).ItemData, "'", "''") & "'"
        End If
        ' Appending direction = 0 every time means the result is never empty and always begins
        ' with " WHERE ".
        If strWherePart = "" Then
            strWherePart = strWherePart & " WHERE "
        Else
            strWherePart = strWherePart & " AND "
        End If
        strWherePart = strWherePart & "sec_log1.direction = 0"
        GetWherePart = strWherePart
    End Function


End Class
