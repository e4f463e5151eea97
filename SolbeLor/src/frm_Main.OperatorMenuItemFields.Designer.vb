Partial Class frm_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents mni_New As System.Windows.Forms.MenuItem
    Friend WithEvents mni_New_NewOperator As System.Windows.Forms.MenuItem
    Friend WithEvents mni_New_NewTariff As System.Windows.Forms.MenuItem
    Friend WithEvents mni_New_NewPrefix As System.Windows.Forms.MenuItem
    Friend WithEvents mni_Edit As System.Windows.Forms.MenuItem
    Friend WithEvents mni_Delete As System.Windows.Forms.MenuItem
    Friend WithEvents mni_AddNewRow As System.Windows.Forms.MenuItem
    Friend WithEvents mni_MobilKonfigurasyonu As System.Windows.Forms.MenuItem
End Class
