Option Strict Off
Option Explicit On

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region "Genel - Rapor1 - Rapor10"

    ' Language keys of the call types 0 to 7, in the order of GetDirectionSQL and of each panel's
    ' call type boxes.
    Private ReadOnly strGenelAramaTipleri() As String = {"Local", "Long Distance", "International", "Mobile Phone", _
        "Toll-Free Services", "Internet", "Information Services", "Operator Services"}

    ''' <summary>
    ''' Reads the selections of a Genel report panel: the date interval, the call direction and,
    ''' where the panel has them, the ticked call types (none ticked means every type). Returns the
    ''' condition over sec_log1 with ? marks, whose values go into lstDegerler in their order, and
    ''' starts strRaporKriterleri with the selections.
    ''' </summary>
    Private Function GenelRaporSecimleri(ByVal dtpTarih1 As DateTimePicker, ByVal dtpTarih2 As DateTimePicker, ByVal radYonIc As RadioButton, _
        ByVal radYonDis As RadioButton, ByVal chkTipler() As CheckBox, ByVal lstDegerler As List(Of Object)) As String
        Dim strSecim, strYon, strTipFiltresi, strTipler As String
        Dim intTip As Integer

        ' The range runs from 00:00:00 on the first day to 23:59:59 on the last.
        strSecim = "(sec_log1.calldatetime BETWEEN ? AND ?)"
        lstDegerler.Add(Format(dtpTarih1.Value, "yyyy-MM-dd") & " 00:00:00")
        lstDegerler.Add(Format(dtpTarih2.Value, "yyyy-MM-dd") & " 23:59:59")
        ' Direction 1 is incoming and 0 outgoing; both directions add no condition.
        strYon = myDictionary("Incoming+Outgoing")
        If radYonIc.Checked = True Then
            strSecim &= " AND sec_log1.direction = ?"
            lstDegerler.Add(1)
            strYon = myDictionary("Incoming")
        ElseIf radYonDis.Checked = True Then
            strSecim &= " AND sec_log1.direction = ?"
            lstDegerler.Add(0)
            strYon = myDictionary("Outgoing")
        End If

        strRaporKriterleri = "Chr(13) & '=" & myDictionary("Selections") & "=' & Chr(13) & "
        strRaporKriterleri &= "'" & myDictionary("Date Interval") & ": " & Format(dtpTarih1.Value, "dd/MM/yyyy") & " - " & Format(dtpTarih2.Value, "dd/MM/yyyy") & "' & Chr(13) & "
        strRaporKriterleri &= "'" & myDictionary("Call Direction") & ": " & strYon & "'"
        If chkTipler Is Nothing Then Return strSecim

        strTipFiltresi = ""
        strTipler = ""
        For intTip = 0 To chkTipler.Length - 1
            If chkTipler(intTip).Checked = True Then
                strTipFiltresi &= GetDirectionSQL(intTip)
                strTipler &= ", " & myDictionary(strGenelAramaTipleri(intTip))
            End If
        Next
        If strTipFiltresi.Length = 0 Then
            strTipFiltresi = "1=1"
            strTipler = myDictionary("All")
        Else
            ' Drops the leading " OR " of the first GetDirectionSQL fragment.
            strTipFiltresi = strTipFiltresi.Substring(4)
            strTipler = strTipler.Substring(2)
        End If
        strRaporKriterleri &= " & Chr(13) & '" & myDictionary("Call Type") & ": " & strTipler & "'"
        Return strSecim & " AND (" & strTipFiltresi & ")"
    End Function

    ''' <summary>
    ''' Reads the rows of a query on oc1, at most intEnFazla of them; lstDegerler take its ? marks.
    ''' </summary>
    Private Function GenelRaporOku(ByVal strSQL As String, ByVal lstDegerler As List(Of Object), Optional ByVal intEnFazla As Integer = Integer.MaxValue) As List(Of Object())
        Dim odcKomut As New OdbcCommand(strSQL, oc1)
        Dim odrOku As OdbcDataReader
        Dim lstSatirlar As New List(Of Object())
        Dim objSatir() As Object

        For Each objDeger As Object In lstDegerler
            odcKomut.Parameters.Add(New OdbcParameter("", objDeger))
        Next
        odrOku = odcKomut.ExecuteReader()
        Do While lstSatirlar.Count < intEnFazla AndAlso odrOku.Read()
            ReDim objSatir(odrOku.FieldCount - 1)
            odrOku.GetValues(objSatir)
            lstSatirlar.Add(objSatir)
        Loop
        odrOku.Close()
        Return lstSatirlar
    End Function

    ''' <summary>
    ''' Per user, with the user's department ('' for none): the number, cost and seconds of the
    ''' calls that strSecim selects.
    ''' </summary>
    Private Function GenelKullaniciToplamlari(ByVal strSecim As String, ByVal lstDegerler As List(Of Object)) As List(Of Object())
        Dim lstSatirlar As New List(Of Object())

        For Each objSatir As Object() In GenelRaporOku("SELECT COALESCE(dep_main.department, ''), usr_main.usr_name, usr_main.usr_lastname" & _
            ", COUNT(*), SUM(sec_log1.cost), SUM(" & strSQLTimeToSecPart & ")" & _
            " FROM sec_log1 INNER JOIN int_main ON int_main.internal = sec_log1.internal" & _
            " INNER JOIN usr_internal ON usr_internal.int_id = int_main.id" & _
            " INNER JOIN usr_main ON usr_main.id = usr_internal.usr_id" & _
            " LEFT JOIN usr_department ON usr_department.usr_id = usr_main.id" & _
            " LEFT JOIN dep_main ON dep_main.id = usr_department.dep_id" & _
            " WHERE " & strSecim & _
            " GROUP BY dep_main.department, usr_main.id, usr_main.usr_name, usr_main.usr_lastname", lstDegerler)
            lstSatirlar.Add(New Object() {objSatir(0), objSatir(1) & " " & objSatir(2), objSatir(3), objSatir(4), objSatir(5)})
        Next
        Return lstSatirlar
    End Function

    ''' <summary>
    ''' Empties the work table strTablo on oc3, writes the rows into its columns strKolonlar (one
    ''' value a column, in order) and opens the report over it with the title strBaslik;
    ''' strRaporKriterleri is already set.
    ''' </summary>
    Private Sub GenelRaporuOlustur(ByVal strYer As String, ByVal strTablo As String, ByVal strKolonlar As String, ByVal lstSatirlar As List(Of Object()), _
        ByVal rptRapor As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal strBaslik As String)
        Dim frmRaporForm As New frm_Rapor
        Dim odcKomut As OdbcCommand
        Dim strIsaretler As String

        Me.Cursor = Cursors.WaitCursor
        If Not ClearReportTable(strTablo, "frm_Main->" & strYer) Then GoTo Cikis_Gec

        For Each objSatir As Object() In lstSatirlar
            odcKomut = New OdbcCommand("", oc3)
            strIsaretler = ""
            For Each objDeger As Object In objSatir
                strIsaretler &= ", ?"
                odcKomut.Parameters.Add(New OdbcParameter("", objDeger))
            Next
            odcKomut.CommandText = "INSERT INTO " & strTablo & " (" & strKolonlar & ") VALUES (" & strIsaretler.Substring(2) & ")"
            If Not ExecuteReportCommand(odcKomut, "An Error Occured While Inserting A Record", "frm_Main->" & strYer) Then GoTo Cikis_Gec
        Next

        rptGlobalReport = rptRapor
        strRaporBasligi = strBaslik
        Me.Cursor = Cursors.Default
        frmRaporForm.Show()

