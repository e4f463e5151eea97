<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_GorusmeListeleme
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_GorusmeListeleme))
        Me.btn_Iptal = New System.Windows.Forms.Button
        Me.grb_TarihAraligi = New System.Windows.Forms.GroupBox
        Me.dtp_Tarih2 = New System.Windows.Forms.DateTimePicker
        Me.dtp_Tarih1 = New System.Windows.Forms.DateTimePicker
        Me.grb_AramaYonu = New System.Windows.Forms.GroupBox
        Me.rad_YonIcdis = New System.Windows.Forms.RadioButton
        Me.rad_YonIc = New System.Windows.Forms.RadioButton
        Me.rad_YonDis = New System.Windows.Forms.RadioButton
        Me.grb_AramaTipi = New System.Windows.Forms.GroupBox
        Me.chk_TelekomServisleri = New System.Windows.Forms.CheckBox
        Me.chk_MesajServisleri = New System.Windows.Forms.CheckBox
        Me.chk_ISPServisleri = New System.Windows.Forms.CheckBox
        Me.chk_UcretsizServisler = New System.Windows.Forms.CheckBox
        Me.chk_CepTelefonu = New System.Windows.Forms.CheckBox
        Me.chk_Milletlerarasi = New System.Windows.Forms.CheckBox
        Me.chk_Sehirlerarasi = New System.Windows.Forms.CheckBox
        Me.chk_Sehirici = New System.Windows.Forms.CheckBox
        Me.grb_Departmanlar = New System.Windows.Forms.GroupBox
        Me.llb_Departmanlar_Temizle = New System.Windows.Forms.LinkLabel
        Me.lbl_Departmanlar_Dummy = New System.Windows.Forms.Label
        Me.llb_Departmanlar_TumunuSec = New System.Windows.Forms.LinkLabel
        Me.clb_Departmanlar = New System.Windows.Forms.CheckedListBox
        Me.grb_Kullanicilar = New System.Windows.Forms.GroupBox
        Me.llb_Kullanicilar_Temizle = New System.Windows.Forms.LinkLabel
        Me.lbl_Kullanicilar_Dummy = New System.Windows.Forms.Label
        Me.llb_Kullanicilar_TumunuSec = New System.Windows.Forms.LinkLabel
        Me.clb_Kullanicilar = New System.Windows.Forms.CheckedListBox
        Me.grb_Dahililer = New System.Windows.Forms.GroupBox
        Me.llb_Dahililer_Temizle = New System.Windows.Forms.LinkLabel
        Me.lbl_Dahililer_Dummy = New System.Windows.Forms.Label
        Me.llb_Dahililer_TumunuSec = New System.Windows.Forms.LinkLabel
        Me.clb_Dahililer = New System.Windows.Forms.CheckedListBox
        Me.grb_Hatlar = New System.Windows.Forms.GroupBox
        Me.llb_Hatlar_Temizle = New System.Windows.Forms.LinkLabel
        Me.lbl_Hatlar_Dummy = New System.Windows.Forms.Label
        Me.llb_Hatlar_TumunuSec = New System.Windows.Forms.LinkLabel
        Me.clb_Hatlar = New System.Windows.Forms.CheckedListBox
        Me.grb_SaatAraligi = New System.Windows.Forms.GroupBox
        Me.dtp_Saat2 = New System.Windows.Forms.DateTimePicker
        Me.dtp_Saat1 = New System.Windows.Forms.DateTimePicker
        Me.grb_SureAraligi = New System.Windows.Forms.GroupBox
        Me.dtp_Sure2 = New System.Windows.Forms.DateTimePicker
        Me.dtp_Sure1 = New System.Windows.Forms.DateTimePicker
        Me.grb_UcretAraligi = New System.Windows.Forms.GroupBox
        Me.txt_Ucret2 = New System.Windows.Forms.TextBox
        Me.txt_Ucret1 = New System.Windows.Forms.TextBox
        Me.btn_Listele = New System.Windows.Forms.Button
        Me.grb_Arama = New System.Windows.Forms.GroupBox
        Me.lbl_Telefon = New System.Windows.Forms.Label
        Me.lbl_Soyad = New System.Windows.Forms.Label
        Me.txt_Telefon = New System.Windows.Forms.TextBox
        Me.txt_Soyad = New System.Windows.Forms.TextBox
        Me.lbl_Sirket = New System.Windows.Forms.Label
        Me.lbl_Isim = New System.Windows.Forms.Label
        Me.txt_Sirket = New System.Windows.Forms.TextBox
        Me.txt_Isim = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.llb_Yetkikodu_Temizle = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.llb_Yetkikodu_TumunuSec = New System.Windows.Forms.LinkLabel
        Me.clb_YetkiKodlari = New System.Windows.Forms.CheckedListBox
        Me.grb_TarihAraligi.SuspendLayout()
        Me.grb_AramaYonu.SuspendLayout()
        Me.grb_AramaTipi.SuspendLayout()
        Me.grb_Departmanlar.SuspendLayout()
        Me.grb_Kullanicilar.SuspendLayout()
        Me.grb_Dahililer.SuspendLayout()
        Me.grb_Hatlar.SuspendLayout()
        Me.grb_SaatAraligi.SuspendLayout()
        Me.grb_SureAraligi.SuspendLayout()
        Me.grb_UcretAraligi.SuspendLayout()
        Me.grb_Arama.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Iptal
        '
        Me.btn_Iptal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Iptal.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Iptal.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Iptal.ForeColor = System.Drawing.Color.White
        Me.btn_Iptal.Location = New System.Drawing.Point(609, 460)
        Me.btn_Iptal.Name = "btn_Iptal"
        Me.btn_Iptal.Size = New System.Drawing.Size(80, 24)
        Me.btn_Iptal.TabIndex = 12
        Me.btn_Iptal.Text = "Kapat"
        Me.btn_Iptal.UseVisualStyleBackColor = False
        '
        'grb_TarihAraligi
        '
        Me.grb_TarihAraligi.Controls.Add(Me.dtp_Tarih2)
        Me.grb_TarihAraligi.Controls.Add(Me.dtp_Tarih1)
        Me.grb_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_TarihAraligi.Name = "grb_TarihAraligi"
        Me.grb_TarihAraligi.Size = New System.Drawing.Size(165, 70)
        Me.grb_TarihAraligi.TabIndex = 0
        Me.grb_TarihAraligi.TabStop = False
        Me.grb_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Tarih2
        '
        Me.dtp_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Tarih2.Location = New System.Drawing.Point(8, 40)
        Me.dtp_Tarih2.Name = "dtp_Tarih2"
        Me.dtp_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Tarih2.TabIndex = 1
        '
        'dtp_Tarih1
        '
        Me.dtp_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Tarih1.Location = New System.Drawing.Point(8, 16)
        Me.dtp_Tarih1.Name = "dtp_Tarih1"
        Me.dtp_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Tarih1.TabIndex = 0
        '
        'grb_AramaYonu
        '
        Me.grb_AramaYonu.Controls.Add(Me.rad_YonIcdis)
        Me.grb_AramaYonu.Controls.Add(Me.rad_YonIc)
        Me.grb_AramaYonu.Controls.Add(Me.rad_YonDis)
        Me.grb_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_AramaYonu.Name = "grb_AramaYonu"
        Me.grb_AramaYonu.Size = New System.Drawing.Size(165, 70)
        Me.grb_AramaYonu.TabIndex = 1
        Me.grb_AramaYonu.TabStop = False
        Me.grb_AramaYonu.Text = "Arama Yönü"
        '
        'rad_YonIcdis
        '
        Me.rad_YonIcdis.Checked = True
        Me.rad_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_YonIcdis.Name = "rad_YonIcdis"
        Me.rad_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_YonIcdis.TabIndex = 0
        Me.rad_YonIcdis.TabStop = True
        Me.rad_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_YonIc
        '
        Me.rad_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_YonIc.Name = "rad_YonIc"
        Me.rad_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_YonIc.TabIndex = 1
        Me.rad_YonIc.Text = "Gelen"
        '
        'rad_YonDis
        '
        Me.rad_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_YonDis.Name = "rad_YonDis"
        Me.rad_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_YonDis.TabIndex = 2
        Me.rad_YonDis.Text = "Giden"
        '
        'grb_AramaTipi
        '
        Me.grb_AramaTipi.Controls.Add(Me.chk_TelekomServisleri)
        Me.grb_AramaTipi.Controls.Add(Me.chk_MesajServisleri)
        Me.grb_AramaTipi.Controls.Add(Me.chk_ISPServisleri)
        Me.grb_AramaTipi.Controls.Add(Me.chk_UcretsizServisler)
        Me.grb_AramaTipi.Controls.Add(Me.chk_CepTelefonu)
        Me.grb_AramaTipi.Controls.Add(Me.chk_Milletlerarasi)
        Me.grb_AramaTipi.Controls.Add(Me.chk_Sehirlerarasi)
        Me.grb_AramaTipi.Controls.Add(Me.chk_Sehirici)
        Me.grb_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_AramaTipi.Name = "grb_AramaTipi"
        Me.grb_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_AramaTipi.TabIndex = 2
        Me.grb_AramaTipi.TabStop = False
        Me.grb_AramaTipi.Text = "Arama Tipi"
        '
        'chk_TelekomServisleri
        '
        Me.chk_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_TelekomServisleri.Name = "chk_TelekomServisleri"
        Me.chk_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_TelekomServisleri.TabIndex = 7
        Me.chk_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_MesajServisleri
        '
        Me.chk_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_MesajServisleri.Name = "chk_MesajServisleri"
        Me.chk_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_MesajServisleri.TabIndex = 6
        Me.chk_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_ISPServisleri
        '
        Me.chk_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_ISPServisleri.Name = "chk_ISPServisleri"
        Me.chk_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_ISPServisleri.TabIndex = 5
        Me.chk_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_UcretsizServisler
        '
        Me.chk_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_UcretsizServisler.Name = "chk_UcretsizServisler"
        Me.chk_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_UcretsizServisler.TabIndex = 4
        Me.chk_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_CepTelefonu
        '
        Me.chk_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_CepTelefonu.Name = "chk_CepTelefonu"
        Me.chk_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_CepTelefonu.TabIndex = 3
        Me.chk_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Milletlerarasi
        '
        Me.chk_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Milletlerarasi.Name = "chk_Milletlerarasi"
        Me.chk_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Milletlerarasi.TabIndex = 2
        Me.chk_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Sehirlerarasi
        '
        Me.chk_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Sehirlerarasi.Name = "chk_Sehirlerarasi"
        Me.chk_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Sehirlerarasi.TabIndex = 1
        Me.chk_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Sehirici
        '
        Me.chk_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Sehirici.Name = "chk_Sehirici"
        Me.chk_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Sehirici.TabIndex = 0
        Me.chk_Sehirici.Text = "Şehiriçi"
        '
        'grb_Departmanlar
        '
        Me.grb_Departmanlar.Controls.Add(Me.llb_Departmanlar_Temizle)
        Me.grb_Departmanlar.Controls.Add(Me.lbl_Departmanlar_Dummy)
        Me.grb_Departmanlar.Controls.Add(Me.llb_Departmanlar_TumunuSec)
        Me.grb_Departmanlar.Controls.Add(Me.clb_Departmanlar)
        Me.grb_Departmanlar.Location = New System.Drawing.Point(180, 156)
        Me.grb_Departmanlar.Name = "grb_Departmanlar"
        Me.grb_Departmanlar.Size = New System.Drawing.Size(337, 148)
        Me.grb_Departmanlar.TabIndex = 5
        Me.grb_Departmanlar.TabStop = False
        Me.grb_Departmanlar.Text = "Departmanlar"
        '
        'llb_Departmanlar_Temizle
        '
        Me.llb_Departmanlar_Temizle.Location = New System.Drawing.Point(90, 128)
        Me.llb_Departmanlar_Temizle.Name = "llb_Departmanlar_Temizle"
        Me.llb_Departmanlar_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Departmanlar_Temizle.TabIndex = 6
        Me.llb_Departmanlar_Temizle.TabStop = True
        Me.llb_Departmanlar_Temizle.Text = "Temizle"
        Me.llb_Departmanlar_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Departmanlar_Dummy
        '
        Me.lbl_Departmanlar_Dummy.AutoSize = True
        Me.lbl_Departmanlar_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departmanlar_Dummy.Location = New System.Drawing.Point(80, 126)
        Me.lbl_Departmanlar_Dummy.Name = "lbl_Departmanlar_Dummy"
        Me.lbl_Departmanlar_Dummy.Size = New System.Drawing.Size(12, 18)
        Me.lbl_Departmanlar_Dummy.TabIndex = 5
        Me.lbl_Departmanlar_Dummy.Text = "/"
        '
        'llb_Departmanlar_TumunuSec
        '
        Me.llb_Departmanlar_TumunuSec.Location = New System.Drawing.Point(4, 128)
        Me.llb_Departmanlar_TumunuSec.Name = "llb_Departmanlar_TumunuSec"
        Me.llb_Departmanlar_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Departmanlar_TumunuSec.TabIndex = 4
        Me.llb_Departmanlar_TumunuSec.TabStop = True
        Me.llb_Departmanlar_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Departmanlar_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Departmanlar
        '
        Me.clb_Departmanlar.CheckOnClick = True
        Me.clb_Departmanlar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Departmanlar.Name = "clb_Departmanlar"
        Me.clb_Departmanlar.Size = New System.Drawing.Size(320, 109)
        Me.clb_Departmanlar.TabIndex = 0
        '
        'grb_Kullanicilar
        '
        Me.grb_Kullanicilar.Controls.Add(Me.llb_Kullanicilar_Temizle)
        Me.grb_Kullanicilar.Controls.Add(Me.lbl_Kullanicilar_Dummy)
        Me.grb_Kullanicilar.Controls.Add(Me.llb_Kullanicilar_TumunuSec)
        Me.grb_Kullanicilar.Controls.Add(Me.clb_Kullanicilar)
        Me.grb_Kullanicilar.Location = New System.Drawing.Point(180, 4)
        Me.grb_Kullanicilar.Name = "grb_Kullanicilar"
        Me.grb_Kullanicilar.Size = New System.Drawing.Size(165, 148)
        Me.grb_Kullanicilar.TabIndex = 3
        Me.grb_Kullanicilar.TabStop = False
        Me.grb_Kullanicilar.Text = "Kullanıcılar"
        '
        'llb_Kullanicilar_Temizle
        '
        Me.llb_Kullanicilar_Temizle.Location = New System.Drawing.Point(90, 128)
        Me.llb_Kullanicilar_Temizle.Name = "llb_Kullanicilar_Temizle"
        Me.llb_Kullanicilar_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Kullanicilar_Temizle.TabIndex = 3
        Me.llb_Kullanicilar_Temizle.TabStop = True
        Me.llb_Kullanicilar_Temizle.Text = "Temizle"
        Me.llb_Kullanicilar_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Kullanicilar_Dummy
        '
        Me.lbl_Kullanicilar_Dummy.AutoSize = True
        Me.lbl_Kullanicilar_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanicilar_Dummy.Location = New System.Drawing.Point(80, 126)
        Me.lbl_Kullanicilar_Dummy.Name = "lbl_Kullanicilar_Dummy"
        Me.lbl_Kullanicilar_Dummy.Size = New System.Drawing.Size(12, 18)
        Me.lbl_Kullanicilar_Dummy.TabIndex = 2
        Me.lbl_Kullanicilar_Dummy.Text = "/"
        '
        'llb_Kullanicilar_TumunuSec
        '
        Me.llb_Kullanicilar_TumunuSec.Location = New System.Drawing.Point(4, 128)
        Me.llb_Kullanicilar_TumunuSec.Name = "llb_Kullanicilar_TumunuSec"
        Me.llb_Kullanicilar_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Kullanicilar_TumunuSec.TabIndex = 1
        Me.llb_Kullanicilar_TumunuSec.TabStop = True
        Me.llb_Kullanicilar_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Kullanicilar_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Kullanicilar
        '
        Me.clb_Kullanicilar.CheckOnClick = True
        Me.clb_Kullanicilar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Kullanicilar.Name = "clb_Kullanicilar"
        Me.clb_Kullanicilar.Size = New System.Drawing.Size(148, 109)
        Me.clb_Kullanicilar.TabIndex = 0
        '
        'grb_Dahililer
        '
        Me.grb_Dahililer.Controls.Add(Me.llb_Dahililer_Temizle)
        Me.grb_Dahililer.Controls.Add(Me.lbl_Dahililer_Dummy)
        Me.grb_Dahililer.Controls.Add(Me.llb_Dahililer_TumunuSec)
        Me.grb_Dahililer.Controls.Add(Me.clb_Dahililer)
        Me.grb_Dahililer.Location = New System.Drawing.Point(351, 4)
        Me.grb_Dahililer.Name = "grb_Dahililer"
        Me.grb_Dahililer.Size = New System.Drawing.Size(165, 148)
        Me.grb_Dahililer.TabIndex = 6
        Me.grb_Dahililer.TabStop = False
        Me.grb_Dahililer.Text = "Dahililer"
        '
        'llb_Dahililer_Temizle
        '
        Me.llb_Dahililer_Temizle.Location = New System.Drawing.Point(90, 128)
        Me.llb_Dahililer_Temizle.Name = "llb_Dahililer_Temizle"
        Me.llb_Dahililer_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Dahililer_Temizle.TabIndex = 3
        Me.llb_Dahililer_Temizle.TabStop = True
        Me.llb_Dahililer_Temizle.Text = "Temizle"
        Me.llb_Dahililer_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Dahililer_Dummy
        '
        Me.lbl_Dahililer_Dummy.AutoSize = True
        Me.lbl_Dahililer_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Dahililer_Dummy.Location = New System.Drawing.Point(80, 126)
        Me.lbl_Dahililer_Dummy.Name = "lbl_Dahililer_Dummy"
        Me.lbl_Dahililer_Dummy.Size = New System.Drawing.Size(12, 18)
        Me.lbl_Dahililer_Dummy.TabIndex = 2
        Me.lbl_Dahililer_Dummy.Text = "/"
        '
        'llb_Dahililer_TumunuSec
        '
        Me.llb_Dahililer_TumunuSec.Location = New System.Drawing.Point(4, 128)
        Me.llb_Dahililer_TumunuSec.Name = "llb_Dahililer_TumunuSec"
        Me.llb_Dahililer_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Dahililer_TumunuSec.TabIndex = 1
        Me.llb_Dahililer_TumunuSec.TabStop = True
        Me.llb_Dahililer_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Dahililer_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Dahililer
        '
        Me.clb_Dahililer.CheckOnClick = True
        Me.clb_Dahililer.Location = New System.Drawing.Point(8, 16)
        Me.clb_Dahililer.Name = "clb_Dahililer"
        Me.clb_Dahililer.Size = New System.Drawing.Size(148, 109)
        Me.clb_Dahililer.TabIndex = 0
        '
        'grb_Hatlar
        '
        Me.grb_Hatlar.Controls.Add(Me.llb_Hatlar_Temizle)
        Me.grb_Hatlar.Controls.Add(Me.lbl_Hatlar_Dummy)
        Me.grb_Hatlar.Controls.Add(Me.llb_Hatlar_TumunuSec)
        Me.grb_Hatlar.Controls.Add(Me.clb_Hatlar)
        Me.grb_Hatlar.Location = New System.Drawing.Point(522, 156)
        Me.grb_Hatlar.Name = "grb_Hatlar"
        Me.grb_Hatlar.Size = New System.Drawing.Size(165, 148)
        Me.grb_Hatlar.TabIndex = 4
        Me.grb_Hatlar.TabStop = False
        Me.grb_Hatlar.Text = "Dış Hatlar"
        '
        'llb_Hatlar_Temizle
        '
        Me.llb_Hatlar_Temizle.Location = New System.Drawing.Point(90, 128)
        Me.llb_Hatlar_Temizle.Name = "llb_Hatlar_Temizle"
        Me.llb_Hatlar_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Hatlar_Temizle.TabIndex = 3
        Me.llb_Hatlar_Temizle.TabStop = True
        Me.llb_Hatlar_Temizle.Text = "Temizle"
        Me.llb_Hatlar_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Hatlar_Dummy
        '
        Me.lbl_Hatlar_Dummy.AutoSize = True
        Me.lbl_Hatlar_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Hatlar_Dummy.Location = New System.Drawing.Point(80, 126)
        Me.lbl_Hatlar_Dummy.Name = "lbl_Hatlar_Dummy"
        Me.lbl_Hatlar_Dummy.Size = New System.Drawing.Size(12, 18)
        Me.lbl_Hatlar_Dummy.TabIndex = 2
        Me.lbl_Hatlar_Dummy.Text = "/"
        '
        'llb_Hatlar_TumunuSec
        '
        Me.llb_Hatlar_TumunuSec.Location = New System.Drawing.Point(4, 128)
        Me.llb_Hatlar_TumunuSec.Name = "llb_Hatlar_TumunuSec"
        Me.llb_Hatlar_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Hatlar_TumunuSec.TabIndex = 1
        Me.llb_Hatlar_TumunuSec.TabStop = True
        Me.llb_Hatlar_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Hatlar_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Hatlar
        '
        Me.clb_Hatlar.CheckOnClick = True
        Me.clb_Hatlar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Hatlar.Name = "clb_Hatlar"
        Me.clb_Hatlar.Size = New System.Drawing.Size(148, 109)
        Me.clb_Hatlar.TabIndex = 0
        '
        'grb_SaatAraligi
        '
        Me.grb_SaatAraligi.Controls.Add(Me.dtp_Saat2)
        Me.grb_SaatAraligi.Controls.Add(Me.dtp_Saat1)
        Me.grb_SaatAraligi.Location = New System.Drawing.Point(8, 304)
        Me.grb_SaatAraligi.Name = "grb_SaatAraligi"
        Me.grb_SaatAraligi.Size = New System.Drawing.Size(136, 76)
        Me.grb_SaatAraligi.TabIndex = 7
        Me.grb_SaatAraligi.TabStop = False
        Me.grb_SaatAraligi.Text = "Saat Aralığı"
        '
        'dtp_Saat2
        '
        Me.dtp_Saat2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtp_Saat2.Location = New System.Drawing.Point(36, 44)
        Me.dtp_Saat2.Name = "dtp_Saat2"
        Me.dtp_Saat2.ShowUpDown = True
        Me.dtp_Saat2.Size = New System.Drawing.Size(68, 20)
        Me.dtp_Saat2.TabIndex = 1
        Me.dtp_Saat2.Value = New Date(2004, 6, 18, 23, 59, 59, 0)
        '
        'dtp_Saat1
        '
        Me.dtp_Saat1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtp_Saat1.Location = New System.Drawing.Point(36, 20)
        Me.dtp_Saat1.Name = "dtp_Saat1"
        Me.dtp_Saat1.ShowUpDown = True
        Me.dtp_Saat1.Size = New System.Drawing.Size(68, 20)
        Me.dtp_Saat1.TabIndex = 0
        Me.dtp_Saat1.Value = New Date(2004, 6, 18, 0, 0, 0, 0)
        '
        'grb_SureAraligi
        '
        Me.grb_SureAraligi.Controls.Add(Me.dtp_Sure2)
        Me.grb_SureAraligi.Controls.Add(Me.dtp_Sure1)
        Me.grb_SureAraligi.Location = New System.Drawing.Point(148, 304)
        Me.grb_SureAraligi.Name = "grb_SureAraligi"
        Me.grb_SureAraligi.Size = New System.Drawing.Size(136, 76)
        Me.grb_SureAraligi.TabIndex = 8
        Me.grb_SureAraligi.TabStop = False
        Me.grb_SureAraligi.Text = "Süre Aralığı"
        '
        'dtp_Sure2
        '
        Me.dtp_Sure2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtp_Sure2.Location = New System.Drawing.Point(36, 44)
        Me.dtp_Sure2.Name = "dtp_Sure2"
        Me.dtp_Sure2.ShowUpDown = True
        Me.dtp_Sure2.Size = New System.Drawing.Size(68, 20)
        Me.dtp_Sure2.TabIndex = 1
        Me.dtp_Sure2.Value = New Date(2004, 6, 18, 23, 59, 59, 0)
        '
        'dtp_Sure1
        '
        Me.dtp_Sure1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtp_Sure1.Location = New System.Drawing.Point(36, 20)
        Me.dtp_Sure1.Name = "dtp_Sure1"
        Me.dtp_Sure1.ShowUpDown = True
        Me.dtp_Sure1.Size = New System.Drawing.Size(68, 20)
        Me.dtp_Sure1.TabIndex = 0
        Me.dtp_Sure1.Value = New Date(2004, 6, 18, 0, 0, 0, 0)
        '
        'grb_UcretAraligi
        '
        Me.grb_UcretAraligi.Controls.Add(Me.txt_Ucret2)
        Me.grb_UcretAraligi.Controls.Add(Me.txt_Ucret1)
        Me.grb_UcretAraligi.Location = New System.Drawing.Point(288, 304)
        Me.grb_UcretAraligi.Name = "grb_UcretAraligi"
        Me.grb_UcretAraligi.Size = New System.Drawing.Size(232, 76)
        Me.grb_UcretAraligi.TabIndex = 9
        Me.grb_UcretAraligi.TabStop = False
        Me.grb_UcretAraligi.Text = "Ücret Aralığı"
        '
        'txt_Ucret2
        '
        Me.txt_Ucret2.Location = New System.Drawing.Point(32, 44)
        Me.txt_Ucret2.MaxLength = 12
        Me.txt_Ucret2.Name = "txt_Ucret2"
        Me.txt_Ucret2.Size = New System.Drawing.Size(168, 20)
        Me.txt_Ucret2.TabIndex = 1
        Me.txt_Ucret2.Text = "1000000"
        Me.txt_Ucret2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Ucret1
        '
        Me.txt_Ucret1.Location = New System.Drawing.Point(32, 20)
        Me.txt_Ucret1.MaxLength = 12
        Me.txt_Ucret1.Name = "txt_Ucret1"
        Me.txt_Ucret1.Size = New System.Drawing.Size(168, 20)
        Me.txt_Ucret1.TabIndex = 0
        Me.txt_Ucret1.Text = "0"
        Me.txt_Ucret1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btn_Listele
        '
        Me.btn_Listele.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Listele.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Listele.ForeColor = System.Drawing.Color.White
        Me.btn_Listele.Location = New System.Drawing.Point(523, 460)
        Me.btn_Listele.Name = "btn_Listele"
        Me.btn_Listele.Size = New System.Drawing.Size(80, 24)
        Me.btn_Listele.TabIndex = 11
        Me.btn_Listele.Text = "Listele"
        Me.btn_Listele.UseVisualStyleBackColor = False
        '
        'grb_Arama
        '
        Me.grb_Arama.Controls.Add(Me.lbl_Telefon)
        Me.grb_Arama.Controls.Add(Me.lbl_Soyad)
        Me.grb_Arama.Controls.Add(Me.txt_Telefon)
        Me.grb_Arama.Controls.Add(Me.txt_Soyad)
        Me.grb_Arama.Controls.Add(Me.lbl_Sirket)
        Me.grb_Arama.Controls.Add(Me.lbl_Isim)
        Me.grb_Arama.Controls.Add(Me.txt_Sirket)
        Me.grb_Arama.Controls.Add(Me.txt_Isim)
        Me.grb_Arama.Location = New System.Drawing.Point(8, 380)
        Me.grb_Arama.Name = "grb_Arama"
        Me.grb_Arama.Size = New System.Drawing.Size(512, 76)
        Me.grb_Arama.TabIndex = 10
        Me.grb_Arama.TabStop = False
        Me.grb_Arama.Text = "Arama"
        '
        'lbl_Telefon
        '
        Me.lbl_Telefon.Location = New System.Drawing.Point(260, 48)
        Me.lbl_Telefon.Name = "lbl_Telefon"
        Me.lbl_Telefon.Size = New System.Drawing.Size(60, 16)
        Me.lbl_Telefon.TabIndex = 7
        Me.lbl_Telefon.Text = "Telefon :"
        '
        'lbl_Soyad
        '
        Me.lbl_Soyad.Location = New System.Drawing.Point(260, 24)
        Me.lbl_Soyad.Name = "lbl_Soyad"
        Me.lbl_Soyad.Size = New System.Drawing.Size(60, 16)
        Me.lbl_Soyad.TabIndex = 6
        Me.lbl_Soyad.Text = "Soyad :"
        '
        'txt_Telefon
        '
        Me.txt_Telefon.Location = New System.Drawing.Point(328, 44)
        Me.txt_Telefon.MaxLength = 25
        Me.txt_Telefon.Name = "txt_Telefon"
        Me.txt_Telefon.Size = New System.Drawing.Size(168, 20)
        Me.txt_Telefon.TabIndex = 3
        '
        'txt_Soyad
        '
        Me.txt_Soyad.Location = New System.Drawing.Point(328, 20)
        Me.txt_Soyad.MaxLength = 25
        Me.txt_Soyad.Name = "txt_Soyad"
        Me.txt_Soyad.Size = New System.Drawing.Size(168, 20)
        Me.txt_Soyad.TabIndex = 1
        '
        'lbl_Sirket
        '
        Me.lbl_Sirket.Location = New System.Drawing.Point(12, 48)
        Me.lbl_Sirket.Name = "lbl_Sirket"
        Me.lbl_Sirket.Size = New System.Drawing.Size(60, 16)
        Me.lbl_Sirket.TabIndex = 3
        Me.lbl_Sirket.Text = "Şirket :"
        '
        'lbl_Isim
        '
        Me.lbl_Isim.Location = New System.Drawing.Point(12, 24)
        Me.lbl_Isim.Name = "lbl_Isim"
        Me.lbl_Isim.Size = New System.Drawing.Size(60, 16)
        Me.lbl_Isim.TabIndex = 2
        Me.lbl_Isim.Text = "İsim :"
        '
        'txt_Sirket
        '
        Me.txt_Sirket.Location = New System.Drawing.Point(80, 44)
        Me.txt_Sirket.MaxLength = 100
        Me.txt_Sirket.Name = "txt_Sirket"
        Me.txt_Sirket.Size = New System.Drawing.Size(168, 20)
        Me.txt_Sirket.TabIndex = 2
        '
        'txt_Isim
        '
        Me.txt_Isim.Location = New System.Drawing.Point(80, 20)
        Me.txt_Isim.MaxLength = 25
        Me.txt_Isim.Name = "txt_Isim"
        Me.txt_Isim.Size = New System.Drawing.Size(168, 20)
        Me.txt_Isim.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.llb_Yetkikodu_Temizle)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.llb_Yetkikodu_TumunuSec)
        Me.GroupBox1.Controls.Add(Me.clb_YetkiKodlari)
        Me.GroupBox1.Location = New System.Drawing.Point(522, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(165, 148)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Yetki Kodları"
        '
        'llb_Yetkikodu_Temizle
        '
        Me.llb_Yetkikodu_Temizle.Location = New System.Drawing.Point(90, 128)
        Me.llb_Yetkikodu_Temizle.Name = "llb_Yetkikodu_Temizle"
        Me.llb_Yetkikodu_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Yetkikodu_Temizle.TabIndex = 3
        Me.llb_Yetkikodu_Temizle.TabStop = True
        Me.llb_Yetkikodu_Temizle.Text = "Temizle"
        Me.llb_Yetkikodu_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(80, 126)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "/"
        '
        'llb_Yetkikodu_TumunuSec
        '
        Me.llb_Yetkikodu_TumunuSec.Location = New System.Drawing.Point(4, 128)
        Me.llb_Yetkikodu_TumunuSec.Name = "llb_Yetkikodu_TumunuSec"
        Me.llb_Yetkikodu_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Yetkikodu_TumunuSec.TabIndex = 1
        Me.llb_Yetkikodu_TumunuSec.TabStop = True
        Me.llb_Yetkikodu_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Yetkikodu_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_YetkiKodlari
        '
        Me.clb_YetkiKodlari.CheckOnClick = True
        Me.clb_YetkiKodlari.Location = New System.Drawing.Point(8, 16)
        Me.clb_YetkiKodlari.Name = "clb_YetkiKodlari"
        Me.clb_YetkiKodlari.Size = New System.Drawing.Size(148, 109)
        Me.clb_YetkiKodlari.TabIndex = 0
        '
        'frm_GorusmeListeleme
        '
        Me.AcceptButton = Me.btn_Listele
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.CancelButton = Me.btn_Iptal
        Me.ClientSize = New System.Drawing.Size(697, 490)
        Me.Controls.Add(Me.grb_Arama)
        Me.Controls.Add(Me.btn_Listele)
        Me.Controls.Add(Me.grb_UcretAraligi)
        Me.Controls.Add(Me.grb_SureAraligi)
        Me.Controls.Add(Me.grb_SaatAraligi)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grb_Hatlar)
        Me.Controls.Add(Me.grb_Dahililer)
        Me.Controls.Add(Me.grb_Kullanicilar)
        Me.Controls.Add(Me.grb_Departmanlar)
        Me.Controls.Add(Me.grb_AramaTipi)
        Me.Controls.Add(Me.grb_AramaYonu)
        Me.Controls.Add(Me.grb_TarihAraligi)
        Me.Controls.Add(Me.btn_Iptal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_GorusmeListeleme"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Göruşme Listeleme"
        Me.grb_TarihAraligi.ResumeLayout(False)
        Me.grb_AramaYonu.ResumeLayout(False)
        Me.grb_AramaTipi.ResumeLayout(False)
        Me.grb_Departmanlar.ResumeLayout(False)
        Me.grb_Departmanlar.PerformLayout()
        Me.grb_Kullanicilar.ResumeLayout(False)
        Me.grb_Kullanicilar.PerformLayout()
        Me.grb_Dahililer.ResumeLayout(False)
        Me.grb_Dahililer.PerformLayout()
        Me.grb_Hatlar.ResumeLayout(False)
        Me.grb_Hatlar.PerformLayout()
        Me.grb_SaatAraligi.ResumeLayout(False)
        Me.grb_SureAraligi.ResumeLayout(False)
        Me.grb_UcretAraligi.ResumeLayout(False)
        Me.grb_UcretAraligi.PerformLayout()
        Me.grb_Arama.ResumeLayout(False)
        Me.grb_Arama.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Iptal As System.Windows.Forms.Button
    Friend WithEvents grb_Departmanlar As System.Windows.Forms.GroupBox
    Friend WithEvents llb_Departmanlar_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Departmanlar_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Departmanlar_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents clb_Departmanlar As System.Windows.Forms.CheckedListBox
    Friend WithEvents grb_Kullanicilar As System.Windows.Forms.GroupBox
    Friend WithEvents llb_Kullanicilar_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Kullanicilar_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Kullanicilar_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents clb_Kullanicilar As System.Windows.Forms.CheckedListBox
    Friend WithEvents grb_Dahililer As System.Windows.Forms.GroupBox
    Friend WithEvents llb_Dahililer_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Dahililer_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Dahililer_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents clb_Dahililer As System.Windows.Forms.CheckedListBox
    Friend WithEvents grb_Hatlar As System.Windows.Forms.GroupBox
    Friend WithEvents llb_Hatlar_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Hatlar_Dummy As System.Windows.Forms.Label
    Friend WithEvents llb_Hatlar_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents clb_Hatlar As System.Windows.Forms.CheckedListBox
    Friend WithEvents grb_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents grb_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents chk_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Sehirici As System.Windows.Forms.CheckBox
    Friend WithEvents grb_SaatAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Saat2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Saat1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents grb_SureAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Sure2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Sure1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents grb_UcretAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Ucret1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Ucret2 As System.Windows.Forms.TextBox
    Friend WithEvents btn_Listele As System.Windows.Forms.Button
    Friend WithEvents grb_Arama As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Sirket As System.Windows.Forms.TextBox
    Friend WithEvents txt_Isim As System.Windows.Forms.TextBox
    Friend WithEvents txt_Telefon As System.Windows.Forms.TextBox
    Friend WithEvents txt_Soyad As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Isim As System.Windows.Forms.Label
    Friend WithEvents lbl_Sirket As System.Windows.Forms.Label
    Friend WithEvents lbl_Telefon As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents llb_Yetkikodu_Temizle As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents llb_Yetkikodu_TumunuSec As System.Windows.Forms.LinkLabel
    Friend WithEvents clb_YetkiKodlari As System.Windows.Forms.CheckedListBox
    Friend WithEvents lbl_Soyad As System.Windows.Forms.Label

End Class
