''' <summary>
''' The phonebook panel (Rehber) on pb_item: sub-pages, the list by letter and field, new entries
''' and their save, edit, delete and search. The Excel import reads the workbook through Jet OLE
''' DB, which Mono lacks (and Mono's file dialog ends the process when closed while it lists a
''' folder), so it has no test here.
''' </summary>
Public Class PhonebookTests

    ''' <summary>Two first names under A, one under B.</summary>
    Private Sub AddEntries()
        For Each strEntry() As String In New String()() {New String() {"Ahmet", "Yilmaz", "Acme", "02121111111"}, _
                                                          New String() {"Ayse", "Kaya", "Beta", "02122222222"}, _
                                                          New String() {"Bora", "Arslan", "Acme", "02123333333"}}
            TestDb.Execute("INSERT INTO pb_item (pb_name, pb_lastname, pb_company, pb_phonenumber) VALUES (?, ?, ?, ?)", strEntry)
        Next
    End Sub

    ''' <summary>"First Last" of each item, joined by ", ".</summary>
    Private Function Names(ByVal lsv As ListView) As String
        Dim lstNames As New List(Of String)
        For Each itm As ListViewItem In lsv.Items
            lstNames.Add(itm.Text & " " & itm.SubItems(1).Text)
        Next
        Return String.Join(", ", lstNames)
    End Function

    Private Function IdOf(ByVal strPhonenumber As String) As Integer
        Return CInt(TestDb.Scalar("SELECT id FROM pb_item WHERE pb_phonenumber = ?", strPhonenumber))
    End Function

    ''' <summary>Selects items as the user's clicks do; the list holds a selection once it has its handle.</summary>
    Private Sub SelectItems(ByVal lsv As ListView, ByVal ParamArray intIndexes() As Integer)
        Dim hnd As IntPtr = lsv.Handle
        For Each i As Integer In intIndexes
            lsv.Items(i).Selected = True
        Next
    End Sub

    ''' <summary>Whether a panel is set to show: on the hidden main window every child reads Visible False, so the panel is read alone.</summary>
    Private Function IsShown(ByVal pnl As Panel) As Boolean
        Dim ctlParent As Control = pnl.Parent
        ctlParent.Controls.Remove(pnl)
        IsShown = pnl.Visible
        ctlParent.Controls.Add(pnl)
    End Function

    ''' <summary>Answers the overwrite question with drQuestion and every other message box with OK.</summary>
    Private Function AnswerOverwrite(ByVal drQuestion As DialogResult) As Action(Of Form)
        Return Sub(frm As Form)
                   If TestApp.DialogText(frm).Contains("Would you like to overwrite?") Then
                       TestApp.Answer(drQuestion)(frm)
                   Else
                       TestApp.Answer(DialogResult.OK)(frm)
                   End If
               End Sub
    End Function

    <Fact>
    Public Sub SubPagesShowOneAtATime()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim lblTabs() As Label = {frm.lbl_Rehber_Tab_Listele, frm.lbl_Rehber_Tab_YeniKayit, frm.lbl_Rehber_Tab_Arama}
        Dim pnlPages() As Panel = {frm.pnl_Rehber_Listele, frm.pnl_Rehber_YeniKayit, frm.pnl_Rehber_Arama}
        Dim strHandlers() As String = {"lbl_Rehber_Tab_Listele_Click", "lbl_Rehber_Tab_YeniKayit_Click", "lbl_Rehber_Tab_Arama_Click"}
        ' The start-up shows the list (-1); each tab then shows its own page, in the same spot,
        ' and is the one tab highlighted.
        For Each i As Integer In New Integer() {-1, 2, 1, 0}
            If i >= 0 Then TestApp.CallMember(frm, strHandlers(i), lblTabs(i), EventArgs.Empty)
            For j As Integer = 0 To 2
                Assert.Equal(Math.Max(i, 0) = j, IsShown(pnlPages(j)))
                Assert.Equal(If(Math.Max(i, 0) = j, Color.FromArgb(195, 201, 222), Color.FromArgb(225, 228, 238)), lblTabs(j).BackColor)
                Assert.Equal(frm.pnl_Rehber_Listele.Location, pnlPages(j).Location)
            Next
        Next
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub ListShowsTheEntriesOfTheChosenLetterAndField()
        TestDb.Reset()
        AddEntries()
        Dim frm As frm_Main = TestApp.StartMainForm()
        ' The start-up lists the first names under A.
        Assert.Equal("Ahmet Yilmaz, Ayse Kaya", Names(frm.lsv_Rehber_Liste))
        Assert.Equal(New Integer() {IdOf("02121111111"), IdOf("02122222222")}, CType(TestApp.GetField(frm, "intRehberID"), Integer()))

        Dim radLetters As Control.ControlCollection = frm.pnl_Rehber_LetterIndex.Controls
        For Each rad As RadioButton In radLetters
            If rad.Text = "B" Then rad.Checked = True
        Next
        TestApp.CallMember(frm, "UpdateRehberList")
        Assert.Equal("Bora Arslan", Names(frm.lsv_Rehber_Liste))

        ' Last names under A.
        CType(radLetters(0), RadioButton).Checked = True
        frm.rad_Rehber_SearchBySoyad.Checked = True
        TestApp.CallMember(frm, "UpdateRehberList")
        Assert.Equal("Bora Arslan", Names(frm.lsv_Rehber_Liste))
        Assert.Equal(New Integer() {IdOf("02123333333")}, CType(TestApp.GetField(frm, "intRehberID"), Integer()))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub NewEntriesAreSaved()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        ' The grid holds the rows as on the page, its current cell on the last row as after typing,
        ' so removing each saved row moves that cell.
        Dim hnd As IntPtr = frm.dtg_Rehber_YeniKayit.Handle
        dtsRehber.Tables(0).Rows.Add("Asli", "Demir", "Gamma", "0212 444 44 44")
        dtsRehber.Tables(0).Rows.Add("Ada", "Lovelace", "", "0212 555 7777")
        dtsRehber.Tables(0).Rows.Add("Nobody", "", "", "-")
        frm.dtg_Rehber_YeniKayit.CurrentRowIndex = 2
        Dim lstSeen As List(Of String) = TestApp.WithDialogs(Sub() TestApp.CallMember(frm, "btn_Rehber_Kaydet_Click", frm.btn_Rehber_Kaydet, EventArgs.Empty), TestApp.Answer(DialogResult.OK))
        Assert.Equal(New String() {"Information: Records are successfully entered"}, lstSeen.ToArray)
        ' The number is stored cleaned; the row without a number is left out.
        Assert.Equal(2L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM pb_item")))
        Assert.Equal("Demir", TestDb.Scalar("SELECT pb_lastname FROM pb_item WHERE pb_phonenumber = '02124444444'"))
        Assert.Equal(0, dtsRehber.Tables(0).Rows.Count)
        Assert.Equal("Ada Lovelace, Asli Demir", Names(frm.lsv_Rehber_Liste))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub NewEntryWhoseNumberIsInThePhonebookIsMarkedAndOverwrittenOnlyOnYes()
        TestDb.Reset()
        AddEntries()
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim dtb As DataTable = dtsRehber.Tables(0)
        Dim saveClick As Action = Sub() TestApp.CallMember(frm, "btn_Rehber_Kaydet_Click", frm.btn_Rehber_Kaydet, EventArgs.Empty)
        dtb.Rows.Add("Ahmet", "Yildiz", "Delta", "0212 111 11 11")
        dtb.Rows.Add("Can", "Uz", "", "02125555555")
        TestApp.CallMember(frm, "dtg_Rehber_YeniKayit_CurrentCellChanged", frm.dtg_Rehber_YeniKayit, EventArgs.Empty)
        Assert.NotEqual("", dtb.Rows(0).GetColumnError(3))
        Assert.False(dtb.Rows(1).HasErrors)

        ' Cancel writes nothing and keeps the new entries.
        Assert.Equal(1, TestApp.WithDialogs(saveClick, AnswerOverwrite(DialogResult.Cancel)).Count)
        Assert.Equal(3L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM pb_item")))
        Assert.Equal(2, dtb.Rows.Count)

        ' No keeps the stored entry and adds the other.
        TestApp.WithDialogs(saveClick, AnswerOverwrite(DialogResult.No))
        Assert.Equal("Yilmaz", TestDb.Scalar("SELECT pb_lastname FROM pb_item WHERE pb_phonenumber = '02121111111'"))
        Assert.Equal("Uz", TestDb.Scalar("SELECT pb_lastname FROM pb_item WHERE pb_phonenumber = '02125555555'"))

        ' Yes overwrites it.
        dtb.Rows.Add("Ahmet", "Yildiz", "Delta", "02121111111")
        TestApp.WithDialogs(saveClick, AnswerOverwrite(DialogResult.Yes))
        Assert.Equal("Yildiz", TestDb.Scalar("SELECT pb_lastname FROM pb_item WHERE pb_phonenumber = '02121111111'"))
        Assert.Equal(4L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM pb_item")))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub EditChangesTheSelectedEntryOnly()
        TestDb.Reset()
        AddEntries()
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim editClick As Action = Sub() TestApp.CallMember(frm, "btn_Rehber_Liste_Degistir_Click", frm.btn_Rehber_Liste_Degistir, EventArgs.Empty)

        SelectItems(frm.lsv_Rehber_Liste, 0, 1)
        Assert.Equal(New String() {"Warning!: You cannot change more than one records at a time"}, TestApp.WithDialogs(editClick, TestApp.Answer(DialogResult.OK)).ToArray)

        frm.lsv_Rehber_Liste.Items(0).Selected = False
        Dim lstSeen As List(Of String) = TestApp.WithDialogs(editClick, Sub(frmDialog As Form)
                                                                            Dim frmEdit As frm_RehberDuzenleme = CType(frmDialog, frm_RehberDuzenleme)
                                                                            frmEdit.txt_Soyad.Text = "Kara"
                                                                            frmEdit.btn_Kaydet.PerformClick()
                                                                        End Sub)
        Assert.Equal(New String() {"Edit Phonebook"}, lstSeen.ToArray)
        Assert.Equal("Kara", TestDb.Scalar("SELECT pb_lastname FROM pb_item WHERE pb_phonenumber = '02122222222'"))
        Assert.Equal("Ahmet Yilmaz, Ayse Kara", Names(frm.lsv_Rehber_Liste))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedEntriesOnYes()
        TestDb.Reset()
        AddEntries()
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim deleteClick As Action = Sub() TestApp.CallMember(frm, "btn_Rehber_Liste_Sil_Click", frm.btn_Rehber_Liste_Sil, EventArgs.Empty)
        SelectItems(frm.lsv_Rehber_Liste, 0, 1)

        TestApp.WithDialogs(deleteClick, TestApp.Answer(DialogResult.No))
        Assert.Equal(3L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM pb_item")))

        TestApp.WithDialogs(deleteClick, TestApp.Answer(DialogResult.Yes))
        Assert.Equal("Arslan", TestDb.Scalar("SELECT group_concat(pb_lastname) FROM pb_item"))
        Assert.Equal("", Names(frm.lsv_Rehber_Liste))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub SearchJoinsTheCriteriaByAndOrOr()
        TestDb.Reset()
        AddEntries()
        Dim frm As frm_Main = TestApp.StartMainForm()

        frm.txt_Rehber_Arama_Isim.Text = "ahm"
        frm.txt_Rehber_Arama_Sirket.Text = "acme"
        TestApp.CallMember(frm, "btn_Rehber_Arama_AramaYap_Click", frm.btn_Rehber_Arama_AramaYap, EventArgs.Empty)
        Assert.Equal("Ahmet Yilmaz", Names(frm.lsv_Rehber_Arama))

        frm.txt_Rehber_Arama_Isim.Text = "Bora"
        frm.txt_Rehber_Arama_Sirket.Text = ""
        frm.txt_Rehber_Arama_Telefon.Text = "0212-222"
        frm.rad_Rehber_Arama_Veya.Checked = True
        TestApp.CallMember(frm, "btn_Rehber_Arama_AramaYap_Click", frm.btn_Rehber_Arama_AramaYap, EventArgs.Empty)
        Assert.Equal("Ayse Kaya, Bora Arslan", Names(frm.lsv_Rehber_Arama))
        Assert.Equal(New Integer() {IdOf("02122222222"), IdOf("02123333333")}, CType(TestApp.GetField(frm, "intRehberAramaID"), Integer()))
        frm.Dispose()
    End Sub

End Class
