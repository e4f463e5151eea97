Imports Microsoft.Data.Odbc
''' <summary>
''' Edits the accepted and refused patterns in the dir_pattern table for each call type. A call
''' type's position in lsb_AramaTipleri is the direction value that is read from and written to that
''' table.
''' </summary>
Public Class frm_AramaYonuAyarlari

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Load only localizes the captions and binds the grids. Nothing is read from the database
    ''' until a call type is selected in the list.
    ''' </summary>
    Private Sub frm_AramaYonuAyarlari_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetLanguage()
        InitForm()
    End Sub

    ''' <summary>
    ''' Reloads both grids for the selected call type. Both tables are emptied, then one query fills
    ''' the accepted grid (accepted = 1) and a second fills the refused grid (accepted = 0). This
    ''' handler also runs when btn_Kaydet_Click sets SelectedIndex to -1, and then it queries with
    ''' direction -1.
    ''' </summary>
    Private Sub lsb_AramaTipleri_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsb_AramaTipleri.SelectedIndexChanged
        dtg_KabulEdilenDesenler.Enabled = True
        dtg_KabulEdilmeyenDesenler.Enabled = True
        btn_Kaydet.Enabled = True

        dtsAccepted.Tables(0).Clear()
        dtsRefused.Tables(0).Clear()

        Dim CurrentIndex As Integer
        CurrentIndex = CType(sender, ListBox).SelectedIndex
        Dim sSqlComm As OdbcCommand
        Dim oReader As OdbcDataReader
        sSqlComm = New OdbcCommand("SELECT pattern FROM dir_pattern WHERE direction = " & CurrentIndex & " AND accepted = 1", oc1)
        oReader = sSqlComm.ExecuteReader()
        While oReader.Read()
            dtsAccepted.Tables(0).Rows.Add(New Object() {oReader("pattern")})
        End While
        ' The first reader is closed before the second query is executed on the same connection,
        ' oc1.
        oReader.Close()
        sSqlComm = New OdbcCommand("SELECT pattern FROM dir_pattern WHERE direction = " & CurrentIndex & " AND accepted = 0", oc1)
        oReader = sSqlComm.ExecuteReader()
        While oReader.Read()
            dtsRefused.Tables(0).Rows.Add(New Object() {oReader("pattern")})
        End While
        oReader.Close()
        oReader = Nothing
    End Sub

    Private Sub btn_Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kapat.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Example: with call type 2 selected, three accepted rows and one refused row, this issues one
    ''' DELETE for direction 2 and four INSERTs, the first three with accepted 1 and the last with
    ''' 0. Every failure path jumps to RefreshList, which skips Commit and the success message.
    ''' </summary>
    Private Sub btn_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kaydet.Click
        Dim i As Integer
        Dim CurrentCallDirection As Integer
        Dim CurrentSQLCommand As OdbcCommand
        Dim AcceptedView As DataView
        Dim RefusedView As DataView
        Dim CurrentTransaction As OdbcTransaction = Nothing

        CurrentCallDirection = lsb_AramaTipleri.SelectedIndex
        ' All patterns for the type are removed first and then rewritten from the grids. All
        ' statements run in one transaction, so if any of them fails, the stored patterns stay
        ' as they were.
        CurrentSQLCommand = New OdbcCommand("DELETE FROM dir_pattern WHERE direction = " & CurrentCallDirection, oc1)
        Try
            CurrentTransaction = oc1.BeginTransaction()
            CurrentSQLCommand.Transaction = CurrentTransaction
            CurrentSQLCommand.ExecuteNonQuery()
        Catch ex As Exception
            ' BeginTransaction itself can throw, which leaves CurrentTransaction as Nothing, so it
            ' is checked here. The later Rollback calls need no check because the transaction
            ' exists once the DELETE has run.
            If Not CurrentTransaction Is Nothing Then CurrentTransaction.Rollback()
            ErrorHandler(ex, "frm_AramaYonuAyarlari->btn_Kaydet_Click")
            MessageBox.Show(myDictionary("An Error Occured While Deleting A Record") & ControlChars.CrLf & ControlChars.CrLf & myDictionary("Error Message:") & ControlChars.CrLf & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo RefreshList
        End Try
        ' A new DataView over the table lists only its current rows. Rows removed in the grid are
        ' therefore not reinserted, while rows added there are.
        AcceptedView = New DataView(dtsAccepted.Tables(0))
        If AcceptedView.Count > 0 Then
            For i = 0 To AcceptedView.Count - 1
                ' Each pattern passes through CleanPattern and is placed between single quotes in
                ' the statement text. The command joins the same transaction as the DELETE.
                CurrentSQLCommand = New OdbcCommand("INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (" & CurrentCallDirection & ", '" & CleanPattern(CType(AcceptedView(i)(0), String)) & "', 1)", oc1)
                CurrentSQLCommand.Transaction = CurrentTransaction
                Try
                    CurrentSQLCommand.ExecuteNonQuery()
                Catch ex As Exception
                    CurrentTransaction.Rollback()
                    ErrorHandler(ex, "frm_AramaYonuAyarlari->btn_Kaydet_Click")
                    MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & ControlChars.CrLf & ControlChars.CrLf & myDictionary("Error Message:") & ControlChars.CrLf & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    GoTo RefreshList
                End Try
            Next i
        End If

        RefusedView = New DataView(dtsRefused.Tables(0))
        If RefusedView.Count > 0 Then
            For i = 0 To RefusedView.Count - 1
                CurrentSQLCommand = New OdbcCommand("INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (" & CurrentCallDirection & ", '" & CleanPattern(CType(RefusedView(i)(0), String)) & "', 0)", oc1)
                CurrentSQLCommand.Transaction = CurrentTransaction
                Try
                    CurrentSQLCommand.ExecuteNonQuery()
                Catch ex As Exception
                    CurrentTransaction.Rollback()
                    ErrorHandler(ex, "frm_AramaYonuAyarlari->btn_Kaydet_Click")
                    MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & ControlChars.CrLf & ControlChars.CrLf & myDictionary("Error Message:") & ControlChars.CrLf & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    GoTo RefreshList
                End Try
            Next
        End If
        ' Reached only when the DELETE and every INSERT have succeeded.
        CurrentTransaction.Commit()
        MessageBox.Show(Me, myDictionary("Changes are successfully saved"), myDictionary("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
' Setting the index to -1 and then back forces SelectedIndexChanged to fire even though the
' selection ends up unchanged. The grids are then reloaded from the database, showing the
' committed rows after a save or the earlier rows after a rollback.
RefreshList:
        i = lsb_AramaTipleri.SelectedIndex
        lsb_AramaTipleri.SelectedIndex = -1
        lsb_AramaTipleri.SelectedIndex = i
        AcceptedView = Nothing
        RefusedView = Nothing
    End Sub

    ''' <summary>
    ''' Both data sets must have a Tables(0) before the grids are bound to them, which is why the
    ''' two InitDataSet calls come first.
    ''' </summary>
    Private Sub InitForm()
        InitDataSet_Accepted()
        InitDataSet_Refused()
        dtg_KabulEdilenDesenler.DataSource = dtsAccepted.Tables(0)
        dtg_KabulEdilmeyenDesenler.DataSource = dtsRefused.Tables(0)
    End Sub

    Private Sub SetLanguage()
        Me.Text = CType(myDictionary.Item("Call Direction Options"), String)
        grb_AramaKurallari.Text = CType(myDictionary.Item("Calling Rules"), String)
        grb_AramaTipleri.Text = CType(myDictionary.Item("Call Types"), String)
        grb_KabulEdilenSablonlar.Text = CType(myDictionary.Item("Accepted Patterns"), String)
        grb_KabulEdilmeyenSablonlar.Text = CType(myDictionary.Item("Refused Patterns"), String)
        btn_Kapat.Text = CType(myDictionary.Item("Close"), String)
        btn_Kaydet.Text = CType(myDictionary.Item("Save"), String)

        ' The eight entries are replaced in place by index, so the list must already hold at least
        ' eight items. Their order fixes the direction numbers, from 0 for Local through 7 for
        ' Operator Services.
        lsb_AramaTipleri.Items(0) = myDictionary.Item("Local")
        lsb_AramaTipleri.Items(1) = myDictionary.Item("Long Distance")
        lsb_AramaTipleri.Items(2) = myDictionary.Item("International")
        lsb_AramaTipleri.Items(3) = myDictionary.Item("Mobile Phone")
        lsb_AramaTipleri.Items(4) = myDictionary.Item("Toll-Free Services")
        lsb_AramaTipleri.Items(5) = myDictionary.Item("Internet")
        lsb_AramaTipleri.Items(6) = myDictionary.Item("Information Services")
        lsb_AramaTipleri.Items(7) = myDictionary.Item("Operator Services")
    End Sub
End Class
