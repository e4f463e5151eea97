' TEMPORARY: members of the definition jobs (issue 9) still to write; this file goes then.
Partial Public Class frm_Main
    Private Sub CheckRefresh()
    End Sub
    Private Sub InitDahililer()
    End Sub
    Private Sub InitKullaniciKodlari()
    End Sub
End Class

Public Class frm_DahiliTanimlama
    Inherits Form
End Class

Public Class frm_HatTanimlama
    Inherits Form
End Class
