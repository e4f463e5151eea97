' Builds a per-user call summary report. It first empties report_table2 on oc3. It then lists
' every user, sorted by name, with a department taken from the in-memory DataSets. Four grouped
' queries over sec_log1 on oc1, limited to the picked dates and direction, each fill one category
' of count, cost and duration per user. A fifth slot sums the four categories, and one row per
' user is inserted into report_table2. Finally it sets the shared report globals and shows
' frm_Rapor; if clearing the table or any insert fails, it shows a message and skips straight to
' the cleanup at END_LABEL.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Microsoft.Data.Odbc
Imports AxMSFlexGridLib
Imports System.Drawing.Printing
Imports System.net.WebClient


Partial Public Class frm_Main
   Inherits System.Windows.Forms.Form

#Region "Declarations"

#End Region

#Region "Form Events"

#End Region

#Region "Administration Panel Events"

#Region "General Tab Events"

   ''' <summary>
   ''' Runs the whole report synchronously on the UI thread with a wait cursor. Failures of the
   ''' clear or an insert are caught, but the four SELECT readers have no handler of their own.
   ''' </summary>
   Private Sub btn_Genel_Rapor11_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Genel_Rapor11_RaporAl.Click
      ' Each view wraps the first table of its DataSet. They are used only for sorting and Find
      ' lookups, and are disposed at END_LABEL on both the success and the error path.
      Dim viewAllUsers As New DataView(dtsKullanicilar.Tables(0))
      Dim viewAllKullaniciDepartman As New DataView(dtsKullaniciDepartman.Tables(0))
      Dim viewAllDepartmanlar As New DataView(dtsDepartmanlar.Tables(0))

      Dim rptForm As New frm_Rapor
      Dim gun1, gun2, ay1, ay2, yil1, yil2 As Integer
      Dim idxVwKullaniciDepartman, idxVwDepartmanlar As Integer
      Dim departmanID As Integer
      Dim strSQL As String
      Dim strTempDirection, strDirection As String
      Dim resultReader As OdbcDataReader
      Dim intIndex, intIDX As Integer
      Dim intMaxUserIndex As Integer

      strTempDirection = ""
      strDirection = ""

      ' Only the day, month and year are kept, so the time of day on the pickers never narrows the
      ' range; the queries rebuild the bounds as 00:00:00 and 23:59:59.
      gun1 = dtp_Rapor11_Tarih1.Value.Day
      ay1 = dtp_Rapor11_Tarih1.Value.Month
      yil1 = dtp_Rapor11_Tarih1.Value.Year
      gun2 = dtp_Rapor11_Tarih2.Value.Day
      ay2 = dtp_Rapor11_Tarih2.Value.Month
      yil2 = dtp_Rapor11_Tarih2.Value.Year

      ' If none of the three buttons is checked, both strings stay empty: the queries get no
      ' direction filter and the criteria line shows an empty direction.
      If rad_Rapor11_YonIcdis.Checked = True Then
         strTempDirection = ""
         strDirection = myDictionary("Incoming+Outgoing")
      ElseIf rad_Rapor11_YonIc.Checked = True Then
         strTempDirection = " AND sec_log1.direction = 1"
         strDirection = myDictionary("Incoming")
      ElseIf rad_Rapor11_YonDis.Checked = True Then
         strTempDirection = " AND sec_log1.direction = 0"
         strDirection = myDictionary("Outgoing")
      End If

      ' change cursor
      Me.Cursor = Cursors.WaitCursor

      ' SQLite has no TRUNCATE, so DELETE FROM is used there. The table must be empty before the
      ' inserts below, so that it holds only this run's rows.
      Dim comTemp As New OdbcCommand(IIf(cfgDatabaseType = DatabaseType.SQLite, "DELETE FROM report_table2", "TRUNCATE TABLE report_table2"), oc3)
      Try
         comTemp.ExecuteNonQuery()
      Catch ex As Exception
         ErrorHandler(ex, "frm_Main->btn_Genel_Rapor11_RaporAl_Click")
         MessageBox.Show(myDictionary("An Error Occured While Deleting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, _
          myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
         ' Leaves with the table state unknown and without building or showing the report.
         GoTo END_LABEL
      End Try
      intMaxUserIndex = viewAllUsers.Count - 1
      ' Holds one entry per user, with slots 0 to 3 for the four query categories and slot 4 for
      ' the totals, and within each slot index 0 count, 1 cost and 2 duration. Values are kept as
      ' text because they are spliced directly into the INSERT statement.
      Dim strAllDirection(intMaxUserIndex, 4, 2) As String
      ' These arrays run in parallel with strAllDirection, and one index is one user in name order
      ' throughout.
      Dim strIDs(intMaxUserIndex) As String
      Dim strIsimler(intMaxUserIndex) As String
      Dim strDepartmanlar(intMaxUserIndex) As String
      Dim intToplams(intMaxUserIndex) As Long
      Dim dblToplams(intMaxUserIndex) As Double
      Dim intTSurelers(intMaxUserIndex) As Long

      ' Sorting here fixes the array order, and therefore the order in which report rows are
      ' inserted.
      viewAllUsers.Sort = "usr_name, usr_lastname"
      For intIndex = 0 To viewAllUsers.Count - 1
         strIDs(intIndex) = viewAllUsers(intIndex).Item("id")
         strIsimler(intIndex) = viewAllUsers(intIndex).Item("usr_name") & " " & viewAllUsers(intIndex).Item("usr_lastname")
         ' Find needs the view sorted on the key it searches. Resetting the same sort on every
         ' pass only costs time.
         viewAllKullaniciDepartman.Sort = "usr_id"
         idxVwKullaniciDepartman = viewAllKullaniciDepartman.Find(strIDs(intIndex))
         ' A return of -1 means the user has no department link, so the fixed label is used
         ' instead of a department name.
         If idxVwKullaniciDepartman = -1 Then
            strDepartmanlar(intIndex) = "Departman Harici Kullanıcılar"
         Else
            departmanID = viewAllKullaniciDepartman(idxVwKullaniciDepartman).Item("dep_id")
            viewAllDepartmanlar.Sort = "id"
            idxVwDepartmanlar = viewAllDepartmanlar.Find(departmanID)
            strDepartmanlar(intIndex) = viewAllDepartmanlar(idxVwDepartmanlar).Item("department")
         End If

         ' Every slot starts at "0", so a category with no rows for this user still inserts a
         ' valid numeric literal.
         For intTempVal1 As Integer = 0 To 4
            For intTempVal2 As Integer = 0 To 2
               strAllDirection(intIndex, intTempVal1, intTempVal2) = "0"
            Next
         Next
         intToplams(intIndex) = 0
         dblToplams(intIndex) = 0.0
         intTSurelers(intIndex) = 0
      Next

      ' ### INCOMING GENEL SORGU
      strSQL = "SELECT usr_main.id" & _
               ", COUNT(sec_log1.direction) AS cntadet" & _
               ", SUM(sec_log1.cost) AS sumcost" & _
               ", SUM(" & strSQLTimeToSecPart & ") AS sumduration" & _
               " FROM usr_main, usr_internal, int_main, sec_log1" & _
               " WHERE usr_main.id = usr_internal.usr_id" & _
               " AND int_main.id = usr_internal.int_id" & _
               " AND int_main.internal = sec_log1.internal" & _
               " AND (sec_log1.calldatetime BETWEEN '" & Format(DateSerial(yil1, ay1, gun1), "yyyy-MM-dd") & " 00:00:00'" & _
               " AND '" & Format(DateSerial(yil2, ay2, gun2), "yyyy-MM-dd") & " 23:59:59')" & _
               strTempDirection & _
               " AND ((" & GetDirectionSQLEx(0) & ") OR (" & GetDirectionSQLEx(7) & ") OR (" & GetDirectionSQLEx(5) & "))" & _
               " GROUP BY usr_main.id"
      ' Reads run on oc1 while the clear and the inserts run on oc3, so the report table is
      ' written through a separate connection from the one used to read the call log.
      comTemp = New OdbcCommand(strSQL, oc1)
      resultReader = comTemp.ExecuteReader()
      ' Each row is one user's group. A user without calls in this category returns no row and
      ' keeps the zeros set above.
      Do While resultReader.Read
         ' Finds the user's array index by a linear scan of strIDs. Under Option Strict Off, the
         ' comparison converts the reader value for the match.
         For intIDX = 0 To UBound(strIDs)
            If strIDs(intIDX) = resultReader(0) Then Exit For
         Next
         ' Appending "" turns a DBNull into an empty string, which Val reads as 0; ValInvariant
         ' reads the cost the same way, from its text with a dot.
         strAllDirection(intIDX, 0, 0) = Val((resultReader(1) & ""))
         strAllDirection(intIDX, 0, 1) = ValInvariant(resultReader(2))
         ' A comma decimal separator becomes a dot, so the cost is a valid SQL number literal; for
         ' example "3,75" turns into "3.75".
         strAllDirection(intIDX, 0, 1) = strAllDirection(intIDX, 0, 1).Replace(",", ".")
         strAllDirection(intIDX, 0, 2) = Val((resultReader(3) & ""))
         ' Running totals build up across all four category queries and feed the totals slot 4.
         ' They add the values read above, so a NULL sum adds 0.
         intToplams(intIDX) += Val(strAllDirection(intIDX, 0, 0))
         dblToplams(intIDX) += Val(strAllDirection(intIDX, 0, 1))
         intTSurelers(intIDX) += Val(strAllDirection(intIDX, 0, 2))
      Loop
      resultReader.Close()

      ' ### INCOMING - internal mobile numbers
      strSQL = "SELECT usr_main.id" & _
               ", COUNT(sec_log1.direction) AS cntadet" & _
               ", SUM(sec_log1.cost) AS sumcost" & _
               ", SUM(" & strSQLTimeToSecPart & ") AS sumduration" & _
               " FROM usr_main, usr_internal, int_main, sec_log1" & _
               " WHERE usr_main.id = usr_internal.usr_id" & _
               " AND int_main.id = usr_internal.int_id" & _
               " AND int_main.internal = sec_log1.internal" & _
               " AND (sec_log1.calldatetime BETWEEN '" & Format(DateSerial(yil1, ay1, gun1), "yyyy-MM-dd") & " 00:00:00'" & _
               " AND '" & Format(DateSerial(yil2, ay2, gun2), "yyyy-MM-dd") & " 23:59:59')" & _
               strTempDirection & _
               " AND (" & GetDirectionSQLEx(1) & ")" & _
               " GROUP BY usr_main.id"
      ' This query matches the first except for the category filter GetDirectionSQLEx(1), and it
      ' fills slot 1.
      comTemp = New OdbcCommand(strSQL, oc1)
      resultReader = comTemp.ExecuteReader()
      Do While resultReader.Read
         For intIDX = 0 To UBound(strIDs)
            If strIDs(intIDX) = resultReader(0) Then Exit For
         Next
         strAllDirection(intIDX, 1, 0) = Val((resultReader(1) & ""))
         strAllDirection(intIDX, 1, 1) = ValInvariant(resultReader(2))
         strAllDirection(intIDX, 1, 1) = strAllDirection(intIDX, 1, 1).Replace(",", ".")
         strAllDirection(intIDX, 1, 2) = Val((resultReader(3) & ""))
         intToplams(intIDX) += Val(strAllDirection(intIDX, 1, 0))
         dblToplams(intIDX) += Val(strAllDirection(intIDX, 1, 1))
         intTSurelers(intIDX) += Val(strAllDirection(intIDX, 1, 2))
      Loop
      resultReader.Close()

      ' ### OUTGOING - internal mobile numebers
      strSQL = "SELECT usr_main.id" & _
               ", COUNT(sec_log1.direction) AS cntadet" & _
               ", SUM(sec_log1.cost) AS sumcost" & _
               ", SUM(" & strSQLTimeToSecPart & ") AS sumduration" & _
               " FROM usr_main, usr_internal, int_main, sec_log1" & _
               " WHERE usr_main.id = usr_internal.usr_id" & _
               " AND int_main.id = usr_internal.int_id" & _
               " AND int_main.internal = sec_log1.internal" & _
               " AND (sec_log1.calldatetime BETWEEN '" & Format(DateSerial(yil1, ay1, gun1), "yyyy-MM-dd") & " 00:00:00'" & _
               " AND '" & Format(DateSerial(yil2, ay2, gun2), "yyyy-MM-dd") & " 23:59:59')" & _
               strTempDirection & _
               " AND (" & GetDirectionSQLEx(2) & ")" & _
               " GROUP BY usr_main.id"
      ' The category filter is GetDirectionSQLEx(2), and the results fill slot 2.
      comTemp = New OdbcCommand(strSQL, oc1)
      resultReader = comTemp.ExecuteReader()
      Do While resultReader.Read
         For intIDX = 0 To UBound(strIDs)
            If strIDs(intIDX) = resultReader(0) Then Exit For
         Next
         strAllDirection(intIDX, 2, 0) = Val((resultReader(1) & ""))
         strAllDirection(intIDX, 2, 1) = ValInvariant(resultReader(2))
         strAllDirection(intIDX, 2, 1) = strAllDirection(intIDX, 2, 1).Replace(",", ".")
         strAllDirection(intIDX, 2, 2) = Val((resultReader(3) & ""))
         intToplams(intIDX) += Val(strAllDirection(intIDX, 2, 0))
         dblToplams(intIDX) += Val(strAllDirection(intIDX, 2, 1))
         intTSurelers(intIDX) += Val(strAllDirection(intIDX, 2, 2))
      Loop
      resultReader.Close()

      ' ### not identified noumbers
      strSQL = "SELECT usr_main.id" & _
               ", COUNT(sec_log1.direction) AS cntadet" & _
               ", SUM(sec_log1.cost) AS sumcost" & _
               ", SUM(" & strSQLTimeToSecPart & ") AS sumduration" & _
               " FROM usr_main, usr_internal, int_main, sec_log1" & _
               " WHERE usr_main.id = usr_internal.usr_id" & _
               " AND int_main.id = usr_internal.int_id" & _
               " AND int_main.internal = sec_log1.internal" & _
               " AND (sec_log1.calldatetime BETWEEN '" & Format(DateSerial(yil1, ay1, gun1), "yyyy-MM-dd") & " 00:00:00'" & _
               " AND '" & Format(DateSerial(yil2, ay2, gun2), "yyyy-MM-dd") & " 23:59:59')" & _
               strTempDirection & _
               " AND (" & GetDirectionSQLEx(3) & ")" & _
               " GROUP BY usr_main.id"
      ' The category filter is GetDirectionSQLEx(3), and the results fill slot 3, the last one
      ' added into the totals.
      comTemp = New OdbcCommand(strSQL, oc1)
      resultReader = comTemp.ExecuteReader()
      Do While resultReader.Read
         For intIDX = 0 To UBound(strIDs)
            If strIDs(intIDX) = resultReader(0) Then Exit For
         Next
         strAllDirection(intIDX, 3, 0) = Val((resultReader(1) & ""))
         strAllDirection(intIDX, 3, 1) = ValInvariant(resultReader(2))
         strAllDirection(intIDX, 3, 1) = strAllDirection(intIDX, 3, 1).Replace(",", ".")
         strAllDirection(intIDX, 3, 2) = Val((resultReader(3) & ""))
         intToplams(intIDX) += Val(strAllDirection(intIDX, 3, 0))
         dblToplams(intIDX) += Val(strAllDirection(intIDX, 3, 1))
         intTSurelers(intIDX) += Val(strAllDirection(intIDX, 3, 2))
      Loop
      resultReader.Close()

      ' Loops over every user, not just those found by the queries, so each user gets a report
      ' row, all zeros if they had no calls.
      For intIDX = 0 To UBound(strDepartmanlar)
         ' Slot 4 takes the running totals of all four queries, also for a user with no call in
         ' the last category.
         strAllDirection(intIDX, 4, 0) = intToplams(intIDX)
         ' Assigning the Double to a String uses the current culture, so under a comma culture
         ' 12.5 can become "12,5". The next line turns it back into "12.5" for the SQL text.
         strAllDirection(intIDX, 4, 1) = dblToplams(intIDX)
         strAllDirection(intIDX, 4, 1) = strAllDirection(intIDX, 4, 1).Replace(",", ".")
         strAllDirection(intIDX, 4, 2) = intTSurelers(intIDX)
         ' The department and name go in as positional ? parameters. The numbers are inlined as
         ' text, which is why every slot must hold a number with a dot separator.
         strSQL = "INSERT INTO report_table2" & _
                  " (department, isimsoyad" & _
                  ", sici_adet, sici_ucret, sici_sure" & _
                  ", sarasi_adet, sarasi_ucret, sarasi_sure" & _
                  ", marasi_adet, marasi_ucret, marasi_sure" & _
                  ", cep_adet, cep_ucret, cep_sure" & _
                  ", toplam_adet, toplam_ucret, toplam_sure)" & _
                  " VALUES" & _
                  " (?, ?" & _
                  ", " & strAllDirection(intIDX, 0, 0) & ", " & strAllDirection(intIDX, 0, 1) & ", " & strAllDirection(intIDX, 0, 2) & _
                  ", " & strAllDirection(intIDX, 1, 0) & ", " & strAllDirection(intIDX, 1, 1) & ", " & strAllDirection(intIDX, 1, 2) & _
                  ", " & strAllDirection(intIDX, 2, 0) & ", " & strAllDirection(intIDX, 2, 1) & ", " & strAllDirection(intIDX, 2, 2) & _
                  ", " & strAllDirection(intIDX, 3, 0) & ", " & strAllDirection(intIDX, 3, 1) & ", " & strAllDirection(intIDX, 3, 2) & _
                  ", " & strAllDirection(intIDX, 4, 0) & ", " & strAllDirection(intIDX, 4, 1) & ", " & strAllDirection(intIDX, 4, 2) & ")"
         comTemp = New OdbcCommand(strSQL, oc3)
         ' ODBC binds ? markers by position, not by name, so these two Add calls must stay in the
         ' same order as the department and isimsoyad columns.
         comTemp.Parameters.Add(New OdbcParameter("department", strDepartmanlar(intIDX)))
         comTemp.Parameters.Add(New OdbcParameter("isimsoyad", strIsimler(intIDX)))
         Try
            comTemp.ExecuteNonQuery()
         Catch ex As Exception
            ErrorHandler(ex, "frm_Main->btn_Genel_Rapor11_RaporAl_Click")
            MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, _
                myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Stops mid-loop, and the rows already inserted stay in report_table2; no report is
            ' shown.
            GoTo END_LABEL
         End Try
      Next

      ' Set global Report Definitions
      rptGlobalReport = New rpt_Genel_OzetRapor
      strRaporBasligi = myDictionary("Brief Report")
      ' The criteria text is a formula-style expression rather than plain text. Quoted pieces are
      ' joined with & and Chr(13) line breaks, for example "Chr(13) & '=Selections=' & Chr(13) &
      ' 'Date Interval: …' & Chr(13) & 'Call Direction: Incoming'".
      strRaporKriterleri = "Chr(13) & '=" & myDictionary("Selections") & "=' & Chr(13) & "
      strRaporKriterleri &= "'" & myDictionary("Date Interval") & ": " & Format(dtp_Rapor11_Tarih1.Value, "dd/MM/yyyy") & " - " & Format(dtp_Rapor11_Tarih2.Value, "dd/MM/yyyy") & "' & Chr(13) & "
      strRaporKriterleri &= "'" & myDictionary("Call Direction") & ": " & strDirection & "'"
      Me.Cursor = System.Windows.Forms.Cursors.Default

      ' Show is modeless, so the handler carries on to the cleanup and returns while the report
      ' form stays open.
      rptForm.Show()

' Both the normal path and every GoTo arrive here, so cleanup that must always run belongs below
' this label.
END_LABEL:
      ' change cursor
      Me.Cursor = Cursors.Default
      ' On the normal path each reader was already closed after its loop; this only drops the
      ' reference.
      resultReader = Nothing
      viewAllDepartmanlar.Dispose()
      viewAllKullaniciDepartman.Dispose()
      viewAllUsers.Dispose()
      Exit Sub
   End Sub

#End Region

#End Region

End Class
