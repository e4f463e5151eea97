' Shows the shared Crystal report held in rptGlobalReport in a viewer, after filling its formula
' fields with the criteria text, a title and captions looked up in myDictionary. On load, the form
' sizes itself to the screen's working area and writes each caption into the report as a quoted
' Crystal string literal or a small Crystal formula. It then applies database credentials for one
' configured database type and binds the report to the viewer. The report, criteria and title are
' read from shared variables, so those must be set before the form is shown.
Imports CrystalDecisions.CrystalReports.Engine

Public Class frm_Rapor

    ''' <summary>
    ''' All changes to rptGlobalReport happen before it is handed to the viewer in the last step.
    ''' </summary>
    Private Sub frm_Rapor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SetLanguage()

        ' State change
        Me.Width = Screen.PrimaryScreen.WorkingArea.Width * 0.9
        ' Width and height are 90% of the primary screen's working area, and the Double results
        ' are converted to whole pixels on assignment.
        Me.Height = Screen.PrimaryScreen.WorkingArea.Height * 0.9
        ' A 5% offset on each side centres the window; for example, a 1920-pixel-wide working area
        ' gives a width of 1728 and a left edge of 96, which leaves 96 pixels on the right.
        Me.Left = Screen.PrimaryScreen.WorkingArea.Width * 0.05
        Me.Top = Screen.PrimaryScreen.WorkingArea.Height * 0.05

        ' Rapor kriterleri formulünün value'su set ediliyor
        rptGlobalReport.DataDefinition.FormulaFields.Item("kriterler").Text = strRaporKriterleri
        ' The kriterler assignment above sits outside the On Error section, so a failure there
        ' stops the load. The title set here is reused below for lblChartTitle.
        rptGlobalReport.SummaryInfo.ReportTitle = strRaporBasligi

        ' A line that fails, such as one naming a formula field that the current report lacks, is
        ' skipped, so the same list serves reports that define only some of these fields.
        On Error Resume Next
        ' Wrapping the text in double quotes makes the formula a Crystal string literal; a title
        ' of Calls becomes the formula "Calls".
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblChartTitle").Text = """" & rptGlobalReport.SummaryInfo.ReportTitle & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblYon").Text = """" & myDictionary.Item("Direction") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblSure").Text = """" & myDictionary.Item("Duration") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblOrtalamaSure").Text = """" & myDictionary.Item("Average Duration") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblUcret").Text = """" & myDictionary.Item("Cost") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblDahili").Text = """" & myDictionary.Item("Extension") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblYetkiKodu").Text = """" & myDictionary.Item("Accountcode") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblKullaniciKodu").Text = """" & myDictionary.Item("Account Code") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblKullanici").Text = """" & myDictionary.Item("User") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblDepartman").Text = """" & myDictionary.Item("Department") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblDisHat").Text = """" & myDictionary.Item("External Line") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblTelefonNumarasi").Text = """" & myDictionary.Item("Phonenumber") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblNo").Text = """" & myDictionary.Item("Nbr") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblIsim").Text = """" & myDictionary.Item("First Name") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblSoyad").Text = """" & myDictionary.Item("Last Name") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblSehirici").Text = """" & myDictionary.Item("Local") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblSehirlerarasi").Text = """" & myDictionary.Item("Long Distance") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblMilletlerarasi").Text = """" & myDictionary.Item("International") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblCepTelefonu").Text = """" & myDictionary.Item("Mobile Phone") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblToplam1").Text = """" & myDictionary.Item("Total") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblAdet1").Text = """" & myDictionary.Item("Number") & ":" & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblSure1").Text = """" & myDictionary.Item("Duration") & ":" & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblUcret1").Text = """" & myDictionary.Item("Cost") & ":" & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblSehir").Text = """" & myDictionary.Item("City") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblUlke").Text = """" & myDictionary.Item("Country") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblHat").Text = """" & myDictionary.Item("Line") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblTanim").Text = """" & myDictionary.Item("Description") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblTarih").Text = """" & myDictionary.Item("Date") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblSaat").Text = """" & myDictionary.Item("Time") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblRehber").Text = """" & myDictionary.Item("Phonebook") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblGenelToplam").Text = """" & myDictionary.Item("Grand Total:") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblToplam").Text = """" & myDictionary.Item("Total:") & """"
        ' The caption is evaluated per record: with fld1 equal to 1001, the formula yields '1001'
        ' followed by the translated Sub Total: caption. The next two lines do the same for other
        ' tables and fields.
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblAraToplam1").Text = """'"" & {report_table1.fld1} & ""' " & myDictionary.Item("Sub Total:") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblAraToplam2").Text = """'"" & {report_table3.fld1} & ""' " & myDictionary.Item("Sub Total:") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblAraToplam3").Text = """'"" & {report_table2.department} & ""' " & myDictionary.Item("Sub Total:") & """"
        ' calldate is treated as text with the year in characters 1–4, the month in 6–7 and the
        ' day in 9–10, and is rearranged to day/month/year before the caption.
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblAraToplam4").Text = "Mid ({report_table4.calldate}, 9, 2) & ""/"" & Mid ({report_table4.calldate}, 6, 2) & ""/"" & Mid ({report_table4.calldate}, 1, 4) & "" " & myDictionary.Item("Date Interval Sub Total:") & """" & ";"
        ' A direction of 0 shows the Out caption, and any other value shows In.
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblIcDis").Text = "IIF({report_table4.direction}=0, """ & myDictionary.Item("Out") & """" & ", " & """" & myDictionary.Item("In") & """" & ");"
        ' Crystal's DayOfWeek returns 1 for Sunday through 7 for Saturday, and Choose uses that
        ' number to pick the day name, so the names must stay in Sunday-first order.
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblTarihGun").Text = "stringVar gun := Mid ({report_table4.calldate}, 9, 2);" & vbCrLf & _
                                                                                "stringVar ay := Mid ({report_table4.calldate}, 6, 2);" & vbCrLf & _
                                                                                "stringVar yil := Mid ({report_table4.calldate}, 1, 4);" & vbCrLf & _
                                                                                "numberVar haftaningunu := DayOfWeek (Date (CDbl(yil), CDbl(ay), Cdbl(gun)));" & vbCrLf & _
                                                                                "gun & ""/"" & ay & ""/"" & yil & "" "" & Choose (haftaningunu, """ & myDictionary.Item("Sunday") & """" & ", " & """" & myDictionary.Item("Monday") & """" & ", " & """" & myDictionary.Item("Tuesday") & """" & ", " & """" & myDictionary.Item("Wednesday") & """" & ", " & """" & myDictionary.Item("Thursday") & """" & ", " & """" & myDictionary.Item("Friday") & """" & ", " & """" & myDictionary.Item("Saturday") & """" & ");"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblYonK").Text = """" & myDictionary.Item("Dir.") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblSureK").Text = """" & myDictionary.Item("Dur.") & """"
        rptGlobalReport.DataDefinition.FormulaFields.Item("lblDahiliK").Text = """" & myDictionary.Item("Subs.") & """"
        ' Normal error handling resumes, so failures in the logon or in binding are no longer
        ' skipped.
        On Error GoTo 0

        ' Database login parametreleri set ediliyor
        Select Case cfgDatabaseType
            ' Type 0 sets no credentials, type 1 passes the configured user and password, and any
            ' other value also sets none.
            Case 0
            Case 1
                rptGlobalReport.SetDatabaseLogon(cfgUserName, cfgPassword)
        End Select

        ' Raporu ata
        rpv_Rapor.ReportSource = rptGlobalReport

    End Sub

    ''' <summary>
    ''' Called first in the load handler; it sets the window caption from the dictionary entry for
    ''' Report Preview.
    ''' </summary>
    Private Sub SetLanguage()
        Me.Text = myDictionary("Report Preview")
    End Sub
End Class
