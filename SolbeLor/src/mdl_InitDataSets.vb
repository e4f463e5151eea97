' Loads and rebuilds the shared DataSets that other modules read by Tables(0), for example the
' department chart that builds DataViews over the department, user and internal sets. Each
' ODBC-backed set is paired with a public SELECT string. Its InitDataSet_ routine empties the set,
' fills it through a short-lived OdbcDataAdapter on the shared connection oc1, and then disposes
' the adapter. Four sets have no query: Rehber, TelekomUcret, Accepted and Refused get a fresh,
' empty table whose columns are built in code, with names taken from myDictionary. InitDataSets
' runs every routine once, in a fixed order.
Option Compare Binary
Option Explicit On

Imports Microsoft.Data.Odbc

Module mdl_InitDataSets

#Region " Variables "

    '// Tanim: Dahililer DataSet'i ve SQL Sorgusu //
    Public dtsDahililer As New DataSet("dahililer")
    ''' <summary>
    ''' The query strings are public fields read when each adapter is built, so changing one before
    ''' calling its InitDataSet_ routine changes what that set is filled with.
    ''' </summary>
    Public sqlDahililer As String = "SELECT * FROM int_main"
    '// Tanim: AccountCodelar DataSet'i ve SQL Sorgusu //
    Public dtsAccountCodelar As New DataSet("accountcodelar")
    Public sqlAccountCodelar As String = "SELECT * FROM acc_main"
    '// Tanim: Kullanicilar DataSet'i ve SQL Sorgusu //
    Public dtsKullanicilar As New DataSet("kullanicilar")
    Public sqlKullanicilar As String = "SELECT * FROM usr_main"
    '// Tanim: KullaniciDahili DataSet'i ve SQL Sorgusu //
    Public dtsKullaniciDahili As New DataSet("kullanicidahili")
    Public sqlKullaniciDahili As String = "SELECT * FROM usr_internal"
    '// Tanim: KullaniciAccountCode DataSet'i ve SQL Sorgusu //
    Public dtsKullaniciAccountCode As New DataSet("kullaniciaccountcode")
    Public sqlKullaniciAccountCode As String = "SELECT * FROM usr_accountcode"
    '// Tanim: KullaniciDepartman DataSet'i ve SQL Sorgusu //
    Public dtsKullaniciDepartman As New DataSet("kullanicidepartman")
    Public sqlKullaniciDepartman As String = "SELECT * FROM usr_department"
    '// Tanim: Departmanlar DataSet'i ve SQL Sorgusu //
    Public dtsDepartmanlar As New DataSet("departmanlar")
    Public sqlDepartmanlar As String = "SELECT * FROM dep_main"
    '// Tanim: Hatlar DataSet'i ve SQL Sorgusu //
    Public dtsHatlar As New DataSet("hatlar")
    Public sqlHatlar As String = "SELECT * FROM tnk_main"
    '// Tanim: HatTipi DataSet'i ve SQL Sorgusu //
    Public dtsHatTipi As New DataSet("hattipi")
    Public sqlHattipi As String = "SELECT * FROM tnk_type"
    '// Tanim: Rehber DataSet'i //
    Public dtsRehber As New DataSet("rehber")
    '// Tanim: Telekomünikasyon Ücret DataSet'i //
    Public dtsTelekomUcret As New DataSet("telekomucret")
    '// Tanim: Accepted DataSet'i //
    Public dtsAccepted As New DataSet("accepted")
    '// Tanim: Refused DataSet'i //
    Public dtsRefused As New DataSet("refused")
    '// Tanim: Operators DataSet'i ve SQL Sorgusu //
    Public dtsOperators As New DataSet("operators")
    Public sqlOperators As String = "SELECT * FROM blOperator"
    '// Tanim: Tariffs DataSet'i ve SQL Sorgusu //
    Public dtsTariffs As New DataSet("tariffs")
    Public sqlTariffs As String = "SELECT * FROM blTariffDescription"
    '// Tanim: Prefix DataSet'i ve SQL Sorgusu //
    Public dtsPrefix As New DataSet("prefix")
    Public sqlPrefix As String = "SELECT * FROM blPrefixDescription"
    '// Tanim: Prefix Klonlama DataSet'i ve SQL Sorgusu //
    Public dtsPrefixClone As New DataSet("prefixclone")
    ''' <summary>
    ''' Uses the same query as sqlPrefix but fills a separate DataSet, so rows edited or filtered in
    ''' one copy do not show in the other.
    ''' </summary>
    Public sqlPrefixClone As String = "SELECT * FROM blPrefixDescription"
    '// Tanim: Prefix Liste DataSet'i ve SQL Sorgusu //
    Public dtsPrefixList As New DataSet("prefixlist")
    Public sqlPrefixList As String = "SELECT * FROM blPrefix"
    '// Tanim: Tariff Liste DataSet'i ve SQL Sorgusu //
    Public dtsTariffList As New DataSet("tarifflist")
    Public sqlTariffList As String = "SELECT * FROM blTariff"

