' Holds the program's shared state and helpers: folder paths beside the executable, the database
' settings, one shared ODBC connection, a name/ID pair for list controls, and checks on user text.
' ConnectDB must open oc1 before ExecuteQuery or the data set loaders can use it.
Option Strict On

Imports Microsoft.Data.Odbc

Module mdl_Globals

#Region " Global Objects "
	Public imgKullaniciNopic As Image
	Public imgDepartmanNopic As Image
	''' <summary>
	''' Cuts the executable path at its last separator and adds "\pictures\". The trailing separator
	''' lets a file name be appended directly.
	''' </summary>
	Public strPictureFolder As String = Application.ExecutablePath.Substring(0, Application.ExecutablePath.LastIndexOf(IO.Path.DirectorySeparatorChar)) & "\pictures\"
	Public strConfigFolder As String = Application.ExecutablePath.Substring(0, Application.ExecutablePath.LastIndexOf(IO.Path.DirectorySeparatorChar)) & "\config\"

	Public cfgDatabaseType As DatabaseType = DatabaseType.SQLite
	Public cfgDSN1 As String = "zalsalioeasy"
	Public cfgDSN2 As String = "zalsalioeasy_billing"
	Public cfgDSN3 As String = "zalsalioeasy_report"
	Public cfgUserName As String = ""
	Public cfgPassword As String = ""
#End Region

#Region " Database Functions "
    ''' <summary>
    ''' The shared connection. ConnectDB opens it, and the data set loaders in the other module read
    ''' from it.
    ''' </summary>
    Public oc1 As OdbcConnection

    Public Enum DatabaseType As Byte
        SQLite = 0
        SQLServer = 1
        MySQL = 2
        Oracle = 3
        PostgreSQL = 4
    End Enum

    ''' <summary>
    ''' Pairs a display name with an ID. ToString returns only the name, so a list control shows the
    ''' name while ItemData carries the ID.
    ''' </summary>
    Public Class clsItemData
        Private strName As String
        Private strID As String

        Public Sub New()
            Me.New("", "")
        End Sub

        Public Sub New(ByVal Name As String, ByVal ID As String)
            strName = Name
            strID = ID
        End Sub

        Public Property Name() As String
            Get
                Return strName
            End Get
            Set(ByVal Value As String)
                strName = Value
            End Set
        End Property

        Public Property ItemData() As String
            Get
                Return strID
            End Get
            Set(ByVal Value As String)
                strID = Value
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return strName
        End Function
    End Class

	''' <summary>
	''' ByRef replaces the caller's variable with a new connection that is already open. If Open
	''' fails, the exception reaches the caller.
	''' </summary>
	Public Sub ConnectDB(ByVal strConnectionText As String, ByRef myOdbcConnection As OdbcConnection)
		myOdbcConnection = New OdbcConnection(strConnectionText)
		myOdbcConnection.Open()
	End Sub

	Public Sub DisconnectDB(ByRef myOdbcConnection As OdbcConnection)
		myOdbcConnection.Close()
	End Sub

    ''' <summary>
    ''' Any failure from ExecuteReader is caught and reported as Nothing, so callers must test the
    ''' result before reading. A reader that comes back keeps the connection busy until the caller
    ''' closes it.
    ''' </summary>
    Public Function ExecuteQuery(ByVal strSQLStatement As String, ByRef odbcConnection As OdbcConnection) As OdbcDataReader
        Dim odbcCommand As OdbcCommand = New OdbcCommand(strSQLStatement, odbcConnection)
        Try
            Return odbcCommand.ExecuteReader()
        Catch ex As Exception
            Return Nothing
        Finally
            odbcCommand = Nothing
        End Try
    End Function
#End Region

#Region " Clean Strings "

	''' <summary>
	''' Backslash-escapes single and double quotes, then deletes "--", "%", "&lt;", "&gt;" and "=".
	''' For example, "a=b--c" becomes "abc" and "O'Neil" becomes "O\'Neil".
	''' </summary>
	Public Function CleanString(ByVal strString As String) As String
		Dim strTemp As String = strString
		strTemp = strTemp.Replace("'", "\'")
		strTemp = strTemp.Replace("""", "\""")
		strTemp = strTemp.Replace("--", "")
		strTemp = strTemp.Replace("%", "")
		strTemp = strTemp.Replace("<", "")
		strTemp = strTemp.Replace(">", "")
		strTemp = strTemp.Replace("=", "")
		CleanString = strTemp
	End Function

#End Region

#Region " Check Functions "

	Public Function AlphanumericCheck(ByVal strString As String) As Boolean
		'input strString.
		'control if only aplhanumeric chars.

		Dim strTemp As String
		Dim intI As Integer

		' Mid is 1-based, so the loop runs from 1 to Length. Lower-casing each character lets
		' upper-case letters pass. An empty string skips the loop and returns True.
		For intI = 1 To strString.Length
			strTemp = Mid(strString.ToLower, intI, 1)
			If (strTemp >= "a" And strTemp <= "z" Or strTemp >= "0" And strTemp <= "9" Or strTemp = "_" Or strTemp = " " _
			 Or strTemp = "ç" Or strTemp = "ö" Or strTemp = "ü" Or strTemp = "ş" Or strTemp = "ı" Or strTemp = "ğ" _
			 Or strTemp = "(" Or strTemp = ")" Or strTemp = "[" Or strTemp = "]" _
			 Or strTemp = "&") Then
			Else
				' Stops at the first character outside the allowed set. For example, "Ali_2 (x)"
				' passes, but "a.b" fails at ".".
				AlphanumericCheck = False
				Exit Function
			End If
		Next intI
		AlphanumericCheck = True
	End Function

	Public Function EmailCheck(ByVal strString As String) As Boolean
		If (strString.IndexOf("@") = -1 Or strString.IndexOf(".") = -1) Then
			EmailCheck = False
		Else
			If (strString.IndexOf("@") > strString.LastIndexOf(".")) Then
				EmailCheck = False
			Else
				EmailCheck = True
			End If
		End If
	End Function

#End Region

End Module
