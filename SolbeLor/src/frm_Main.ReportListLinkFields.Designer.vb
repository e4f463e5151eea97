Partial Class frm_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents llb_Kullanicilar_Rapor1_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Kullanicilar_Rapor1_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Kullanicilar_Rapor2_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Kullanicilar_Rapor2_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Kullanicilar_Rapor2_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents llb_Kullanicilar_Rapor3_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Kullanicilar_Rapor3_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Kullanicilar_Rapor3_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents llb_Kullanicilar_Rapor4_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Kullanicilar_Rapor4_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Kullanicilar_Rapor4_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents llb_Departmanlar_Rapor1_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Departmanlar_Rapor1_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Departmanlar_Rapor1_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents llb_Departmanlar_Rapor2_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Departmanlar_Rapor2_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Departmanlar_Rapor2_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents llb_Departmanlar_Rapor3_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Departmanlar_Rapor3_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Departmanlar_Rapor3_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents llb_Departmanlar_Rapor4_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Departmanlar_Rapor4_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Departmanlar_Rapor4_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents llb_Departmanlar_Rapor5_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Departmanlar_Rapor5_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Departmanlar_Rapor5_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents llb_Departmanlar_Rapor6_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Departmanlar_Rapor6_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Departmanlar_Rapor6_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents grb_Dahililer_Rapor1_Dahililer As System.Windows.Forms.GroupBox
    Friend WithEvents llb_Dahililer_Rapor1_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Dahililer_Rapor1_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Dahililer_Rapor1_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents grb_Dahililer_Rapor2_Dahililer As System.Windows.Forms.GroupBox
    Friend WithEvents llb_Dahililer_Rapor2_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Dahililer_Rapor2_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Dahililer_Rapor2_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents grb_Dahililer_Rapor3_Dahililer As System.Windows.Forms.GroupBox
End Class
