' Holds the application-wide state that the forms share (folder paths, six ODBC connections, the
' language dictionary, graph settings, update lists and license values) along with the helper
' routines that act on it. Connections are opened by ConnectDB into a caller's variable, and
' ExecuteQuery and GetDirectionPatterns run SQL over them; GetDirectionPatterns always uses oc6,
' so oc6 must be open before either direction SQL builder is called. ReadLanguageFile fills
' myDictionary from a file and, on any failure, falls back to ReadDefaultLanguageFile, which reads
' the embedded default.xml through GetResource. Other helpers filter user input, validate strings,
' format durations, hash text and append errors to errorlog.txt.
Option Explicit On 

Imports System.Security.Cryptography
Imports Microsoft.Data.Odbc

''' <summary>
''' Module members are shared and reachable without qualification from the whole project, so every
''' field here is a single process-wide value.
''' </summary>
Module mdl_Globals

    'GLOBAL VARIABLES ARE DECLARED AND INITIALIZED HERE...

    Public strMonths() As String                          'String array about the months names
    Public strWeekdays() As String                          'String array about the weekdays names
    Public strApplicationFolder As String             'Application Folder
    Public strPictureFolder As String                 'Pictures folder
    Public strLanguageFolder As String                'Language folder
    Public strHelpFolder As String                 'Help folder
    Public strConfigFolder As String                  'Config folder
    Public strTempFolder As String                    'Temporary files folder
    Public strUpdatesFolder As String                    'Updates folder
    Public strBannerFolder As String                    'Banner ads folder
    Public strLanguageFile As String                  'Language File
    Public strHelpFile As String
    Public strRaporBasligi As String                 'Report Title 
    Public strRaporKriterleri As String            'Report Criterias
    Public strBannerLink As String
    Public strSQLAdditionOperator As String 'Addition operator in sql queryies (It can be '+'' or 'DATEADD', depends on database type)
    Public strSQLSubString As String  'It depends, too
    Public strSQLTimeToSecPart As String  'It depends, yet again
    Public strUpdateURL As String
    Public rptGlobalReport As CrystalDecisions.CrystalReports.Engine.ReportDocument
    Public strDefaultPriceDescriptionKey As String
    Public intGlobalCountryID As Integer

    ''' <summary>
    ''' In VB.NET this declaration gives all six names the OdbcConnection type. oc6 is the
    ''' connection that GetDirectionPatterns reads from.
    ''' </summary>
    Public oc1, oc2, oc3, oc4, oc5, oc6 As OdbcConnection

    Public blnProcess As Boolean
    Public blnOperatorBillingProcess As Boolean
    Public blnApplicationStarted As Boolean

    'this is for language file update
    Public blnInsertInternal, blnInsertAccountCode, blnInsertUser As Boolean
    Public blnInsertDepartment, blnInsertTrunk As Boolean
    Public blnUpdateInternal, blnUpdateAccountCode, blnUpdateUser As Boolean
    Public blnUpdateDepartment, blnUpdateTrunk, blnUpdatePhonebook As Boolean


    'Images for user page
    Public imgKullaniciNopic As System.Drawing.Image 'no pic - user
    Public imgDepartmanNopic As System.Drawing.Image 'no pic - department

    'Extension images
    Public imgDahiliAnalog As System.Drawing.Image
    Public imgDahiliDijital As System.Drawing.Image
    Public imgDahiliTelsiz As System.Drawing.Image

    'Line images
    Public imgDahiliKırmızı As System.Drawing.Image
    Public imgDahiliYesil As System.Drawing.Image
    'Excel file variables
    Public strExcelFileName As String
    Public strExcelSheetName As String
    Public intExcelColumnIndexIsim As Integer
    Public intExcelColumnIndexSoyad As Integer
    Public intExcelColumnIndexSirket As Integer
    Public intExcelColumnIndexTelefon As Integer

    'Graph variables

    Public gfxGenel_Genel As GraphType
    Public gfxGenel_Departman As GraphType
    Public gfxGenel_Kullanici As GraphType
    Public gfxDepartmanlar_Departman As GraphType
    Public gfxKullanicilar_Kullanici As GraphType
    Public gfxHatlar_Hat As GraphType

    Public dtGenel_Genel As Date
    Public dtGenel_Departman As Date
    Public dtGenel_Kullanici As Date
    Public dtDepartmanlar_Departman As Date
    Public dtKullanicilar_Kullanici As Date
    Public dtHatlar_Hat As Date

    ''' <summary>
    ''' Maps each Keyword's Desc attribute to its text. It must already hold a Hashtable before
    ''' either language reader runs, since both call Clear on it. Add throws on a duplicate key,
    ''' which ReadLanguageFile treats as a failed load.
    ''' </summary>
    Public myDictionary As Hashtable
    Public myLanguageFileName As Collection

    'Configuration File Constants
    Public cfgDatabaseType As DatabaseType
    Public cfgDSN1 As String
    Public cfgDSN2 As String
    Public cfgDSN3 As String
    Public cfgUserName As String
    Public cfgPassword As String

    ''' <summary>
    ''' Byte values follow declaration order: SQLite is 0, SQLServer 1, MySQL 2, Oracle 3 and
    ''' PostgreSQL 4.
    ''' </summary>
    Public Enum DatabaseType As Byte
        SQLite    'Global Constant for SQLite
        SQLServer    'Global Constant for SQL server 2000
        MySQL    'Global Constant for MySQL
        Oracle    'Global Constant for Oracle 9i and on
        PostgreSQL    'Global Constant for PostgreSQL
    End Enum

    ''' <summary>
    ''' Byte values follow declaration order: Cost is 0, Duration 1 and Amount 2.
    ''' </summary>
    Public Enum GraphType As Byte
        Cost
        Duration
        Amount
    End Enum

    ' NEW UPDATE ARRAYS AND DELARATIONS
    Public intNewUpdateCount As Integer
    Public intNewUpdateID() As Integer
    Public strNewUpdateName() As String
    Public intSelectedUpdateID() As Integer
    Public strSelectedUpdateName() As String
    Public intUpdateFlashCount As Integer
    Public blnDownloaded As Boolean
    Public blnUpdating As Boolean

    Public blnTariffUpdateAccess As Boolean
    Public blnServer As Boolean

    Public licProductType As EasyLicense1.ProductTypeConstants
    Public licNumberOfExtensions As Integer
    Public licNumberOfDemoDays As Integer
    Public licRegistrationKey As String
    Public licRegistrationKeyEx As String
    Public licLicenseKey As String
    Public licHDKey As String
    Public licCDKey As String
    Public licDistrubutorCode As String
    Public licCountryCode As String
    Public licLanguageCode As String
    Public licTariffCode As String
    Public licLicenseMode As EasyLicense1.LicenseModeEnum
    Public licFull As Boolean

    ''' <summary>
    ''' Replaces the caller's variable with a new connection through ByRef and opens it. Open errors
    ''' are not caught and reach the caller.
    ''' </summary>
    Public Function ConnectDB(ByVal strConnectionText1 As String, ByRef myOdbcConnection As OdbcConnection)

        myOdbcConnection = New OdbcConnection(strConnectionText1)
        myOdbcConnection.Open()

    End Function

    ''' <summary>
    ''' Every exception from Close is swallowed, including the NullReferenceException thrown when
    ''' the variable is Nothing, so this can be called on a connection that was never opened.
    ''' </summary>
    Public Function DisconnectDB(ByRef myOdbcConnection As OdbcConnection)
        Try
            myOdbcConnection.Close()
        Catch ex As Exception
            'catch exceptions here, but say nothing...
        End Try
    End Function
    ''' <summary>
    ''' Returns an open reader, or Nothing on any execution error, so callers must test for Nothing
    ''' and close the reader themselves. The connection must already be open. Clearing myCommand in
    ''' Finally does not affect the reader already returned.
    ''' </summary>
    Public Function ExecuteQuery(ByVal strSQLStatement As String, ByRef odbcConnection As OdbcConnection) As OdbcDataReader
        Dim myCommand As OdbcCommand

        myCommand = New OdbcCommand(strSQLStatement, odbcConnection)
        Try
            Return myCommand.ExecuteReader()
        Catch ex As Exception
            Return Nothing
        Finally
            myCommand = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Quotes are escaped with a backslash first, and then the listed sequences are removed.
    ''' Example: "a'b--c=d" becomes "a\'bcd". Replace works on non-overlapping matches, so "---"
    ''' leaves a single "-".
    ''' </summary>
    Public Function CleanString(ByVal strString As String) As String
        Dim strTemp As String

        strTemp = strString
        strTemp = strTemp.Replace("'", "\'")
        strTemp = strTemp.Replace("""", "\""")
        strTemp = strTemp.Replace("--", "")
        strTemp = strTemp.Replace("%", "")
        strTemp = strTemp.Replace("<", "")
        strTemp = strTemp.Replace(">", "")
        strTemp = strTemp.Replace("=", "")
        strTemp = strTemp.Replace("|", "")
        Return strTemp
    End Function

    ''' <summary>
    ''' Keeps only digits, dots and commas. The index moves forward only when a character is kept,
    ''' because Remove shifts the next character into the current position. Example: "12a,5b"
    ''' becomes "12,5". An empty string comes back empty.
    ''' </summary>
    Public Function CleanNumeric(ByVal strNumeric As String) As String
        Dim intCounter As Integer

        intCounter = 0
        Do While intCounter < strNumeric.Length
            If (strNumeric(intCounter) < "0" Or strNumeric(intCounter) > "9") And strNumeric(intCounter) <> "." And strNumeric(intCounter) <> "," Then
                strNumeric = strNumeric.Remove(intCounter, 1)
            Else
                intCounter += 1
            End If
        Loop
        Return strNumeric
    End Function

    ''' <summary>
    ''' Keeps only digits, "#" and "*", the two wildcards that GetDirectionPatterns later turns into
    ''' SQL LIKE wildcards. Example: "0(212)#*x" becomes "0212#*".
    ''' </summary>
    Public Function CleanPattern(ByVal strPattern As String) As String
        Dim intCounter As Integer

        intCounter = 0
        Do While intCounter < strPattern.Length
            If (strPattern(intCounter) < "0" Or strPattern(intCounter) > "9") And strPattern(intCounter) <> "#" And strPattern(intCounter) <> "*" Then
                strPattern = strPattern.Remove(intCounter, 1)
            Else
                intCounter += 1
            End If
        Loop
        Return strPattern
    End Function

    ''' <summary>
    ''' Loads a picture from the file's bytes, so the file is not kept open while the picture is
    ''' shown and can be written over.
    ''' </summary>
    Public Function LoadPictureFile(ByVal strFile As String) As System.Drawing.Image
        ' The MemoryStream is not disposed here, because an Image made by FromStream needs its
        ' stream for as long as the image lives.
        Return System.Drawing.Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(strFile)))
    End Function

    ''' <summary>
    ''' Reads a number that the database returned as Val does, DBNull as 0, from its text written
    ''' with a dot, the only decimal separator that Val reads, whatever the machine's own is.
    ''' </summary>
    Public Function ValInvariant(ByVal objValue As Object) As Double
        ' Example: a Decimal 12.5 becomes "12.5" and then 12.5. Under a comma-decimal culture a
        ' plain string conversion would give "12,5", which Val reads as 12. DBNull converts to an
        ' empty string, and Val returns 0 for that.
        Return Val(Convert.ToString(objValue, System.Globalization.CultureInfo.InvariantCulture))
    End Function

    ''' <summary>
    ''' Enables or disables the controls of a tool window but not the window itself, which then
    ''' holds the focus: a disabled window gets no key, and Escape must reach its KeyDown to stop a
    ''' run.
    ''' </summary>
    Public Sub EnableFormControls(ByVal frmForm As Form, ByVal blnEnabled As Boolean)
        ' Only the form's top-level controls are changed. Children of a container follow the
        ' container's Enabled state through Windows Forms.
        For Each ctlItem As Control In frmForm.Controls
            ctlItem.Enabled = blnEnabled
        Next
        If Not blnEnabled Then frmForm.Focus()
    End Sub

    ''' <summary>
    ''' Disposes the picture a box showed before a new one was set, unless it is still shown or is
    ''' the shared user placeholder.
    ''' </summary>
    Public Sub DisposeReplacedPicture(ByVal imgOld As System.Drawing.Image, ByVal picBox As PictureBox)
        ' The checks use reference identity (Is), so an equal but separate image is still
        ' disposed.
        If Not imgOld Is Nothing AndAlso Not imgOld Is imgKullaniciNopic AndAlso Not imgOld Is picBox.Image Then
            imgOld.Dispose()
        End If
    End Sub

    Public Function AlphanumericCheck(ByVal strString As String) As Boolean
        Dim I As Integer
        Dim strChar As String

        For I = 1 To strString.Length
            strChar = Mid(strString.ToLower, I, 1)
            ' And binds tighter than Or, so each pair of range bounds is tested together before
            ' the alternatives are combined. An empty Then branch means an allowed character.
            If strChar >= "a" And strChar <= "z" Or strChar >= "0" And strChar <= "9" Or strChar = "_" Or strChar = " " Or strChar = "ç" Or _
                strChar = "ö" Or strChar = "ü" Or strChar = "ş" Or strChar = "ı" Or strChar = "ğ" Or strChar = "(" Or strChar = ")" Or _
                strChar = "[" Or strChar = "]" Or strChar = "&" Or strChar = "." Or strChar = "," Then
            Else
                Return False
            End If
        Next
        Return True
    End Function

    Public Function EmailCheck(ByVal strString As String) As Boolean

        If strString.IndexOf("@") = -1 Or strString.IndexOf(".") = -1 Then
            Return False
        ElseIf strString.IndexOf("@") > strString.LastIndexOf(".") Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Int floors each quotient, and Right with a "0" prefix pads each field to two characters.
    ''' Example: 3725 gives hours Int(1.03)=1, minutes Int(125/60)=2 and seconds 5, so the result is
    ''' "01:02:05".
    ''' </summary>
    Public Function SecToTime(ByVal intSeconds As Integer) As String
        Dim strHours As String
        Dim strMinutes As String
        Dim strSeconds As String

        strHours = Microsoft.VisualBasic.Right("0" & Int(intSeconds / 3600), 2)
        strMinutes = Microsoft.VisualBasic.Right("0" & Int((intSeconds Mod 3600) / 60), 2)
        strSeconds = Microsoft.VisualBasic.Right("0" & Int(intSeconds Mod 60), 2)

        Return strHours & ":" & strMinutes & ":" & strSeconds

    End Function

    ''' <summary>
    ''' Sets the check state of every item by index. Each SetItemChecked call raises the list's
    ''' ItemCheck event once.
    ''' </summary>
    Public Sub CListBox_SelectUnselectAll(ByRef clbList As CheckedListBox, ByVal blnChecked As Boolean)
        Dim intCounter As Integer

        For intCounter = 0 To clbList.Items.Count - 1
            clbList.SetItemChecked(intCounter, blnChecked)
        Next

    End Sub

    ''' <summary>
    ''' Appends a timestamp, the place, the message and a blank line to errorlog.txt, and AppendText
    ''' creates the file if it is missing. strApplicationFolder is joined without a separator, so it
    ''' must end with one. Write errors are not caught and reach the caller.
    ''' </summary>
    Public Sub ErrorHandler(ByVal ex As Exception, ByVal strErrorPlace As String)
        Dim strError As String
        Dim fs As IO.StreamWriter

        strError = Format(Now(), "dd/MM/yyyy HH:mm:ss") & vbNewLine & "Error occured in: " & strErrorPlace & vbNewLine & ex.Message & vbNewLine

        fs = IO.File.AppendText(strApplicationFolder & "errorlog.txt")
        fs.WriteLine(strError)
        fs.Close()

    End Sub

    ''' <summary>
    ''' Pairs display text with an ID string. ToString returns the name, so list and combo controls
    ''' show Name while ItemData carries the ID.
    ''' </summary>
    Public Class clsItemData
        Private strName, strID As String

        Public Sub New()
            strName = ""
            strID = ""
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
    ''' The path is strLanguageFolder joined directly to the name, so the folder must end with a
    ''' separator. The help file name takes the first two characters of strLanguageFile rather than
    ''' of the parameter, so that field must already hold at least two characters. Any exception,
    ''' such as a missing file, malformed XML or a duplicate key, is logged and shown, and then the
    ''' embedded default is loaded instead.
    ''' </summary>
    Public Sub ReadLanguageFile(ByVal strLanguageFileName As String)
        Dim strKey, strValue As String
        Dim objReader As Xml.XmlTextReader

        strKey = ""
        strValue = ""

        objReader = New Xml.XmlTextReader(strLanguageFolder & strLanguageFileName)
        ' With no resolver set, external DTDs and entities referenced by the file are not fetched.
        objReader.XmlResolver = Nothing
        strHelpFile = "zalsalio_easy_help_" & strLanguageFile.Substring(0, 2) & ".chm"

        myDictionary.Clear()
        Try
            Do While objReader.Read
                If objReader.NodeType = Xml.XmlNodeType.Element And objReader.LocalName = "Keyword" Then
                    strKey = CStr(objReader.Item("Desc"))
                    ' Moves to the node after the start tag and takes its value as the text. For
                    ' <Keyword Desc="k">Text</Keyword> this stores k -> Text.
                    objReader.Read()
                    strValue = CStr(objReader.Value)
                    myDictionary.Add(strKey, strValue)
                End If
            Loop

        Catch ex As Exception
            objReader.Close()
            ErrorHandler(ex, "mdl_Globals->ReadLanguageFile")
            MessageBox.Show("An Error Occured While Loading The Language File!" & vbNewLine & vbNewLine & "Error Message:" & vbNewLine & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ReadDefaultLanguageFile()
        End Try

        objReader.Close()

    End Sub

    Public Sub ReadDefaultLanguageFile()
        Dim strKey, strValue As String
        Dim objReader As Xml.XmlTextReader

        strKey = ""
        strValue = ""

        ' A temporary main form is created only so that GetResource can find its assembly. It is
        ' disposed once the stream has been obtained.
        Dim frmResource As New frm_Main
        objReader = New Xml.XmlTextReader(GetResource(frmResource, "default.xml"))
        frmResource.Dispose()
        objReader.XmlResolver = Nothing

        myDictionary.Clear()
        Try
            Do While objReader.Read
                If objReader.NodeType = Xml.XmlNodeType.Element And objReader.LocalName = "Keyword" Then
                    strKey = CStr(objReader.Item("Desc"))
                    objReader.Read()
                    strValue = CStr(objReader.Value)
                    myDictionary.Add(strKey, strValue)
                End If
            Loop

        Catch ex As Exception
            ' There is no further fallback here. The error is logged and shown, and myDictionary
            ' keeps whatever entries were added before the failure.
            ErrorHandler(ex, "mdl_Globals->ReadLanguageFile")
            MessageBox.Show("An Error Occured While Loading The Language File!" & vbNewLine & vbNewLine & "Error Message:" & vbNewLine & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            objReader.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Manifest names are the assembly name with spaces replaced by underscores, then a dot, then
    ''' the file name. Example: an assembly named "My App" and "default.xml" give
    ''' "My_App.default.xml", matched with exact case. When no name matches, the passed form is
    ''' disposed and the function returns Nothing.
    ''' </summary>
    Public Function GetResource(ByVal frmForm As Form, ByVal strFileName As String) As IO.Stream
        Dim strManifestResourceName As String
        Dim objThisExecutable As Reflection.Assembly
        Dim arrResources() As String

        objThisExecutable = frmForm.GetType().Assembly

        strFileName = objThisExecutable.GetName().Name.Replace(" ", "_") & "." & strFileName

        arrResources = objThisExecutable.GetManifestResourceNames()
        For Each strManifestResourceName In arrResources
            If strManifestResourceName = strFileName Then
                Return objThisExecutable.GetManifestResourceStream(strManifestResourceName)
            End If
        Next

        frmForm.Dispose()
        frmForm = Nothing

    End Function

    ''' <summary>
    ''' Reads the patterns for one direction index, the accepted ones (1) or the excluded ones (0),
    ''' over oc6. It turns "#" into "_" (exactly one character) and "*" into "%" (any run) for SQL
    ''' LIKE. Example: "0212*" becomes "0212%". The returned Collection is 1-based.
    ''' </summary>
    Public Function GetDirectionPatterns(ByVal intIndex As Integer, ByVal blnAccepted As Boolean) As Microsoft.VisualBasic.Collection
        Dim colPatterns As New Microsoft.VisualBasic.Collection
        Dim myCommand As OdbcCommand
        Dim myDataReader As OdbcDataReader
        Dim strPattern As String

        myCommand = New OdbcCommand("SELECT pattern FROM dir_pattern WHERE direction = " & intIndex & " AND accepted = " & IIf(blnAccepted, "1", "0"), oc6)
        myDataReader = myCommand.ExecuteReader

        Do While myDataReader.Read
            strPattern = CStr(myDataReader("pattern"))
            strPattern = strPattern.Replace("#", "_")
            strPattern = strPattern.Replace("*", "%")
            colPatterns.Add(strPattern)
        Loop

        myDataReader.Close()
        myDataReader = Nothing

        Return colPatterns

    End Function

    ''' <summary>
    ''' Builds a fragment to append to an existing WHERE clause on a query that aliases sec_log1.
    ''' Example: accepted "0212%" and "0216%" with excluded "0212999%" give " OR
    ''' (sec_log1.phonenumber LIKE '0212%' OR sec_log1.phonenumber LIKE '0216%') AND
    ''' sec_log1.phonenumber NOT LIKE '0212999%'". With no patterns it returns an empty string.
    ''' </summary>
    Public Function GetDirectionSQL(ByVal intIndex As Integer) As String
        Dim colPatterns As Microsoft.VisualBasic.Collection
        Dim strDirectionSQL As String
        Dim intCounter As Integer

        strDirectionSQL = ""

        'First we must determine all numbers in that direction. (accepted)
        colPatterns = GetDirectionPatterns(intIndex, True)
        For intCounter = 1 To colPatterns.Count
            ' Single quotes in a pattern are doubled so that they stay inside the SQL string
            ' literal.
            strDirectionSQL = strDirectionSQL & " OR sec_log1.phonenumber LIKE '" & CStr(colPatterns.Item(intCounter)).Replace("'", "''") & "'"
        Next
        If strDirectionSQL.Length > 0 Then
            ' Substring(4) drops the leading " OR " (four characters), so the grouped list starts
            ' with its first LIKE.
            strDirectionSQL = " OR (" & strDirectionSQL.Substring(4) & ")"
        End If

        'Then we must avoid exceltions in that direction. (unaccepted)
        colPatterns = GetDirectionPatterns(intIndex, False)
        For intCounter = 1 To colPatterns.Count
            strDirectionSQL = strDirectionSQL & " AND sec_log1.phonenumber NOT LIKE '" & CStr(colPatterns.Item(intCounter)).Replace("'", "''") & "'"
        Next

        'And this is it!..
        Return strDirectionSQL

    End Function

    ''' <summary>
    ''' Works like GetDirectionSQL but returns a stand-alone condition. A leading " OR " is removed,
    ''' "1=1" is put in front when only exclusions exist, and plain "1=1" is returned when there are
    ''' no patterns. Example: a single excluded "9%" gives "1=1 AND sec_log1.phonenumber NOT LIKE
    ''' '9%'".
    ''' </summary>
    Public Function GetDirectionSQLEx(ByVal intIndex As Integer) As String
        Dim colPatterns As Microsoft.VisualBasic.Collection
        Dim strDirectionSQL As String
        Dim intCounter As Integer

        strDirectionSQL = ""

        'First we must determine all numbers in that direction. (accepted)
        colPatterns = GetDirectionPatterns(intIndex, True)
        For intCounter = 1 To colPatterns.Count
            strDirectionSQL = strDirectionSQL & " OR sec_log1.phonenumber LIKE '" & CStr(colPatterns.Item(intCounter)).Replace("'", "''") & "'"
        Next
        If strDirectionSQL.Length > 0 Then
            strDirectionSQL = " OR (" & strDirectionSQL.Substring(4) & ")"
        End If

        'Then we must avoid exceltions in that direction. (unaccepted)
        colPatterns = GetDirectionPatterns(intIndex, False)
        For intCounter = 1 To colPatterns.Count
            strDirectionSQL = strDirectionSQL & " AND sec_log1.phonenumber NOT LIKE '" & CStr(colPatterns.Item(intCounter)).Replace("'", "''") & "'"
        Next

        'And this is it!..
        If strDirectionSQL.Length > 4 Then
            If strDirectionSQL.Substring(0, 4) = " OR " Then
                Return strDirectionSQL.Substring(4)
            Else
                Return "1=1" & strDirectionSQL
            End If
        Else
            Return "1=1"
        End If

    End Function

    ''' <summary>
    ''' Hashes the UTF-16 little-endian bytes of the text with MD5 and returns the 16-byte digest as
    ''' 24 Base64 characters. For the same input this gives a different string from getMD5Value, so
    ''' a stored hash must be checked with the same function that made it.
    ''' </summary>
    Public Function GenerateHash(ByVal strSourceText As String) As String

        Dim ByteSourceText() As Byte
        Dim ByteHash() As Byte
        Dim Md5 As MD5CryptoServiceProvider
        Dim ByteEncoder As System.Text.UnicodeEncoding

        ' Create a byteencoder to convert the source string to a byte array.
        ByteEncoder = New System.Text.UnicodeEncoding

        ' Convert the string into a byte array.
        ByteSourceText = ByteEncoder.GetBytes(strSourceText)

        ' Create an MD5 to compute the hash from the byte source.
        Md5 = New System.Security.Cryptography.MD5CryptoServiceProvider

        ' Compute the hash.
        ByteHash = Md5.ComputeHash(ByteSourceText)

        ' Return the hash as a base64 encoded string to be displayed
        ' or stored in a database.
        Return Convert.ToBase64String(ByteHash)

    End Function

    ''' <summary>
    ''' Hashes the UTF-8 bytes with MD5 and writes each byte as two uppercase hex digits, giving 32
    ''' characters. Prefixing "00" and keeping the last two characters pads short values, so byte 10
    ''' becomes "0A".
    ''' </summary>
    Public Function getMD5Value(ByVal strPlainText As String) As String
        Dim md5 As New MD5CryptoServiceProvider()
        Dim hash As String = ""
        Dim value As String = ""
        Dim part As Byte

        For Each part In md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(strPlainText))
            value = "00" & Hex(part)
            value = value.Substring(value.Length - 2)
            hash += value
        Next

        Return hash

    End Function

    Public Function PrevInstance() As Boolean
        ' The returned array includes the current process, so an upper bound above 0 means at
        ' least one other process has the same name.
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

End Module
