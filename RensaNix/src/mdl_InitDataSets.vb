' Loads eight tables into module-level DataSets through the shared connection oc1, which must
' already be open. InitDataSets runs every loader in a fixed order. Each loader builds a temporary
' adapter, clears its DataSet, fills it from a SELECT * statement and then disposes the adapter.
' Calling a loader again therefore reloads its data.
Option Strict On

Imports Microsoft.Data.Odbc

Module mdl_InitDataSets

#Region " Initial SQL Statements "
	''' <summary>
	''' Each DataSet pairs with the SELECT statement of the same suffix below. The names given to
	''' the DataSets are not the names of the tables they hold.
	''' </summary>
	Public dtsDahililer As New DataSet("dahililer")
	Public dtsAccountCodelar As New DataSet("accountcodelar")
    Public dtsKullanicilar As New DataSet("kullanicilar")
    Public dtsKullaniciDahili As New DataSet("kullanicidahili")
    Public dtsKullaniciAccountCode As New DataSet("kullaniciaccountcode")
    Public dtsKullaniciDepartman As New DataSet("kullanicidepartman")
	Public dtsDepartmanlar As New DataSet("departmanlar")
	Public dtsHatlar As New DataSet("hatlar")
	Public sqlDahililer As String = "SELECT * FROM int_main"
	Public sqlAccountCodelar As String = "SELECT * FROM acc_main"
    Public sqlKullanicilar As String = "SELECT * FROM usr_main"
    Public sqlKullaniciDahili As String = "SELECT * FROM usr_internal"
    Public sqlKullaniciAccountCode As String = "SELECT * FROM usr_accountcode"
    Public sqlKullaniciDepartman As String = "SELECT * FROM usr_department"
    Public sqlDepartmanlar As String = "SELECT * FROM dep_main"
    Public sqlHatlar As String = "SELECT * FROM tnk_main"
#End Region

#Region " Init DataSets "
    ''' <summary>
    ''' Calls all eight loaders in order. A failing Fill throws, and any loaders after it do not
    ''' run.
    ''' </summary>
    Public Sub InitDataSets()
        Call InitDataSet_Dahililer()
        Call InitDataSet_AccountCodelar()
        Call InitDataSet_Kullanicilar()
        Call InitDataSet_KullaniciDahili()
        Call InitDataSet_KullaniciAccountCode()
        Call InitDataSet_KullaniciDepartman()
        Call InitDataSet_Departmanlar()
        Call InitDataSet_Hatlar()
    End Sub

    Public Sub InitDataSet_Dahililer()
		Dim da As OdbcDataAdapter
		da = New OdbcDataAdapter(sqlDahililer, oc1)
		' Clear removes every row but keeps the existing tables, so Fill replaces the data instead
		' of adding a second copy of each row.
		dtsDahililer.Clear()
		' Without a table name, Fill puts the rows in a table named "Table", so callers reach it
		' by that name or by index 0.
		da.Fill(dtsDahililer)
		' Only the adapter is disposed. Fill leaves an already-open connection open, so oc1 stays
		' usable for the next loader.
		da.Dispose()
		da = Nothing
	End Sub

	Public Sub InitDataSet_AccountCodelar()
		Dim da As OdbcDataAdapter
		da = New OdbcDataAdapter(sqlAccountCodelar, oc1)
		dtsAccountCodelar.Clear()
		da.Fill(dtsAccountCodelar)
		da.Dispose()
		da = Nothing
    End Sub

    Public Sub InitDataSet_Kullanicilar()
        Dim da As OdbcDataAdapter
        da = New OdbcDataAdapter(sqlKullanicilar, oc1)
        dtsKullanicilar.Clear()
        ' The rows go into a table named "usr_main", which callers can look up by that name.
        da.Fill(dtsKullanicilar, "usr_main")
        da.Dispose()
        da = Nothing
    End Sub

    Public Sub InitDataSet_KullaniciDahili()
        Dim da As OdbcDataAdapter
        da = New OdbcDataAdapter(sqlKullaniciDahili, oc1)
        dtsKullaniciDahili.Clear()
        da.Fill(dtsKullaniciDahili)
        da.Dispose()
        da = Nothing
    End Sub

    Public Sub InitDataSet_KullaniciAccountCode()
        Dim da As OdbcDataAdapter
        da = New OdbcDataAdapter(sqlKullaniciAccountCode, oc1)
        dtsKullaniciAccountCode.Clear()
        da.Fill(dtsKullaniciAccountCode)
        da.Dispose()
        da = Nothing
    End Sub

    Public Sub InitDataSet_KullaniciDepartman()
        Dim da As OdbcDataAdapter
        da = New OdbcDataAdapter(sqlKullaniciDepartman, oc1)
        dtsKullaniciDepartman.Clear()
        da.Fill(dtsKullaniciDepartman)
        da.Dispose()
        da = Nothing
    End Sub

    Public Sub InitDataSet_Departmanlar()
        Dim da As OdbcDataAdapter
        da = New OdbcDataAdapter(sqlDepartmanlar, oc1)
        dtsDepartmanlar.Clear()
        ' The rows go into a table named "dep_main", matching the source table.
        da.Fill(dtsDepartmanlar, "dep_main")
        da.Dispose()
        da = Nothing
    End Sub

    Public Sub InitDataSet_Hatlar()
        Dim da As OdbcDataAdapter
        da = New OdbcDataAdapter(sqlHatlar, oc1)
        dtsHatlar.Clear()
        ' Like most loaders here, this one uses the default table name.
        da.Fill(dtsHatlar)
        da.Dispose()
        da = Nothing
    End Sub
#End Region

End Module
