' Builds an average-duration-per-day report for the account codes checked on the form and opens it
' in a report window. The date range, call direction and service checkboxes become SQL filter
' fragments, and the same filters are used by both call-record queries. The previous contents of
' report_table1 are cleared first. One query counts the distinct calendar days with calls for each
' account id and keeps the counts in parallel arrays. A second query totals call seconds per
' account code, inserts one row per code, and each total is then divided by that id's day count.
Option Strict Off
Option Explicit On

Imports Microsoft.Data.Odbc

Partial Public Class frm_Main
	Inherits System.Windows.Forms.Form
	
#Region "TAB: Account Codes - Rapor 3"
	
	''' <summary>
	''' Every database error path jumps to Finish, so the report window is shown only when all steps
	''' succeed.
	''' </summary>
	Private Sub btn_KullaniciKodlari_Rapor3_RaporAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_KullaniciKodlari_Rapor3_RaporAl.Click
			
			'DEKLARASYON BULUMU
			'------------------
			Dim frm As New frm_Rapor
			Dim i As Integer
			Dim status2 As String
			Dim strDirectionText As String = ""
			Dim strAdvancedText As String = ""
			Dim strCallTypeText As String
			Dim strIDText, strIDText_Original As String
			strIDText_Original = ""
			status2 = ""
			strCallTypeText = ""
			strIDText = ""
			' The arrays start with indices 0 to 1000 and are enlarged when more distinct account
			' codes are read.
			Dim intID(1000), intIDCounter(1000) As Integer
			' Holds the id of the previous row in step 2; -1 makes the first row read count as a
			' new id.
			Dim intLastID As Integer = -1
			' Last filled index of intID and intIDCounter; it stays -1 when step 2 returns no
			' rows, so the averaging loop in step 4 does not run.
			Dim intIDRowCounter As Integer = -1
			' Only the date parts are kept, so the query range always covers whole days from
			' 00:00:00 on the first date to 23:59:59 on the second.
			Dim DayA, DayB, MonthA, MonthB, YearA, YearB As Integer
			DayA = dtp_KullaniciKodlari_Rapor3_Tarih1.Value.Day
			MonthA = dtp_KullaniciKodlari_Rapor3_Tarih1.Value.Month
			YearA = dtp_KullaniciKodlari_Rapor3_Tarih1.Value.Year
			DayB = dtp_KullaniciKodlari_Rapor3_Tarih2.Value.Day
			MonthB = dtp_KullaniciKodlari_Rapor3_Tarih2.Value.Month
			YearB = dtp_KullaniciKodlari_Rapor3_Tarih2.Value.Year
			
			'YON SECIMI
			If rad_KullaniciKodlari_Rapor3_YonIcdis.Checked = True Then
				
				' With both directions selected, no direction condition is added to the WHERE
				' clause.
				strAdvancedText = ""
				status2 = CStr(myDictionary.Item("Incoming+Outgoing"))
				
			ElseIf rad_KullaniciKodlari_Rapor3_YonIc.Checked = True Then
				
				strAdvancedText = " AND sec_log1.direction = 1"
				status2 = CStr(myDictionary.Item("Incoming"))
				
			ElseIf rad_KullaniciKodlari_Rapor3_YonDis.Checked = True Then
				
				strAdvancedText = " AND sec_log1.direction = 0"
				status2 = CStr(myDictionary.Item("Outgoing"))
				
			End If
			
			'SERVIS SECIMI
			If chk_KullaniciKodlari_Rapor3_Sehirici.Checked = True Then
				' Each checked service adds its SQL fragment and its translated name; the two
				' strings are trimmed of their leading separators after the last checkbox.
				strDirectionText = strDirectionText & GetDirectionSQL(0)
				strCallTypeText = strCallTypeText & ", " & CStr(myDictionary.Item("Local"))
			End If
			If chk_KullaniciKodlari_Rapor3_Sehirlerarasi.Checked = True Then
				strDirectionText = strDirectionText & GetDirectionSQL(1)
				strCallTypeText = strCallTypeText & ", " & CStr(myDictionary.Item("Long Distance"))
			End If
			If chk_KullaniciKodlari_Rapor3_Milletlerarasi.Checked = True Then
				strDirectionText = strDirectionText & GetDirectionSQL(2)
				strCallTypeText = strCallTypeText & ", " & CStr(myDictionary.Item("International"))
			End If
			If chk_KullaniciKodlari_Rapor3_CepTelefonu.Checked = True Then
				strDirectionText = strDirectionText & GetDirectionSQL(3)
				strCallTypeText = strCallTypeText & ", " & CStr(myDictionary.Item("Mobile Phone"))
			End If
			If chk_KullaniciKodlari_Rapor3_UcretsizServisler.Checked = True Then
				strDirectionText = strDirectionText & GetDirectionSQL(4)
				strCallTypeText = strCallTypeText & ", " & CStr(myDictionary.Item("Toll-Free Services"))
			End If
			If chk_KullaniciKodlari_Rapor3_ISPServisleri.Checked = True Then
				strDirectionText = strDirectionText & GetDirectionSQL(5)
				strCallTypeText = strCallTypeText & ", " & CStr(myDictionary.Item("Internet"))
			End If
			If chk_KullaniciKodlari_Rapor3_MesajServisleri.Checked = True Then
				strDirectionText = strDirectionText & GetDirectionSQL(6)
				strCallTypeText = strCallTypeText & ", " & CStr(myDictionary.Item("Information Services"))
			End If
			If chk_KullaniciKodlari_Rapor3_TelekomServisleri.Checked = True Then
				strDirectionText = strDirectionText & GetDirectionSQL(7)
				strCallTypeText = strCallTypeText & ", " & CStr(myDictionary.Item("Operator Services"))
			End If
			
			' With no service checked, "1=1" leaves the call type unrestricted and the criteria
			' text reads "All".
			If strDirectionText.Length = 0 Then
				strDirectionText = "1=1"
				strCallTypeText = CStr(myDictionary.Item("All"))
			Else
				' The direction text is cut by four characters, like the " OR " joiner on the id
				' filter below, so each fragment must begin with a four-character joiner;
				' Substring(2) drops the first ", ".
				strDirectionText = strDirectionText.Substring(4)
				strCallTypeText = strCallTypeText.Substring(2)
			End If
			
			'KULLANICI KODU ID METNI OLUSTUR (strIDText)
			For i = 0 To clb_KullaniciKodlari_Rapor3_KullaniciKodlari.CheckedItems.Count - 1
				' ItemData supplies the id used in the OR chain, and Name supplies the text shown
				' in the report criteria.
				strIDText_Original = strIDText_Original & " OR acc_main.id = " & CType(clb_KullaniciKodlari_Rapor3_KullaniciKodlari.CheckedItems.Item(i), clsItemData).ItemData
				strIDText = strIDText & ", " & CType(clb_KullaniciKodlari_Rapor3_KullaniciKodlari.CheckedItems.Item(i), clsItemData).Name
			Next i
			
			' With no account code checked, "1=0" matches no rows, so the report comes out empty
			' rather than covering every code.
			If strIDText_Original.Length = 0 Then
				strIDText_Original = "1=0"
				strIDText = "Hiçbiri"
			Else
				strIDText_Original = strIDText_Original.Substring(4)
				strIDText = strIDText.Substring(2)
			End If
			
			Me.Cursor = Cursors.WaitCursor
			
			'--------------------------------------
			'STEP 1- CLEAR PREVIOUS REPORT RECORDS
			'--------------------------------------
			Dim reader As OdbcDataReader
			' SQLite has no TRUNCATE statement, so a plain DELETE is used there.
			Dim cmdOdbcCommand As New OdbcCommand(IIf(cfgDatabaseType = DatabaseType.SQLite, "DELETE FROM report_table1", "TRUNCATE TABLE report_table1"), oc3)
			Try
				cmdOdbcCommand.ExecuteNonQuery()
			Catch ex As Exception
				ErrorHandler(ex, "frm_Main->btn_KullaniciKodlari_Rapor3_RaporAl_Click")
				MessageBox.Show(CStr(myDictionary.Item("An Error Occured While Deleting A Record")) & Chr(13) & Chr(10) & Chr(13) & Chr(10) & CStr(myDictionary.Item("Error Message:")) & Chr(13) & Chr(10) & ex.Message, CStr(myDictionary.Item("Error!")), MessageBoxButtons.OK, MessageBoxIcon.Error)
				GoTo Finish
			End Try
			
			
			'-----------------------------------------------------------
			'STEP 2 - READ CALL RECORDS GROUPED BY ACC.CODE AND NO OF UNIQUE DAYS
			'-----------------------------------------------------------
			Select Case cfgDatabaseType
				Case DatabaseType.SQLite
					' The first ten characters of calldatetime are the yyyy-MM-dd date, so
					' grouping by id and dt gives one row per account per day with calls.
					cmdOdbcCommand = New OdbcCommand("SELECT acc_main.id, SUBSTR(calldatetime, 1, 10) AS dt " & _
					"FROM acc_main, sec_log1 " & _
					"WHERE acc_main.accountcode = sec_log1.accountcode " & _
					"AND (sec_log1.calldatetime BETWEEN '" & Format(DateSerial(YearA, MonthA, DayA), "yyyy-MM-dd") & " 00:00:00' AND '" & Format(DateSerial(YearB, MonthB, DayB), "yyyy-MM-dd") & " 23:59:59') " & _
					"AND (" & strDirectionText & ") " & _
					"AND (" & strIDText_Original & ")" & _
					strAdvancedText & " " & _
					"GROUP BY acc_main.id, dt " & _
					"ORDER BY acc_main.id, dt", oc1)
				Case DatabaseType.SQLServer
					' Style 120 formats as yyyy-mm-dd hh:mi:ss, and VARCHAR(10) keeps only the
					' date part, matching the SQLite branch.
					cmdOdbcCommand = New OdbcCommand("SELECT acc_main.id, CONVERT(VARCHAR(10), sec_log1.calldatetime, 120) AS dt " & _
					"FROM acc_main, sec_log1 " & _
					"WHERE acc_main.accountcode = sec_log1.accountcode " & _
					"AND (sec_log1.calldatetime BETWEEN '" & Format(DateSerial(YearA, MonthA, DayA), "yyyy-MM-dd") & " 00:00:00' AND '" & Format(DateSerial(YearB, MonthB, DayB), "yyyy-MM-dd") & " 23:59:59') " & _
					"AND (" & strDirectionText & ") " & _
					"AND (" & strIDText_Original & ")" & _
					strAdvancedText & " " & _
					"GROUP BY acc_main.id, CONVERT(VARCHAR(10), sec_log1.calldatetime, 120) " & _
					"ORDER BY acc_main.id, CONVERT(VARCHAR(10), sec_log1.calldatetime, 120)", oc1)
			End Select
			reader = cmdOdbcCommand.ExecuteReader
			While reader.Read
				' The ORDER BY on acc_main.id keeps all days of one id together, so a change in id
				' marks the start of a new account.
				If reader.Item(0) <> intLastID Then 'New ID
					intLastID = CInt(reader.Item(0))
					intIDRowCounter = intIDRowCounter + 1
					' The arrays are doubled when full: the new id at index 1001 resizes both to
					' indices 0 to 2002.
					If intIDRowCounter > UBound(intID) Then
						ReDim Preserve intID(intIDRowCounter * 2)
						ReDim Preserve intIDCounter(intIDRowCounter * 2)
					End If
					intID(intIDRowCounter) = intLastID
					intIDCounter(intIDRowCounter) = 1
				Else 'Same ID
					intIDCounter(intIDRowCounter) += 1
				End If
			End While
			reader.Close()
			'-------------------------------------------------------------------------------
			'STEP 3 - READ CALL RECORDS GROUPED BY ACC.CODE & SUM OF CALL DURATIONS IN SECONDS
			'-------------------------------------------------------------------------------
			cmdOdbcCommand = New OdbcCommand("SELECT acc_main.id, acc_main.accountcode, SUM(" & strSQLTimeToSecPart & ") AS sumduration " & _
			"FROM acc_main, sec_log1 " & _
			"WHERE acc_main.accountcode = sec_log1.accountcode " & _
			"AND (sec_log1.calldatetime BETWEEN '" & Format(DateSerial(YearA, MonthA, DayA), "yyyy-MM-dd") & " 00:00:00' AND '" & Format(DateSerial(YearB, MonthB, DayB), "yyyy-MM-dd") & " 23:59:59') " & _
			"AND (" & strDirectionText & ") " & _
			"AND (" & strIDText_Original & ")" & _
			strAdvancedText & " " & _
			"GROUP BY acc_main.id, acc_main.accountcode " & _
			"ORDER BY sumduration", oc1)
			' Rows are inserted while this reader is still open on oc1, and the writes go through
			' oc3.
			reader = cmdOdbcCommand.ExecuteReader
			While reader.Read
				
				
				' A fresh command is built for each row so its parameter list holds only this
				' row's three values.
				cmdOdbcCommand = New OdbcCommand("INSERT INTO report_table1 (fld1, fld3, fld4) VALUES (?, ?, ?)", oc3)
				' fld1 gets the account code, fld3 the summed seconds, and fld4 the id that step 4
				' uses to match rows.
				cmdOdbcCommand.Parameters.Add(New OdbcParameter("fld1", reader.Item(1)))
				' The sum is turned into text and read back with Val, so fld3 always receives a
				' number.
				cmdOdbcCommand.Parameters.Add(New OdbcParameter("fld3", Val(reader.Item(2) & Nothing)))
				cmdOdbcCommand.Parameters.Add(New OdbcParameter("fld4", reader.Item(0)))
				Try
					cmdOdbcCommand.ExecuteNonQuery()
				Catch ex As Exception
					ErrorHandler(ex, "frm_Main->btn_KullaniciKodlari_Rapor3_RaporAl_Click")
					MessageBox.Show(CStr(myDictionary.Item("An Error Occured While Inserting A Record")) & Chr(13) & Chr(10) & Chr(13) & Chr(10) & CStr(myDictionary.Item("Error Message:")) & Chr(13) & Chr(10) & ex.Message, CStr(myDictionary.Item("Error!")), MessageBoxButtons.OK, MessageBoxIcon.Error)
					' The reader must be closed here, because Finish only drops the reference.
					reader.Close()
					GoTo Finish
				End Try
				
			End While
			reader.Close()
			
			'--------------------------------------------------
			'STEP 4 - UPDATE SUMDUR. FIELD WITH AVERAGE DURATIONS
			'--------------------------------------------------
			For i = 0 To intIDRowCounter
				
				' Steps 2 and 3 use the same filters, so every id inserted has a day count of at
				' least 1. For example, 900 seconds over 3 days gives fld3 = 300.
				cmdOdbcCommand = New OdbcCommand("UPDATE report_table1 SET fld3 = fld3 / " & intIDCounter(i) & " WHERE fld4 = " & intID(i), oc3)
				Try
					cmdOdbcCommand.ExecuteNonQuery()
				Catch ex As Exception
					ErrorHandler(ex, "frm_Main->btn_KullaniciKodlari_Rapor3_RaporAl_Click")
					MessageBox.Show("Veritabanında yenileme sırasında bir hata oluştu!" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Hata Tanımı" & Chr(13) & Chr(10) & ex.Message, "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Error)
					GoTo Finish
				End Try
				
			Next i
			
			
			'------------------------
			'STEP 5 - SHOW PREVIEW
			'------------------------
			rptGlobalReport = New rpt_KullaniciKodlari_OrtalamaSure
			' The report object, title and criteria are kept in shared fields for the report
			' window to read when it is shown.
			strRaporBasligi = CStr(myDictionary.Item("Average Duration Report"))
			
			' The criteria are written as expression text: quoted literals joined with & Chr(13)
			' &, to be evaluated by the report rather than displayed as is.
			strRaporKriterleri = "Chr(13) & '=" & myDictionary.Item("Selections") & "=' & Chr(13) & "
			strRaporKriterleri = strRaporKriterleri & "'" & myDictionary.Item("Date Interval") & ": " & Format(dtp_KullaniciKodlari_Rapor3_Tarih1.Value, "dd/MM/yyyy") & " - " & Format(dtp_KullaniciKodlari_Rapor3_Tarih2.Value, "dd/MM/yyyy") & "' & Chr(13) & "
			strRaporKriterleri = strRaporKriterleri & "'" & myDictionary.Item("Call Direction") & ": " & status2 & "' & Chr(13) & "
			strRaporKriterleri = strRaporKriterleri & "'" & myDictionary.Item("Call Type") & ": " & strCallTypeText & "' & Chr(13) & "
			strRaporKriterleri = strRaporKriterleri & "'" & myDictionary.Item("Account Codes") & ": " & strIDText & "'"
			
			Me.Cursor = Cursors.Default
			' frm was created at the start but is shown only here, after every step has succeeded.
			frm.Show()
			
Finish:
			' Reached both after success and after any error, so the wait cursor is always reset.
			Me.Cursor = Cursors.Default
			reader = Nothing
			
	End Sub
	#End Region
	
End Class
