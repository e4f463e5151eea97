Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region "Reports of the departments, users, extensions, account codes and external lines"

    ' Each screen's report query gives the ticked item's id, its name and second name, and the
    ' report value {0} over the item's calls; {1} continues the WHERE clause with the selections
    ' of the report panel (SetReportSelections).
    Private Const strDepartmanlarFromSQL As String = " FROM dep_main, usr_department, usr_internal, int_main, sec_log1 WHERE dep_main.id = usr_department.dep_id AND usr_department.usr_id = usr_internal.usr_id AND usr_internal.int_id = int_main.id AND int_main.internal = sec_log1.internal"
    ''' <summary>
    ''' The join runs from department to its users, their extensions and the calls of those
    ''' extension numbers. A call is therefore counted under every department whose users hold that
    ''' extension. The second name column is the literal '' so that all five templates return id,
    ''' name, second name and value in the same positions, which FillReportTable1 reads by index.
    ''' The join conditions already fill the WHERE clause, so the text put into {1} has to begin
    ''' with its own AND.
    ''' </summary>
    Private Const strDepartmanlarRaporSQL As String = "SELECT dep_main.id, dep_main.department, '', {0}" & strDepartmanlarFromSQL & "{1} GROUP BY dep_main.id, dep_main.department"
    ''' <summary>
    ''' Users are reached through usr_internal and int_main, so a user's calls are those of every
    ''' extension linked to them. The first and last name fill the name and second name columns, and
    ''' both are in the GROUP BY because they are selected next to the aggregate.
    ''' </summary>
    Private Const strKullanicilarRaporSQL As String = "SELECT usr_main.id, usr_main.usr_name, usr_main.usr_lastname, {0} FROM usr_main, usr_internal, int_main, sec_log1 WHERE usr_main.id = usr_internal.usr_id AND usr_internal.int_id = int_main.id AND int_main.internal = sec_log1.internal{1} GROUP BY usr_main.id, usr_main.usr_name, usr_main.usr_lastname"
    ''' <summary>
    ''' Extensions match calls directly on the extension number in sec_log1.internal. There is no
    ''' second name, so the column is ''.
    ''' </summary>
    Private Const strDahililerRaporSQL As String = "SELECT int_main.id, int_main.internal, '', {0} FROM int_main, sec_log1 WHERE int_main.internal = sec_log1.internal{1} GROUP BY int_main.id, int_main.internal"
    ''' <summary>
    ''' Account codes match the code stored with each call in sec_log1.accountcode.
    ''' </summary>
    Private Const strKullaniciKodlariRaporSQL As String = "SELECT acc_main.id, acc_main.accountcode, '', {0} FROM acc_main, sec_log1 WHERE acc_main.accountcode = sec_log1.accountcode{1} GROUP BY acc_main.id, acc_main.accountcode"
    ''' <summary>
    ''' Lines match sec_log1.trunk against tnk_trunk, with tnk_name as the second name.
    ''' </summary>
    Private Const strHatlarRaporSQL As String = "SELECT tnk_main.id, tnk_main.tnk_trunk, tnk_main.tnk_name, {0} FROM tnk_main, sec_log1 WHERE tnk_main.tnk_trunk = sec_log1.trunk{1} GROUP BY tnk_main.id, tnk_main.tnk_trunk, tnk_main.tnk_name"

    Private Sub btn_Departmanlar_Rapor1_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Departmanlar_Rapor1_RaporAl.Click
        ' The command starts with empty text. SetReportSelections fills its parameters first, and
        ' ShowTotalsReport sets the text afterwards. ODBC binds '?' placeholders by position, so
        ' the text placed before {1} must add no '?' of its own. Otherwise every parameter would
        ' shift by one place.
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_Departmanlar_Rapor1_Tarih1, dtp_Departmanlar_Rapor1_Tarih2, rad_Departmanlar_Rapor1_YonIc, rad_Departmanlar_Rapor1_YonDis, _
            New CheckBox() {chk_Departmanlar_Rapor1_Sehirici, chk_Departmanlar_Rapor1_Sehirlerarasi, chk_Departmanlar_Rapor1_Milletlerarasi, chk_Departmanlar_Rapor1_CepTelefonu, chk_Departmanlar_Rapor1_UcretsizServisler, chk_Departmanlar_Rapor1_ISPServisleri, chk_Departmanlar_Rapor1_MesajServisleri, chk_Departmanlar_Rapor1_TelekomServisleri}, _
            clb_Departmanlar_Rapor1_Departmanlar, "dep_main.id", "Departments")
        ' Each handler in this region follows the same pattern. It reads its own panel through
        ' SetReportSelections, then puts the value expression into {0} and the filter into {1} of
        ' its screen's template. The cost report sums sec_log1.cost for each ticked item that has
        ' calls.
        ShowTotalsReport(cmdRapor, String.Format(strDepartmanlarRaporSQL, "SUM(sec_log1.cost)", strFilter), New rpt_Departmanlar_Ucret, "Cost Report", "frm_Main->btn_Departmanlar_Rapor1_RaporAl_Click")
    End Sub

    Private Sub btn_Departmanlar_Rapor2_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Departmanlar_Rapor2_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_Departmanlar_Rapor2_Tarih1, dtp_Departmanlar_Rapor2_Tarih2, rad_Departmanlar_Rapor2_YonIc, rad_Departmanlar_Rapor2_YonDis, _
            New CheckBox() {chk_Departmanlar_Rapor2_Sehirici, chk_Departmanlar_Rapor2_Sehirlerarasi, chk_Departmanlar_Rapor2_Milletlerarasi, chk_Departmanlar_Rapor2_CepTelefonu, chk_Departmanlar_Rapor2_UcretsizServisler, chk_Departmanlar_Rapor2_ISPServisleri, chk_Departmanlar_Rapor2_MesajServisleri, chk_Departmanlar_Rapor2_TelekomServisleri}, _
            clb_Departmanlar_Rapor2_Departmanlar, "dep_main.id", "Departments")
        ' The duration report sums the per-call expression strSQLTimeToSecPart. Everything else
        ' matches the cost report.
        ShowTotalsReport(cmdRapor, String.Format(strDepartmanlarRaporSQL, "SUM(" & strSQLTimeToSecPart & ")", strFilter), New rpt_Departmanlar_Sure, "Duration Report", "frm_Main->btn_Departmanlar_Rapor2_RaporAl_Click")
    End Sub

    ''' <summary>
    ''' As the average duration reports of the other screens: a department's call seconds divided
    ''' by the number of days on which its users called.
    ''' </summary>
    Private Sub btn_Departmanlar_Rapor3_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Departmanlar_Rapor3_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strGunSQL As String = ""
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_Departmanlar_Rapor3_Tarih1, dtp_Departmanlar_Rapor3_Tarih2, rad_Departmanlar_Rapor3_YonIc, rad_Departmanlar_Rapor3_YonDis, _
            New CheckBox() {chk_Departmanlar_Rapor3_Sehirici, chk_Departmanlar_Rapor3_Sehirlerarasi, chk_Departmanlar_Rapor3_Milletlerarasi, chk_Departmanlar_Rapor3_CepTelefonu, chk_Departmanlar_Rapor3_UcretsizServisler, chk_Departmanlar_Rapor3_ISPServisleri, chk_Departmanlar_Rapor3_MesajServisleri, chk_Departmanlar_Rapor3_TelekomServisleri}, _
            clb_Departmanlar_Rapor3_Departmanlar, "dep_main.id", "Departments")

        ' The day of a call, yyyy-MM-dd
        Select Case cfgDatabaseType
            ' The expression goes into COUNT(DISTINCT ...) below, so each database type the
            ' program runs on needs a case here that yields the day part of calldatetime.
            Case DatabaseType.SQLite
                ' On SQLite, calldatetime is read as text, and its first 10 characters are the
                ' day.
                strGunSQL = "SUBSTR(sec_log1.calldatetime, 1, 10)"
            Case DatabaseType.SQLServer
                ' On SQL Server, style 120 writes the date and time starting with yyyy-mm-dd.
                ' VARCHAR(10) keeps only that day part.
                strGunSQL = "CONVERT(VARCHAR(10), sec_log1.calldatetime, 120)"
        End Select

        ' Multiplying by 1.0 forces decimal division. With 1000 seconds spread over 3 distinct
        ' days, the value is 333.33 rather than the integer 333. A department only appears with at
        ' least one call, so the day count is never zero.
        ShowTotalsReport(cmdRapor, String.Format(strDepartmanlarRaporSQL, "SUM(" & strSQLTimeToSecPart & ") * 1.0 / COUNT(DISTINCT " & strGunSQL & ")", strFilter), New rpt_Departmanlar_OrtalamaSure, "Average Duration Report", "frm_Main->btn_Departmanlar_Rapor3_RaporAl_Click")
    End Sub

    Private Sub btn_Departmanlar_Rapor4_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Departmanlar_Rapor4_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_Departmanlar_Rapor4_Tarih1, dtp_Departmanlar_Rapor4_Tarih2, rad_Departmanlar_Rapor4_YonIc, rad_Departmanlar_Rapor4_YonDis, _
            New CheckBox() {chk_Departmanlar_Rapor4_Sehirici, chk_Departmanlar_Rapor4_Sehirlerarasi, chk_Departmanlar_Rapor4_Milletlerarasi, chk_Departmanlar_Rapor4_CepTelefonu, chk_Departmanlar_Rapor4_UcretsizServisler, chk_Departmanlar_Rapor4_ISPServisleri, chk_Departmanlar_Rapor4_MesajServisleri, chk_Departmanlar_Rapor4_TelekomServisleri}, _
            clb_Departmanlar_Rapor4_Departmanlar, "dep_main.id", "Departments")
        ' The top calls report orders each department's calls by duration. It is only offered on
        ' the departments screen, because ShowTopCallsReport builds its query from the department
        ' join.
        ShowTopCallsReport(cmdRapor, strFilter, txt_Departmanlar_Rapor4_AramaAdedi, strSQLTimeToSecPart, New rpt_Departmanlar_EnUzunAramalar, "Call Report - Highest Durations", "frm_Main->btn_Departmanlar_Rapor4_RaporAl_Click")
    End Sub

    Private Sub btn_Departmanlar_Rapor5_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Departmanlar_Rapor5_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_Departmanlar_Rapor5_Tarih1, dtp_Departmanlar_Rapor5_Tarih2, rad_Departmanlar_Rapor5_YonIc, rad_Departmanlar_Rapor5_YonDis, _
            New CheckBox() {chk_Departmanlar_Rapor5_Sehirici, chk_Departmanlar_Rapor5_Sehirlerarasi, chk_Departmanlar_Rapor5_Milletlerarasi, chk_Departmanlar_Rapor5_CepTelefonu, chk_Departmanlar_Rapor5_UcretsizServisler, chk_Departmanlar_Rapor5_ISPServisleri, chk_Departmanlar_Rapor5_MesajServisleri, chk_Departmanlar_Rapor5_TelekomServisleri}, _
            clb_Departmanlar_Rapor5_Departmanlar, "dep_main.id", "Departments")
        ' The same report, ordered by the cost of each call instead of its duration.
        ShowTopCallsReport(cmdRapor, strFilter, txt_Departmanlar_Rapor5_AramaAdedi, "sec_log1.cost", New rpt_Departmanlar_EnPahaliAramalar, "Call Report - Highest Costs", "frm_Main->btn_Departmanlar_Rapor5_RaporAl_Click")
    End Sub

    Private Sub btn_Departmanlar_Rapor6_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Departmanlar_Rapor6_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        ' The ratio report passes Nothing for the call types. The types are not filtered; each one
        ' is measured separately inside ShowRatioReport instead.
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_Departmanlar_Rapor6_Tarih1, dtp_Departmanlar_Rapor6_Tarih2, rad_Departmanlar_Rapor6_YonIc, rad_Departmanlar_Rapor6_YonDis, Nothing, _
            clb_Departmanlar_Rapor6_Departmanlar, "dep_main.id", "Departments")
        ' The unformatted template is passed on, because ShowRatioReport formats it once for each
        ' call type with a different value expression.
        ShowRatioReport(cmdRapor, strDepartmanlarRaporSQL, strFilter, New rpt_Departmanlar_AramaYonuOranRaporu, "frm_Main->btn_Departmanlar_Rapor6_RaporAl_Click")
    End Sub

    Private Sub btn_Kullanicilar_Rapor1_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kullanicilar_Rapor1_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_Kullanicilar_Rapor1_Tarih1, dtp_Kullanicilar_Rapor1_Tarih2, rad_Kullanicilar_Rapor1_YonIc, rad_Kullanicilar_Rapor1_YonDis, _
            New CheckBox() {chk_Kullanicilar_Rapor1_Sehirici, chk_Kullanicilar_Rapor1_Sehirlerarasi, chk_Kullanicilar_Rapor1_Milletlerarasi, chk_Kullanicilar_Rapor1_CepTelefonu, chk_Kullanicilar_Rapor1_UcretsizServisler, chk_Kullanicilar_Rapor1_ISPServisleri, chk_Kullanicilar_Rapor1_MesajServisleri, chk_Kullanicilar_Rapor1_TelekomServisleri}, _
            clb_Kullanicilar_Rapor1_Kullanicilar, "usr_main.id", "Users")
        ' As on the departments screen, but each row is a user, named by first and last name.
        ShowTotalsReport(cmdRapor, String.Format(strKullanicilarRaporSQL, "SUM(sec_log1.cost)", strFilter), New rpt_Kullanicilar_Ucret, "Cost Report", "frm_Main->btn_Kullanicilar_Rapor1_RaporAl_Click")
    End Sub

    Private Sub btn_Kullanicilar_Rapor2_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kullanicilar_Rapor2_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_Kullanicilar_Rapor2_Tarih1, dtp_Kullanicilar_Rapor2_Tarih2, rad_Kullanicilar_Rapor2_YonIc, rad_Kullanicilar_Rapor2_YonDis, _
            New CheckBox() {chk_Kullanicilar_Rapor2_Sehirici, chk_Kullanicilar_Rapor2_Sehirlerarasi, chk_Kullanicilar_Rapor2_Milletlerarasi, chk_Kullanicilar_Rapor2_CepTelefonu, chk_Kullanicilar_Rapor2_UcretsizServisler, chk_Kullanicilar_Rapor2_ISPServisleri, chk_Kullanicilar_Rapor2_MesajServisleri, chk_Kullanicilar_Rapor2_TelekomServisleri}, _
            clb_Kullanicilar_Rapor2_Kullanicilar, "usr_main.id", "Users")
        ShowTotalsReport(cmdRapor, String.Format(strKullanicilarRaporSQL, "SUM(" & strSQLTimeToSecPart & ")", strFilter), New rpt_Kullanicilar_Sure, "Duration Report", "frm_Main->btn_Kullanicilar_Rapor2_RaporAl_Click")
    End Sub

    Private Sub btn_Kullanicilar_Rapor4_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kullanicilar_Rapor4_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_Kullanicilar_Rapor4_Tarih1, dtp_Kullanicilar_Rapor4_Tarih2, rad_Kullanicilar_Rapor4_YonIc, rad_Kullanicilar_Rapor4_YonDis, Nothing, _
            clb_Kullanicilar_Rapor4_Kullanicilar, "usr_main.id", "Users")
        ' The users' ratio report. As on the departments screen, no call type filter is applied.
        ShowRatioReport(cmdRapor, strKullanicilarRaporSQL, strFilter, New rpt_Kullanicilar_AramaYonuOranRaporu, "frm_Main->btn_Kullanicilar_Rapor4_RaporAl_Click")
    End Sub

    Private Sub btn_Dahililer_Rapor1_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Dahililer_Rapor1_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_Dahililer_Rapor1_Tarih1, dtp_Dahililer_Rapor1_Tarih2, rad_Dahililer_Rapor1_YonIc, rad_Dahililer_Rapor1_YonDis, _
            New CheckBox() {chk_Dahililer_Rapor1_Sehirici, chk_Dahililer_Rapor1_Sehirlerarasi, chk_Dahililer_Rapor1_Milletlerarasi, chk_Dahililer_Rapor1_CepTelefonu, chk_Dahililer_Rapor1_UcretsizServisler, chk_Dahililer_Rapor1_ISPServisleri, chk_Dahililer_Rapor1_MesajServisleri, chk_Dahililer_Rapor1_TelekomServisleri}, _
            clb_Dahililer_Rapor1_Dahililer, "int_main.id", "Extensions")
        ' Extension rows carry only the extension number as their name.
        ShowTotalsReport(cmdRapor, String.Format(strDahililerRaporSQL, "SUM(sec_log1.cost)", strFilter), New rpt_Dahililer_Ucret, "Cost Report", "frm_Main->btn_Dahililer_Rapor1_RaporAl_Click")
    End Sub

    Private Sub btn_Dahililer_Rapor2_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Dahililer_Rapor2_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_Dahililer_Rapor2_Tarih1, dtp_Dahililer_Rapor2_Tarih2, rad_Dahililer_Rapor2_YonIc, rad_Dahililer_Rapor2_YonDis, _
            New CheckBox() {chk_Dahililer_Rapor2_Sehirici, chk_Dahililer_Rapor2_Sehirlerarasi, chk_Dahililer_Rapor2_Milletlerarasi, chk_Dahililer_Rapor2_CepTelefonu, chk_Dahililer_Rapor2_UcretsizServisler, chk_Dahililer_Rapor2_ISPServisleri, chk_Dahililer_Rapor2_MesajServisleri, chk_Dahililer_Rapor2_TelekomServisleri}, _
            clb_Dahililer_Rapor2_Dahililer, "int_main.id", "Extensions")
        ShowTotalsReport(cmdRapor, String.Format(strDahililerRaporSQL, "SUM(" & strSQLTimeToSecPart & ")", strFilter), New rpt_Dahililer_Sure, "Duration Report", "frm_Main->btn_Dahililer_Rapor2_RaporAl_Click")
    End Sub

    Private Sub btn_Dahililer_Rapor4_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Dahililer_Rapor4_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_Dahililer_Rapor4_Tarih1, dtp_Dahililer_Rapor4_Tarih2, rad_Dahililer_Rapor4_YonIc, rad_Dahililer_Rapor4_YonDis, Nothing, _
            clb_Dahililer_Rapor4_Dahililer, "int_main.id", "Extensions")
        ' For extensions, each call belongs to exactly one row through its extension number, so
        ' the percentages of an extension come from its own calls only.
        ShowRatioReport(cmdRapor, strDahililerRaporSQL, strFilter, New rpt_Dahililer_AramaYonuOranRaporu, "frm_Main->btn_Dahililer_Rapor4_RaporAl_Click")
    End Sub

    Private Sub btn_KullaniciKodlari_Rapor1_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_KullaniciKodlari_Rapor1_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_KullaniciKodlari_Rapor1_Tarih1, dtp_KullaniciKodlari_Rapor1_Tarih2, rad_KullaniciKodlari_Rapor1_YonIc, rad_KullaniciKodlari_Rapor1_YonDis, _
            New CheckBox() {chk_KullaniciKodlari_Rapor1_Sehirici, chk_KullaniciKodlari_Rapor1_Sehirlerarasi, chk_KullaniciKodlari_Rapor1_Milletlerarasi, chk_KullaniciKodlari_Rapor1_CepTelefonu, chk_KullaniciKodlari_Rapor1_UcretsizServisler, chk_KullaniciKodlari_Rapor1_ISPServisleri, chk_KullaniciKodlari_Rapor1_MesajServisleri, chk_KullaniciKodlari_Rapor1_TelekomServisleri}, _
            clb_KullaniciKodlari_Rapor1_KullaniciKodlari, "acc_main.id", "Account Codes")
        ' Account code rows group the calls by the code entered with them.
        ShowTotalsReport(cmdRapor, String.Format(strKullaniciKodlariRaporSQL, "SUM(sec_log1.cost)", strFilter), New rpt_KullaniciKodlari_Ucret, "Cost Report", "frm_Main->btn_KullaniciKodlari_Rapor1_RaporAl_Click")
    End Sub

    Private Sub btn_KullaniciKodlari_Rapor2_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_KullaniciKodlari_Rapor2_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_KullaniciKodlari_Rapor2_Tarih1, dtp_KullaniciKodlari_Rapor2_Tarih2, rad_KullaniciKodlari_Rapor2_YonIc, rad_KullaniciKodlari_Rapor2_YonDis, _
            New CheckBox() {chk_KullaniciKodlari_Rapor2_Sehirici, chk_KullaniciKodlari_Rapor2_Sehirlerarasi, chk_KullaniciKodlari_Rapor2_Milletlerarasi, chk_KullaniciKodlari_Rapor2_CepTelefonu, chk_KullaniciKodlari_Rapor2_UcretsizServisler, chk_KullaniciKodlari_Rapor2_ISPServisleri, chk_KullaniciKodlari_Rapor2_MesajServisleri, chk_KullaniciKodlari_Rapor2_TelekomServisleri}, _
            clb_KullaniciKodlari_Rapor2_KullaniciKodlari, "acc_main.id", "Account Codes")
        ShowTotalsReport(cmdRapor, String.Format(strKullaniciKodlariRaporSQL, "SUM(" & strSQLTimeToSecPart & ")", strFilter), New rpt_KullaniciKodlari_Sure, "Duration Report", "frm_Main->btn_KullaniciKodlari_Rapor2_RaporAl_Click")
    End Sub

    Private Sub btn_KullaniciKodlari_Rapor4_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_KullaniciKodlari_Rapor4_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_KullaniciKodlari_Rapor4_Tarih1, dtp_KullaniciKodlari_Rapor4_Tarih2, rad_KullaniciKodlari_Rapor4_YonIc, rad_KullaniciKodlari_Rapor4_YonDis, Nothing, _
            clb_KullaniciKodlari_Rapor4_KullaniciKodlari, "acc_main.id", "Account Codes")
        ' The account codes' ratio report, built the same way as the other screens' ratio reports.
        ShowRatioReport(cmdRapor, strKullaniciKodlariRaporSQL, strFilter, New rpt_KullaniciKodlari_AramaYonuOranRaporu, "frm_Main->btn_KullaniciKodlari_Rapor4_RaporAl_Click")
    End Sub

    Private Sub btn_Hatlar_Rapor1_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Hatlar_Rapor1_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_Hatlar_Rapor1_Tarih1, dtp_Hatlar_Rapor1_Tarih2, rad_Hatlar_Rapor1_YonIc, rad_Hatlar_Rapor1_YonDis, _
            New CheckBox() {chk_Hatlar_Rapor1_Sehirici, chk_Hatlar_Rapor1_Sehirlerarasi, chk_Hatlar_Rapor1_Milletlerarasi, chk_Hatlar_Rapor1_CepTelefonu, chk_Hatlar_Rapor1_UcretsizServisler, chk_Hatlar_Rapor1_ISPServisleri, chk_Hatlar_Rapor1_MesajServisleri, chk_Hatlar_Rapor1_TelekomServisleri}, _
            clb_Hatlar_Rapor1_Hatlar, "tnk_main.id", "Lines")
        ' Line rows carry the trunk as the name and tnk_name as the second name.
        ShowTotalsReport(cmdRapor, String.Format(strHatlarRaporSQL, "SUM(sec_log1.cost)", strFilter), New rpt_Hatlar_Ucret, "Cost Report", "frm_Main->btn_Hatlar_Rapor1_RaporAl_Click")
    End Sub

    Private Sub btn_Hatlar_Rapor2_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Hatlar_Rapor2_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_Hatlar_Rapor2_Tarih1, dtp_Hatlar_Rapor2_Tarih2, rad_Hatlar_Rapor2_YonIc, rad_Hatlar_Rapor2_YonDis, _
            New CheckBox() {chk_Hatlar_Rapor2_Sehirici, chk_Hatlar_Rapor2_Sehirlerarasi, chk_Hatlar_Rapor2_Milletlerarasi, chk_Hatlar_Rapor2_CepTelefonu, chk_Hatlar_Rapor2_UcretsizServisler, chk_Hatlar_Rapor2_ISPServisleri, chk_Hatlar_Rapor2_MesajServisleri, chk_Hatlar_Rapor2_TelekomServisleri}, _
            clb_Hatlar_Rapor2_Hatlar, "tnk_main.id", "Lines")
        ShowTotalsReport(cmdRapor, String.Format(strHatlarRaporSQL, "SUM(" & strSQLTimeToSecPart & ")", strFilter), New rpt_Hatlar_Sure, "Duration Report", "frm_Main->btn_Hatlar_Rapor2_RaporAl_Click")
    End Sub

    Private Sub btn_Hatlar_Rapor4_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Hatlar_Rapor4_RaporAl.Click
        Dim cmdRapor As New OdbcCommand("", oc1)
        Dim strFilter As String = SetReportSelections(cmdRapor, dtp_Hatlar_Rapor4_Tarih1, dtp_Hatlar_Rapor4_Tarih2, rad_Hatlar_Rapor4_YonIc, rad_Hatlar_Rapor4_YonDis, Nothing, _
            clb_Hatlar_Rapor4_Hatlar, "tnk_main.id", "Lines")
        ' The lines' ratio report, built the same way as the other screens' ratio reports.
        ShowRatioReport(cmdRapor, strHatlarRaporSQL, strFilter, New rpt_Hatlar_AramaYonuOranRaporu, "frm_Main->btn_Hatlar_Rapor4_RaporAl_Click")
    End Sub

    ''' <summary>
    ''' Reads a report panel: the date interval, the call direction, the ticked call types (chkTipler
    ''' in GetDirectionSQL's order, Nothing where the panel has none) and the ticked items of
    ''' clbListe, whose ids are in strIDColumn. Sets them as the criteria text of the report and as
    ''' the parameters of cmdRapor, and returns the conditions that continue its WHERE clause.
    ''' </summary>
    Private Function SetReportSelections(ByVal cmdRapor As OdbcCommand, ByVal dtpTarih1 As DateTimePicker, ByVal dtpTarih2 As DateTimePicker, ByVal radYonIc As RadioButton, ByVal radYonDis As RadioButton, ByVal chkTipler() As CheckBox, ByVal clbListe As CheckedListBox, ByVal strIDColumn As String, ByVal strListeKey As String) As String
        ' GenelRaporSecimleri adds one value to this list for each '?' it writes into its
        ' conditions, in the same order.
        Dim lstDegerler As New List(Of Object)
        ' The conditions are prefixed with AND because every template already has join conditions
        ' in its WHERE clause.
        Dim strFilter As String = " AND " & GenelRaporSecimleri(dtpTarih1, dtpTarih2, radYonIc, radYonDis, chkTipler, lstDegerler)
        Dim strIDler As String = ""
        Dim strIsimler As String = ""
        Dim i As Integer

        For Each objDeger As Object In lstDegerler
            ' These values are added before the ids because their conditions come first in
            ' strFilter. ODBC binds '?' by position, not by parameter name.
            cmdRapor.Parameters.Add(New OdbcParameter("", objDeger))
        Next
        For i = 0 To clbListe.CheckedItems.Count - 1
            strIDler &= ", ?"
            ' Each ticked item adds one '?' and one integer parameter from its ItemData. The "@ID"
            ' names are only labels; the order of adding is what matters. For example, ticking ids
            ' 3 and 7 makes strIDler ", ?, ?".
            cmdRapor.Parameters.Add(New OdbcParameter("@ID" & i, CInt(CType(clbListe.CheckedItems(i), clsItemData).ItemData)))
            strIsimler &= ", " & CType(clbListe.CheckedItems(i), clsItemData).Name
        Next
        ' With nothing ticked the report comes out empty.
        If strIDler.Length = 0 Then
            ' This keeps the statement valid, because an empty "IN ()" would be a syntax error.
            strFilter &= " AND 1=0"
            ' The criteria text shows the translated "-None-" instead of an empty list of names.
            strIsimler = myDictionary("-None-")
        Else
            ' Substring(2) drops the leading ", ". In the example above, this gives " AND
            ' dep_main.id IN (?, ?)".
            strFilter &= " AND " & strIDColumn & " IN (" & strIDler.Substring(2) & ")"
            strIsimler = strIsimler.Substring(2)
        End If
        ' The criteria text is appended as a chain of " & Chr(13) & '...'" pieces, so each
        ' criterion lands on its own line. Single quotes in names are doubled because each name
        ' sits inside a '...' literal, and an apostrophe in a name would otherwise end that
        ' literal early.
        strRaporKriterleri &= " & Chr(13) & '" & myDictionary(strListeKey) & ": " & strIsimler.Replace("'", "''") & "'"

        Return strFilter
    End Function

    ''' <summary>
    ''' Fills report_table1 with the rows of strSQL, one for each ticked item with calls, and opens
    ''' the report.
    ''' </summary>
    Private Sub ShowTotalsReport(ByVal cmdRapor As OdbcCommand, ByVal strSQL As String, ByVal rptRapor As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal strBaslikKey As String, ByVal strPlace As String)
        ' The wait cursor is set here and reset at the end, whether or not the report opened.
        Me.Cursor = Cursors.WaitCursor
        ' The table is cleared first so that no rows from an earlier report remain. AndAlso skips
        ' the fill if clearing failed. The report opens only when both steps returned True, and
        ' each failure has already been logged and shown by ExecuteReportCommand.
        If ClearReportTable("report_table1", strPlace) AndAlso FillReportTable1(cmdRapor, strSQL, Nothing, strPlace) Then
            ShowReport(rptRapor, strBaslikKey)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Fills report_table1 with each ticked item's call types: fld1 the item, fld2 the call type,
    ''' fld3 the percentage of the item's calls that are of that type, and opens the report.
    ''' </summary>
    Private Sub ShowRatioReport(ByVal cmdRapor As OdbcCommand, ByVal strSQL As String, ByVal strFilter As String, ByVal rptRapor As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal strPlace As String)
        Dim blnBasarili As Boolean
        Dim strTipSQL As String
        Dim intTip As Integer

        Me.Cursor = Cursors.WaitCursor
        ' Clearing happens once, before the loop. Each call type then appends its own rows, so the
        ' table ends up with one row per item and type.
        blnBasarili = ClearReportTable("report_table1", strPlace)
        For intTip = 0 To strGenelAramaTipleri.Length - 1
            ' A call type without patterns has no calls and no rows.
            strTipSQL = GetDirectionSQL(intTip)
            If blnBasarili And strTipSQL.Length > 0 Then
                ' The first four characters of the type's conditions are dropped so that the rest
                ' fits inside CASE WHEN (...). The value is the share of an item's filtered calls
                ' that match the type. For example, 10 matching calls out of 40 give 10 * 100.0 /
                ' 40 = 25.0. COUNT(*) is at least 1 for every grouped row. The translated type
                ' name becomes fld2.
                blnBasarili = FillReportTable1(cmdRapor, String.Format(strSQL, "SUM(CASE WHEN (" & strTipSQL.Substring(4) & ") THEN 1 ELSE 0 END) * 100.0 / COUNT(*)", strFilter), myDictionary(strGenelAramaTipleri(intTip)), strPlace)
            End If
        Next
        ' After any failed pass, blnBasarili stays False, so the remaining types are skipped and
        ' no report opens.
        If blnBasarili Then ShowReport(rptRapor, "Call Ratios By Call Type")
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Fills report_table4 with the first calls of each ticked department, the highest by
    ''' strOrderSQL, as many as txtAdet says, and opens the report. The department is the name of
    ''' its calls.
    ''' </summary>
    Private Sub ShowTopCallsReport(ByVal cmdRapor As OdbcCommand, ByVal strFilter As String, ByVal txtAdet As TextBox, ByVal strOrderSQL As String, ByVal rptRapor As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal strBaslikKey As String, ByVal strPlace As String)
        Dim rdrRapor As OdbcDataReader
        Dim cmdInsert As OdbcCommand
        ' Val reads the leading number of the text. "12abc" gives 12. Text with no number gives 0,
        ' which inserts no rows but still opens an empty report. The Double result is rounded when
        ' stored into the Integer.
        Dim intAdet As Integer = Val(txtAdet.Text)
        Dim intSayac As Integer = 0
        ' Starting at -1 makes the first row begin a new department, as long as no department id
        ' is -1.
        Dim lngDepartmanID As Long = -1
        Dim blnBasarili As Boolean

        ' The count is added to the criteria before the query runs, with the value actually used
        ' after Val.
        strRaporKriterleri &= " & Chr(13) & '" & myDictionary("Number of Calls") & ": " & intAdet & "'"

        Me.Cursor = Cursors.WaitCursor
        blnBasarili = ClearReportTable("report_table4", strPlace)
        If blnBasarili Then
            ' All matching calls are fetched, sorted by department and then by strOrderSQL from
            ' the highest down. The per-department limit is applied while reading. strFilter
            ' continues the WHERE clause of strDepartmanlarFromSQL, and the column positions here
            ' are the indexes read below.
            cmdRapor.CommandText = "SELECT dep_main.id, dep_main.department, sec_log1.internal, sec_log1.calldatetime, sec_log1.callduration, sec_log1.direction, sec_log1.trunk, sec_log1.phonenumber, sec_log1.cost, sec_log1.accountcode" & _
                strDepartmanlarFromSQL & strFilter & " ORDER BY dep_main.id, " & strOrderSQL & " DESC"
            ' The inserts go through oc3 while this reader keeps oc1 busy until it is closed.
            rdrRapor = cmdRapor.ExecuteReader()
            Do While blnBasarili And rdrRapor.Read
                ' The rows come department by department, each one's highest first.
                If rdrRapor(0) <> lngDepartmanID Then
                    ' rdrRapor(0) is compared with the Long through late binding.
                    lngDepartmanID = rdrRapor(0)
                    intSayac = 0
                End If
                intSayac += 1
                ' With intAdet = 3, a department's first three rows are inserted. Its fourth and
                ' later rows are read but skipped, until the id changes and intSayac starts again
                ' at 0.
                If intSayac <= intAdet Then
                    cmdInsert = New OdbcCommand("INSERT INTO report_table4 (name, internal, calldate, calltime, callduration, direction, trunk, phonenumber, cost, accountcode) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", oc3)
                    cmdInsert.Parameters.Add(New OdbcParameter("@name", rdrRapor(1)))
                    cmdInsert.Parameters.Add(New OdbcParameter("@internal", rdrRapor(2)))
                    ' CDate has to parse calldatetime as returned by the driver. The date and the
                    ' time go into separate text columns.
                    cmdInsert.Parameters.Add(New OdbcParameter("@calldate", Format(CDate(rdrRapor(3)), "yyyy-MM-dd")))
                    cmdInsert.Parameters.Add(New OdbcParameter("@calltime", Format(CDate(rdrRapor(3)), "HH:mm:ss")))
                    cmdInsert.Parameters.Add(New OdbcParameter("@callduration", rdrRapor(4)))
                    cmdInsert.Parameters.Add(New OdbcParameter("@direction", rdrRapor(5)))
                    cmdInsert.Parameters.Add(New OdbcParameter("@trunk", rdrRapor(6)))
                    cmdInsert.Parameters.Add(New OdbcParameter("@phonenumber", rdrRapor(7)))
                    cmdInsert.Parameters.Add(New OdbcParameter("@cost", rdrRapor(8)))
                    cmdInsert.Parameters.Add(New OdbcParameter("@accountcode", rdrRapor(9)))
                    ' The first failed insert ends the loop, and the report is not shown.
                    blnBasarili = ExecuteReportCommand(cmdInsert, "An Error Occured While Inserting A Record", strPlace)
                End If
            Loop
            ' The reader is closed before the report opens, which frees oc1.
            rdrRapor.Close()
        End If
        If blnBasarili Then ShowReport(rptRapor, strBaslikKey)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Writes the rows of strSQL (id, name, second name, value) into report_table1: fld1 and fld2
    ''' the names, or with strCallType the names together and the call type; fld3 the value; fld4
    ''' the id.
    ''' </summary>
    Private Function FillReportTable1(ByVal cmdRapor As OdbcCommand, ByVal strSQL As String, ByVal strCallType As String, ByVal strPlace As String) As Boolean
        Dim rdrRapor As OdbcDataReader
        Dim cmdInsert As OdbcCommand
        Dim blnBasarili As Boolean = True

        ' Only the text is replaced. The parameters added by SetReportSelections stay, which lets
        ' ShowRatioReport run this once per call type with the same command.
        cmdRapor.CommandText = strSQL
        rdrRapor = cmdRapor.ExecuteReader()
        ' The loop ends at the first failed insert, and its False is returned to the caller.
        Do While blnBasarili And rdrRapor.Read
            cmdInsert = New OdbcCommand("INSERT INTO report_table1 (fld1, fld2, fld3, fld4) VALUES (?, ?, ?, ?)", oc3)
            If strCallType Is Nothing Then
                ' Appending "" turns a DBNull name into an empty string, for example the '' second
                ' name of departments, extensions and account codes.
                cmdInsert.Parameters.Add(New OdbcParameter("@fld1", rdrRapor(1) & ""))
                cmdInsert.Parameters.Add(New OdbcParameter("@fld2", rdrRapor(2) & ""))
            Else
                ' In the ratio reports, both names are joined in fld1. Trim removes the trailing
                ' space when the second name is ''. A department "Sales" with '' gives "Sales".
                cmdInsert.Parameters.Add(New OdbcParameter("@fld1", Trim(rdrRapor(1) & " " & rdrRapor(2))))
                cmdInsert.Parameters.Add(New OdbcParameter("@fld2", strCallType))
            End If
            cmdInsert.Parameters.Add(New OdbcParameter("@fld3", rdrRapor(3)))
            ' fld4 keeps the item's id, taken from column 0 of every template.
            cmdInsert.Parameters.Add(New OdbcParameter("@fld4", rdrRapor(0)))
            blnBasarili = ExecuteReportCommand(cmdInsert, "An Error Occured While Inserting A Record", strPlace)
        Loop
        rdrRapor.Close()
        ' A query with no rows still returns True, so the report opens empty.
        Return blnBasarili
    End Function

    ''' <summary>
    ''' Empties a report work table before it is filled; TRUNCATE TABLE has no SQLite form.
    ''' </summary>
    Private Function ClearReportTable(ByVal strTable As String, ByVal strPlace As String) As Boolean
        ' Clearing goes through oc3, the same connection used for the inserts into the work
        ' tables. A False result stops every caller before it fills anything.
        Return ExecuteReportCommand(New OdbcCommand(IIf(cfgDatabaseType = DatabaseType.SQLite, "DELETE FROM ", "TRUNCATE TABLE ") & strTable, oc3), "An Error Occured While Deleting A Record", strPlace)
    End Function

    ''' <summary>
    ''' Runs a statement on a report work table; an error is logged and shown with the message
    ''' strMessageKey, and gives False.
    ''' </summary>
    Private Function ExecuteReportCommand(ByVal cmdRapor As OdbcCommand, ByVal strMessageKey As String, ByVal strPlace As String) As Boolean
        Try
            ' This is used for both the clearing and the inserts. Its Boolean result is what lets
            ' the callers' loops stop at the first error.
            cmdRapor.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            ' The error is logged under the caller's strPlace before the translated message box
            ' appears.
            ErrorHandler(ex, strPlace)
            MessageBox.Show(myDictionary(strMessageKey) & vbCrLf & vbCrLf & myDictionary("Error Message:") & vbCrLf & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    Private Sub ShowReport(ByVal rptRapor As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal strBaslikKey As String)
        Dim fRaporGoster As New frm_Rapor

        ' The report and its translated title are handed over through the fields rptGlobalReport
        ' and strRaporBasligi, not as arguments. They are set before Show, so frm_Rapor can find
        ' them when it opens.
        rptGlobalReport = rptRapor
        strRaporBasligi = myDictionary(strBaslikKey)
        Me.Cursor = Cursors.Default
        ' Show does not wait for the report window to close. The main form stays usable, and
        ' opening another report overwrites both fields.
        fRaporGoster.Show()
    End Sub

#End Region

#Region "Select All / Clear links of the report lists"

    Private Sub llb_Dahililer_Rapor4_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Dahililer_Rapor4_TumunuSec.LinkClicked
        ' The Select All links pass True and the Clear links pass False for their own panel's
        ' list. What stays ticked decides the IN list, or the empty report, built in
        ' SetReportSelections.
        CListBox_SelectUnselectAll(clb_Dahililer_Rapor4_Dahililer, True)
    End Sub
    Private Sub llb_Dahililer_Rapor4_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Dahililer_Rapor4_Temizle.LinkClicked
        CListBox_SelectUnselectAll(clb_Dahililer_Rapor4_Dahililer, False)
    End Sub

    Private Sub llb_Hatlar_Rapor1_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Hatlar_Rapor1_TumunuSec.LinkClicked
        ' The lines' report panels each have their own list, so each panel has its own pair of
        ' links.
        CListBox_SelectUnselectAll(clb_Hatlar_Rapor1_Hatlar, True)
    End Sub
    Private Sub llb_Hatlar_Rapor1_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Hatlar_Rapor1_Temizle.LinkClicked
        CListBox_SelectUnselectAll(clb_Hatlar_Rapor1_Hatlar, False)
    End Sub
    Private Sub llb_Hatlar_Rapor2_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Hatlar_Rapor2_TumunuSec.LinkClicked
        CListBox_SelectUnselectAll(clb_Hatlar_Rapor2_Hatlar, True)
    End Sub
    Private Sub llb_Hatlar_Rapor2_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Hatlar_Rapor2_Temizle.LinkClicked
        CListBox_SelectUnselectAll(clb_Hatlar_Rapor2_Hatlar, False)
    End Sub
    Private Sub llb_Hatlar_Rapor3_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Hatlar_Rapor3_TumunuSec.LinkClicked
        CListBox_SelectUnselectAll(clb_Hatlar_Rapor3_Hatlar, True)
    End Sub
    Private Sub llb_Hatlar_Rapor3_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Hatlar_Rapor3_Temizle.LinkClicked
        CListBox_SelectUnselectAll(clb_Hatlar_Rapor3_Hatlar, False)
    End Sub
    Private Sub llb_Hatlar_Rapor4_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Hatlar_Rapor4_TumunuSec.LinkClicked
        CListBox_SelectUnselectAll(clb_Hatlar_Rapor4_Hatlar, True)
    End Sub
    Private Sub llb_Hatlar_Rapor4_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Hatlar_Rapor4_Temizle.LinkClicked
        CListBox_SelectUnselectAll(clb_Hatlar_Rapor4_Hatlar, False)
    End Sub

    Private Sub llb_KullaniciKodlari_Rapor1_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_KullaniciKodlari_Rapor1_TumunuSec.LinkClicked
        ' The account codes' panels follow the same pattern: one pair of links per report list.
        CListBox_SelectUnselectAll(clb_KullaniciKodlari_Rapor1_KullaniciKodlari, True)
    End Sub
    Private Sub llb_KullaniciKodlari_Rapor1_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_KullaniciKodlari_Rapor1_Temizle.LinkClicked
        CListBox_SelectUnselectAll(clb_KullaniciKodlari_Rapor1_KullaniciKodlari, False)
    End Sub
    Private Sub llb_KullaniciKodlari_Rapor2_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_KullaniciKodlari_Rapor2_TumunuSec.LinkClicked
        CListBox_SelectUnselectAll(clb_KullaniciKodlari_Rapor2_KullaniciKodlari, True)
    End Sub
    Private Sub llb_KullaniciKodlari_Rapor2_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_KullaniciKodlari_Rapor2_Temizle.LinkClicked
        CListBox_SelectUnselectAll(clb_KullaniciKodlari_Rapor2_KullaniciKodlari, False)
    End Sub
    Private Sub llb_KullaniciKodlari_Rapor3_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_KullaniciKodlari_Rapor3_TumunuSec.LinkClicked
        CListBox_SelectUnselectAll(clb_KullaniciKodlari_Rapor3_KullaniciKodlari, True)
    End Sub
    Private Sub llb_KullaniciKodlari_Rapor3_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_KullaniciKodlari_Rapor3_Temizle.LinkClicked
        CListBox_SelectUnselectAll(clb_KullaniciKodlari_Rapor3_KullaniciKodlari, False)
    End Sub
    Private Sub llb_KullaniciKodlari_Rapor4_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_KullaniciKodlari_Rapor4_TumunuSec.LinkClicked
        ' This list feeds the account codes' ratio report. With every item cleared, that report
        ' comes out empty.
        CListBox_SelectUnselectAll(clb_KullaniciKodlari_Rapor4_KullaniciKodlari, True)
    End Sub
    Private Sub llb_KullaniciKodlari_Rapor4_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_KullaniciKodlari_Rapor4_Temizle.LinkClicked
        CListBox_SelectUnselectAll(clb_KullaniciKodlari_Rapor4_KullaniciKodlari, False)
    End Sub

#End Region

End Class