#End Region

#Region " Öntanimlararin tahsis islemleri "

    ''' <summary>
    ''' Each step is independent of the others. An exception thrown by one Fill stops the sequence,
    ''' and the sets after it keep whatever they held before.
    ''' </summary>
    Public Sub InitDataSets()
        ' Öntanimlari initialize ediyoruz.
        InitDataSet_Dahililer()
        InitDataSet_AccountCodelar()
        InitDataSet_Kullanicilar()
        InitDataSet_KullaniciDahili()
        InitDataSet_KullaniciAccountCode()
        InitDataSet_KullaniciDepartman()
        InitDataSet_Departmanlar()
        InitDataSet_Hatlar()
        InitDataSet_HatTipi()
        InitDataSet_Rehber()
        InitDataSet_TelekomUcret()
        InitDataSet_Accepted()
        InitDataSet_Refused()
        InitDataSet_Operators()
        InitDataSet_Tariffs()
        InitDataSet_Prefix()
        InitDataSet_PrefixClone()
        InitDataSet_PrefixList()
        InitDataSet_TariffList()
    End Sub

    Public Sub InitDataSet_Dahililer()
        ' Every ODBC routine follows this pattern: build an adapter from the module's query and
        ' oc1, clear, fill, dispose. Only the DataSet outlives the call.
        Dim oda As OdbcDataAdapter = New OdbcDataAdapter(sqlDahililer, oc1)
        ' Clear removes rows but keeps the table and columns from an earlier fill. Without it,
        ' Fill into the same default-named table would append a second copy of every row, since no
        ' primary key is set.
        dtsDahililer.Clear()
        ' With no table name given, Fill creates or reuses a table called "Table". Callers
        ' therefore reach it as Tables(0).
        oda.Fill(dtsDahililer)
        ' Disposing the adapter does not affect the rows already copied into dtsDahililer.
        oda.Dispose()
        oda = Nothing
    End Sub
    Public Sub InitDataSet_AccountCodelar()
        Dim oda As OdbcDataAdapter = New OdbcDataAdapter(sqlAccountCodelar, oc1)
        dtsAccountCodelar.Clear()
        oda.Fill(dtsAccountCodelar)
        oda.Dispose()
        oda = Nothing
    End Sub
    Public Sub InitDataSet_Kullanicilar()
        Dim oda As OdbcDataAdapter = New OdbcDataAdapter(sqlKullanicilar, oc1)
        dtsKullanicilar.Clear()
        ' The table is named "usr_main" rather than the default, so it can be reached by that name
        ' as well as by Tables(0).
        oda.Fill(dtsKullanicilar, "usr_main")
        oda.Dispose()
        oda = Nothing
    End Sub
    Public Sub InitDataSet_KullaniciDahili()
        Dim oda As OdbcDataAdapter = New OdbcDataAdapter(sqlKullaniciDahili, oc1)
        dtsKullaniciDahili.Clear()
        oda.Fill(dtsKullaniciDahili)
        oda.Dispose()
        oda = Nothing
    End Sub
    Public Sub InitDataSet_KullaniciAccountCode()
        Dim oda As OdbcDataAdapter = New OdbcDataAdapter(sqlKullaniciAccountCode, oc1)
        dtsKullaniciAccountCode.Clear()
        oda.Fill(dtsKullaniciAccountCode)
        oda.Dispose()
        oda = Nothing
    End Sub
    Public Sub InitDataSet_KullaniciDepartman()
        Dim oda As OdbcDataAdapter = New OdbcDataAdapter(sqlKullaniciDepartman, oc1)
        dtsKullaniciDepartman.Clear()
        oda.Fill(dtsKullaniciDepartman)
        oda.Dispose()
        oda = Nothing
    End Sub
    Public Sub InitDataSet_Departmanlar()
        Dim oda As OdbcDataAdapter = New OdbcDataAdapter(sqlDepartmanlar, oc1)
        dtsDepartmanlar.Clear()
        ' Named "dep_main". The department chart reads it as Tables(0) and uses its "id" and
        ' "department" columns.
        oda.Fill(dtsDepartmanlar, "dep_main")
        oda.Dispose()
        oda = Nothing
    End Sub
    Public Sub InitDataSet_Hatlar()
        Dim oda As OdbcDataAdapter = New OdbcDataAdapter(sqlHatlar, oc1)
        dtsHatlar.Clear()
        oda.Fill(dtsHatlar)
        oda.Dispose()
        oda = Nothing
    End Sub
    Public Sub InitDataSet_HatTipi()
        Dim oda As OdbcDataAdapter = New OdbcDataAdapter(sqlHattipi, oc1)
        dtsHatTipi.Clear()
        oda.Fill(dtsHatTipi)
        oda.Dispose()
        oda = Nothing
    End Sub
    Public Sub InitDataSet_Rehber()
        With dtsRehber
            ' Unlike the ODBC routines, this drops the whole table, so every call leaves an empty
            ' phonebook with freshly built columns. Columns.Clear on the new table then has
            ' nothing to remove.
            .Tables.Clear()
            ' Rehber Tablosunu kuruyoruz.
            .Tables.Add(New DataTable(myDictionary("Phonebook")))
            .Tables(0).Columns.Clear()
            .Tables(0).Columns.Add(New DataColumn(myDictionary("First Name")))
            .Tables(0).Columns.Add(New DataColumn(myDictionary("Last Name")))
            .Tables(0).Columns.Add(New DataColumn(myDictionary("Company")))
            .Tables(0).Columns.Add(New DataColumn(myDictionary("Phone")))

            ' A DataColumn built from a name alone holds strings. The empty default lets a new row
            ' leave this column unset without breaking the AllowDBNull rule. Assigning a string
            ' longer than MaxLength raises an exception.
            .Tables(0).Columns(0).AllowDBNull = False
            .Tables(0).Columns(0).DefaultValue = ""
            .Tables(0).Columns(0).MaxLength = 30
            .Tables(0).Columns(0).Unique = False

            .Tables(0).Columns(1).AllowDBNull = False
            .Tables(0).Columns(1).DefaultValue = ""
            .Tables(0).Columns(1).MaxLength = 30
            .Tables(0).Columns(1).Unique = False

            .Tables(0).Columns(2).AllowDBNull = False
            .Tables(0).Columns(2).DefaultValue = ""
            ' Company allows up to 100 characters, more than the 30 allowed for each name column.
            .Tables(0).Columns(2).MaxLength = 100
            .Tables(0).Columns(2).Unique = False

            ' Phone has no default, so every added row must set it. Unique rejects a second row
            ' carrying the same value, for example two entries both with "100".
            .Tables(0).Columns(3).AllowDBNull = False
            .Tables(0).Columns(3).MaxLength = 20
            .Tables(0).Columns(3).Unique = True
        End With
    End Sub
    Public Sub InitDataSet_TelekomUcret()
        With dtsTelekomUcret
            .Tables.Clear()

            ' Telekom Ücret Tablosunu kuruyoruz.
            .Tables.Add(New DataTable("Telekom Ücret"))
            .Tables(0).Columns.Clear()
            .Tables(0).Columns.Add(New DataColumn(myDictionary("Prefix")))
            ' Start and End Time are string columns capped at 8 characters, which fits text such
            ' as "08:00:00".
            .Tables(0).Columns.Add(New DataColumn(myDictionary("Start Time")))
            .Tables(0).Columns.Add(New DataColumn(myDictionary("End Time")))
            .Tables(0).Columns.Add(New DataColumn(myDictionary("Counter Periods (Miliseconds)")))
            .Tables(0).Columns.Add(New DataColumn(myDictionary("Cost")))

            ' Every column in this table accepts DBNull, so rows can be added with any field
            ' missing.
            .Tables(0).Columns(0).AllowDBNull = True
            .Tables(0).Columns(0).MaxLength = 30
            .Tables(0).Columns(0).Unique = False

            .Tables(0).Columns(1).AllowDBNull = True
            .Tables(0).Columns(1).MaxLength = 8
            .Tables(0).Columns(1).Unique = False

            .Tables(0).Columns(2).AllowDBNull = True
            .Tables(0).Columns(2).MaxLength = 8
            .Tables(0).Columns(2).Unique = False

            .Tables(0).Columns(3).AllowDBNull = True
            .Tables(0).Columns(3).MaxLength = 25
            .Tables(0).Columns(3).Unique = False

            .Tables(0).Columns(4).AllowDBNull = True
            .Tables(0).Columns(4).MaxLength = 25
            .Tables(0).Columns(4).Unique = False
        End With
    End Sub
    Public Sub InitDataSet_Accepted()
        With dtsAccepted
            .Tables.Clear()

            ' Accepted Table
            .Tables.Add(New DataTable("Accepted"))
            .Tables(0).Columns.Clear()
            ' Accepted and Refused build the same one-column schema in separate DataSets, so a
            ' pattern may sit in both lists, but only once in each.
            .Tables(0).Columns.Add(New DataColumn(myDictionary("Pattern")))

            .Tables(0).Columns(0).AllowDBNull = True
            .Tables(0).Columns(0).MaxLength = 25
            ' Unique makes adding a pattern already in this table throw an exception.
            .Tables(0).Columns(0).Unique = True
        End With
    End Sub
    Public Sub InitDataSet_Refused()
        With dtsRefused
            .Tables.Clear()

            ' Refused Table
            .Tables.Add(New DataTable("Refused"))
            .Tables(0).Columns.Clear()
            .Tables(0).Columns.Add(New DataColumn(myDictionary("Pattern")))

            .Tables(0).Columns(0).AllowDBNull = True
            .Tables(0).Columns(0).MaxLength = 25
            .Tables(0).Columns(0).Unique = True
        End With
    End Sub
    Public Sub InitDataSet_Operators()
        ' From here on, the sets return to the ODBC clear-and-fill pattern, each using the default
        ' table name.
        Dim oda As OdbcDataAdapter = New OdbcDataAdapter(sqlOperators, oc1)
        dtsOperators.Clear()
        oda.Fill(dtsOperators)
        oda.Dispose()
        oda = Nothing
    End Sub
    Public Sub InitDataSet_Tariffs()
        Dim oda As OdbcDataAdapter = New OdbcDataAdapter(sqlTariffs, oc1)
        dtsTariffs.Clear()
        oda.Fill(dtsTariffs)
        oda.Dispose()
        oda = Nothing
    End Sub
    Public Sub InitDataSet_Prefix()
        Dim oda As OdbcDataAdapter = New OdbcDataAdapter(sqlPrefix, oc1)
        dtsPrefix.Clear()
        oda.Fill(dtsPrefix)
        oda.Dispose()
        oda = Nothing
    End Sub
    Public Sub InitDataSet_PrefixClone()
        ' Filled from the same table as dtsPrefix, in its own call. Rows changed in the database
        ' between the two calls can make the copies differ.
        Dim oda As OdbcDataAdapter = New OdbcDataAdapter(sqlPrefixClone, oc1)
        dtsPrefixClone.Clear()
        oda.Fill(dtsPrefixClone)
        oda.Dispose()
        oda = Nothing
    End Sub
    Public Sub InitDataSet_PrefixList()
        Dim oda As OdbcDataAdapter = New OdbcDataAdapter(sqlPrefixList, oc1)
        dtsPrefixList.Clear()
        oda.Fill(dtsPrefixList)
        oda.Dispose()
        oda = Nothing
    End Sub
    Public Sub InitDataSet_TariffList()
        Dim oda As OdbcDataAdapter = New OdbcDataAdapter(sqlTariffList, oc1)
        dtsTariffList.Clear()
        oda.Fill(dtsTariffList)
        oda.Dispose()
        oda = Nothing
    End Sub

#End Region

End Module
