Imports RensaNix

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region " Definitions "

    ''' <summary>
    ''' After a definition dialog: reloads the reference data sets, redraws what the blnInsert* and
    ''' blnUpdate* flags say changed, then clears the flags. Tiles show their user's name, and the
    ''' user and department charts follow the extensions' user links.
    ''' </summary>
    Private Sub CheckRefresh()
        Dim blnInternals As Boolean = blnInsertInternal Or blnUpdateInternal
        Dim blnAccountCodes As Boolean = blnInsertAccountCode Or blnUpdateAccountCode
        Dim blnUsers As Boolean = blnInsertUser Or blnUpdateUser
        Dim blnDepartments As Boolean = blnInsertDepartment Or blnUpdateDepartment
        Dim blnTrunks As Boolean = blnInsertTrunk Or blnUpdateTrunk

        If Not (blnInternals Or blnAccountCodes Or blnUsers Or blnDepartments Or blnTrunks) Then Exit Sub

        InitDataSet_Dahililer()
        InitDataSet_AccountCodelar()
        InitDataSet_Kullanicilar()
        InitDataSet_KullaniciDahili()
        InitDataSet_KullaniciAccountCode()
        InitDataSet_KullaniciDepartman()
        InitDataSet_Departmanlar()
        InitDataSet_Hatlar()

        If blnInternals Or blnUsers Then
            InitDahililer()
            InitGenel_03(mct_Genel_Kullanici, lbl_Genel_KullaniciInfoHead, lbl_Genel_KullaniciInfo, lbl_Genel_Kullanici)
            InitKullanicilar_01(mct_Kullanicilar_Kullanici, lbl_Kullanicilar_KullaniciInfoHead, lbl_Kullanicilar_KullaniciInfo, lbl_Kullanicilar_Kullanici)
        End If
        If blnAccountCodes Or blnUsers Then InitKullaniciKodlari()
        If blnInternals Or blnUsers Or blnDepartments Then
            InitGenel_02(mct_Genel_Departman, lbl_Genel_DepartmanInfoHead, lbl_Genel_DepartmanInfo, lbl_Genel_Departman)
            InitDepartmanlar_01(mct_Departmanlar_Departman, lbl_Departmanlar_DepartmanInfoHead, lbl_Departmanlar_DepartmanInfo, lbl_Departmanlar_Departman)
        End If
        If blnTrunks Then InitHatlar_01(mct_Hatlar_Hat, lbl_Hatlar_HatInfoHead, lbl_Hatlar_HatInfo, lbl_Hatlar_Hat)
        FillReportLists()

        blnInsertInternal = False : blnUpdateInternal = False
        blnInsertAccountCode = False : blnUpdateAccountCode = False
        blnInsertUser = False : blnUpdateUser = False
        blnInsertDepartment = False : blnUpdateDepartment = False
        blnInsertTrunk = False : blnUpdateTrunk = False
    End Sub

    ''' <summary>
    ''' One InternalCont an extension in pnl_Dahililer_Top, by number, with its phone type icon.
    ''' </summary>
    Private Sub InitDahililer()
        Dim drwDahili As DataRow
        Dim ctlDahili As InternalCont
        Dim intTotal As Integer
        Dim htCalls As Hashtable = CountCalls("internal", intTotal)

        ClearTiles(pnl_Dahililer_Top)
        For Each drwDahili In dtsDahililer.Tables(0).Select("", "internal")
            ctlDahili = New InternalCont
            ctlDahili.Internal = drwDahili("internal")
            ctlDahili.PhoneIcon = New Image() {imgDahiliAnalog, imgDahiliDijital, imgDahiliTelsiz}(drwDahili("int_typeid"))
            AddHandler ctlDahili.EditInternal, AddressOf evtEditInternal
            AddHandler ctlDahili.DeleteInternal, AddressOf evtDeleteInternal
            AddTile(pnl_Dahililer_Top, ctlDahili, drwDahili("id"), TileUser(dtsKullaniciDahili, "int_id", drwDahili("id")), htCalls(drwDahili("internal")), intTotal)
        Next
    End Sub

    ''' <summary>
    ''' One AccountCodeCont an account code in pnl_KullaniciKodlari_Top, by code.
    ''' </summary>
    Private Sub InitKullaniciKodlari()
        Dim drwKod As DataRow
        Dim ctlKod As AccountCodeCont
        Dim intTotal As Integer
        Dim htCalls As Hashtable = CountCalls("accountcode", intTotal)

        ClearTiles(pnl_KullaniciKodlari_Top)
        For Each drwKod In dtsAccountCodelar.Tables(0).Select("", "accountcode")
            ctlKod = New AccountCodeCont
            ctlKod.AccountCode = drwKod("accountcode")
            AddHandler ctlKod.EditAccountCode, AddressOf evtEditAccountCode
            AddHandler ctlKod.DeleteAccountCode, AddressOf evtDeleteAccountCode
            AddTile(pnl_KullaniciKodlari_Top, ctlKod, drwKod("id"), TileUser(dtsKullaniciAccountCode, "acc_id", drwKod("id")), htCalls(drwKod("accountcode")), intTotal)
        Next
    End Sub

    Private Sub evtDeleteInternal(ByVal id As Integer)
        Dim strSQL As String
        Dim OdbcCommand_Delete As System.Data.Odbc.OdbcCommand
        Dim dv As New DataView(dtsDahililer.Tables(0))
        dv.Sort = "id"
        Dim DataViewIndex As Integer = dv.Find(id)
        ' Already gone from the data set: rebuilding the panel removes the stale tile.
        If DataViewIndex = -1 Then
            InitDahililer() : Exit Sub
        End If

        If System.Windows.Forms.MessageBox.Show("""" & CType(dv.Item(DataViewIndex)("internal"), System.String) & """" & " " & _
                        myDictionary("Are you sure to delete selected records?"), _
                        CType(myDictionary("Warning!"), String), MessageBoxButtons.YesNo, _
                        MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        'The extension, then its user link; a failure is logged and shown, and the next still runs
        For Each strSQL In New String() {"DELETE FROM int_main WHERE id = ?", "DELETE FROM usr_internal WHERE int_id = ?"}
            OdbcCommand_Delete = New System.Data.Odbc.OdbcCommand(strSQL, oc1)
            OdbcCommand_Delete.Parameters.Add(New System.Data.Odbc.OdbcParameter("id", id))
            Try
                OdbcCommand_Delete.ExecuteNonQuery()
            Catch ex As Exception
                ErrorHandler(ex, "frm_Main->evtDeleteInternal")
                MessageBox.Show(myDictionary("An Error Occured While Deleting A Record") & vbCrLf & vbCrLf & _
                    myDictionary("Error Message:") & vbCrLf & ex.Message, CType(myDictionary("Error!"), String), MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Next
        InitDataSet_Dahililer()
        InitDataSet_KullaniciDahili()

        InitDahililer()
        dv.Dispose()
    End Sub

    ''' <summary>
    ''' The calls in sec_log1 of each value of a column (internal or accountcode), and their total.
    ''' </summary>
    Private Function CountCalls(ByVal strColumn As String, ByRef intTotal As Integer) As Hashtable
        Dim htCalls As New Hashtable
        Dim odrCalls As System.Data.Odbc.OdbcDataReader = ExecuteQuery("SELECT " & strColumn & ", COUNT(*) AS adet FROM sec_log1 GROUP BY " & strColumn, oc1)

        intTotal = 0
        Do While odrCalls.Read
            htCalls(odrCalls(strColumn)) = odrCalls("adet")
            intTotal += odrCalls("adet")
        Loop
        odrCalls.Close()
        Return htCalls
    End Function

    ''' <summary>
    ''' The name of the user linked to an extension or account code (dtsLinks by strLinkColumn),
    ''' or "-None-".
    ''' </summary>
    Private Function TileUser(ByVal dtsLinks As DataSet, ByVal strLinkColumn As String, ByVal intID As Integer) As String
        Dim drwLinks() As DataRow = dtsLinks.Tables(0).Select(strLinkColumn & " = " & intID)
        Dim drwUsers() As DataRow

        If drwLinks.Length > 0 Then
            drwUsers = dtsKullanicilar.Tables(0).Select("id = " & drwLinks(0)("usr_id"))
            If drwUsers.Length > 0 Then Return drwUsers(0)("usr_name") & " " & drwUsers(0)("usr_lastname")
        End If
        Return myDictionary("-None-")
    End Function

    Private Sub ClearTiles(ByVal pnlTiles As Panel)
        Do While pnlTiles.Controls.Count > 0
            pnlTiles.Controls(0).Dispose()
        Loop
    End Sub

    ''' <summary>
    ''' Puts a tile (InternalCont or AccountCodeCont) into its panel, four a row, with its id in Tag,
    ''' its user and its calls: the count, their share of all calls in percent, a bar of as many
    ''' pixels (its track is 100 wide), and a green status icon when it has calls, red when none.
    ''' </summary>
    Private Sub AddTile(ByVal pnlTiles As Panel, ByVal ctlTile As Object, ByVal intID As Integer, ByVal strUser As String, ByVal intCalls As Integer, ByVal intTotal As Integer)
        Dim dblPercent As Double = 0
        Dim intIndex As Integer = pnlTiles.Controls.Count

        If intTotal > 0 Then dblPercent = intCalls * 100 / intTotal
        ctlTile.Tag = intID
        ctlTile.User = strUser
        ctlTile.Counter = intCalls
        ctlTile.Percent = Format(dblPercent, "0.00")
        ctlTile.Bar = CInt(dblPercent)
        ctlTile.StatusIcon = IIf(intCalls > 0, imgDahiliYesil, imgDahiliKırmızı)
        ctlTile.Location = New Point(10 + (intIndex Mod 4) * 170, 10 + (intIndex \ 4) * 100)
        pnlTiles.Controls.Add(ctlTile)
        pnlTiles.Height = Math.Max(500, ctlTile.Bottom + 10)
    End Sub

#End Region

End Class
