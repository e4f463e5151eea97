' Builds the average call duration per line report. The button handler turns the chosen date
' range, call direction, call types and lines into SQL filter text and matching display labels,
' then empties report_table1. A first query counts, for each line, the distinct days that had
' matching calls, storing them in two parallel arrays. A second query sums call duration per line
' and inserts one row per line into report_table1, and UPDATEs then divide each total by that
' line's day count. The shared report fields are then filled and the report form is shown, while a
' failed delete, insert or update jumps to a common exit that only restores the cursor.
Imports Microsoft.Data.Odbc
Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region "Tab Hatlar - için - Rapor3"

    Private Sub btn_Hatlar_Rapor3_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Hatlar_Rapor3_RaporAl.Click
        Dim frmRaporForm As New frm_Rapor
        Dim intLoop1 As Integer
        Dim intCurrentTankID As Integer
        Dim intCurrentDailyRecord As Integer
        Dim intTankID(), intTankIDDayCount() As Integer

        Dim MyOdbcCommand As OdbcCommand
        Dim MyOdbcDataReader As OdbcDataReader
        'Seçimlerle ilgili değişkenler
        Dim strAramaKriteri_Yon As String = ""
        Dim strAramaKriteri_GorusmeTipleri As String = ""
        Dim strAramaKriteri_Hatlar As String = ""
        'Kaydediliyor
        Dim strCallDirection As String = ""
        Dim strCallTypes As String = ""
        Dim strLines As String = ""

        Dim intCurrentDay, intCurrentMonth, intCurrentYear As Integer
        Dim intCurrentDayFinal, intCurrentMonthFinal, intCurrentYearFinal As Integer
        ' Indexes 0 to 1000 at first; the read loop below grows both arrays when more lines have
        ' calls. Index i in both arrays refers to the same line.
        ReDim intTankID(1000)
        ReDim intTankIDDayCount(1000)
        ' Both start at -1 so the first row read always opens a new slot. intCurrentDailyRecord is
        ' the index of the last filled slot, so after the read loop it equals the number of lines
        ' with calls minus one.
        intCurrentTankID = -1
        intCurrentDailyRecord = -1
        '# --- Tarihleri TEMP değişkenlere koy
        intCurrentDay = dtp_Hatlar_Rapor3_Tarih1.Value.Day
        intCurrentMonth = dtp_Hatlar_Rapor3_Tarih1.Value.Month
        intCurrentYear = dtp_Hatlar_Rapor3_Tarih1.Value.Year
        intCurrentDayFinal = dtp_Hatlar_Rapor3_Tarih2.Value.Day
        intCurrentMonthFinal = dtp_Hatlar_Rapor3_Tarih2.Value.Month
        intCurrentYearFinal = dtp_Hatlar_Rapor3_Tarih2.Value.Year
        'Seçimleri oku ve kaydet
        If rad_Hatlar_Rapor3_YonIcdis.Checked = True Then
            ' Incoming+Outgoing adds no SQL condition, so calls in both directions pass the
            ' filter.
            strAramaKriteri_Yon = ""
            strCallDirection = myDictionary.Item("Incoming+Outgoing")
        ElseIf rad_Hatlar_Rapor3_YonIc.Checked = True Then
            strAramaKriteri_Yon = " AND sec_log1.direction = 1"
            strCallDirection = myDictionary.Item("Incoming")
        ElseIf rad_Hatlar_Rapor3_YonDis.Checked = True Then
            strAramaKriteri_Yon = " AND sec_log1.direction = 0"
            strCallDirection = myDictionary.Item("Outgoing")
        End If
        If chk_Hatlar_Rapor3_Sehirici.Checked = True Then
            ' Each checked call type appends its GetDirectionSQL fragment and a ", "-prefixed
            ' label, and both prefixes are trimmed once after the last checkbox.
            strAramaKriteri_GorusmeTipleri = strAramaKriteri_GorusmeTipleri & GetDirectionSQL(0)
            strCallTypes &= ", " & myDictionary.Item("Local")
        End If
        If chk_Hatlar_Rapor3_Sehirlerarasi.Checked = True Then
            strAramaKriteri_GorusmeTipleri = strAramaKriteri_GorusmeTipleri & GetDirectionSQL(1)
            strCallTypes &= ", " & myDictionary.Item("Long Distance")
        End If
        If chk_Hatlar_Rapor3_Milletlerarasi.Checked = True Then
            strAramaKriteri_GorusmeTipleri = strAramaKriteri_GorusmeTipleri & GetDirectionSQL(2)
            strCallTypes &= ", " & myDictionary.Item("International")
        End If
        If chk_Hatlar_Rapor3_CepTelefonu.Checked = True Then
            strAramaKriteri_GorusmeTipleri = strAramaKriteri_GorusmeTipleri & GetDirectionSQL(3)
            strCallTypes &= ", " & myDictionary.Item("Mobile Phone")
        End If
        If chk_Hatlar_Rapor3_UcretsizServisler.Checked = True Then
            strAramaKriteri_GorusmeTipleri = strAramaKriteri_GorusmeTipleri & GetDirectionSQL(4)
            strCallTypes &= ", " & myDictionary.Item("Toll-Free Services")
        End If
        If chk_Hatlar_Rapor3_ISPServisleri.Checked = True Then
            strAramaKriteri_GorusmeTipleri = strAramaKriteri_GorusmeTipleri & GetDirectionSQL(5)
            strCallTypes &= ", " & myDictionary.Item("Internet")
        End If
        If chk_Hatlar_Rapor3_MesajServisleri.Checked = True Then
            strAramaKriteri_GorusmeTipleri = strAramaKriteri_GorusmeTipleri & GetDirectionSQL(6)
            strCallTypes &= ", " & myDictionary.Item("Information Services")
        End If
        If chk_Hatlar_Rapor3_TelekomServisleri.Checked = True Then
            strAramaKriteri_GorusmeTipleri = strAramaKriteri_GorusmeTipleri & GetDirectionSQL(7)
            strCallTypes &= ", " & myDictionary.Item("Operator Services")
        End If
        ' With no call type checked, the always-true "1=1" keeps the AND (...) clause valid and
        ' the label reads All.
        If strAramaKriteri_GorusmeTipleri.Length = 0 Then
            strAramaKriteri_GorusmeTipleri = "1=1"
            strCallTypes = myDictionary.Item("All")
        Else
            ' Drops the first four characters of the joined fragments and the two-character ", "
            ' from the label.
            strAramaKriteri_GorusmeTipleri = strAramaKriteri_GorusmeTipleri.Substring(4)
            strCallTypes = strCallTypes.Substring(2)
        End If
        'Hatlar
        For intLoop1 = 0 To clb_Hatlar_Rapor3_Hatlar.CheckedItems.Count - 1
            ' Each checked item contributes " OR tnk_main.id = <ItemData>", so the result is an OR
            ' chain of line ids.
            strAramaKriteri_Hatlar = strAramaKriteri_Hatlar & " OR tnk_main.id = " & CType(clb_Hatlar_Rapor3_Hatlar.CheckedItems.Item(intLoop1), clsItemData).ItemData
            strLines = strLines & ", " & CType(clb_Hatlar_Rapor3_Hatlar.CheckedItems.Item(intLoop1), clsItemData).Name
        Next
        ' With no line checked, "1=0" matches nothing, so the queries return no rows and the
        ' report stays empty.
        If strAramaKriteri_Hatlar.Length = 0 Then
            strAramaKriteri_Hatlar = "1=0"
            strLines = "Hiçbiri"
        Else
            ' Removes the leading " OR " (four characters) so the chain starts with the first id
            ' test.
            strAramaKriteri_Hatlar = strAramaKriteri_Hatlar.Substring(4)
            strLines = strLines.Substring(2)
        End If
        'Sorgu için kullanılacak değişkenleri ayarla
        Me.Cursor = Cursors.WaitCursor
        'Clean the Report Temporary Table
        MyOdbcCommand = New OdbcCommand(IIf(cfgDatabaseType = DatabaseType.SQLite, "DELETE FROM report_table1", "TRUNCATE TABLE report_table1"), oc3)
        Try
            MyOdbcCommand.ExecuteNonQuery()
        Catch errMyErrorHandler As Exception
            ErrorHandler(errMyErrorHandler, "frm_Main->btn_Hatlar_Rapor3_RaporAl_Click")
            MessageBox.Show(myDictionary.Item("An Error Occured While Deleting A Record") & ControlChars.CrLf & ControlChars.CrLf & myDictionary.Item("Error Message:") & ControlChars.CrLf & errMyErrorHandler.Message, myDictionary.Item("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo UnSuccessfulReportEnd
        End Try
        '# --- Sorgu için kullanılacak değişkenleri ayarla
        Select Case cfgDatabaseType
            Case DatabaseType.SQLite
                ' SUBSTR keeps the first ten characters, the yyyy-MM-dd part of the stored call
                ' time. Grouping by id and that day gives one row per line per day that had at
                ' least one matching call.
                MyOdbcCommand = New OdbcCommand("SELECT tnk_main.id, SUBSTR(calldatetime, 1, 10) AS dt FROM tnk_main, sec_log1 WHERE tnk_main.tnk_trunk = sec_log1.trunk AND (sec_log1.calldatetime BETWEEN '" & Format(DateSerial(intCurrentYear, intCurrentMonth, intCurrentDay), "yyyy-MM-dd") & " 00:00:00' AND '" & Format(DateSerial(intCurrentYearFinal, intCurrentMonthFinal, intCurrentDayFinal), "yyyy-MM-dd") & " 23:59:59') AND (" & strAramaKriteri_GorusmeTipleri & ") AND (" & strAramaKriteri_Hatlar & ")" & strAramaKriteri_Yon & " GROUP BY tnk_main.id, dt ORDER BY tnk_main.id, dt", oc1)
            Case DatabaseType.SQLServer
                ' Style 120 writes yyyy-mm-dd hh:mi:ss, and VARCHAR(10) cuts it to the date. The
                ' expression is repeated in GROUP BY and ORDER BY rather than using the alias dt.
                MyOdbcCommand = New OdbcCommand("SELECT tnk_main.id, CONVERT(VARCHAR(10), sec_log1.calldatetime, 120) AS dt FROM tnk_main, sec_log1 WHERE tnk_main.tnk_trunk = sec_log1.trunk AND (sec_log1.calldatetime BETWEEN '" & Format(DateSerial(intCurrentYear, intCurrentMonth, intCurrentDay), "yyyy-MM-dd") & " 00:00:00' AND '" & Format(DateSerial(intCurrentYearFinal, intCurrentMonthFinal, intCurrentDayFinal), "yyyy-MM-dd") & " 23:59:59') AND (" & strAramaKriteri_GorusmeTipleri & ") AND (" & strAramaKriteri_Hatlar & ")" & strAramaKriteri_Yon & " GROUP BY tnk_main.id, CONVERT(VARCHAR(10), sec_log1.calldatetime, 120) ORDER BY tnk_main.id, CONVERT(VARCHAR(10), sec_log1.calldatetime, 120)", oc1)
        End Select
        MyOdbcDataReader = MyOdbcCommand.ExecuteReader()
        Do While MyOdbcDataReader.Read
            ' Rows arrive ordered by line id, so a changed id means a new line. Each further row
            ' for the same id is one more distinct day.
            If MyOdbcDataReader(0) <> intCurrentTankID Then
                intCurrentTankID = MyOdbcDataReader(0)
                intCurrentDailyRecord += 1
                ' The arrays grow to twice the needed index. For example, slot 1001 exceeds the
                ' upper bound of 1000, so both arrays are resized to 2002 and keep their contents.
                If intCurrentDailyRecord > UBound(intTankID) Then
                    ReDim Preserve intTankID(intCurrentDailyRecord * 2)
                    ReDim Preserve intTankIDDayCount(intCurrentDailyRecord * 2)
                End If
                intTankID(intCurrentDailyRecord) = intCurrentTankID
                intTankIDDayCount(intCurrentDailyRecord) = 1
            Else
                intTankIDDayCount(intCurrentDailyRecord) += 1
            End If
        Loop
        MyOdbcDataReader.Close()
        '# --- THE ERROR IS ABOUT THIS SEGMENT. IT SEEMS TO HAVE PROBLEMS WITH DEALING WITH TABLES WITH LINKED TABLES (CA_LOG AND/OR INI)
        '# --- Okuduğun hat için toplam süreyi bul ve ANA rapor tablosuna kaydet
        MyOdbcCommand = New OdbcCommand("SELECT tnk_main.id, tnk_main.tnk_trunk, tnk_main.tnk_name, SUM(" & strSQLTimeToSecPart & ") AS sumduration FROM tnk_main, sec_log1 WHERE tnk_main.tnk_trunk = sec_log1.trunk AND (sec_log1.calldatetime BETWEEN '" & Format(DateSerial(intCurrentYear, intCurrentMonth, intCurrentDay), "yyyy-MM-dd") & " 00:00:00' AND '" & Format(DateSerial(intCurrentYearFinal, intCurrentMonthFinal, intCurrentDayFinal), "yyyy-MM-dd") & " 23:59:59') AND (" & strAramaKriteri_GorusmeTipleri & ") AND (" & strAramaKriteri_Hatlar & ")" & strAramaKriteri_Yon & " GROUP BY tnk_main.id, tnk_main.tnk_trunk, tnk_main.tnk_name ORDER BY sumduration", oc1)
        MyOdbcDataReader = MyOdbcCommand.ExecuteReader()
        Do While MyOdbcDataReader.Read
            '#### THE ERROR IS PROBABLY IN THIS PART OF THE CODE. IT ALSO MAY BE IN THE PART BEFORE THE LOOP ########
            '# --- Ana rapor tablosuna kaydet
            MyOdbcCommand = New OdbcCommand("INSERT INTO report_table1 (fld1, fld2, fld3, fld4) VALUES (?, ?, " & Val(MyOdbcDataReader(3) & Nothing) & ", " & MyOdbcDataReader(0) & ")", oc3)
            ' Trunk and name go in as positional ? parameters. The inserts use oc3 while the
            ' reader stays open on oc1.
            MyOdbcCommand.Parameters.Add("@fld1", CStr(MyOdbcDataReader(1) & ""))
            MyOdbcCommand.Parameters.Add("@fld2", CStr(MyOdbcDataReader(2) & ""))
            '# ---
            Try
                MyOdbcCommand.ExecuteNonQuery()
            Catch errMyErrorHandler As Exception
                ErrorHandler(errMyErrorHandler, "frm_Main->btn_Hatlar_Rapor3_RaporAl_Click")
                MessageBox.Show(myDictionary.Item("An Error Occured While Inserting A Record") & ControlChars.CrLf & ControlChars.CrLf & myDictionary.Item("Error Message:") & ControlChars.CrLf & errMyErrorHandler.Message, myDictionary.Item("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                MyOdbcDataReader.Close()
                GoTo UnSuccessfulReportEnd
            End Try
        Loop
        MyOdbcDataReader.Close()

        ' Runs once for each line slot filled by the day-count loop, from 0 to
        ' intCurrentDailyRecord. If no rows were read it is -1 and the loop does nothing.
        For intLoop1 = 0 To intCurrentDailyRecord
            ' Turns the total into a per-day average. For example, a line with 3600 in fld3 and
            ' calls on 4 distinct days gets 3600 / 4 = 900. Days with no matching call are not
            ' counted.
            MyOdbcCommand = New OdbcCommand("UPDATE report_table1 SET fld3 = fld3 / " & intTankIDDayCount(intLoop1) & " WHERE fld4 = " & intTankID(intLoop1), oc3)
            Try
                MyOdbcCommand.ExecuteNonQuery()
            Catch errMyErrorHandler As Exception
                ErrorHandler(errMyErrorHandler, "frm_Main->btn_Hatlar_Rapor3_RaporAl_Click")
                MessageBox.Show("Veritabanında yenileme sırasında bir hata oluştu!" & ControlChars.CrLf & ControlChars.CrLf & "Hata Tanımı" & ControlChars.CrLf & errMyErrorHandler.Message, "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                GoTo UnSuccessfulReportEnd
            End Try
        Next
        '# --- Raporu başlat
        rptGlobalReport = New rpt_Hatlar_OrtalamaSure
        strRaporBasligi = myDictionary.Item("Average Duration Report")

        ' The criteria text is built as an expression of quoted literals joined with & Chr(13),
        ' not as plain text, so every label part must stay inside single quotes.
        strRaporKriterleri = "Chr(13) & '=" & myDictionary.Item("Selections") & "=' & Chr(13) & "
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary.Item("Date Interval") & ": " & Format(dtp_Hatlar_Rapor3_Tarih1.Value, "dd/MM/yyyy") & " - " & Format(dtp_Hatlar_Rapor3_Tarih2.Value, "dd/MM/yyyy") & "' & Chr(13) & "
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary.Item("Call Direction") & ": " & strCallDirection & "' & Chr(13) & "
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary.Item("Call Type") & ": " & strCallTypes & "' & Chr(13) & "
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary.Item("Lines") & ": " & strLines & "'"
        Me.Cursor = Cursors.Default
        frmRaporForm.Show()
UnSuccessfulReportEnd:
        ' Both the success and failure paths reach this label, so the wait cursor is always reset.
        Me.Cursor = Cursors.Default
        MyOdbcDataReader = Nothing
    End Sub
#End Region

End Class
