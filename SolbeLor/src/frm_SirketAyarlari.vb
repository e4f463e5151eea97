' Edits the single company settings row (id = 1) of sec_main. On load, it fills the name, a
' country list and two work-time pickers from the database, and Save writes them back. Choosing a
' country refills the city list from cou_item and reselects the stored city. Loading and saving
' use connection oc1, while the city query uses oc4. All captions come from myDictionary.
Option Strict Off
Option Explicit On 
Imports Microsoft.Win32
Imports ADODB
Imports Microsoft.Data.Odbc
Public Class frm_SirketAyarlari
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    ''' <summary>
    ''' SetLanguage runs before InitForm so the captions are set first. When InitForm selects a
    ''' country, cmb_Ulke_SelectedIndexChanged fires, and that fills the city list.
    ''' </summary>
    Private Sub frm_SirketAyarlari_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'init language
        SetLanguage()

        'init form objects
        InitForm()
    End Sub

    Private Sub btn_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kaydet.Click
        Dim strName As String = txt_SirketIsmi.Text
        Dim intCountryID As Integer
        ' With no selection, 0 is written as the country ID. The city below follows the same rule.
        If cmb_Ulke.SelectedIndex >= 0 Then
            intCountryID = CType(cmb_Ulke.Items(cmb_Ulke.SelectedIndex), clsItemData).ItemData
        Else
            intCountryID = 0
        End If
        Dim intCityID As Integer
        If cmb_Sehir.SelectedIndex >= 0 Then
            intCityID = CType(cmb_Sehir.Items(cmb_Sehir.SelectedIndex), clsItemData).ItemData
        Else
            intCityID = 0
        End If

        ' Times are stored as long-time strings, and InitForm later appends them to a fixed date
        ' to restore the pickers.
        Dim strWrkStart As String = FormatDateTime(dtp_MesaiBaslangic.Value, DateFormat.LongTime)
        Dim strWrkEnd As String = FormatDateTime(dtp_MesaiBitis.Value, DateFormat.LongTime)

        ' Only the company name is bound as a parameter; the other values are built into the text.
        ' ODBC binds by position, so the single ? takes the one parameter added below.
        Dim strUpdate As String = "UPDATE sec_main " & _
        "SET sec_name = ?, " & _
        "cou_id = " & intCountryID & ", cou_item_id = " & intCityID & ", " & _
        "workstart = '" & strWrkStart & "', workend = '" & strWrkEnd & "' " & _
        "WHERE id = 1"

        Dim objUpdate As OdbcCommand = New OdbcCommand(strUpdate, oc1)
        objUpdate.Parameters.Add(New OdbcParameter("sec_name", strName))
        Try
            objUpdate.ExecuteNonQuery()
            ' The global country ID changes only after the update succeeds.
            intGlobalCountryID = intCountryID
        Catch ex As System.Exception
            Call ErrorHandler(ex, "frm_SirketAyarlari->btn_Kaydet_Click")
            MessageBox.Show(strUpdate & vbCrLf & _
            myDictionary("An Error Occured While Updating A Record") & vbCrLf & vbCrLf & myDictionary("Error Message:") & vbCrLf & ex.Message, _
            myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)

            ' Leaving here skips the success message.
            Exit Sub
        End Try

        MessageBox.Show(Me, myDictionary("Changes are successfully saved"), myDictionary("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub cmb_Ulke_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Ulke.SelectedIndexChanged
        Dim actcity As Integer
        ' The stored city ID is read first so that city can be reselected after the list is
        ' rebuilt. If there is no row, actcity stays 0.
        Dim objData As OdbcCommand = New OdbcCommand("SELECT cou_item_id FROM sec_main WHERE id = 1", oc4)
        Dim drd As OdbcDataReader = objData.ExecuteReader

        If (drd.Read()) Then
            actcity = drd("cou_item_id")
        End If
        drd.Close()

        ' A country must already be selected here, because Items is indexed with SelectedIndex
        ' directly.
        Dim cid As Integer = CType(cmb_Ulke.Items(cmb_Ulke.SelectedIndex), clsItemData).ItemData

        cmb_Sehir.Items.Clear()
        objData = New OdbcCommand("SELECT * FROM cou_item WHERE cou_id = " & cid & " AND itemtype = 0 ORDER BY itemname", oc4)
        drd = objData.ExecuteReader()

        Do While drd.Read
            cmb_Sehir.Items.Add(New clsItemData(drd("itemname"), drd("id")))
            ' Any row whose id equals the stored city becomes selected, so the last match wins.
            If actcity = drd("id") Then
                cmb_Sehir.SelectedIndex = cmb_Sehir.Items.Count() - 1
            End If
        Loop

        drd.Close()

        ' If no city matched, the first entry is selected. The empty Catch absorbs the error when
        ' the country has no cities.
        Try
            If cmb_Sehir.SelectedIndex = -1 Then
                cmb_Sehir.SelectedIndex = 0
            End If
        Catch
        End Try

    End Sub

    Private Sub InitForm()


        Dim actcountry, actcity As Integer
        Dim wrkend, wrkstart As String

        'get current settings
        Dim objData As OdbcCommand = New OdbcCommand("SELECT * FROM sec_main WHERE id = 1", oc1)
        Dim drd As OdbcDataReader = objData.ExecuteReader

        ' If the settings row is missing, the IDs stay 0 and the time strings stay Nothing.
        If (drd.Read()) Then
            Me.txt_SirketIsmi.Text = drd("sec_name") & Chr(0)
            actcountry = drd("cou_id") & Chr(0)
            actcity = drd("cou_item_id") & Chr(0)
            wrkstart = drd("workstart") & Chr(0)
            wrkend = drd("workend") & Chr(0)

        End If

        drd.Close()

        'get countries
        cmb_Ulke.Items.Clear()
        objData = New OdbcCommand("SELECT * FROM cou_main ORDER BY country", oc1)
        drd = objData.ExecuteReader

        Do While drd.Read()
            cmb_Ulke.Items.Add(New clsItemData(drd("country"), drd("id")))
            If actcountry = drd("id") Then
                cmb_Ulke.SelectedIndex = cmb_Ulke.Items.Count() - 1
            End If
        Loop

        drd.Close()

        ' If no country matched the stored ID, this falls back to the first entry, in the same way
        ' as the city list.
        Try
            If cmb_Ulke.SelectedIndex = -1 Then
                cmb_Ulke.SelectedIndex = 0
            End If
        Catch
        End Try


        Try
            ' Each stored time string is appended to the fixed date 2000-01-01, so only the time
            ' of day matters. If the text can't be parsed, the Catch leaves the pickers unchanged.
            dtp_MesaiBaslangic.Value = DateSerial(2000, 1, 1) & " " & wrkstart
            dtp_MesaiBitis.Value = DateSerial(2000, 1, 1) & " " & wrkend
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Each caption is looked up in myDictionary by its English key, and the labels get " :"
    ''' appended.
    ''' </summary>
    Private Sub SetLanguage()
        Me.Text = myDictionary("Company Options")
        grb_SirketBilgileri.Text = myDictionary("Company Information")
        lbl_SirketIsmi.Text = myDictionary("Company Name") & " :"
        lbl_Ulke.Text = myDictionary("Country") & " :"
        lbl_Sehir.Text = myDictionary("City") & " :"
        lbl_MesaiBaslangic.Text = myDictionary("Work Start") & " :"
        lbl_MesaiBitis.Text = myDictionary("Work End") & " :"
        btn_Kapat.Text = myDictionary("Close")
        btn_Kaydet.Text = myDictionary("Save")
    End Sub

End Class
