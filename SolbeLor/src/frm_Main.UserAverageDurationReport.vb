' Builds the per-user average call duration report for the chosen date range, call direction, call
' types and checked users, then opens the report form. A first query lists each user's distinct
' calendar days that have matching calls, and the loop counts those days per user into parallel
' arrays. A second query sums each user's call duration and writes one row per user into
' report_table1 on connection oc3. Each user's sum is then divided by that user's day count, so
' fld3 ends up as average duration per active day. Any failure in the delete, insert or update
' steps jumps to Cikis_Gec, which restores the cursor.
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.Windows
Imports Microsoft.Data.Odbc

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    Private Sub btn_Kullanicilar_Rapor3_RaporAl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Kullanicilar_Rapor3_RaporAl.Click

        Dim frm_Rapor_ As New frm_Rapor
        Dim dtmBaslamaTarihi As Date
        Dim dtmBitisTarihi As Date
        Dim sqlCmd As OdbcCommand
        Dim sdrDB1 As OdbcDataReader
        Dim strSQL As String

        Dim strCallDirections As String
        Dim strCallDirectionsSelectedDesc As String

        Dim strCallDirectionFilter As String
        Dim strCallTypeFilter As String
        Dim strCallUsersFilter As String
        Dim strUsersSelectedDesc As String

        strCallTypeFilter = ""
        strCallDirectionFilter = ""
        strCallUsersFilter = ""
        strCallDirectionsSelectedDesc = ""
        strCallDirections = ""
        strUsersSelectedDesc = ""

        Dim lngReflib As Integer

        Dim lngBaslamaTarihiGun As Integer
        Dim lngBaslamaTarihiAy As Integer
        Dim lngBaslamaTarihiYil As Integer

        Dim lngBitisTarihiGun As Integer
        Dim lngBitisTarihiAy As Integer
        Dim lngBitisTarihiYil As Integer

        ' Parallel arrays indexed by intKullanicilarSirasi: slot i holds a user id and that user's
        ' count of distinct call days. They start with upper bound 1000 and grow in the read loop.
        Dim intKullanicilar(1000) As Integer
        Dim intKullanicilarKayitSayisi(1000) As Integer
        Dim intKullanicilarSirasi As Integer

        Dim indexcount As Integer

        ' Both start at -1, so no slot is in use yet and the first row's user id always counts as
        ' a new user, given that ids are not -1.
        intKullanicilarSirasi = -1
        lngReflib = -1

        'CrystalReport alanları ve hata durumunda rapor girmek için alınan ay,gün ve yıl bilgileri:

        lngBaslamaTarihiGun = dtp_Kullanicilar_Rapor3_Tarih1.Value.Day
        lngBaslamaTarihiAy = dtp_Kullanicilar_Rapor3_Tarih1.Value.Month
        lngBaslamaTarihiYil = dtp_Kullanicilar_Rapor3_Tarih1.Value.Year

        lngBitisTarihiGun = dtp_Kullanicilar_Rapor3_Tarih2.Value.Day
        lngBitisTarihiAy = dtp_Kullanicilar_Rapor3_Tarih2.Value.Month
        lngBitisTarihiYil = dtp_Kullanicilar_Rapor3_Tarih2.Value.Year

        ' If none of the three radio buttons is checked, no direction filter is applied and the
        ' direction label stays empty.
        If rad_Kullanicilar_Rapor3_YonIcdis.Checked = True Then
            strCallDirectionFilter = ""
            strCallDirections = myDictionary("Incoming+Outgoing")
        ElseIf rad_Kullanicilar_Rapor3_YonIc.Checked = True Then
            strCallDirectionFilter = " AND sec_log1.direction = 1"
            strCallDirections = myDictionary("Incoming")
        ElseIf rad_Kullanicilar_Rapor3_YonDis.Checked = True Then
            strCallDirectionFilter = " AND sec_log1.direction = 0"
            strCallDirections = myDictionary("Outgoing")
        End If

        ' Each checked call type appends its GetDirectionSQL piece and a ", "-prefixed label. The
        ' leading separators are trimmed after the last box is checked.
        If chk_Kullanicilar_Rapor3_Sehirici.Checked = True Then
            strCallTypeFilter = strCallTypeFilter & GetDirectionSQL(0)
            strCallDirectionsSelectedDesc = strCallDirectionsSelectedDesc & ", " & myDictionary("Local")
        End If
        If chk_Kullanicilar_Rapor3_Sehirlerarasi.Checked = True Then
            strCallTypeFilter = strCallTypeFilter & GetDirectionSQL(1)
            strCallDirectionsSelectedDesc = strCallDirectionsSelectedDesc & ", " & myDictionary("Long Distance")
        End If
        If chk_Kullanicilar_Rapor3_Milletlerarasi.Checked = True Then
            strCallTypeFilter = strCallTypeFilter & GetDirectionSQL(2)
            strCallDirectionsSelectedDesc = strCallDirectionsSelectedDesc & ", " & myDictionary("International")
        End If
        If chk_Kullanicilar_Rapor3_CepTelefonu.Checked = True Then
            strCallTypeFilter = strCallTypeFilter & GetDirectionSQL(3)
            strCallDirectionsSelectedDesc = strCallDirectionsSelectedDesc & ", " & myDictionary("Mobile Phone")
        End If
        If chk_Kullanicilar_Rapor3_UcretsizServisler.Checked = True Then
            strCallTypeFilter = strCallTypeFilter & GetDirectionSQL(4)
            strCallDirectionsSelectedDesc = strCallDirectionsSelectedDesc & ", " & myDictionary("Toll-Free Services")
        End If
        If chk_Kullanicilar_Rapor3_ISPServisleri.Checked = True Then
            strCallTypeFilter = strCallTypeFilter & GetDirectionSQL(5)
            strCallDirectionsSelectedDesc = strCallDirectionsSelectedDesc & ", " & myDictionary("Internet")
        End If
        If chk_Kullanicilar_Rapor3_MesajServisleri.Checked = True Then
            strCallTypeFilter = strCallTypeFilter & GetDirectionSQL(6)
            strCallDirectionsSelectedDesc = strCallDirectionsSelectedDesc & ", " & myDictionary("Information Services")
        End If
        If chk_Kullanicilar_Rapor3_TelekomServisleri.Checked = True Then
            strCallTypeFilter = strCallTypeFilter & GetDirectionSQL(7)
            strCallDirectionsSelectedDesc = strCallDirectionsSelectedDesc & ", " & myDictionary("Operator Services")
        End If

        ' No call type checked gives "1=1", which matches every call and is labelled "All".
        If strCallTypeFilter.Length = 0 Then
            strCallTypeFilter = "1=1"
            strCallDirectionsSelectedDesc = myDictionary("All")
        Else
            ' Substring(4) drops the first four characters of the joined type conditions, and
            ' Substring(2) drops the leading ", " of the label.
            strCallTypeFilter = strCallTypeFilter.Substring(4)
            strCallDirectionsSelectedDesc = strCallDirectionsSelectedDesc.Substring(2)
        End If

        ' Each checked user adds " OR usr_main.id = <ItemData>" and its name, so two checked users
        ' with ids 4 and 9 become "usr_main.id = 4 OR usr_main.id = 9" after trimming.
        For indexcount = 0 To clb_Kullanicilar_Rapor3_Kullanicilar.CheckedItems.Count - 1
            strCallUsersFilter = strCallUsersFilter & " OR usr_main.id = " & CType(clb_Kullanicilar_Rapor3_Kullanicilar.CheckedItems(indexcount), clsItemData).ItemData
            strUsersSelectedDesc = strUsersSelectedDesc & ", " & CType(clb_Kullanicilar_Rapor3_Kullanicilar.CheckedItems(indexcount), clsItemData).Name
        Next indexcount

        ' With no user checked, the filter "1=0" matches no rows, so the report comes out empty
        ' and is labelled "Hiçbiri".
        If strCallUsersFilter.Length = 0 Then
            strCallUsersFilter = "1=0"
            strUsersSelectedDesc = "Hiçbiri"
        Else
            strCallUsersFilter = strCallUsersFilter.Substring(4)
            strUsersSelectedDesc = strUsersSelectedDesc.Substring(2)
        End If

        'Bir önceki rapor için oluşturulan report_table1 tablosunun boşaltılması

        Me.Cursor = Cursors.WaitCursor

        ' report_table1 is emptied before it is filled again. SQLite has no TRUNCATE statement, so
        ' it gets DELETE instead.
        Dim sqlCmd2 As New OdbcCommand(IIf(cfgDatabaseType = DatabaseType.SQLite, "DELETE FROM report_table1", "TRUNCATE TABLE report_table1"), oc3)

        Try

            sqlCmd2.ExecuteNonQuery()

        Catch ex As Exception

            ErrorHandler(ex, "frm_Main->btn_Kullanicilar_Rapor3_RaporAl_Click")
            MessageBox.Show(myDictionary("An Error Occured While Deleting A Record") & _
            ControlChars.NewLine & ControlChars.NewLine & myDictionary("Error Message:") & _
            ControlChars.NewLine & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo Cikis_Gec

        End Try

        ' Both branches return one row per user and calendar day inside the date range. Ordering
        ' by user id keeps each user's days adjacent, which the counting loop below depends on.
        Select Case cfgDatabaseType

            Case DatabaseType.SQLite

                ' SUBSTR(calldatetime, 1, 10) keeps the "yyyy-MM-dd" part of the stored text.
                ' SQLite accepts the dt alias in GROUP BY and ORDER BY.
                sqlCmd = New OdbcCommand("SELECT usr_main.id, SUBSTR(calldatetime, 1, 10) AS dt FROM usr_main, usr_internal, int_main, sec_log1 " & _
                "WHERE usr_main.id = usr_internal.usr_id AND usr_internal.int_id = int_main.id AND int_main.internal = sec_log1.internal " & _
                "AND (" & _
                "sec_log1.calldatetime BETWEEN '" & Format(DateSerial(lngBaslamaTarihiYil, lngBaslamaTarihiAy, _
                lngBaslamaTarihiGun), "yyyy-MM-dd") & " 00:00:00' AND '" & Format(DateSerial(lngBitisTarihiYil, lngBitisTarihiAy, _
                lngBitisTarihiGun), "yyyy-MM-dd") & " 23:59:59'" & _
                ") AND (" & strCallTypeFilter & ") AND (" & strCallUsersFilter & ")" & strCallDirectionFilter & _
                " GROUP BY usr_main.id, dt ORDER BY usr_main.id, dt", oc1)

            Case DatabaseType.SQLServer

                ' Style 120 formats as "yyyy-mm-dd hh:mi:ss", and VARCHAR(10) cuts that to the
                ' date. The expression is repeated in GROUP BY and ORDER BY instead of using the
                ' dt alias.
                sqlCmd = New OdbcCommand("SELECT usr_main.id, CONVERT(VARCHAR(10), sec_log1.calldatetime, 120) AS dt FROM usr_main, usr_internal, int_main, sec_log1 " & _
                "WHERE usr_main.id = usr_internal.usr_id AND usr_internal.int_id = int_main.id AND int_main.internal = sec_log1.internal " & _
                "AND (" & _
                "sec_log1.calldatetime BETWEEN '" & Format(DateSerial(lngBaslamaTarihiYil, lngBaslamaTarihiAy, _
                lngBaslamaTarihiGun), "yyyy-MM-dd") & " 00:00:00' AND '" & Format(DateSerial(lngBitisTarihiYil, lngBitisTarihiAy, _
                lngBitisTarihiGun), "yyyy-MM-dd") & " 23:59:59'" & _
                ") AND (" & strCallTypeFilter & ") AND (" & strCallUsersFilter & ")" & strCallDirectionFilter & _
                " GROUP BY usr_main.id, CONVERT(VARCHAR(10), sec_log1.calldatetime, 120) ORDER BY usr_main.id, CONVERT(VARCHAR(10), sec_log1.calldatetime, 120)", oc1)

        End Select

        ' Each row read here is one active day of one user.
        sdrDB1 = sqlCmd.ExecuteReader()

        While sdrDB1.Read

            ' A change of user id opens a new slot with count 1, and the same id adds one more
            ' day. For example, rows (5, day1), (5, day2), (8, day1) give ids {5, 8} and counts
            ' {2, 1}.
            If sdrDB1(0) <> lngReflib Then

                lngReflib = sdrDB1(0)
                intKullanicilarSirasi = intKullanicilarSirasi + 1
                ' When the next slot passes the upper bound, both arrays are resized to twice that
                ' index, keeping their contents. For example, slot 1001 grows them to upper bound
                ' 2002.
                If intKullanicilarSirasi > UBound(intKullanicilar) Then
                    ReDim Preserve intKullanicilar(intKullanicilarSirasi * 2)
                    ReDim Preserve intKullanicilarKayitSayisi(intKullanicilarSirasi * 2)
                End If
                intKullanicilar(intKullanicilarSirasi) = lngReflib
                intKullanicilarKayitSayisi(intKullanicilarSirasi) = 1

            Else

                intKullanicilarKayitSayisi(intKullanicilarSirasi) += 1

            End If

        End While

        sdrDB1.Close()

        ' Uses the same joins and filters as the day query, so each user summed here also has a
        ' day count. The strSQLTimeToSecPart expression supplies the per-call value being summed.
        strSQL = "SELECT usr_main.id, usr_main.usr_name, usr_main.usr_lastname, SUM(" & _
        strSQLTimeToSecPart & ") AS sumduration FROM usr_main, usr_internal, int_main, sec_log1 " & _
        "WHERE usr_main.id = usr_internal.usr_id AND usr_internal.int_id = int_main.id AND int_main.internal = sec_log1.internal " & _
        "AND (" & _
        "sec_log1.calldatetime BETWEEN '" & Format(DateSerial(lngBaslamaTarihiYil, lngBaslamaTarihiAy, _
        lngBaslamaTarihiGun), "yyyy-MM-dd") & " 00:00:00' AND '" & Format(DateSerial(lngBitisTarihiYil, lngBitisTarihiAy, _
        lngBitisTarihiGun), "yyyy-MM-dd") & " 23:59:59'" & _
        ") AND (" & strCallTypeFilter & ") AND (" & strCallUsersFilter & ")" & strCallDirectionFilter & _
        " GROUP BY usr_main.id, usr_main.usr_name, usr_main.usr_lastname ORDER BY sumduration"

        sqlCmd = New OdbcCommand(strSQL, oc1)

        sdrDB1 = sqlCmd.ExecuteReader()

        While sdrDB1.Read

            ' fld1 and fld2 are the name and last name, fld3 is the summed duration and fld4 is
            ' the user id used later to match rows. Val parses the text form of the sum, reading
            ' an empty value as 0.
            sqlCmd = New OdbcCommand("INSERT INTO report_table1 (fld1, fld2, fld3, fld4) " & _
            "VALUES (?, ?, " & Val(sdrDB1(3) & Nothing) & ", " & sdrDB1(0) & ")", oc3)
            ' ODBC binds "?" markers by position, so these two Add calls must stay in the order of
            ' fld1 and fld2. The parameter names do not decide which marker they fill.
            sqlCmd.Parameters.Add("@fld1", sdrDB1(1).ToString())
            sqlCmd.Parameters.Add("@fld2", sdrDB1(2).ToString())

            Try

                sqlCmd.ExecuteNonQuery()

            Catch ex As Exception

                ErrorHandler(ex, "frm_Main->btn_Kullanicilar_Rapor3_RaporAl_Click")
                MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & _
                ControlChars.NewLine & ControlChars.NewLine & myDictionary("Error Message:") & _
                ControlChars.NewLine & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' The reader is closed before leaving, because the jump skips the Close after the
                ' loop.
                sdrDB1.Close()
                GoTo Cikis_Gec
            End Try

        End While

        sdrDB1.Close()

        'Kayıt sayısına göre bölümlerin gerçekleştirilmesi

        For indexcount = 0 To intKullanicilarSirasi

            ' Divides each user's summed duration by that user's day count. For example, 900
            ' seconds over 3 active days leaves fld3 = 300 for the row whose fld4 is that user's
            ' id.
            sqlCmd = New OdbcCommand("UPDATE report_table1 SET fld3 = fld3 / " & intKullanicilarKayitSayisi(indexcount) & " " & _
            "WHERE fld4 = " & intKullanicilar(indexcount), oc3)

            Try

                sqlCmd.ExecuteNonQuery()

            Catch ex As Exception

                ErrorHandler(ex, "frm_Main->btn_Kullanicilar_Rapor3_RaporAl_Click")
                MessageBox.Show("Veritabanında yenileme sırasında bir hata oluştu!" & _
                ControlChars.NewLine & ControlChars.NewLine & "Hata Tanımı" & _
                ControlChars.NewLine & ex.Message, "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                GoTo Cikis_Gec
            End Try

        Next indexcount


        'Aktarılan bilgileri 'Report_Table1' üzerinden Crystal Report'un oluşturulması.

        rptGlobalReport = New rpt_Genel_OrtalamaSure

        strRaporBasligi = myDictionary("Average Duration Report")

        ' The criteria text is built as a report formula: single-quoted literals joined with & and
        ' Chr(13) line breaks, starting with a "=Selections=" header line.
        strRaporKriterleri = "Chr(13) & '=" & myDictionary("Selections") & "=' & Chr(13) & "
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary("Date Interval") & ": " & Format(dtp_Kullanicilar_Rapor3_Tarih1.Value, "dd/MM/yyyy") & " - " & Format(dtp_Kullanicilar_Rapor3_Tarih2.Value, _
        "dd/MM/yyyy") & "' & Chr(13) & "
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary("Call Direction") & ": " & strCallDirections & "' & Chr(13) & "
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary("Call Type") & ": " & strCallDirectionsSelectedDesc & "' & Chr(13) & "
        ' Single quotes in user names are doubled so they cannot end the surrounding quoted
        ' literal early.
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary("Users") & ": " & strUsersSelectedDesc.Replace("'", "''") & "'"

        'arama sonuçlarının göserildiği frmRapor
        Me.Cursor = Cursors.Default

        ' The form is shown only after the report object, title and criteria have been assigned.
        frm_Rapor_.Show()

' Both the success path and every error jump end here. The cursor is reset again and the reader
' variable is released.
Cikis_Gec:

        Me.Cursor = Cursors.Default
        sdrDB1 = Nothing

    End Sub

End Class
