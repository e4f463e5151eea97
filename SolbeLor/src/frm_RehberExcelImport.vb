Option Explicit On

Imports System.Resources
Imports System.Data.Odbc
Imports System.Data.OleDb


Public Class frm_RehberExcelImport
    Inherits System.Windows.Forms.Form

    Private cnnExcelConnection As OleDbConnection
    Private dtbExcelSheets As DataTable
    ''' <summary>
    ''' The defaults 0–3 match the A, B, C and D labels set in the designer, so a sheet laid out in
    ''' that order can be confirmed without any clicks.
    ''' </summary>
    Private intColumnIndexIsim As Integer = 0
    Private intColumnIndexSoyad As Integer = 1
    Private intColumnIndexSirket As Integer = 2
    Private intColumnIndexTelefon As Integer = 3

    ''' <summary>
    ''' Form Yükleme Prosedürü
    ''' </summary>
    Private Sub frm_RehberExcelImport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Tag must already hold the full workbook path when the form loads.
        Dim strExcelFilePath As String = ""

        'Dil ayarlaması yapılır
        Call SetLanguage()

        'Form taginin kaynak aldigi excel dosyasinin tam yolu alinir
        strExcelFilePath = CType(Me.Tag, String)

        'Açılacak olan excel dosyasına connection oluşturuluyor
        Try
            ' HDR=Yes makes the first sheet row column names rather than data. IMEX=1 reads
            ' mixed-type columns as text. The quotes are needed because the property value itself
            ' contains semicolons.
            cnnExcelConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strExcelFilePath & ";Extended Properties=" & Chr(34) & "Excel 8.0;HDR=Yes;IMEX=1" & Chr(34))
            cnnExcelConnection.Open()
        Catch Ex As Exception

            ErrorHandler(Ex, "frm_RehberExcelImport->frm_RehberExcelImport_Load")

            MessageBox.Show(myDictionary("An Error Occured While Connecting To The Excel File") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & Ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)

            'Güvenli Çıkış
            Me.Close()
            ' Close inside Load still raises Closed, which closes the connection object created
            ' above.
            Exit Sub
        End Try


        'Excel Sayfa Listesini Doldurur
        Call InitSheetList()

    End Sub


    ''' <summary>
    ''' Form kapatılınca açık kalan bağlantılar kapatılır.
    ''' </summary>
    Private Sub frm_RehberExcelImport_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

        'Excel Bağlantısı kapatılıyor
        cnnExcelConnection.Close()
        cnnExcelConnection = Nothing

    End Sub


    ''' <summary>
    ''' İptal butonunun tıklanma prosedürü
    ''' </summary>
    Private Sub btn_Iptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Iptal.Click

        Me.Close()

    End Sub


    ''' <summary>
    ''' Onayla butonunun tıklanma olayı
    ''' </summary>
    Private Sub btn_Onayla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Onayla.Click

        Dim strTableLayoutError As String = ""

        'Sayfa Adı Atanıyor
        strExcelSheetName = CType(lsb_SheetName.Items.Item(lsb_SheetName.SelectedIndex), String)

        'Table Kolon aşım hataları belirleniyor
        If intColumnIndexIsim >= lsv_ExcelSample.Columns.Count Then strTableLayoutError = strTableLayoutError & myDictionary("First Name") & vbNewLine
        ' Indexes are checked against the previewed sheet's column count. A sheet with fewer than
        ' four columns fails while any field still points past its last column.
        If intColumnIndexSoyad >= lsv_ExcelSample.Columns.Count Then strTableLayoutError = strTableLayoutError & myDictionary("Last Name") & vbNewLine
        If intColumnIndexSirket >= lsv_ExcelSample.Columns.Count Then strTableLayoutError = strTableLayoutError & myDictionary("Company") & vbNewLine
        If intColumnIndexTelefon >= lsv_ExcelSample.Columns.Count Then strTableLayoutError = strTableLayoutError & myDictionary("Phone") & vbNewLine

        'Error Kontrol
        If strTableLayoutError <> "" Then
            MessageBox.Show("-------------" & vbNewLine & strTableLayoutError & "-------------" & vbNewLine & myDictionary("Columns above are over the table limits.") & vbNewLine & myDictionary("Please mark these fields on the table"), myDictionary("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If


        'Dosya yolu Atanıyor
        strExcelFileName = CType(Me.Tag, String)

        'Column Indexler Atanıyor
        intExcelColumnIndexIsim = intColumnIndexIsim
        intExcelColumnIndexSoyad = intColumnIndexSoyad
        intExcelColumnIndexSirket = intColumnIndexSirket
        intExcelColumnIndexTelefon = intColumnIndexTelefon

        'Form Tag boşaltılıyor
        Me.Tag = ""

        'Form Kapatılıyor
        Me.Close()

    End Sub


    ''' <summary>
    ''' ListBox'taki sheet adina tiklanma olayi
    ''' </summary>
    Private Sub lsb_SheetName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsb_SheetName.SelectedIndexChanged

        Call ListSampleSheet()

    End Sub


    ''' <summary>
    ''' Örnek 10 satırlık kısımda kolon tıklanma yordamı
    ''' </summary>
    Private Sub lsv_ExcelSample_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lsv_ExcelSample.ColumnClick

        Dim strColumnTitle As String

        '// Clicked column's Caption is retrieved and inserted in relevant location
        strColumnTitle = CType(sender, ListView).Columns(e.Column).Text

        ' The radio buttons share one group box, so only one is checked. A column click therefore
        ' rebinds only the field currently selected.
        If rad_Isim.Checked = True Then
            lbl_ColumnIsim.Text = strColumnTitle
            intColumnIndexIsim = e.Column
        End If

        If rad_Soyad.Checked = True Then
            lbl_ColumnSoyad.Text = strColumnTitle
            intColumnIndexSoyad = e.Column
        End If

        If rad_Sirket.Checked = True Then
            lbl_ColumnSirket.Text = strColumnTitle
            intColumnIndexSirket = e.Column
        End If

        If rad_Telefon.Checked = True Then
            lbl_ColumnTelefon.Text = strColumnTitle
            intColumnIndexTelefon = e.Column
        End If


    End Sub


    ''' <summary>
    ''' Excel Dosyasındaki Sayfa Listesini Doldurur
    ''' </summary>
    Private Sub InitSheetList()

        Dim I As Integer
        Dim strSheetName As String

        'Excel Sheet Listesi Alınıyor
        dtbExcelSheets = cnnExcelConnection.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})

        'Sheet Listesi Geçici Store Ediliyor
        lsb_SheetName.Items.Clear()
        For I = 0 To dtbExcelSheets.Rows.Count - 1

            strSheetName = dtbExcelSheets.Rows(I)("TABLE_NAME").ToString

            ' Print_Area named ranges are returned as tables by the schema query, but they are not
            ' real sheets.
            If strSheetName.IndexOf("Print_Area") = -1 Then
                lsb_SheetName.Items.Add(strSheetName)
            End If
        Next

        'Aktif Sayfa Seciliyor
        If dtbExcelSheets.Rows.Count >= 1 Then
            ' Setting SelectedIndex raises SelectedIndexChanged, which loads the preview for the
            ' first sheet.
            lsb_SheetName.SelectedIndex = 0
        End If


    End Sub


    ''' <summary>
    ''' Örnek Kayıt Listesini Sayfa Değişimi Olduğunda Yenilemek İçin
    ''' </summary>
    Private Sub ListSampleSheet()

        Dim daoAdapter As OleDbDataAdapter
        Dim dsDataSet As DataSet
        Dim dvViewer As DataView
        Dim itmItem As ListViewItem

        Dim I As Integer
        Dim J As Integer
        Dim intColumnCount As Integer = 0

        'Adaptör oluşturuluyor
        daoAdapter = New OleDbDataAdapter("SELECT TOP 10 * FROM [" & lsb_SheetName.Items.Item(lsb_SheetName.SelectedIndex) & "]", cnnExcelConnection)

        'Dataset Oluşturuluyor
        dsDataSet = New DataSet("Excel")

        'Tablo Mappingi yapılarak Dataset'e veri aktarılıyor
        daoAdapter.TableMappings.Add("Table", "ExcelSample")

        ' A failed read clears the list view and returns, so no columns of the previous sheet stay
        ' on screen.
        Try
            daoAdapter.Fill(dsDataSet)
        Catch Ex As Exception

            ErrorHandler(Ex, "frm_RehberExcelImport->ListSampleSheet")

            MessageBox.Show(myDictionary("An Error Occured While Reading From Excel File") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & Ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)

            lsv_ExcelSample.Clear()

            'Güvenli Çıkış
            Exit Sub
        End Try


        'DataView Oluşturuluyor
        dvViewer = New DataView(dsDataSet.Tables(0))

        'Kolonlar Ekleniyor
        lsv_ExcelSample.Clear()

        'Kolon Sayısı Tesbit Ediliyor
        intColumnCount = dsDataSet.Tables(0).Columns.Count

        For I = 0 To intColumnCount - 1
            ' Headers follow Excel's column lettering, so they match the A–D labels. For example,
            ' I=0 gives "A", I=25 gives "Z", I=26 gives "AA" and I=27 gives "AB".
            lsv_ExcelSample.Columns.Add(IIf(I \ 26 <> 0, Chr(65 + (I \ 26) - 1) & Chr(65 + (I Mod 26)), Chr(65 + (I Mod 26))), 100, HorizontalAlignment.Left)
        Next

        'Satırlar Ekleniyor
        If dvViewer.Count > 0 Then

            For I = 0 To dvViewer.Count - 1

                For J = 0 To intColumnCount - 1

                    If J = 0 Then
                        ' Appending vbNullString turns DBNull cells into empty text for the list
                        ' view.
                        itmItem = lsv_ExcelSample.Items.Add(dvViewer.Item(I).Item(J) & vbNullString)
                    Else
                        itmItem.SubItems.Add(dvViewer.Item(I).Item(J) & vbNullString)
                    End If

                Next

            Next
        End If

        'Memory serbest bırakılır
        daoAdapter = Nothing
        dsDataSet.Clear()
        dsDataSet = Nothing
        dvViewer = Nothing

    End Sub


    ''' <summary>
    ''' Arayuz dil ayarlamasi yapar
    ''' </summary>
    Private Sub SetLanguage()

        Me.Text = myDictionary("Import Data From Excel Table")
        grb_SheetName.Text = myDictionary("Excel Sheet List")
        grb_ExcelSample.Text = myDictionary("Top 10 Records In Excel Sheet")
        grb_ExcelColumnMatching.Text = myDictionary("Excel Column Match")
        rad_Isim.Text = myDictionary("First Name")
        rad_Soyad.Text = myDictionary("Last Name")
        rad_Sirket.Text = myDictionary("Company")
        rad_Telefon.Text = myDictionary("Phone")
        btn_Onayla.Text = myDictionary("Import")
        btn_Iptal.Text = myDictionary("Cancel")

    End Sub

End Class
