''' <summary>
''' A fresh SQLite database from the program's own schema for each test, reached through the three
''' DSNs the program ships (zalsalioeasy, _billing and _report), which the test odbc.ini points at
''' it. The program's connections of an earlier test are closed first.
''' </summary>
Public Module TestDb

    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "solbelor-tests-" & Diagnostics.Process.GetCurrentProcess().Id)
    Public ReadOnly DatabaseFile As String = IO.Path.Combine(Folder, "test.db")

    Private Function ProgramFolder() As String
        Return IO.Path.GetDirectoryName(GetType(frm_Main).Assembly.Location)
    End Function

    ''' <summary>Closes the program's connections and creates an empty database from schema.sql.</summary>
    Public Sub Reset()
        For Each conn As OdbcConnection In New OdbcConnection() {oc1, oc2, oc3, oc4, oc5, oc6}
            DisconnectDB(conn)
        Next
        OdbcConnection.ReleaseObjectPool()
        IO.Directory.CreateDirectory(Folder)
        Dim strIni As String = ""
        For Each strDSN As String In New String() {"zalsalioeasy", "zalsalioeasy_billing", "zalsalioeasy_report"}
            strIni &= "[" & strDSN & "]" & vbLf & "Driver = SQLite3" & vbLf & "Database = " & DatabaseFile & vbLf & "Timeout = 5000" & vbLf & vbLf
        Next
        IO.File.WriteAllText(IO.Path.Combine(Folder, "odbc.ini"), strIni)
        Environment.SetEnvironmentVariable("ODBCINI", IO.Path.Combine(Folder, "odbc.ini"))
        If IO.File.Exists(DatabaseFile) Then IO.File.Delete(DatabaseFile)
        ExecuteScript(IO.File.ReadAllText(IO.Path.Combine(ProgramFolder(), "config", "schema.sql")))
    End Sub

    ''' <summary>Runs statements that each end with ";" at the end of a line.</summary>
    Public Sub ExecuteScript(ByVal strScript As String)
        For Each strStatement As String In strScript.Replace(vbCr, "").Split(New String() {";" & vbLf}, StringSplitOptions.RemoveEmptyEntries)
            If strStatement.Trim.Length > 0 Then Execute(strStatement)
        Next
    End Sub

    Private Function Open() As OdbcConnection
        Dim conn As New OdbcConnection("DSN=zalsalioeasy")
        conn.Open()
        Return conn
    End Function

    ''' <summary>Runs a statement on the test database; "?" marks take the values in order.</summary>
    Public Sub Execute(ByVal strSQL As String, ByVal ParamArray objValues() As Object)
        Using conn As OdbcConnection = Open(), cmd As New OdbcCommand(strSQL, conn)
            For Each objValue As Object In objValues
                cmd.Parameters.Add(New OdbcParameter("", objValue))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Scalar(ByVal strSQL As String, ByVal ParamArray objValues() As Object) As Object
        Using conn As OdbcConnection = Open(), cmd As New OdbcCommand(strSQL, conn)
            For Each objValue As Object In objValues
                cmd.Parameters.Add(New OdbcParameter("", objValue))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Function Rows(ByVal strSQL As String) As DataTable
        Dim dt As New DataTable
        Using conn As OdbcConnection = Open(), adp As New OdbcDataAdapter(strSQL, conn)
            adp.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>A call record; calldatetime as 'yyyy-MM-dd HH:mm:ss', duration as 'HH:MM:SS'.</summary>
    Public Sub AddCall(ByVal dtmCall As Date, ByVal strDuration As String, ByVal strInternal As String, ByVal strTrunk As String, ByVal strPhonenumber As String, ByVal dblCost As Double, Optional ByVal intDirection As Integer = 0, Optional ByVal strAccountCode As String = "")
        Execute("INSERT INTO sec_log1 (calldatetime, callduration, direction, internal, accountcode, trunk, phonenumber, cost) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", _
            Format(dtmCall, "yyyy-MM-dd HH:mm:ss"), strDuration, intDirection, strInternal, strAccountCode, strTrunk, strPhonenumber, dblCost)
    End Sub

End Module
