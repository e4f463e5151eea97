<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OperatorSecici
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents epr_Ucretlendirme As RensaNix.EasyProgress
    Friend WithEvents cmb_Milletlerarasi As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Sehirlerarasi As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_HesaplananUcret As System.Windows.Forms.Label
    Friend WithEvents lbl_MevcutUcret As System.Windows.Forms.Label
    Friend WithEvents lbl_OperatorSec As System.Windows.Forms.Label
    Friend WithEvents lbl_Yon As System.Windows.Forms.Label
    Friend WithEvents lbl_MilletlerarasiHesaplanan As System.Windows.Forms.Label
    Friend WithEvents lbl_SehirlerarasiHesaplanan As System.Windows.Forms.Label
    Friend WithEvents lbl_SehiriciHesaplanan As System.Windows.Forms.Label
    Friend WithEvents lbl_MilletlerarasiMevcut As System.Windows.Forms.Label
    Friend WithEvents lbl_SehirlerarasiMevcut As System.Windows.Forms.Label
    Friend WithEvents lbl_SehiriciMevcut As System.Windows.Forms.Label
    Friend WithEvents cmb_Sehirici As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Milletlerarasi As System.Windows.Forms.Label
    Friend WithEvents lbl_Sehirlerarasi As System.Windows.Forms.Label
    Friend WithEvents lbl_Sehirici As System.Windows.Forms.Label
    Friend WithEvents btn_Hesapla As System.Windows.Forms.Button
    Friend WithEvents grb_AyVeYilSecimi As System.Windows.Forms.GroupBox
    Friend WithEvents cmb_Yil As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Ay As System.Windows.Forms.ComboBox
    Friend WithEvents grb_AramaYonlerineGoreAlternatifOperatorUcretleri As System.Windows.Forms.GroupBox
    Friend WithEvents btn_ExceleAktar As System.Windows.Forms.Button
    Friend WithEvents sfd_ExcelFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lbl_UcretFarki As System.Windows.Forms.Label
    Friend WithEvents lbl_SehiriciFark As System.Windows.Forms.Label
    Friend WithEvents lbl_MilletlerarasiFark As System.Windows.Forms.Label
    Friend WithEvents lbl_SehirlerarasiFark As System.Windows.Forms.Label
    Friend WithEvents lbl_Toplam As System.Windows.Forms.Label
    Friend WithEvents lbl_MevcutToplam As System.Windows.Forms.Label
    Friend WithEvents lbl_HesaplananToplam As System.Windows.Forms.Label
    Friend WithEvents lbl_FarkToplam As System.Windows.Forms.Label
    Friend WithEvents lbl_GSMFark As System.Windows.Forms.Label
    Friend WithEvents cmb_GSM As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_GSMHesaplanan As System.Windows.Forms.Label
    Friend WithEvents lbl_GSMMevcut As System.Windows.Forms.Label
    Friend WithEvents lbl_GSM As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.epr_Ucretlendirme = New RensaNix.EasyProgress
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri = New System.Windows.Forms.GroupBox
        Me.lbl_FarkToplam = New System.Windows.Forms.Label
        Me.lbl_HesaplananToplam = New System.Windows.Forms.Label
        Me.lbl_MevcutToplam = New System.Windows.Forms.Label
        Me.lbl_Toplam = New System.Windows.Forms.Label
        Me.lbl_UcretFarki = New System.Windows.Forms.Label
        Me.lbl_GSMFark = New System.Windows.Forms.Label
        Me.lbl_MilletlerarasiFark = New System.Windows.Forms.Label
        Me.lbl_SehirlerarasiFark = New System.Windows.Forms.Label
        Me.lbl_SehiriciFark = New System.Windows.Forms.Label
        Me.cmb_GSM = New System.Windows.Forms.ComboBox
        Me.cmb_Milletlerarasi = New System.Windows.Forms.ComboBox
        Me.cmb_Sehirlerarasi = New System.Windows.Forms.ComboBox
        Me.lbl_HesaplananUcret = New System.Windows.Forms.Label
        Me.lbl_MevcutUcret = New System.Windows.Forms.Label
        Me.lbl_OperatorSec = New System.Windows.Forms.Label
        Me.lbl_Yon = New System.Windows.Forms.Label
        Me.lbl_GSMHesaplanan = New System.Windows.Forms.Label
        Me.lbl_MilletlerarasiHesaplanan = New System.Windows.Forms.Label
        Me.lbl_SehirlerarasiHesaplanan = New System.Windows.Forms.Label
        Me.lbl_SehiriciHesaplanan = New System.Windows.Forms.Label
        Me.lbl_GSMMevcut = New System.Windows.Forms.Label
        Me.lbl_MilletlerarasiMevcut = New System.Windows.Forms.Label
        Me.lbl_SehirlerarasiMevcut = New System.Windows.Forms.Label
        Me.lbl_SehiriciMevcut = New System.Windows.Forms.Label
        Me.cmb_Sehirici = New System.Windows.Forms.ComboBox
        Me.lbl_GSM = New System.Windows.Forms.Label
        Me.lbl_Milletlerarasi = New System.Windows.Forms.Label
        Me.lbl_Sehirlerarasi = New System.Windows.Forms.Label
        Me.lbl_Sehirici = New System.Windows.Forms.Label
        Me.btn_Hesapla = New System.Windows.Forms.Button
        Me.grb_AyVeYilSecimi = New System.Windows.Forms.GroupBox
        Me.cmb_Yil = New System.Windows.Forms.ComboBox
        Me.cmb_Ay = New System.Windows.Forms.ComboBox
        Me.btn_ExceleAktar = New System.Windows.Forms.Button
        Me.sfd_ExcelFile = New System.Windows.Forms.SaveFileDialog
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.SuspendLayout()
        Me.grb_AyVeYilSecimi.SuspendLayout()
        Me.SuspendLayout()
        '
        'epr_Ucretlendirme
        '
        Me.epr_Ucretlendirme.BackColor = System.Drawing.Color.FromArgb(220, 230, 245)
        Me.epr_Ucretlendirme.BarColor = System.Drawing.Color.FromArgb(138, 147, 178)
        Me.epr_Ucretlendirme.Location = New System.Drawing.Point(10, 240)
        Me.epr_Ucretlendirme.Maximum = 100
        Me.epr_Ucretlendirme.Minimum = 0
        Me.epr_Ucretlendirme.Name = "epr_Ucretlendirme"
        Me.epr_Ucretlendirme.Size = New System.Drawing.Size(722, 20)
        Me.epr_Ucretlendirme.TabIndex = 12
        Me.epr_Ucretlendirme.Value = 0
        '
        'grb_AramaYonlerineGoreAlternatifOperatorUcretleri
        '
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_FarkToplam)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_HesaplananToplam)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_MevcutToplam)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_Toplam)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_UcretFarki)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_GSMFark)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_MilletlerarasiFark)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_SehirlerarasiFark)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_SehiriciFark)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.cmb_GSM)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.cmb_Milletlerarasi)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.cmb_Sehirlerarasi)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_HesaplananUcret)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_MevcutUcret)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_OperatorSec)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_Yon)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_GSMHesaplanan)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_MilletlerarasiHesaplanan)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_SehirlerarasiHesaplanan)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_SehiriciHesaplanan)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_GSMMevcut)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_MilletlerarasiMevcut)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_SehirlerarasiMevcut)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_SehiriciMevcut)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.cmb_Sehirici)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_GSM)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_Milletlerarasi)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_Sehirlerarasi)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Controls.Add(Me.lbl_Sehirici)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Location = New System.Drawing.Point(10, 64)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Name = "grb_AramaYonlerineGoreAlternatifOperatorUcretleri"
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Size = New System.Drawing.Size(722, 168)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.TabIndex = 11
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.TabStop = False
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Text = "Arama Yönlerine Göre Alternatif Operatör Ücretleri"
        '
        'lbl_FarkToplam
        '
        Me.lbl_FarkToplam.BackColor = System.Drawing.Color.FromArgb(135, 131, 152)
        Me.lbl_FarkToplam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_FarkToplam.ForeColor = System.Drawing.Color.White
        Me.lbl_FarkToplam.Location = New System.Drawing.Point(588, 140)
        Me.lbl_FarkToplam.Name = "lbl_FarkToplam"
        Me.lbl_FarkToplam.Size = New System.Drawing.Size(124, 16)
        Me.lbl_FarkToplam.TabIndex = 38
        Me.lbl_FarkToplam.Text = "0"
        Me.lbl_FarkToplam.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_HesaplananToplam
        '
        Me.lbl_HesaplananToplam.BackColor = System.Drawing.Color.FromArgb(135, 131, 152)
        Me.lbl_HesaplananToplam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_HesaplananToplam.ForeColor = System.Drawing.Color.White
        Me.lbl_HesaplananToplam.Location = New System.Drawing.Point(456, 140)
        Me.lbl_HesaplananToplam.Name = "lbl_HesaplananToplam"
        Me.lbl_HesaplananToplam.Size = New System.Drawing.Size(124, 16)
        Me.lbl_HesaplananToplam.TabIndex = 37
        Me.lbl_HesaplananToplam.Text = "0"
        Me.lbl_HesaplananToplam.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_MevcutToplam
        '
        Me.lbl_MevcutToplam.BackColor = System.Drawing.Color.FromArgb(135, 131, 152)
        Me.lbl_MevcutToplam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_MevcutToplam.ForeColor = System.Drawing.Color.White
        Me.lbl_MevcutToplam.Location = New System.Drawing.Point(324, 140)
        Me.lbl_MevcutToplam.Name = "lbl_MevcutToplam"
        Me.lbl_MevcutToplam.Size = New System.Drawing.Size(124, 16)
        Me.lbl_MevcutToplam.TabIndex = 36
        Me.lbl_MevcutToplam.Text = "0"
        Me.lbl_MevcutToplam.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Toplam
        '
        Me.lbl_Toplam.BackColor = System.Drawing.Color.FromArgb(135, 131, 152)
        Me.lbl_Toplam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Toplam.ForeColor = System.Drawing.Color.White
        Me.lbl_Toplam.Location = New System.Drawing.Point(12, 140)
        Me.lbl_Toplam.Name = "lbl_Toplam"
        Me.lbl_Toplam.Size = New System.Drawing.Size(304, 16)
        Me.lbl_Toplam.TabIndex = 35
        Me.lbl_Toplam.Text = "Toplam :"
        Me.lbl_Toplam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_UcretFarki
        '
        Me.lbl_UcretFarki.BackColor = System.Drawing.Color.FromArgb(155, 161, 182)
        Me.lbl_UcretFarki.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_UcretFarki.ForeColor = System.Drawing.Color.White
        Me.lbl_UcretFarki.Location = New System.Drawing.Point(588, 20)
        Me.lbl_UcretFarki.Name = "lbl_UcretFarki"
        Me.lbl_UcretFarki.Size = New System.Drawing.Size(124, 16)
        Me.lbl_UcretFarki.TabIndex = 34
        Me.lbl_UcretFarki.Text = "Ücret Farkı"
        Me.lbl_UcretFarki.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_GSMFark
        '
        Me.lbl_GSMFark.BackColor = System.Drawing.Color.FromArgb(225, 231, 252)
        Me.lbl_GSMFark.Location = New System.Drawing.Point(588, 116)
        Me.lbl_GSMFark.Name = "lbl_GSMFark"
        Me.lbl_GSMFark.Size = New System.Drawing.Size(124, 16)
        Me.lbl_GSMFark.TabIndex = 31
        Me.lbl_GSMFark.Text = "0"
        Me.lbl_GSMFark.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_MilletlerarasiFark
        '
        Me.lbl_MilletlerarasiFark.BackColor = System.Drawing.Color.FromArgb(215, 221, 242)
        Me.lbl_MilletlerarasiFark.Location = New System.Drawing.Point(588, 92)
        Me.lbl_MilletlerarasiFark.Name = "lbl_MilletlerarasiFark"
        Me.lbl_MilletlerarasiFark.Size = New System.Drawing.Size(124, 16)
        Me.lbl_MilletlerarasiFark.TabIndex = 30
        Me.lbl_MilletlerarasiFark.Text = "0"
        Me.lbl_MilletlerarasiFark.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_SehirlerarasiFark
        '
        Me.lbl_SehirlerarasiFark.BackColor = System.Drawing.Color.FromArgb(225, 231, 252)
        Me.lbl_SehirlerarasiFark.Location = New System.Drawing.Point(588, 68)
        Me.lbl_SehirlerarasiFark.Name = "lbl_SehirlerarasiFark"
        Me.lbl_SehirlerarasiFark.Size = New System.Drawing.Size(124, 16)
        Me.lbl_SehirlerarasiFark.TabIndex = 29
        Me.lbl_SehirlerarasiFark.Text = "0"
        Me.lbl_SehirlerarasiFark.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_SehiriciFark
        '
        Me.lbl_SehiriciFark.BackColor = System.Drawing.Color.FromArgb(215, 221, 242)
        Me.lbl_SehiriciFark.Location = New System.Drawing.Point(588, 44)
        Me.lbl_SehiriciFark.Name = "lbl_SehiriciFark"
        Me.lbl_SehiriciFark.Size = New System.Drawing.Size(124, 16)
        Me.lbl_SehiriciFark.TabIndex = 28
        Me.lbl_SehiriciFark.Text = "0"
        Me.lbl_SehiriciFark.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_GSM
        '
        Me.cmb_GSM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_GSM.Location = New System.Drawing.Point(132, 112)
        Me.cmb_GSM.Name = "cmb_GSM"
        Me.cmb_GSM.Size = New System.Drawing.Size(184, 21)
        Me.cmb_GSM.TabIndex = 25
        '
        'cmb_Milletlerarasi
        '
        Me.cmb_Milletlerarasi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Milletlerarasi.Location = New System.Drawing.Point(132, 88)
        Me.cmb_Milletlerarasi.Name = "cmb_Milletlerarasi"
        Me.cmb_Milletlerarasi.Size = New System.Drawing.Size(184, 21)
        Me.cmb_Milletlerarasi.TabIndex = 24
        '
        'cmb_Sehirlerarasi
        '
        Me.cmb_Sehirlerarasi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Sehirlerarasi.Location = New System.Drawing.Point(132, 64)
        Me.cmb_Sehirlerarasi.Name = "cmb_Sehirlerarasi"
        Me.cmb_Sehirlerarasi.Size = New System.Drawing.Size(184, 21)
        Me.cmb_Sehirlerarasi.TabIndex = 23
        '
        'lbl_HesaplananUcret
        '
        Me.lbl_HesaplananUcret.BackColor = System.Drawing.Color.FromArgb(155, 161, 182)
        Me.lbl_HesaplananUcret.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_HesaplananUcret.ForeColor = System.Drawing.Color.White
        Me.lbl_HesaplananUcret.Location = New System.Drawing.Point(456, 20)
        Me.lbl_HesaplananUcret.Name = "lbl_HesaplananUcret"
        Me.lbl_HesaplananUcret.Size = New System.Drawing.Size(124, 16)
        Me.lbl_HesaplananUcret.TabIndex = 22
        Me.lbl_HesaplananUcret.Text = "Hesaplanan Ücret"
        Me.lbl_HesaplananUcret.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_MevcutUcret
        '
        Me.lbl_MevcutUcret.BackColor = System.Drawing.Color.FromArgb(155, 161, 182)
        Me.lbl_MevcutUcret.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_MevcutUcret.ForeColor = System.Drawing.Color.White
        Me.lbl_MevcutUcret.Location = New System.Drawing.Point(324, 20)
        Me.lbl_MevcutUcret.Name = "lbl_MevcutUcret"
        Me.lbl_MevcutUcret.Size = New System.Drawing.Size(124, 16)
        Me.lbl_MevcutUcret.TabIndex = 21
        Me.lbl_MevcutUcret.Text = "Mevcut Ücret"
        Me.lbl_MevcutUcret.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_OperatorSec
        '
        Me.lbl_OperatorSec.BackColor = System.Drawing.Color.FromArgb(155, 161, 182)
        Me.lbl_OperatorSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_OperatorSec.ForeColor = System.Drawing.Color.White
        Me.lbl_OperatorSec.Location = New System.Drawing.Point(132, 20)
        Me.lbl_OperatorSec.Name = "lbl_OperatorSec"
        Me.lbl_OperatorSec.Size = New System.Drawing.Size(184, 16)
        Me.lbl_OperatorSec.TabIndex = 20
        Me.lbl_OperatorSec.Text = "Operatör Seç"
        Me.lbl_OperatorSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Yon
        '
        Me.lbl_Yon.BackColor = System.Drawing.Color.FromArgb(155, 161, 182)
        Me.lbl_Yon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Yon.ForeColor = System.Drawing.Color.White
        Me.lbl_Yon.Location = New System.Drawing.Point(12, 20)
        Me.lbl_Yon.Name = "lbl_Yon"
        Me.lbl_Yon.Size = New System.Drawing.Size(112, 16)
        Me.lbl_Yon.TabIndex = 19
        Me.lbl_Yon.Text = "Yön"
        Me.lbl_Yon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_GSMHesaplanan
        '
        Me.lbl_GSMHesaplanan.BackColor = System.Drawing.Color.FromArgb(225, 231, 252)
        Me.lbl_GSMHesaplanan.Location = New System.Drawing.Point(456, 116)
        Me.lbl_GSMHesaplanan.Name = "lbl_GSMHesaplanan"
        Me.lbl_GSMHesaplanan.Size = New System.Drawing.Size(124, 16)
        Me.lbl_GSMHesaplanan.TabIndex = 16
        Me.lbl_GSMHesaplanan.Text = "0"
        Me.lbl_GSMHesaplanan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_MilletlerarasiHesaplanan
        '
        Me.lbl_MilletlerarasiHesaplanan.BackColor = System.Drawing.Color.FromArgb(215, 221, 242)
        Me.lbl_MilletlerarasiHesaplanan.Location = New System.Drawing.Point(456, 92)
        Me.lbl_MilletlerarasiHesaplanan.Name = "lbl_MilletlerarasiHesaplanan"
        Me.lbl_MilletlerarasiHesaplanan.Size = New System.Drawing.Size(124, 16)
        Me.lbl_MilletlerarasiHesaplanan.TabIndex = 15
        Me.lbl_MilletlerarasiHesaplanan.Text = "0"
        Me.lbl_MilletlerarasiHesaplanan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_SehirlerarasiHesaplanan
        '
        Me.lbl_SehirlerarasiHesaplanan.BackColor = System.Drawing.Color.FromArgb(225, 231, 252)
        Me.lbl_SehirlerarasiHesaplanan.Location = New System.Drawing.Point(456, 68)
        Me.lbl_SehirlerarasiHesaplanan.Name = "lbl_SehirlerarasiHesaplanan"
        Me.lbl_SehirlerarasiHesaplanan.Size = New System.Drawing.Size(124, 16)
        Me.lbl_SehirlerarasiHesaplanan.TabIndex = 14
        Me.lbl_SehirlerarasiHesaplanan.Text = "0"
        Me.lbl_SehirlerarasiHesaplanan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_SehiriciHesaplanan
        '
        Me.lbl_SehiriciHesaplanan.BackColor = System.Drawing.Color.FromArgb(215, 221, 242)
        Me.lbl_SehiriciHesaplanan.Location = New System.Drawing.Point(456, 44)
        Me.lbl_SehiriciHesaplanan.Name = "lbl_SehiriciHesaplanan"
        Me.lbl_SehiriciHesaplanan.Size = New System.Drawing.Size(124, 16)
        Me.lbl_SehiriciHesaplanan.TabIndex = 13
        Me.lbl_SehiriciHesaplanan.Text = "0"
        Me.lbl_SehiriciHesaplanan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_GSMMevcut
        '
        Me.lbl_GSMMevcut.BackColor = System.Drawing.Color.FromArgb(225, 231, 252)
        Me.lbl_GSMMevcut.Location = New System.Drawing.Point(324, 116)
        Me.lbl_GSMMevcut.Name = "lbl_GSMMevcut"
        Me.lbl_GSMMevcut.Size = New System.Drawing.Size(124, 16)
        Me.lbl_GSMMevcut.TabIndex = 10
        Me.lbl_GSMMevcut.Text = "0"
        Me.lbl_GSMMevcut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_MilletlerarasiMevcut
        '
        Me.lbl_MilletlerarasiMevcut.BackColor = System.Drawing.Color.FromArgb(215, 221, 242)
        Me.lbl_MilletlerarasiMevcut.Location = New System.Drawing.Point(324, 92)
        Me.lbl_MilletlerarasiMevcut.Name = "lbl_MilletlerarasiMevcut"
        Me.lbl_MilletlerarasiMevcut.Size = New System.Drawing.Size(124, 16)
        Me.lbl_MilletlerarasiMevcut.TabIndex = 9
        Me.lbl_MilletlerarasiMevcut.Text = "0"
        Me.lbl_MilletlerarasiMevcut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_SehirlerarasiMevcut
        '
        Me.lbl_SehirlerarasiMevcut.BackColor = System.Drawing.Color.FromArgb(225, 231, 252)
        Me.lbl_SehirlerarasiMevcut.Location = New System.Drawing.Point(324, 68)
        Me.lbl_SehirlerarasiMevcut.Name = "lbl_SehirlerarasiMevcut"
        Me.lbl_SehirlerarasiMevcut.Size = New System.Drawing.Size(124, 16)
        Me.lbl_SehirlerarasiMevcut.TabIndex = 8
        Me.lbl_SehirlerarasiMevcut.Text = "0"
        Me.lbl_SehirlerarasiMevcut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_SehiriciMevcut
        '
        Me.lbl_SehiriciMevcut.BackColor = System.Drawing.Color.FromArgb(215, 221, 242)
        Me.lbl_SehiriciMevcut.Location = New System.Drawing.Point(324, 44)
        Me.lbl_SehiriciMevcut.Name = "lbl_SehiriciMevcut"
        Me.lbl_SehiriciMevcut.Size = New System.Drawing.Size(124, 16)
        Me.lbl_SehiriciMevcut.TabIndex = 7
        Me.lbl_SehiriciMevcut.Text = "0"
        Me.lbl_SehiriciMevcut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_Sehirici
        '
        Me.cmb_Sehirici.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Sehirici.Location = New System.Drawing.Point(132, 40)
        Me.cmb_Sehirici.Name = "cmb_Sehirici"
        Me.cmb_Sehirici.Size = New System.Drawing.Size(184, 21)
        Me.cmb_Sehirici.TabIndex = 6
        '
        'lbl_GSM
        '
        Me.lbl_GSM.BackColor = System.Drawing.Color.FromArgb(225, 231, 252)
        Me.lbl_GSM.Location = New System.Drawing.Point(12, 116)
        Me.lbl_GSM.Name = "lbl_GSM"
        Me.lbl_GSM.Size = New System.Drawing.Size(112, 16)
        Me.lbl_GSM.TabIndex = 3
        Me.lbl_GSM.Text = "GSM :"
        Me.lbl_GSM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Milletlerarasi
        '
        Me.lbl_Milletlerarasi.BackColor = System.Drawing.Color.FromArgb(215, 221, 242)
        Me.lbl_Milletlerarasi.Location = New System.Drawing.Point(12, 92)
        Me.lbl_Milletlerarasi.Name = "lbl_Milletlerarasi"
        Me.lbl_Milletlerarasi.Size = New System.Drawing.Size(112, 16)
        Me.lbl_Milletlerarasi.TabIndex = 2
        Me.lbl_Milletlerarasi.Text = "Milletlerarası :"
        Me.lbl_Milletlerarasi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Sehirlerarasi
        '
        Me.lbl_Sehirlerarasi.BackColor = System.Drawing.Color.FromArgb(225, 231, 252)
        Me.lbl_Sehirlerarasi.Location = New System.Drawing.Point(12, 68)
        Me.lbl_Sehirlerarasi.Name = "lbl_Sehirlerarasi"
        Me.lbl_Sehirlerarasi.Size = New System.Drawing.Size(112, 16)
        Me.lbl_Sehirlerarasi.TabIndex = 1
        Me.lbl_Sehirlerarasi.Text = "Şehirlerarası :"
        Me.lbl_Sehirlerarasi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Sehirici
        '
        Me.lbl_Sehirici.BackColor = System.Drawing.Color.FromArgb(215, 221, 242)
        Me.lbl_Sehirici.Location = New System.Drawing.Point(12, 44)
        Me.lbl_Sehirici.Name = "lbl_Sehirici"
        Me.lbl_Sehirici.Size = New System.Drawing.Size(112, 16)
        Me.lbl_Sehirici.TabIndex = 0
        Me.lbl_Sehirici.Text = "Şehiriçi :"
        Me.lbl_Sehirici.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Hesapla
        '
        Me.btn_Hesapla.BackColor = System.Drawing.Color.FromArgb(138, 147, 178)
        Me.btn_Hesapla.ForeColor = System.Drawing.Color.White
        Me.btn_Hesapla.Location = New System.Drawing.Point(644, 268)
        Me.btn_Hesapla.Name = "btn_Hesapla"
        Me.btn_Hesapla.Size = New System.Drawing.Size(88, 20)
        Me.btn_Hesapla.TabIndex = 10
        Me.btn_Hesapla.Text = "Hesapla"
        '
        'grb_AyVeYilSecimi
        '
        Me.grb_AyVeYilSecimi.Controls.Add(Me.cmb_Yil)
        Me.grb_AyVeYilSecimi.Controls.Add(Me.cmb_Ay)
        Me.grb_AyVeYilSecimi.Location = New System.Drawing.Point(10, 8)
        Me.grb_AyVeYilSecimi.Name = "grb_AyVeYilSecimi"
        Me.grb_AyVeYilSecimi.Size = New System.Drawing.Size(238, 48)
        Me.grb_AyVeYilSecimi.TabIndex = 9
        Me.grb_AyVeYilSecimi.TabStop = False
        Me.grb_AyVeYilSecimi.Text = "Ay ve Yıl Seçimi"
        '
        'cmb_Yil
        '
        Me.cmb_Yil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Yil.Location = New System.Drawing.Point(140, 16)
        Me.cmb_Yil.Name = "cmb_Yil"
        Me.cmb_Yil.Size = New System.Drawing.Size(88, 21)
        Me.cmb_Yil.TabIndex = 1
        '
        'cmb_Ay
        '
        Me.cmb_Ay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Ay.Location = New System.Drawing.Point(12, 16)
        Me.cmb_Ay.Name = "cmb_Ay"
        Me.cmb_Ay.Size = New System.Drawing.Size(124, 21)
        Me.cmb_Ay.TabIndex = 0
        '
        'btn_ExceleAktar
        '
        Me.btn_ExceleAktar.BackColor = System.Drawing.Color.FromArgb(138, 147, 178)
        Me.btn_ExceleAktar.ForeColor = System.Drawing.Color.White
        Me.btn_ExceleAktar.Location = New System.Drawing.Point(528, 268)
        Me.btn_ExceleAktar.Name = "btn_ExceleAktar"
        Me.btn_ExceleAktar.Size = New System.Drawing.Size(108, 20)
        Me.btn_ExceleAktar.TabIndex = 13
        Me.btn_ExceleAktar.Text = "Excel'e Aktar"
        '
        'sfd_ExcelFile
        '
        Me.sfd_ExcelFile.Filter = "Microsoft Excel Dosyaları (*.xls)|*.xls"
        Me.sfd_ExcelFile.Title = "Excel Dosya İsmini Girin"
        '
        'OperatorSecici
        '
        Me.BackColor = System.Drawing.Color.FromArgb(195, 201, 222)
        Me.Controls.Add(Me.btn_ExceleAktar)
        Me.Controls.Add(Me.epr_Ucretlendirme)
        Me.Controls.Add(Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri)
        Me.Controls.Add(Me.btn_Hesapla)
        Me.Controls.Add(Me.grb_AyVeYilSecimi)
        Me.Name = "OperatorSecici"
        Me.Size = New System.Drawing.Size(740, 296)
        Me.grb_AramaYonlerineGoreAlternatifOperatorUcretleri.ResumeLayout(False)
        Me.grb_AyVeYilSecimi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