Cikis_Gec:
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Cost, duration or average duration a user (Rapor1-3): fld1 and fld2 the user's names, fld3
    ''' the value strDeger over the user's calls, fld4 the user's id.
    ''' </summary>
    Private Function GenelKullaniciDegerleri(ByVal strDeger As String, ByVal strSecim As String, ByVal lstDegerler As List(Of Object)) As List(Of Object())
        Return GenelRaporOku("SELECT usr_main.usr_name, usr_main.usr_lastname, " & strDeger & ", usr_main.id" & _
            " FROM usr_main, usr_internal, int_main, sec_log1" & _
            " WHERE usr_main.id = usr_internal.usr_id AND usr_internal.int_id = int_main.id AND int_main.internal = sec_log1.internal" & _
            " AND " & strSecim & _
            " GROUP BY usr_main.id, usr_main.usr_name, usr_main.usr_lastname", lstDegerler)
    End Function

    Private Sub btn_Genel_Rapor1_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Genel_Rapor1_RaporAl.Click
        Dim lstDegerler As New List(Of Object)
        Dim strSecim As String

        strSecim = GenelRaporSecimleri(dtp_Rapor1_Tarih1, dtp_Rapor1_Tarih2, rad_Rapor1_YonIc, rad_Rapor1_YonDis, New CheckBox() {chk_Rapor1_Sehirici, _
            chk_Rapor1_Sehirlerarasi, chk_Rapor1_Milletlerarasi, chk_Rapor1_CepTelefonu, chk_Rapor1_UcretsizServisler, chk_Rapor1_ISPServisleri, _
            chk_Rapor1_MesajServisleri, chk_Rapor1_TelekomServisleri}, lstDegerler)
        GenelRaporuOlustur("btn_Genel_Rapor1_RaporAl_Click", "report_table1", "fld1, fld2, fld3, fld4", _
            GenelKullaniciDegerleri("SUM(sec_log1.cost)", strSecim, lstDegerler), New rpt_Genel_Ucret, myDictionary("Cost Report"))
    End Sub

    Private Sub btn_Genel_Rapor2_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Genel_Rapor2_RaporAl.Click
        Dim lstDegerler As New List(Of Object)
        Dim strSecim As String

        strSecim = GenelRaporSecimleri(dtp_Rapor2_Tarih1, dtp_Rapor2_Tarih2, rad_Rapor2_YonIc, rad_Rapor2_YonDis, New CheckBox() {chk_Rapor2_Sehirici, _
            chk_Rapor2_Sehirlerarasi, chk_Rapor2_Milletlerarasi, chk_Rapor2_CepTelefonu, chk_Rapor2_UcretsizServisler, chk_Rapor2_ISPServisleri, _
            chk_Rapor2_MesajServisleri, chk_Rapor2_TelekomServisleri}, lstDegerler)
        GenelRaporuOlustur("btn_Genel_Rapor2_RaporAl_Click", "report_table1", "fld1, fld2, fld3, fld4", _
            GenelKullaniciDegerleri("SUM(" & strSQLTimeToSecPart & ")", strSecim, lstDegerler), New rpt_Genel_Sure, myDictionary("Duration Report"))
    End Sub

    ''' <summary>
    ''' Each user's call seconds divided by the number of days on which the user had calls, as the
    ''' Rapor3 reports of the other tabs count them.
    ''' </summary>
    Private Sub btn_Genel_Rapor3_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Genel_Rapor3_RaporAl.Click
        Dim lstDegerler As New List(Of Object)
        Dim strSecim As String
        Dim strGun As String = ""

        strSecim = GenelRaporSecimleri(dtp_Rapor3_Tarih1, dtp_Rapor3_Tarih2, rad_Rapor3_YonIc, rad_Rapor3_YonDis, New CheckBox() {chk_Rapor3_Sehirici, _
            chk_Rapor3_Sehirlerarasi, chk_Rapor3_Milletlerarasi, chk_Rapor3_CepTelefonu, chk_Rapor3_UcretsizServisler, chk_Rapor3_ISPServisleri, _
            chk_Rapor3_MesajServisleri, chk_Rapor3_TelekomServisleri}, lstDegerler)
        ' The day part (yyyy-MM-dd) of calldatetime.
        Select Case cfgDatabaseType
            Case DatabaseType.SQLite
                strGun = "SUBSTR(sec_log1.calldatetime, 1, 10)"
            Case DatabaseType.SQLServer
                strGun = "CONVERT(VARCHAR(10), sec_log1.calldatetime, 120)"
        End Select
        GenelRaporuOlustur("btn_Genel_Rapor3_RaporAl_Click", "report_table1", "fld1, fld2, fld3, fld4", _
            GenelKullaniciDegerleri("SUM(" & strSQLTimeToSecPart & ") * 1.0 / COUNT(DISTINCT " & strGun & ")", strSecim, lstDegerler), _
            New rpt_Genel_OrtalamaSure, myDictionary("Average Duration Report"))
    End Sub

    ''' <summary>
    ''' The first calls of a query ordered by duration or cost (Rapor4, Rapor5) as rows of
    ''' report_table4; name is the user of the extension, phonebook the called number's entry.
    ''' </summary>
    Private Function GenelEnBuyukAramalar(ByVal strSecim As String, ByVal lstDegerler As List(Of Object), ByVal strSira As String, ByVal intAramaAdedi As Integer) As List(Of Object())
        Dim lstSatirlar As New List(Of Object())

        For Each objSatir As Object() In GenelRaporOku("SELECT sec_log1.internal, usr_main.usr_name, usr_main.usr_lastname, sec_log1.calldatetime" & _
            ", sec_log1.callduration, sec_log1.direction, sec_log1.trunk, sec_log1.phonenumber" & _
            ", pb_item.pb_name, pb_item.pb_lastname, pb_item.pb_company, sec_log1.cost, sec_log1.accountcode" & _
            " FROM sec_log1 LEFT JOIN int_main ON int_main.internal = sec_log1.internal" & _
            " LEFT JOIN usr_internal ON usr_internal.int_id = int_main.id" & _
            " LEFT JOIN usr_main ON usr_main.id = usr_internal.usr_id" & _
            " LEFT JOIN pb_item ON pb_item.pb_phonenumber = sec_log1.phonenumber" & _
            " WHERE " & strSecim & " ORDER BY " & strSira & " DESC", lstDegerler, intAramaAdedi)
            lstSatirlar.Add(New Object() {objSatir(0), Trim(objSatir(1) & " " & objSatir(2)), Format(objSatir(3), "yyyy-MM-dd"), Format(objSatir(3), "HH:mm:ss"), _
                objSatir(4), objSatir(5), objSatir(6), objSatir(7), Trim(objSatir(8) & " " & objSatir(9) & " " & objSatir(10)), objSatir(11), objSatir(12)})
        Next
        Return lstSatirlar
    End Function

    Private Sub btn_Genel_Rapor4_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Genel_Rapor4_RaporAl.Click
        Dim lstDegerler As New List(Of Object)
        Dim strSecim As String

        strSecim = GenelRaporSecimleri(dtp_Rapor4_Tarih1, dtp_Rapor4_Tarih2, rad_Rapor4_YonIc, rad_Rapor4_YonDis, New CheckBox() {chk_Rapor4_Sehirici, _
            chk_Rapor4_Sehirlerarasi, chk_Rapor4_Milletlerarasi, chk_Rapor4_CepTelefonu, chk_Rapor4_UcretsizServisler, chk_Rapor4_ISPServisleri, _
            chk_Rapor4_MesajServisleri, chk_Rapor4_TelekomServisleri}, lstDegerler)
        strRaporKriterleri &= " & Chr(13) & '" & myDictionary("Number of Calls") & ": " & Val(txt_Rapor4_AramaAdedi.Text) & "'"
        ' callduration is HH:MM:SS text, so its text order is the order of the durations.
        GenelRaporuOlustur("btn_Genel_Rapor4_RaporAl_Click", "report_table4", _
            "internal, name, calldate, calltime, callduration, direction, trunk, phonenumber, phonebook, cost, accountcode", _
            GenelEnBuyukAramalar(strSecim, lstDegerler, "sec_log1.callduration", Val(txt_Rapor4_AramaAdedi.Text)), _
            New rpt_Genel_EnUzunAramalar, myDictionary("Call Report - Highest Durations"))
    End Sub

    Private Sub btn_Genel_Rapor5_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Genel_Rapor5_RaporAl.Click
        Dim lstDegerler As New List(Of Object)
        Dim strSecim As String

        strSecim = GenelRaporSecimleri(dtp_Rapor5_Tarih1, dtp_Rapor5_Tarih2, rad_Rapor5_YonIc, rad_Rapor5_YonDis, New CheckBox() {chk_Rapor5_Sehirici, _
            chk_Rapor5_Sehirlerarasi, chk_Rapor5_Milletlerarasi, chk_Rapor5_CepTelefonu, chk_Rapor5_UcretsizServisler, chk_Rapor5_ISPServisleri, _
            chk_Rapor5_MesajServisleri, chk_Rapor5_TelekomServisleri}, lstDegerler)
        strRaporKriterleri &= " & Chr(13) & '" & myDictionary("Number of Calls") & ": " & Val(txt_Rapor5_AramaAdedi.Text) & "'"
        GenelRaporuOlustur("btn_Genel_Rapor5_RaporAl_Click", "report_table4", _
            "internal, name, calldate, calltime, callduration, direction, trunk, phonenumber, phonebook, cost, accountcode", _
            GenelEnBuyukAramalar(strSecim, lstDegerler, "sec_log1.cost", Val(txt_Rapor5_AramaAdedi.Text)), _
            New rpt_Genel_EnPahaliAramalar, myDictionary("Call Report - Highest Costs"))
    End Sub

    ''' <summary>
    ''' One row an external line: the trunk in department, the line's name in isimsoyad ('' for a
    ''' trunk with no line defined), then the number, cost and seconds of its calls.
    ''' </summary>
    Private Sub btn_Genel_Rapor6_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Genel_Rapor6_RaporAl.Click
        Dim lstDegerler As New List(Of Object)
        Dim strSecim As String

        strSecim = GenelRaporSecimleri(dtp_Rapor6_Tarih1, dtp_Rapor6_Tarih2, rad_Rapor6_YonIc, rad_Rapor6_YonDis, New CheckBox() {chk_Rapor6_Sehirici, _
            chk_Rapor6_Sehirlerarasi, chk_Rapor6_Milletlerarasi, chk_Rapor6_CepTelefonu, chk_Rapor6_UcretsizServisler, chk_Rapor6_ISPServisleri, _
            chk_Rapor6_MesajServisleri, chk_Rapor6_TelekomServisleri}, lstDegerler)
        GenelRaporuOlustur("btn_Genel_Rapor6_RaporAl_Click", "report_table2", "department, isimsoyad, toplam_adet, toplam_ucret, toplam_sure", _
            GenelRaporOku("SELECT sec_log1.trunk, COALESCE(tnk_main.tnk_name, ''), COUNT(*), SUM(sec_log1.cost), SUM(" & strSQLTimeToSecPart & ")" & _
                " FROM sec_log1 LEFT JOIN tnk_main ON tnk_main.tnk_trunk = sec_log1.trunk" & _
                " WHERE " & strSecim & " GROUP BY sec_log1.trunk, tnk_main.tnk_name", lstDegerler), _
            New rpt_Genel_Hatlar, myDictionary("External Lines Report"))
    End Sub

    Private Sub btn_Genel_Rapor7_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Genel_Rapor7_RaporAl.Click
        Dim lstDegerler As New List(Of Object)
        Dim strSecim As String

        strSecim = GenelRaporSecimleri(dtp_Rapor7_Tarih1, dtp_Rapor7_Tarih2, rad_Rapor7_YonIc, rad_Rapor7_YonDis, New CheckBox() {chk_Rapor7_Sehirici, _
            chk_Rapor7_Sehirlerarasi, chk_Rapor7_Milletlerarasi, chk_Rapor7_CepTelefonu, chk_Rapor7_UcretsizServisler, chk_Rapor7_ISPServisleri, _
            chk_Rapor7_MesajServisleri, chk_Rapor7_TelekomServisleri}, lstDegerler)
        GenelRaporuOlustur("btn_Genel_Rapor7_RaporAl_Click", "report_table2", "department, isimsoyad, toplam_adet, toplam_ucret, toplam_sure", _
            GenelKullaniciToplamlari(strSecim, lstDegerler), New rpt_Genel_Departmanlar, myDictionary("Department Report"))
    End Sub

    ''' <summary>
    ''' One row a call type, named in isimsoyad, with the number, cost and seconds of its calls;
    ''' the types are told apart with GetDirectionSQLEx as in the Brief report.
    ''' </summary>
    Private Sub btn_Genel_Rapor8_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Genel_Rapor8_RaporAl.Click
        Dim lstDegerler As New List(Of Object)
        Dim lstSatirlar As New List(Of Object())
        Dim strSecim As String
        Dim intTip As Integer

        strSecim = GenelRaporSecimleri(dtp_Rapor8_Tarih1, dtp_Rapor8_Tarih2, rad_Rapor8_YonIc, rad_Rapor8_YonDis, Nothing, lstDegerler)
        For intTip = 0 To strGenelAramaTipleri.Length - 1
            For Each objSatir As Object() In GenelRaporOku("SELECT COUNT(*), SUM(sec_log1.cost), SUM(" & strSQLTimeToSecPart & ") FROM sec_log1" & _
                " WHERE " & strSecim & " AND (" & GetDirectionSQLEx(intTip) & ")", lstDegerler)
                ' A type with no calls has no sums, which Val and ValInvariant read as 0.
                lstSatirlar.Add(New Object() {myDictionary(strGenelAramaTipleri(intTip)), objSatir(0), ValInvariant(objSatir(1)), Val(objSatir(2) & "")})
            Next
        Next
        GenelRaporuOlustur("btn_Genel_Rapor8_RaporAl_Click", "report_table2", "isimsoyad, toplam_adet, toplam_ucret, toplam_sure", lstSatirlar, _
            New rpt_Genel_AramaYonuOranRaporu, myDictionary("Call Ratios By Call Type"))
    End Sub

    ''' <summary>
    ''' The long-distance calls of each user, in the Brief report's long-distance columns.
    ''' </summary>
    Private Sub btn_Genel_Rapor9_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Genel_Rapor9_RaporAl.Click
        Dim lstDegerler As New List(Of Object)
        Dim strSecim As String

        strSecim = GenelRaporSecimleri(dtp_Rapor9_Tarih1, dtp_Rapor9_Tarih2, rad_Rapor9_YonIc, rad_Rapor9_YonDis, Nothing, lstDegerler)
        GenelRaporuOlustur("btn_Genel_Rapor9_RaporAl_Click", "report_table2", "department, isimsoyad, sarasi_adet, sarasi_ucret, sarasi_sure", _
            GenelKullaniciToplamlari(strSecim & " AND (" & GetDirectionSQLEx(1) & ")", lstDegerler), _
            New rpt_Genel_Sehirlerarasi, myDictionary("Long Distance Calls Summary"))
    End Sub

    ''' <summary>
    ''' The international calls of each user, in the Brief report's international columns.
    ''' </summary>
    Private Sub btn_Genel_Rapor10_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Genel_Rapor10_RaporAl.Click
        Dim lstDegerler As New List(Of Object)
        Dim strSecim As String

        strSecim = GenelRaporSecimleri(dtp_Rapor10_Tarih1, dtp_Rapor10_Tarih2, rad_Rapor10_YonIc, rad_Rapor10_YonDis, Nothing, lstDegerler)
        GenelRaporuOlustur("btn_Genel_Rapor10_RaporAl_Click", "report_table2", "department, isimsoyad, marasi_adet, marasi_ucret, marasi_sure", _
            GenelKullaniciToplamlari(strSecim & " AND (" & GetDirectionSQLEx(2) & ")", lstDegerler), _
            New rpt_Genel_Milletlerarasi, myDictionary("International Calls Summary"))
    End Sub

#End Region

End Class
