' TEMPORARY: frm_Main members of the phonebook (issue 10) still to write; this file goes then.
Partial Public Class frm_Main
    Private Sub UpdateRehberList()
    End Sub
    Private Sub UpdateRehberArama()
    End Sub
    Private Sub CheckCollidingPhonenumbers()
    End Sub
    Private Sub ImportRehberFromExcel()
    End Sub
End Class
