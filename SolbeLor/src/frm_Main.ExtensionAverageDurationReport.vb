' Builds an average-talk-time report for the checked extensions, where each extension's total call
' seconds in the chosen date range is divided by the number of distinct days it had calls. The
' form's date pickers, direction radios, call-type boxes and extension list become SQL fragments
' that are shared by both queries. report_table1 on oc3 is emptied first. A query on oc1 then
' counts active days per extension into two parallel arrays, and a second query sums durations per
' extension and inserts them. Each inserted total is then divided by its day count, and the report
' settings are set before frm_Rapor opens. Any database error jumps to FINISH and no report is
' shown.
Imports Microsoft.Data.Odbc

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region "Dahililer->Rapor3 - Dahililerin Ortalama Konusma Sureleri"

    Private Sub btn_Dahililer_Rapor3_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Dahililer_Rapor3_RaporAl.Click
        ' Created up front but shown only at the end of the success path, so error paths that jump
        ' to FINISH never display it.
        Dim fRaporGoster As New frm_Rapor

        Dim i, j, intInternalIndex, y1, y2, m1, m2, d1, d2 As Integer
        Dim cmd1 As OdbcCommand
        Dim rdrSecLog As OdbcDataReader
        Dim extSelection, strAraOzeti, strCagriYonu, strCSDahili As String
        Dim intInternalID(), intInternalDayCount() As Integer

        Dim sqlIArama1, sqlIArama2 As String
        sqlIArama1 = ""
        sqlIArama2 = ""

        extSelection = ""
        strCagriYonu = ""
        strAraOzeti = ""
        strCSDahili = ""

        ' Starts with room for 1001 extensions, indices 0 to 1000. The read loop below grows
        ' these arrays when more extensions have calls in the range.
        ReDim intInternalID(1000)
        ReDim intInternalDayCount(1000)
        ' -1 marks that no id has been read yet, so the first row always opens slot 0.
        ' intInternalIndex stays -1 when no rows match, and the UPDATE loop then does nothing.
        j = -1
        intInternalIndex = -1
        'Dizgi tarih secimleri sorgu icin
        d1 = dtp_Dahililer_Rapor3_Tarih1.Value.Day
        m1 = dtp_Dahililer_Rapor3_Tarih1.Value.Month
        y1 = dtp_Dahililer_Rapor3_Tarih1.Value.Year
        d2 = dtp_Dahililer_Rapor3_Tarih2.Value.Day
        m2 = dtp_Dahililer_Rapor3_Tarih2.Value.Month
        y2 = dtp_Dahililer_Rapor3_Tarih2.Value.Year

        'CS->Yon Secimi
        If rad_Dahililer_Rapor3_YonIcdis.Checked = True Then
            ' Both directions leave sqlIArama1 empty, so the queries get no direction filter. If
            ' no radio is checked, it stays empty as well, and strCagriYonu stays empty too. The
            ' other two values begin with " AND " because they are appended after the closing
            ' parenthesis of the extension filter.
            sqlIArama1 = ""
            strCagriYonu = myDictionary("Incoming+Outgoing")
        ElseIf rad_Dahililer_Rapor3_YonIc.Checked = True Then
            sqlIArama1 = " AND sec_log1.direction = 1"
            strCagriYonu = myDictionary("Incoming")
        ElseIf rad_Dahililer_Rapor3_YonDis.Checked = True Then
            sqlIArama1 = " AND sec_log1.direction = 0"
            strCagriYonu = myDictionary("Outgoing")
        End If
        'CS->Tur Secimi
        If chk_Dahililer_Rapor3_Sehirici.Checked = True Then
            ' Each checked type adds one fragment from GetDirectionSQL to sqlIArama2, and a ",
            ' "-prefixed label to strAraOzeti.
            sqlIArama2 = sqlIArama2 & GetDirectionSQL(0)
            strAraOzeti = strAraOzeti & ", " & myDictionary("Local")
        End If
        If chk_Dahililer_Rapor3_Sehirlerarasi.Checked = True Then
            sqlIArama2 = sqlIArama2 & GetDirectionSQL(1)
            strAraOzeti = strAraOzeti & ", " & myDictionary("Long Distance")
        End If
        If chk_Dahililer_Rapor3_Milletlerarasi.Checked = True Then
            sqlIArama2 = sqlIArama2 & GetDirectionSQL(2)
            strAraOzeti = strAraOzeti & ", " & myDictionary("International")
        End If
        If chk_Dahililer_Rapor3_CepTelefonu.Checked = True Then
            sqlIArama2 = sqlIArama2 & GetDirectionSQL(3)
            strAraOzeti = strAraOzeti & ", " & myDictionary("Mobile Phone")
        End If
        If chk_Dahililer_Rapor3_UcretsizServisler.Checked = True Then
            sqlIArama2 = sqlIArama2 & GetDirectionSQL(4)
            strAraOzeti = strAraOzeti & ", " & myDictionary("Toll-Free Services")
        End If
        If chk_Dahililer_Rapor3_ISPServisleri.Checked = True Then
            sqlIArama2 = sqlIArama2 & GetDirectionSQL(5)
            strAraOzeti = strAraOzeti & ", " & myDictionary("Internet")
        End If
        If chk_Dahililer_Rapor3_MesajServisleri.Checked = True Then
            sqlIArama2 = sqlIArama2 & GetDirectionSQL(6)
            strAraOzeti = strAraOzeti & ", " & myDictionary("Information Services")
        End If
        If chk_Dahililer_Rapor3_TelekomServisleri.Checked = True Then
            sqlIArama2 = sqlIArama2 & GetDirectionSQL(7)
            strAraOzeti = strAraOzeti & ", " & myDictionary("Operator Services")
        End If

        ' With no type checked, "1=1" keeps the "AND (...)" clause valid while filtering nothing.
        ' Otherwise the first four characters of the joined fragments and the leading ", " of the
        ' labels are cut off.
        If sqlIArama2.Length = 0 Then
            sqlIArama2 = "1=1"
            strAraOzeti = myDictionary("All")
        Else
            sqlIArama2 = sqlIArama2.Substring(4)
            strAraOzeti = strAraOzeti.Substring(2)
        End If


        'Dahili secimleri
        For i = 0 To clb_Dahililer_Rapor3_Dahililer.CheckedItems.Count - 1
            ' Each checked item adds " OR int_main.id = <ItemData>". Example: ids 3 and 5 give "
            ' OR int_main.id = 3 OR int_main.id = 5", and Substring(4) at the else branch turns
            ' this into "int_main.id = 3 OR int_main.id = 5".
            extSelection = extSelection & " OR int_main.id = " & CType(clb_Dahililer_Rapor3_Dahililer.CheckedItems(i), clsItemData).ItemData
            strCSDahili = strCSDahili & ", " & CType(clb_Dahililer_Rapor3_Dahililer.CheckedItems(i), clsItemData).Name
        Next i

        ' With nothing checked, "1=0" makes every query match no rows. The report then opens empty
        ' instead of covering all extensions.
        If extSelection.Length = 0 Then
            extSelection = "1=0"
            strCSDahili = "Hiçbiri"
        Else
            extSelection = extSelection.Substring(4)
            strCSDahili = strCSDahili.Substring(2)
        End If

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor


        'Gecici tabloyu sil
        cmd1 = New OdbcCommand(IIf(cfgDatabaseType = DatabaseType.SQLite, "DELETE FROM report_table1", "TRUNCATE TABLE report_table1"), oc3)
        ' report_table1 is cleared so that only this run's rows feed the report. SQLite has no
        ' TRUNCATE statement, so DELETE is used there.
        Try
            cmd1.ExecuteNonQuery()
        Catch ex As System.Exception
            ErrorHandler(ex, "frm_Main->btn_Dahililer_Rapor3_RaporAl_Click")
            MessageBox.Show(myDictionary("An Error Occured While Deleting A Record") & vbCrLf & vbCrLf & myDictionary("Error Message:") & vbCrLf & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo FINISH
        End Try

        ' Both branches reduce calldatetime to its "yyyy-MM-dd" day as dt, using the first 10
        ' characters in SQLite and CONVERT style 120 in SQL Server. Grouping by id and dt returns
        ' one row per extension per active day. The BETWEEN bounds run from 00:00:00 on the first
        ' date to 23:59:59 on the last, so both end days are included.
        Select Case cfgDatabaseType
            Case DatabaseType.SQLite
                cmd1 = New OdbcCommand("SELECT int_main.id, SUBSTR(calldatetime, 1, 10) AS dt FROM int_main, sec_log1 " + _
                "WHERE int_main.internal = sec_log1.internal AND (sec_log1.calldatetime BETWEEN '" & _
                Format(DateSerial(y1, m1, d1), "yyyy-MM-dd") & " 00:00:00' AND '" & _
                Format(DateSerial(y2, m2, d2), "yyyy-MM-dd") & " 23:59:59') AND (" & _
                sqlIArama2 & ") AND (" & _
                extSelection & ")" & _
                sqlIArama1 & _
                " GROUP BY int_main.id, dt ORDER BY int_main.id, dt", oc1)
            Case DatabaseType.SQLServer
                cmd1 = New OdbcCommand("SELECT int_main.id, CONVERT(VARCHAR(10), sec_log1.calldatetime, 120) AS dt FROM int_main, sec_log1 " + _
                    "WHERE int_main.internal = sec_log1.internal AND (sec_log1.calldatetime BETWEEN '" & _
                    Format(DateSerial(y1, m1, d1), "yyyy-MM-dd") & " 00:00:00' AND '" & _
                    Format(DateSerial(y2, m2, d2), "yyyy-MM-dd") & " 23:59:59') AND (" & _
                    sqlIArama2 & ") AND (" & _
                    extSelection & ")" & _
                    sqlIArama1 & _
                    " GROUP BY int_main.id, CONVERT(VARCHAR(10), sec_log1.calldatetime, 120) ORDER BY int_main.id, CONVERT(VARCHAR(10), sec_log1.calldatetime, 120)", oc1)
        End Select

        ' The reader holds oc1 while the later inserts and updates go to oc3.
        rdrSecLog = cmd1.ExecuteReader()

        Do While rdrSecLog.Read()
            ' Rows arrive sorted by int_main.id, so each extension's rows are contiguous and a
            ' change of id starts a new slot. Each row is one distinct day, so intInternalDayCount
            ' ends up as the count of active days. Example: id 7 with calls on 3 different days
            ' gives intInternalID(k) = 7 and intInternalDayCount(k) = 3.
            If rdrSecLog(0) <> j Then
                j = rdrSecLog(0)
                intInternalIndex = intInternalIndex + 1
                If intInternalIndex > UBound(intInternalID) Then
                    ' The capacity doubles from the current index. Example: the 1002nd extension
                    ' gives index 1001, which is above UBound 1000, so both arrays grow to 2002,
                    ' that is indices 0 to 2002.
                    ReDim Preserve intInternalID(intInternalIndex * 2)
                    ReDim Preserve intInternalDayCount(intInternalIndex * 2)
                End If
                intInternalID(intInternalIndex) = j
                intInternalDayCount(intInternalIndex) = 1
            Else
                intInternalDayCount(intInternalIndex) += 1
            End If
        Loop
        rdrSecLog.Close()

        ' Uses the same filters as the day-count query, so each id summed here also has a slot in
        ' intInternalID. strSQLTimeToSecPart supplies the per-row duration in seconds.
        cmd1 = New OdbcCommand("SELECT int_main.id, int_main.internal, SUM(" & strSQLTimeToSecPart & ") AS sumduration FROM int_main, sec_log1 " + _
            "WHERE int_main.internal = sec_log1.internal AND (sec_log1.calldatetime BETWEEN '" & _
            Format(DateSerial(y1, m1, d1), "yyyy-MM-dd") & " 00:00:00' AND '" & _
            Format(DateSerial(y2, m2, d2), "yyyy-MM-dd") & " 23:59:59') AND (" & _
            sqlIArama2 & ") AND (" & _
            extSelection & ")" & _
            sqlIArama1 & _
            " GROUP BY int_main.id, int_main.internal ORDER BY sumduration", oc1)
        rdrSecLog = cmd1.ExecuteReader()

        Do While rdrSecLog.Read()
            ' fld1 holds the internal number as text, and the & "" turns a DBNull into an empty
            ' string. fld3 holds the summed seconds through Val, so a null sum becomes 0. fld4
            ' holds int_main.id, which the update loop uses as its match key.
            cmd1 = New OdbcCommand("INSERT INTO report_table1 (fld1, fld3, fld4) VALUES (?, ?, ?)", oc3)
            cmd1.Parameters.Add(New OdbcParameter("@fld1", rdrSecLog(1) & ""))
            cmd1.Parameters.Add(New OdbcParameter("@fld3", Val(rdrSecLog(2) & CStr(Nothing))))
            cmd1.Parameters.Add(New OdbcParameter("@fld4", rdrSecLog(0)))
            Try
                cmd1.ExecuteNonQuery()
            Catch ex As System.Exception
                ErrorHandler(ex, "frm_Main->btn_Dahililer_Rapor3_RaporAl_Click")
                MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & vbCrLf & vbCrLf & myDictionary("Error Message:") & vbCrLf & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' FINISH does not close the reader, so it is closed here before leaving the loop.
                rdrSecLog.Close()
                GoTo FINISH
            End Try
        Loop
        rdrSecLog.Close()

        'fld3 bolumu
        For i = 0 To intInternalIndex
            ' Turns the total seconds in fld3 into an average per active day, matching rows by
            ' fld4 (the extension id). Example: 900 seconds over 3 days gives 300.
            ' intInternalDayCount is at least 1 for every filled slot, so the divisor is never zero.
            cmd1 = New OdbcCommand("UPDATE report_table1 SET fld3 = fld3 / " & _
                intInternalDayCount(i) & " WHERE fld4 = " & intInternalID(i), oc3)
            Try
                cmd1.ExecuteNonQuery()
            Catch ex As System.Exception
                ErrorHandler(ex, "frm_Main->btn_Dahililer_Rapor3_RaporAl_Click")
                MessageBox.Show("Veritabanında yenileme sırasında bir hata oluştu!" & _
                vbCrLf & vbCrLf & "Hata Tanımı" & vbCrLf & ex.Message, "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                GoTo FINISH
            End Try
        Next i

        'Rapor gosteriminden once veri kaynagini ayarla
        rptGlobalReport = New rpt_Dahililer_OrtalamaSure()

        ' rptGlobalReport, strRaporBasligi and strRaporKriterleri are form-level values that
        ' frm_Rapor is expected to read when it loads.
        strRaporBasligi = myDictionary("Average Duration Report")

        ' The criteria are written as a report-formula expression: quoted literals joined by & and
        ' Chr(13) line breaks. A bare apostrophe inside a literal would end it early, which is why
        ' the extension names are escaped by doubling it.
        strRaporKriterleri = "Chr(13) & '=" & myDictionary("Selections") & "=' & Chr(13) & "
        strRaporKriterleri &= "'" & myDictionary("Date Interval") & ": " & Format(dtp_Dahililer_Rapor3_Tarih1.Value, "dd/MM/yyyy") & " - " & Format(dtp_Dahililer_Rapor3_Tarih2.Value, "dd/MM/yyyy") & "' & Chr(13) & "
        strRaporKriterleri &= "'" & myDictionary("Call Direction") & ": " & strCagriYonu & "' & Chr(13) & "
        strRaporKriterleri &= "'" & myDictionary("Call Type") & ": " & strAraOzeti & "' & Chr(13) & "
        strRaporKriterleri &= "'" & myDictionary("Extensions") & ": " & strCSDahili.Replace("'", "''") & "'"

        Me.Cursor = System.Windows.Forms.Cursors.Default

        'Raporu goster
        fRaporGoster.Show()

' Every error branch jumps here, and the success path falls through after Show. The cursor is
' reset on both paths, and on every path that reaches this point the reader is either closed or
' was never opened.
FINISH:
        Me.Cursor = System.Windows.Forms.Cursors.Default
        rdrSecLog = Nothing
    End Sub

#End Region

End Class
