Partial Class frm_convertor_valutar
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_convertor_valutar))
        Me.FisierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IesireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptiuniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PersonalizareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpuneUnuiPrietenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ActualizareCursToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjutorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DespreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TrimitePropunereToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RaportareEroriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PaginaWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.lbl_sursa = New System.Windows.Forms.Label()
        Me.lkl_bnr = New System.Windows.Forms.LinkLabel()
        Me.lbl_huf = New System.Windows.Forms.Label()
        Me.lbl_huf_huf = New System.Windows.Forms.Label()
        Me.lbl_egp = New System.Windows.Forms.Label()
        Me.lbl_egp_egp = New System.Windows.Forms.Label()
        Me.lbl_xdr = New System.Windows.Forms.Label()
        Me.lbl_xdr_xdr = New System.Windows.Forms.Label()
        Me.lbl_xau = New System.Windows.Forms.Label()
        Me.lbl_xau_xau = New System.Windows.Forms.Label()
        Me.lbl_aed = New System.Windows.Forms.Label()
        Me.lbl_aed_aed = New System.Windows.Forms.Label()
        Me.lbl_uah = New System.Windows.Forms.Label()
        Me.lbl_uah_uah = New System.Windows.Forms.Label()
        Me.lbl_rsd = New System.Windows.Forms.Label()
        Me.lbl_rsd_rsd = New System.Windows.Forms.Label()
        Me.lbl_nzd = New System.Windows.Forms.Label()
        Me.lbl_nzd_nzd = New System.Windows.Forms.Label()
        Me.lbl_mxn = New System.Windows.Forms.Label()
        Me.lbl_mxn_mxn = New System.Windows.Forms.Label()
        Me.lbl_krw = New System.Windows.Forms.Label()
        Me.lbl_krw_krw = New System.Windows.Forms.Label()
        Me.lbl_inr = New System.Windows.Forms.Label()
        Me.lbl_inr_inr = New System.Windows.Forms.Label()
        Me.lbl_cny = New System.Windows.Forms.Label()
        Me.lbl_cny_cny = New System.Windows.Forms.Label()
        Me.lbl_brl = New System.Windows.Forms.Label()
        Me.lbl_brl_brl = New System.Windows.Forms.Label()
        Me.lbl_zar = New System.Windows.Forms.Label()
        Me.lbl_zar_zar = New System.Windows.Forms.Label()
        Me.lbl_usd_usd = New System.Windows.Forms.Label()
        Me.lbl_usd = New System.Windows.Forms.Label()
        Me.lbl_try = New System.Windows.Forms.Label()
        Me.lbl_try_try = New System.Windows.Forms.Label()
        Me.lbl_sek = New System.Windows.Forms.Label()
        Me.lbl_sek_sek = New System.Windows.Forms.Label()
        Me.lbl_rub = New System.Windows.Forms.Label()
        Me.lbl_rub_rub = New System.Windows.Forms.Label()
        Me.lbl_pln = New System.Windows.Forms.Label()
        Me.lbl_pln_pln = New System.Windows.Forms.Label()
        Me.lbl_nok = New System.Windows.Forms.Label()
        Me.lbl_nok_nok = New System.Windows.Forms.Label()
        Me.lbl_mdl = New System.Windows.Forms.Label()
        Me.lbl_mdl_mdl = New System.Windows.Forms.Label()
        Me.lbl_jpy = New System.Windows.Forms.Label()
        Me.lbl_jpy_jpy = New System.Windows.Forms.Label()
        Me.lbl_gbp = New System.Windows.Forms.Label()
        Me.lbl_gbp_gbp = New System.Windows.Forms.Label()
        Me.lbl_eur = New System.Windows.Forms.Label()
        Me.lbl_eur_eur = New System.Windows.Forms.Label()
        Me.lbl_dkk = New System.Windows.Forms.Label()
        Me.lbl_dkk_dkk = New System.Windows.Forms.Label()
        Me.lbl_czk = New System.Windows.Forms.Label()
        Me.lbl_czk_czk = New System.Windows.Forms.Label()
        Me.lbl_chf = New System.Windows.Forms.Label()
        Me.lbl_chf_chf = New System.Windows.Forms.Label()
        Me.lbl_cad = New System.Windows.Forms.Label()
        Me.lbl_cad_cad = New System.Windows.Forms.Label()
        Me.lbl_bgn = New System.Windows.Forms.Label()
        Me.lbl_bgn_bgn = New System.Windows.Forms.Label()
        Me.lbl_aud = New System.Windows.Forms.Label()
        Me.lbl_aud_aud = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lbl_valoare_valuta = New System.Windows.Forms.Label()
        Me.lbl_rata = New System.Windows.Forms.Label()
        Me.txt_rata = New System.Windows.Forms.TextBox()
        Me.lbl_valoare_in_ron = New System.Windows.Forms.Label()
        Me.txt_valoare_rezultata = New System.Windows.Forms.TextBox()
        Me.txt_valoare_moneda = New System.Windows.Forms.TextBox()
        Me.lbl_valoare = New System.Windows.Forms.Label()
        Me.txt_moneda = New System.Windows.Forms.TextBox()
        Me.lbl_adaos = New System.Windows.Forms.Label()
        Me.txt_adaos = New System.Windows.Forms.TextBox()
        Me.lbl_tva = New System.Windows.Forms.Label()
        Me.lbl_valuta = New System.Windows.Forms.Label()
        Me.txt_tva = New System.Windows.Forms.TextBox()
        Me.btn_iesire = New System.Windows.Forms.Button()
        Me.btn_copiere = New System.Windows.Forms.Button()
        Me.lkl_copyright = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lbl_ultima_actualizare = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ActualizareCursToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbs_versiune = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lkl_spune_unui_prieten = New System.Windows.Forms.LinkLabel()
        Me.lkl_propune_o_imbunatatire = New System.Windows.Forms.LinkLabel()
        Me.NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.meniu_tray = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ntsm_afisare = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ntsm_actualizare_curs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ntsm_spune_unui_prieten = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ntsm_iesire = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.bara_status = New System.Windows.Forms.StatusStrip()
        Me.tls_copyright = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tls_actualizare_curs = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tls_convertor_valutar = New System.Windows.Forms.ToolStripStatusLabel()
        Me.meniu_superior = New System.Windows.Forms.MenuStrip()
        Me.fisier_tsm = New System.Windows.Forms.ToolStripMenuItem()
        Me.iesire_tsmi = New System.Windows.Forms.ToolStripMenuItem()
        Me.optiuni_tsm = New System.Windows.Forms.ToolStripMenuItem()
        Me.personalizare_tsmi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.actualizare_curs_tsmi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ajutor_tsm = New System.Windows.Forms.ToolStripMenuItem()
        Me.despre_tsmi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.verificare_versiune_tsmi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.spune_unui_prieten_tsmi = New System.Windows.Forms.ToolStripMenuItem()
        Me.propune_imbunatatire_tsmi = New System.Windows.Forms.ToolStripMenuItem()
        Me.raporteaza_eroare_tsmi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.pagina_weldator_tsmi = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmr_actualizare = New System.Windows.Forms.Timer(Me.components)
        Me.lkl_indici_tranzactii_forex = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.meniu_tray.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.bara_status.SuspendLayout()
        Me.meniu_superior.SuspendLayout()
        Me.SuspendLayout()
        '
        'FisierToolStripMenuItem
        '
        Me.FisierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IesireToolStripMenuItem})
        Me.FisierToolStripMenuItem.Name = "FisierToolStripMenuItem"
        Me.FisierToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.FisierToolStripMenuItem.Text = "&Fișier"
        '
        'IesireToolStripMenuItem
        '
        Me.IesireToolStripMenuItem.Name = "IesireToolStripMenuItem"
        Me.IesireToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.IesireToolStripMenuItem.Text = "&Ieșire"
        '
        'OptiuniToolStripMenuItem
        '
        Me.OptiuniToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PersonalizareToolStripMenuItem, Me.SpuneUnuiPrietenToolStripMenuItem, Me.ToolStripSeparator1, Me.ActualizareCursToolStripMenuItem})
        Me.OptiuniToolStripMenuItem.Name = "OptiuniToolStripMenuItem"
        Me.OptiuniToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.OptiuniToolStripMenuItem.Text = "&Opțiuni"
        '
        'PersonalizareToolStripMenuItem
        '
        Me.PersonalizareToolStripMenuItem.Name = "PersonalizareToolStripMenuItem"
        Me.PersonalizareToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.PersonalizareToolStripMenuItem.Text = "&Personalizare"
        '
        'SpuneUnuiPrietenToolStripMenuItem
        '
        Me.SpuneUnuiPrietenToolStripMenuItem.Name = "SpuneUnuiPrietenToolStripMenuItem"
        Me.SpuneUnuiPrietenToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.SpuneUnuiPrietenToolStripMenuItem.Text = "&Spune unui prieten"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(171, 6)
        '
        'ActualizareCursToolStripMenuItem
        '
        Me.ActualizareCursToolStripMenuItem.Name = "ActualizareCursToolStripMenuItem"
        Me.ActualizareCursToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ActualizareCursToolStripMenuItem.Text = "&Actualizare curs"
        '
        'AjutorToolStripMenuItem
        '
        Me.AjutorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DespreToolStripMenuItem, Me.ToolStripSeparator2, Me.TrimitePropunereToolStripMenuItem, Me.RaportareEroriToolStripMenuItem, Me.ToolStripSeparator3, Me.PaginaWebToolStripMenuItem})
        Me.AjutorToolStripMenuItem.Name = "AjutorToolStripMenuItem"
        Me.AjutorToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AjutorToolStripMenuItem.Text = "&Ajutor"
        '
        'DespreToolStripMenuItem
        '
        Me.DespreToolStripMenuItem.Name = "DespreToolStripMenuItem"
        Me.DespreToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DespreToolStripMenuItem.Text = "&Despre"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(177, 6)
        '
        'TrimitePropunereToolStripMenuItem
        '
        Me.TrimitePropunereToolStripMenuItem.Name = "TrimitePropunereToolStripMenuItem"
        Me.TrimitePropunereToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TrimitePropunereToolStripMenuItem.Text = "&Trimite o propunere"
        '
        'RaportareEroriToolStripMenuItem
        '
        Me.RaportareEroriToolStripMenuItem.Name = "RaportareEroriToolStripMenuItem"
        Me.RaportareEroriToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RaportareEroriToolStripMenuItem.Text = "&Raportare erori"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(177, 6)
        '
        'PaginaWebToolStripMenuItem
        '
        Me.PaginaWebToolStripMenuItem.Name = "PaginaWebToolStripMenuItem"
        Me.PaginaWebToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PaginaWebToolStripMenuItem.Text = "&Pagina WeldaTor"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.lbl_sursa)
        Me.GroupBox1.Controls.Add(Me.lkl_bnr)
        Me.GroupBox1.Controls.Add(Me.lbl_huf)
        Me.GroupBox1.Controls.Add(Me.lbl_huf_huf)
        Me.GroupBox1.Controls.Add(Me.lbl_egp)
        Me.GroupBox1.Controls.Add(Me.lbl_egp_egp)
        Me.GroupBox1.Controls.Add(Me.lbl_xdr)
        Me.GroupBox1.Controls.Add(Me.lbl_xdr_xdr)
        Me.GroupBox1.Controls.Add(Me.lbl_xau)
        Me.GroupBox1.Controls.Add(Me.lbl_xau_xau)
        Me.GroupBox1.Controls.Add(Me.lbl_aed)
        Me.GroupBox1.Controls.Add(Me.lbl_aed_aed)
        Me.GroupBox1.Controls.Add(Me.lbl_uah)
        Me.GroupBox1.Controls.Add(Me.lbl_uah_uah)
        Me.GroupBox1.Controls.Add(Me.lbl_rsd)
        Me.GroupBox1.Controls.Add(Me.lbl_rsd_rsd)
        Me.GroupBox1.Controls.Add(Me.lbl_nzd)
        Me.GroupBox1.Controls.Add(Me.lbl_nzd_nzd)
        Me.GroupBox1.Controls.Add(Me.lbl_mxn)
        Me.GroupBox1.Controls.Add(Me.lbl_mxn_mxn)
        Me.GroupBox1.Controls.Add(Me.lbl_krw)
        Me.GroupBox1.Controls.Add(Me.lbl_krw_krw)
        Me.GroupBox1.Controls.Add(Me.lbl_inr)
        Me.GroupBox1.Controls.Add(Me.lbl_inr_inr)
        Me.GroupBox1.Controls.Add(Me.lbl_cny)
        Me.GroupBox1.Controls.Add(Me.lbl_cny_cny)
        Me.GroupBox1.Controls.Add(Me.lbl_brl)
        Me.GroupBox1.Controls.Add(Me.lbl_brl_brl)
        Me.GroupBox1.Controls.Add(Me.lbl_zar)
        Me.GroupBox1.Controls.Add(Me.lbl_zar_zar)
        Me.GroupBox1.Controls.Add(Me.lbl_usd_usd)
        Me.GroupBox1.Controls.Add(Me.lbl_usd)
        Me.GroupBox1.Controls.Add(Me.lbl_try)
        Me.GroupBox1.Controls.Add(Me.lbl_try_try)
        Me.GroupBox1.Controls.Add(Me.lbl_sek)
        Me.GroupBox1.Controls.Add(Me.lbl_sek_sek)
        Me.GroupBox1.Controls.Add(Me.lbl_rub)
        Me.GroupBox1.Controls.Add(Me.lbl_rub_rub)
        Me.GroupBox1.Controls.Add(Me.lbl_pln)
        Me.GroupBox1.Controls.Add(Me.lbl_pln_pln)
        Me.GroupBox1.Controls.Add(Me.lbl_nok)
        Me.GroupBox1.Controls.Add(Me.lbl_nok_nok)
        Me.GroupBox1.Controls.Add(Me.lbl_mdl)
        Me.GroupBox1.Controls.Add(Me.lbl_mdl_mdl)
        Me.GroupBox1.Controls.Add(Me.lbl_jpy)
        Me.GroupBox1.Controls.Add(Me.lbl_jpy_jpy)
        Me.GroupBox1.Controls.Add(Me.lbl_gbp)
        Me.GroupBox1.Controls.Add(Me.lbl_gbp_gbp)
        Me.GroupBox1.Controls.Add(Me.lbl_eur)
        Me.GroupBox1.Controls.Add(Me.lbl_eur_eur)
        Me.GroupBox1.Controls.Add(Me.lbl_dkk)
        Me.GroupBox1.Controls.Add(Me.lbl_dkk_dkk)
        Me.GroupBox1.Controls.Add(Me.lbl_czk)
        Me.GroupBox1.Controls.Add(Me.lbl_czk_czk)
        Me.GroupBox1.Controls.Add(Me.lbl_chf)
        Me.GroupBox1.Controls.Add(Me.lbl_chf_chf)
        Me.GroupBox1.Controls.Add(Me.lbl_cad)
        Me.GroupBox1.Controls.Add(Me.lbl_cad_cad)
        Me.GroupBox1.Controls.Add(Me.lbl_bgn)
        Me.GroupBox1.Controls.Add(Me.lbl_bgn_bgn)
        Me.GroupBox1.Controls.Add(Me.lbl_aud)
        Me.GroupBox1.Controls.Add(Me.lbl_aud_aud)
        Me.GroupBox1.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 131)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(555, 210)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(13, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(102, 20)
        Me.DateTimePicker1.TabIndex = 25
        '
        'lbl_sursa
        '
        Me.lbl_sursa.AutoSize = True
        Me.lbl_sursa.Location = New System.Drawing.Point(10, 182)
        Me.lbl_sursa.Name = "lbl_sursa"
        Me.lbl_sursa.Size = New System.Drawing.Size(37, 13)
        Me.lbl_sursa.TabIndex = 62
        Me.lbl_sursa.Text = "Sursa:"
        '
        'lkl_bnr
        '
        Me.lkl_bnr.AutoSize = True
        Me.lkl_bnr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkl_bnr.Location = New System.Drawing.Point(51, 182)
        Me.lkl_bnr.Name = "lkl_bnr"
        Me.lkl_bnr.Size = New System.Drawing.Size(142, 13)
        Me.lkl_bnr.TabIndex = 61
        Me.lkl_bnr.TabStop = True
        Me.lkl_bnr.Text = "Banca Națională a României"
        '
        'lbl_huf
        '
        Me.lbl_huf.AutoSize = True
        Me.lbl_huf.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_huf.Location = New System.Drawing.Point(158, 104)
        Me.lbl_huf.Name = "lbl_huf"
        Me.lbl_huf.Size = New System.Drawing.Size(40, 13)
        Me.lbl_huf.TabIndex = 60
        Me.lbl_huf.Text = "0.0000"
        '
        'lbl_huf_huf
        '
        Me.lbl_huf_huf.AutoSize = True
        Me.lbl_huf_huf.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_huf_huf.Location = New System.Drawing.Point(123, 104)
        Me.lbl_huf_huf.Name = "lbl_huf_huf"
        Me.lbl_huf_huf.Size = New System.Drawing.Size(35, 13)
        Me.lbl_huf_huf.TabIndex = 59
        Me.lbl_huf_huf.Text = "HUF -"
        '
        'lbl_egp
        '
        Me.lbl_egp.AutoSize = True
        Me.lbl_egp.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_egp.Location = New System.Drawing.Point(158, 38)
        Me.lbl_egp.Name = "lbl_egp"
        Me.lbl_egp.Size = New System.Drawing.Size(40, 13)
        Me.lbl_egp.TabIndex = 58
        Me.lbl_egp.Text = "0.0000"
        '
        'lbl_egp_egp
        '
        Me.lbl_egp_egp.AutoSize = True
        Me.lbl_egp_egp.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_egp_egp.Location = New System.Drawing.Point(123, 38)
        Me.lbl_egp_egp.Name = "lbl_egp_egp"
        Me.lbl_egp_egp.Size = New System.Drawing.Size(35, 13)
        Me.lbl_egp_egp.TabIndex = 57
        Me.lbl_egp_egp.Text = "EGP -"
        '
        'lbl_xdr
        '
        Me.lbl_xdr.AutoSize = True
        Me.lbl_xdr.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_xdr.Location = New System.Drawing.Point(504, 148)
        Me.lbl_xdr.Name = "lbl_xdr"
        Me.lbl_xdr.Size = New System.Drawing.Size(40, 13)
        Me.lbl_xdr.TabIndex = 56
        Me.lbl_xdr.Text = "0.0000"
        '
        'lbl_xdr_xdr
        '
        Me.lbl_xdr_xdr.AutoSize = True
        Me.lbl_xdr_xdr.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_xdr_xdr.Location = New System.Drawing.Point(470, 148)
        Me.lbl_xdr_xdr.Name = "lbl_xdr_xdr"
        Me.lbl_xdr_xdr.Size = New System.Drawing.Size(36, 13)
        Me.lbl_xdr_xdr.TabIndex = 55
        Me.lbl_xdr_xdr.Text = "XDR -"
        '
        'lbl_xau
        '
        Me.lbl_xau.AutoSize = True
        Me.lbl_xau.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_xau.Location = New System.Drawing.Point(504, 126)
        Me.lbl_xau.Name = "lbl_xau"
        Me.lbl_xau.Size = New System.Drawing.Size(40, 13)
        Me.lbl_xau.TabIndex = 54
        Me.lbl_xau.Text = "0.0000"
        '
        'lbl_xau_xau
        '
        Me.lbl_xau_xau.AutoSize = True
        Me.lbl_xau_xau.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_xau_xau.Location = New System.Drawing.Point(470, 126)
        Me.lbl_xau_xau.Name = "lbl_xau_xau"
        Me.lbl_xau_xau.Size = New System.Drawing.Size(35, 13)
        Me.lbl_xau_xau.TabIndex = 53
        Me.lbl_xau_xau.Text = "XAU -"
        '
        'lbl_aed
        '
        Me.lbl_aed.AutoSize = True
        Me.lbl_aed.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_aed.Location = New System.Drawing.Point(504, 104)
        Me.lbl_aed.Name = "lbl_aed"
        Me.lbl_aed.Size = New System.Drawing.Size(40, 13)
        Me.lbl_aed.TabIndex = 52
        Me.lbl_aed.Text = "0.0000"
        '
        'lbl_aed_aed
        '
        Me.lbl_aed_aed.AutoSize = True
        Me.lbl_aed_aed.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_aed_aed.Location = New System.Drawing.Point(470, 104)
        Me.lbl_aed_aed.Name = "lbl_aed_aed"
        Me.lbl_aed_aed.Size = New System.Drawing.Size(35, 13)
        Me.lbl_aed_aed.TabIndex = 51
        Me.lbl_aed_aed.Text = "AED -"
        '
        'lbl_uah
        '
        Me.lbl_uah.AutoSize = True
        Me.lbl_uah.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_uah.Location = New System.Drawing.Point(504, 82)
        Me.lbl_uah.Name = "lbl_uah"
        Me.lbl_uah.Size = New System.Drawing.Size(40, 13)
        Me.lbl_uah.TabIndex = 50
        Me.lbl_uah.Text = "0.0000"
        '
        'lbl_uah_uah
        '
        Me.lbl_uah_uah.AutoSize = True
        Me.lbl_uah_uah.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_uah_uah.Location = New System.Drawing.Point(470, 82)
        Me.lbl_uah_uah.Name = "lbl_uah_uah"
        Me.lbl_uah_uah.Size = New System.Drawing.Size(36, 13)
        Me.lbl_uah_uah.TabIndex = 49
        Me.lbl_uah_uah.Text = "UAH -"
        '
        'lbl_rsd
        '
        Me.lbl_rsd.AutoSize = True
        Me.lbl_rsd.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_rsd.Location = New System.Drawing.Point(504, 60)
        Me.lbl_rsd.Name = "lbl_rsd"
        Me.lbl_rsd.Size = New System.Drawing.Size(40, 13)
        Me.lbl_rsd.TabIndex = 48
        Me.lbl_rsd.Text = "0.0000"
        '
        'lbl_rsd_rsd
        '
        Me.lbl_rsd_rsd.AutoSize = True
        Me.lbl_rsd_rsd.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_rsd_rsd.Location = New System.Drawing.Point(470, 60)
        Me.lbl_rsd_rsd.Name = "lbl_rsd_rsd"
        Me.lbl_rsd_rsd.Size = New System.Drawing.Size(36, 13)
        Me.lbl_rsd_rsd.TabIndex = 47
        Me.lbl_rsd_rsd.Text = "RSD -"
        '
        'lbl_nzd
        '
        Me.lbl_nzd.AutoSize = True
        Me.lbl_nzd.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_nzd.Location = New System.Drawing.Point(504, 38)
        Me.lbl_nzd.Name = "lbl_nzd"
        Me.lbl_nzd.Size = New System.Drawing.Size(40, 13)
        Me.lbl_nzd.TabIndex = 46
        Me.lbl_nzd.Text = "0.0000"
        '
        'lbl_nzd_nzd
        '
        Me.lbl_nzd_nzd.AutoSize = True
        Me.lbl_nzd_nzd.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_nzd_nzd.Location = New System.Drawing.Point(470, 38)
        Me.lbl_nzd_nzd.Name = "lbl_nzd_nzd"
        Me.lbl_nzd_nzd.Size = New System.Drawing.Size(36, 13)
        Me.lbl_nzd_nzd.TabIndex = 45
        Me.lbl_nzd_nzd.Text = "NZD -"
        '
        'lbl_mxn
        '
        Me.lbl_mxn.AutoSize = True
        Me.lbl_mxn.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_mxn.Location = New System.Drawing.Point(393, 148)
        Me.lbl_mxn.Name = "lbl_mxn"
        Me.lbl_mxn.Size = New System.Drawing.Size(40, 13)
        Me.lbl_mxn.TabIndex = 44
        Me.lbl_mxn.Text = "0.0000"
        '
        'lbl_mxn_mxn
        '
        Me.lbl_mxn_mxn.AutoSize = True
        Me.lbl_mxn_mxn.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_mxn_mxn.Location = New System.Drawing.Point(358, 148)
        Me.lbl_mxn_mxn.Name = "lbl_mxn_mxn"
        Me.lbl_mxn_mxn.Size = New System.Drawing.Size(37, 13)
        Me.lbl_mxn_mxn.TabIndex = 43
        Me.lbl_mxn_mxn.Text = "MXN -"
        '
        'lbl_krw
        '
        Me.lbl_krw.AutoSize = True
        Me.lbl_krw.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_krw.Location = New System.Drawing.Point(393, 126)
        Me.lbl_krw.Name = "lbl_krw"
        Me.lbl_krw.Size = New System.Drawing.Size(40, 13)
        Me.lbl_krw.TabIndex = 42
        Me.lbl_krw.Text = "0.0000"
        '
        'lbl_krw_krw
        '
        Me.lbl_krw_krw.AutoSize = True
        Me.lbl_krw_krw.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_krw_krw.Location = New System.Drawing.Point(358, 126)
        Me.lbl_krw_krw.Name = "lbl_krw_krw"
        Me.lbl_krw_krw.Size = New System.Drawing.Size(39, 13)
        Me.lbl_krw_krw.TabIndex = 41
        Me.lbl_krw_krw.Text = "KRW -"
        '
        'lbl_inr
        '
        Me.lbl_inr.AutoSize = True
        Me.lbl_inr.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_inr.Location = New System.Drawing.Point(393, 104)
        Me.lbl_inr.Name = "lbl_inr"
        Me.lbl_inr.Size = New System.Drawing.Size(40, 13)
        Me.lbl_inr.TabIndex = 40
        Me.lbl_inr.Text = "0.0000"
        '
        'lbl_inr_inr
        '
        Me.lbl_inr_inr.AutoSize = True
        Me.lbl_inr_inr.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_inr_inr.Location = New System.Drawing.Point(358, 104)
        Me.lbl_inr_inr.Name = "lbl_inr_inr"
        Me.lbl_inr_inr.Size = New System.Drawing.Size(32, 13)
        Me.lbl_inr_inr.TabIndex = 39
        Me.lbl_inr_inr.Text = "INR -"
        '
        'lbl_cny
        '
        Me.lbl_cny.AutoSize = True
        Me.lbl_cny.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_cny.Location = New System.Drawing.Point(393, 82)
        Me.lbl_cny.Name = "lbl_cny"
        Me.lbl_cny.Size = New System.Drawing.Size(40, 13)
        Me.lbl_cny.TabIndex = 38
        Me.lbl_cny.Text = "0.0000"
        '
        'lbl_cny_cny
        '
        Me.lbl_cny_cny.AutoSize = True
        Me.lbl_cny_cny.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_cny_cny.Location = New System.Drawing.Point(358, 82)
        Me.lbl_cny_cny.Name = "lbl_cny_cny"
        Me.lbl_cny_cny.Size = New System.Drawing.Size(35, 13)
        Me.lbl_cny_cny.TabIndex = 37
        Me.lbl_cny_cny.Text = "CNY -"
        '
        'lbl_brl
        '
        Me.lbl_brl.AutoSize = True
        Me.lbl_brl.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_brl.Location = New System.Drawing.Point(393, 60)
        Me.lbl_brl.Name = "lbl_brl"
        Me.lbl_brl.Size = New System.Drawing.Size(40, 13)
        Me.lbl_brl.TabIndex = 36
        Me.lbl_brl.Text = "0.0000"
        '
        'lbl_brl_brl
        '
        Me.lbl_brl_brl.AutoSize = True
        Me.lbl_brl_brl.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_brl_brl.Location = New System.Drawing.Point(358, 60)
        Me.lbl_brl_brl.Name = "lbl_brl_brl"
        Me.lbl_brl_brl.Size = New System.Drawing.Size(34, 13)
        Me.lbl_brl_brl.TabIndex = 35
        Me.lbl_brl_brl.Text = "BRL -"
        '
        'lbl_zar
        '
        Me.lbl_zar.AutoSize = True
        Me.lbl_zar.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_zar.Location = New System.Drawing.Point(393, 38)
        Me.lbl_zar.Name = "lbl_zar"
        Me.lbl_zar.Size = New System.Drawing.Size(40, 13)
        Me.lbl_zar.TabIndex = 34
        Me.lbl_zar.Text = "0.0000"
        '
        'lbl_zar_zar
        '
        Me.lbl_zar_zar.AutoSize = True
        Me.lbl_zar_zar.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_zar_zar.Location = New System.Drawing.Point(358, 38)
        Me.lbl_zar_zar.Name = "lbl_zar_zar"
        Me.lbl_zar_zar.Size = New System.Drawing.Size(35, 13)
        Me.lbl_zar_zar.TabIndex = 33
        Me.lbl_zar_zar.Text = "ZAR -"
        '
        'lbl_usd_usd
        '
        Me.lbl_usd_usd.AutoSize = True
        Me.lbl_usd_usd.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_usd_usd.Location = New System.Drawing.Point(239, 148)
        Me.lbl_usd_usd.Name = "lbl_usd_usd"
        Me.lbl_usd_usd.Size = New System.Drawing.Size(36, 13)
        Me.lbl_usd_usd.TabIndex = 1
        Me.lbl_usd_usd.Text = "USD -"
        '
        'lbl_usd
        '
        Me.lbl_usd.AutoSize = True
        Me.lbl_usd.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_usd.Location = New System.Drawing.Point(276, 148)
        Me.lbl_usd.Name = "lbl_usd"
        Me.lbl_usd.Size = New System.Drawing.Size(40, 13)
        Me.lbl_usd.TabIndex = 3
        Me.lbl_usd.Text = "0.0000"
        '
        'lbl_try
        '
        Me.lbl_try.AutoSize = True
        Me.lbl_try.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_try.Location = New System.Drawing.Point(276, 126)
        Me.lbl_try.Name = "lbl_try"
        Me.lbl_try.Size = New System.Drawing.Size(40, 13)
        Me.lbl_try.TabIndex = 32
        Me.lbl_try.Text = "0.0000"
        '
        'lbl_try_try
        '
        Me.lbl_try_try.AutoSize = True
        Me.lbl_try_try.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_try_try.Location = New System.Drawing.Point(239, 126)
        Me.lbl_try_try.Name = "lbl_try_try"
        Me.lbl_try_try.Size = New System.Drawing.Size(35, 13)
        Me.lbl_try_try.TabIndex = 31
        Me.lbl_try_try.Text = "TRY -"
        '
        'lbl_sek
        '
        Me.lbl_sek.AutoSize = True
        Me.lbl_sek.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_sek.Location = New System.Drawing.Point(276, 104)
        Me.lbl_sek.Name = "lbl_sek"
        Me.lbl_sek.Size = New System.Drawing.Size(40, 13)
        Me.lbl_sek.TabIndex = 30
        Me.lbl_sek.Text = "0.0000"
        '
        'lbl_sek_sek
        '
        Me.lbl_sek_sek.AutoSize = True
        Me.lbl_sek_sek.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_sek_sek.Location = New System.Drawing.Point(239, 104)
        Me.lbl_sek_sek.Name = "lbl_sek_sek"
        Me.lbl_sek_sek.Size = New System.Drawing.Size(34, 13)
        Me.lbl_sek_sek.TabIndex = 29
        Me.lbl_sek_sek.Text = "SEK -"
        '
        'lbl_rub
        '
        Me.lbl_rub.AutoSize = True
        Me.lbl_rub.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_rub.Location = New System.Drawing.Point(276, 82)
        Me.lbl_rub.Name = "lbl_rub"
        Me.lbl_rub.Size = New System.Drawing.Size(40, 13)
        Me.lbl_rub.TabIndex = 28
        Me.lbl_rub.Text = "0.0000"
        '
        'lbl_rub_rub
        '
        Me.lbl_rub_rub.AutoSize = True
        Me.lbl_rub_rub.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_rub_rub.Location = New System.Drawing.Point(239, 82)
        Me.lbl_rub_rub.Name = "lbl_rub_rub"
        Me.lbl_rub_rub.Size = New System.Drawing.Size(36, 13)
        Me.lbl_rub_rub.TabIndex = 27
        Me.lbl_rub_rub.Text = "RUB -"
        '
        'lbl_pln
        '
        Me.lbl_pln.AutoSize = True
        Me.lbl_pln.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_pln.Location = New System.Drawing.Point(276, 60)
        Me.lbl_pln.Name = "lbl_pln"
        Me.lbl_pln.Size = New System.Drawing.Size(40, 13)
        Me.lbl_pln.TabIndex = 26
        Me.lbl_pln.Text = "0.0000"
        '
        'lbl_pln_pln
        '
        Me.lbl_pln_pln.AutoSize = True
        Me.lbl_pln_pln.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_pln_pln.Location = New System.Drawing.Point(239, 60)
        Me.lbl_pln_pln.Name = "lbl_pln_pln"
        Me.lbl_pln_pln.Size = New System.Drawing.Size(34, 13)
        Me.lbl_pln_pln.TabIndex = 25
        Me.lbl_pln_pln.Text = "PLN -"
        '
        'lbl_nok
        '
        Me.lbl_nok.AutoSize = True
        Me.lbl_nok.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_nok.Location = New System.Drawing.Point(276, 38)
        Me.lbl_nok.Name = "lbl_nok"
        Me.lbl_nok.Size = New System.Drawing.Size(40, 13)
        Me.lbl_nok.TabIndex = 24
        Me.lbl_nok.Text = "0.0000"
        '
        'lbl_nok_nok
        '
        Me.lbl_nok_nok.AutoSize = True
        Me.lbl_nok_nok.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_nok_nok.Location = New System.Drawing.Point(239, 38)
        Me.lbl_nok_nok.Name = "lbl_nok_nok"
        Me.lbl_nok_nok.Size = New System.Drawing.Size(36, 13)
        Me.lbl_nok_nok.TabIndex = 23
        Me.lbl_nok_nok.Text = "NOK -"
        '
        'lbl_mdl
        '
        Me.lbl_mdl.AutoSize = True
        Me.lbl_mdl.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_mdl.Location = New System.Drawing.Point(158, 148)
        Me.lbl_mdl.Name = "lbl_mdl"
        Me.lbl_mdl.Size = New System.Drawing.Size(40, 13)
        Me.lbl_mdl.TabIndex = 22
        Me.lbl_mdl.Text = "0.0000"
        '
        'lbl_mdl_mdl
        '
        Me.lbl_mdl_mdl.AutoSize = True
        Me.lbl_mdl_mdl.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_mdl_mdl.Location = New System.Drawing.Point(123, 148)
        Me.lbl_mdl_mdl.Name = "lbl_mdl_mdl"
        Me.lbl_mdl_mdl.Size = New System.Drawing.Size(36, 13)
        Me.lbl_mdl_mdl.TabIndex = 21
        Me.lbl_mdl_mdl.Text = "MDL -"
        '
        'lbl_jpy
        '
        Me.lbl_jpy.AutoSize = True
        Me.lbl_jpy.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_jpy.Location = New System.Drawing.Point(158, 126)
        Me.lbl_jpy.Name = "lbl_jpy"
        Me.lbl_jpy.Size = New System.Drawing.Size(40, 13)
        Me.lbl_jpy.TabIndex = 20
        Me.lbl_jpy.Text = "0.0000"
        '
        'lbl_jpy_jpy
        '
        Me.lbl_jpy_jpy.AutoSize = True
        Me.lbl_jpy_jpy.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_jpy_jpy.Location = New System.Drawing.Point(123, 126)
        Me.lbl_jpy_jpy.Name = "lbl_jpy_jpy"
        Me.lbl_jpy_jpy.Size = New System.Drawing.Size(32, 13)
        Me.lbl_jpy_jpy.TabIndex = 19
        Me.lbl_jpy_jpy.Text = "JPY -"
        '
        'lbl_gbp
        '
        Me.lbl_gbp.AutoSize = True
        Me.lbl_gbp.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_gbp.Location = New System.Drawing.Point(158, 82)
        Me.lbl_gbp.Name = "lbl_gbp"
        Me.lbl_gbp.Size = New System.Drawing.Size(40, 13)
        Me.lbl_gbp.TabIndex = 18
        Me.lbl_gbp.Text = "0.0000"
        '
        'lbl_gbp_gbp
        '
        Me.lbl_gbp_gbp.AutoSize = True
        Me.lbl_gbp_gbp.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_gbp_gbp.Location = New System.Drawing.Point(123, 82)
        Me.lbl_gbp_gbp.Name = "lbl_gbp_gbp"
        Me.lbl_gbp_gbp.Size = New System.Drawing.Size(35, 13)
        Me.lbl_gbp_gbp.TabIndex = 17
        Me.lbl_gbp_gbp.Text = "GBP -"
        '
        'lbl_eur
        '
        Me.lbl_eur.AutoSize = True
        Me.lbl_eur.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_eur.Location = New System.Drawing.Point(158, 60)
        Me.lbl_eur.Name = "lbl_eur"
        Me.lbl_eur.Size = New System.Drawing.Size(40, 13)
        Me.lbl_eur.TabIndex = 2
        Me.lbl_eur.Text = "0.0000"
        '
        'lbl_eur_eur
        '
        Me.lbl_eur_eur.AutoSize = True
        Me.lbl_eur_eur.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_eur_eur.Location = New System.Drawing.Point(123, 60)
        Me.lbl_eur_eur.Name = "lbl_eur_eur"
        Me.lbl_eur_eur.Size = New System.Drawing.Size(36, 13)
        Me.lbl_eur_eur.TabIndex = 0
        Me.lbl_eur_eur.Text = "EUR -"
        '
        'lbl_dkk
        '
        Me.lbl_dkk.AutoSize = True
        Me.lbl_dkk.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_dkk.Location = New System.Drawing.Point(45, 148)
        Me.lbl_dkk.Name = "lbl_dkk"
        Me.lbl_dkk.Size = New System.Drawing.Size(40, 13)
        Me.lbl_dkk.TabIndex = 15
        Me.lbl_dkk.Text = "0.0000"
        '
        'lbl_dkk_dkk
        '
        Me.lbl_dkk_dkk.AutoSize = True
        Me.lbl_dkk_dkk.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_dkk_dkk.Location = New System.Drawing.Point(10, 148)
        Me.lbl_dkk_dkk.Name = "lbl_dkk_dkk"
        Me.lbl_dkk_dkk.Size = New System.Drawing.Size(35, 13)
        Me.lbl_dkk_dkk.TabIndex = 14
        Me.lbl_dkk_dkk.Text = "DKK -"
        '
        'lbl_czk
        '
        Me.lbl_czk.AutoSize = True
        Me.lbl_czk.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_czk.Location = New System.Drawing.Point(45, 126)
        Me.lbl_czk.Name = "lbl_czk"
        Me.lbl_czk.Size = New System.Drawing.Size(40, 13)
        Me.lbl_czk.TabIndex = 13
        Me.lbl_czk.Text = "0.0000"
        '
        'lbl_czk_czk
        '
        Me.lbl_czk_czk.AutoSize = True
        Me.lbl_czk_czk.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_czk_czk.Location = New System.Drawing.Point(10, 126)
        Me.lbl_czk_czk.Name = "lbl_czk_czk"
        Me.lbl_czk_czk.Size = New System.Drawing.Size(34, 13)
        Me.lbl_czk_czk.TabIndex = 12
        Me.lbl_czk_czk.Text = "CZK -"
        '
        'lbl_chf
        '
        Me.lbl_chf.AutoSize = True
        Me.lbl_chf.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_chf.Location = New System.Drawing.Point(45, 104)
        Me.lbl_chf.Name = "lbl_chf"
        Me.lbl_chf.Size = New System.Drawing.Size(40, 13)
        Me.lbl_chf.TabIndex = 11
        Me.lbl_chf.Text = "0.0000"
        '
        'lbl_chf_chf
        '
        Me.lbl_chf_chf.AutoSize = True
        Me.lbl_chf_chf.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_chf_chf.Location = New System.Drawing.Point(10, 104)
        Me.lbl_chf_chf.Name = "lbl_chf_chf"
        Me.lbl_chf_chf.Size = New System.Drawing.Size(34, 13)
        Me.lbl_chf_chf.TabIndex = 10
        Me.lbl_chf_chf.Text = "CHF -"
        '
        'lbl_cad
        '
        Me.lbl_cad.AutoSize = True
        Me.lbl_cad.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_cad.Location = New System.Drawing.Point(45, 82)
        Me.lbl_cad.Name = "lbl_cad"
        Me.lbl_cad.Size = New System.Drawing.Size(40, 13)
        Me.lbl_cad.TabIndex = 9
        Me.lbl_cad.Text = "0.0000"
        '
        'lbl_cad_cad
        '
        Me.lbl_cad_cad.AutoSize = True
        Me.lbl_cad_cad.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_cad_cad.Location = New System.Drawing.Point(10, 82)
        Me.lbl_cad_cad.Name = "lbl_cad_cad"
        Me.lbl_cad_cad.Size = New System.Drawing.Size(35, 13)
        Me.lbl_cad_cad.TabIndex = 8
        Me.lbl_cad_cad.Text = "CAD -"
        '
        'lbl_bgn
        '
        Me.lbl_bgn.AutoSize = True
        Me.lbl_bgn.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_bgn.Location = New System.Drawing.Point(45, 60)
        Me.lbl_bgn.Name = "lbl_bgn"
        Me.lbl_bgn.Size = New System.Drawing.Size(40, 13)
        Me.lbl_bgn.TabIndex = 7
        Me.lbl_bgn.Text = "0.0000"
        '
        'lbl_bgn_bgn
        '
        Me.lbl_bgn_bgn.AutoSize = True
        Me.lbl_bgn_bgn.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_bgn_bgn.Location = New System.Drawing.Point(10, 60)
        Me.lbl_bgn_bgn.Name = "lbl_bgn_bgn"
        Me.lbl_bgn_bgn.Size = New System.Drawing.Size(36, 13)
        Me.lbl_bgn_bgn.TabIndex = 6
        Me.lbl_bgn_bgn.Text = "BGN -"
        '
        'lbl_aud
        '
        Me.lbl_aud.AutoSize = True
        Me.lbl_aud.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_aud.Location = New System.Drawing.Point(45, 38)
        Me.lbl_aud.Name = "lbl_aud"
        Me.lbl_aud.Size = New System.Drawing.Size(40, 13)
        Me.lbl_aud.TabIndex = 5
        Me.lbl_aud.Text = "0.0000"
        '
        'lbl_aud_aud
        '
        Me.lbl_aud_aud.AutoSize = True
        Me.lbl_aud_aud.ForeColor = System.Drawing.Color.SeaGreen
        Me.lbl_aud_aud.Location = New System.Drawing.Point(10, 38)
        Me.lbl_aud_aud.Name = "lbl_aud_aud"
        Me.lbl_aud_aud.Size = New System.Drawing.Size(36, 13)
        Me.lbl_aud_aud.TabIndex = 4
        Me.lbl_aud_aud.Text = "AUD -"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(549, 191)
        Me.ShapeContainer1.TabIndex = 16
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape6
        '
        Me.LineShape6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineShape6.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape6.Enabled = False
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 8
        Me.LineShape6.X2 = 541
        Me.LineShape6.Y1 = 148
        Me.LineShape6.Y2 = 148
        '
        'LineShape5
        '
        Me.LineShape5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineShape5.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape5.Enabled = False
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 8
        Me.LineShape5.X2 = 541
        Me.LineShape5.Y1 = 125
        Me.LineShape5.Y2 = 125
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineShape4.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape4.Enabled = False
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 8
        Me.LineShape4.X2 = 541
        Me.LineShape4.Y1 = 103
        Me.LineShape4.Y2 = 103
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineShape3.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape3.Enabled = False
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 8
        Me.LineShape3.X2 = 541
        Me.LineShape3.Y1 = 81
        Me.LineShape3.Y2 = 81
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineShape2.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape2.Enabled = False
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 8
        Me.LineShape2.X2 = 541
        Me.LineShape2.Y1 = 61
        Me.LineShape2.Y2 = 61
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineShape1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape1.Enabled = False
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 7
        Me.LineShape1.X2 = 540
        Me.LineShape1.Y1 = 38
        Me.LineShape1.Y2 = 38
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox2.Controls.Add(Me.lbl_valoare_valuta)
        Me.GroupBox2.Controls.Add(Me.lbl_rata)
        Me.GroupBox2.Controls.Add(Me.txt_rata)
        Me.GroupBox2.Controls.Add(Me.lbl_valoare_in_ron)
        Me.GroupBox2.Controls.Add(Me.txt_valoare_rezultata)
        Me.GroupBox2.Controls.Add(Me.txt_valoare_moneda)
        Me.GroupBox2.Controls.Add(Me.lbl_valoare)
        Me.GroupBox2.Controls.Add(Me.txt_moneda)
        Me.GroupBox2.Controls.Add(Me.lbl_adaos)
        Me.GroupBox2.Controls.Add(Me.txt_adaos)
        Me.GroupBox2.Controls.Add(Me.lbl_tva)
        Me.GroupBox2.Controls.Add(Me.lbl_valuta)
        Me.GroupBox2.Controls.Add(Me.txt_tva)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(19, 368)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(555, 81)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Convertor valutar"
        '
        'lbl_valoare_valuta
        '
        Me.lbl_valoare_valuta.AutoSize = True
        Me.lbl_valoare_valuta.Location = New System.Drawing.Point(164, 22)
        Me.lbl_valoare_valuta.Name = "lbl_valoare_valuta"
        Me.lbl_valoare_valuta.Size = New System.Drawing.Size(28, 13)
        Me.lbl_valoare_valuta.TabIndex = 21
        Me.lbl_valoare_valuta.Text = "0.00"
        Me.lbl_valoare_valuta.Visible = False
        '
        'lbl_rata
        '
        Me.lbl_rata.AutoSize = True
        Me.lbl_rata.Location = New System.Drawing.Point(71, 22)
        Me.lbl_rata.Name = "lbl_rata"
        Me.lbl_rata.Size = New System.Drawing.Size(30, 13)
        Me.lbl_rata.TabIndex = 20
        Me.lbl_rata.Text = "Rata"
        '
        'txt_rata
        '
        Me.txt_rata.BackColor = System.Drawing.Color.MintCream
        Me.txt_rata.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_rata.ForeColor = System.Drawing.Color.Green
        Me.txt_rata.Location = New System.Drawing.Point(62, 38)
        Me.txt_rata.Name = "txt_rata"
        Me.txt_rata.ReadOnly = True
        Me.txt_rata.Size = New System.Drawing.Size(50, 26)
        Me.txt_rata.TabIndex = 19
        Me.txt_rata.Text = "-"
        Me.txt_rata.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_valoare_in_ron
        '
        Me.lbl_valoare_in_ron.AutoSize = True
        Me.lbl_valoare_in_ron.ForeColor = System.Drawing.Color.Black
        Me.lbl_valoare_in_ron.Location = New System.Drawing.Point(391, 22)
        Me.lbl_valoare_in_ron.Name = "lbl_valoare_in_ron"
        Me.lbl_valoare_in_ron.Size = New System.Drawing.Size(81, 13)
        Me.lbl_valoare_in_ron.TabIndex = 18
        Me.lbl_valoare_in_ron.Text = "Valoare in RON"
        '
        'txt_valoare_rezultata
        '
        Me.txt_valoare_rezultata.BackColor = System.Drawing.Color.MintCream
        Me.txt_valoare_rezultata.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valoare_rezultata.ForeColor = System.Drawing.Color.Green
        Me.txt_valoare_rezultata.Location = New System.Drawing.Point(394, 38)
        Me.txt_valoare_rezultata.Name = "txt_valoare_rezultata"
        Me.txt_valoare_rezultata.ReadOnly = True
        Me.txt_valoare_rezultata.Size = New System.Drawing.Size(150, 26)
        Me.txt_valoare_rezultata.TabIndex = 16
        Me.txt_valoare_rezultata.Text = "0.00"
        '
        'txt_valoare_moneda
        '
        Me.txt_valoare_moneda.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valoare_moneda.ForeColor = System.Drawing.Color.Black
        Me.txt_valoare_moneda.Location = New System.Drawing.Point(118, 38)
        Me.txt_valoare_moneda.Name = "txt_valoare_moneda"
        Me.txt_valoare_moneda.Size = New System.Drawing.Size(154, 26)
        Me.txt_valoare_moneda.TabIndex = 15
        Me.txt_valoare_moneda.Text = "0.00"
        '
        'lbl_valoare
        '
        Me.lbl_valoare.AutoSize = True
        Me.lbl_valoare.ForeColor = System.Drawing.Color.Black
        Me.lbl_valoare.Location = New System.Drawing.Point(115, 22)
        Me.lbl_valoare.Name = "lbl_valoare"
        Me.lbl_valoare.Size = New System.Drawing.Size(43, 13)
        Me.lbl_valoare.TabIndex = 14
        Me.lbl_valoare.Text = "Valoare"
        '
        'txt_moneda
        '
        Me.txt_moneda.BackColor = System.Drawing.Color.MintCream
        Me.txt_moneda.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_moneda.ForeColor = System.Drawing.Color.Green
        Me.txt_moneda.Location = New System.Drawing.Point(6, 38)
        Me.txt_moneda.Name = "txt_moneda"
        Me.txt_moneda.ReadOnly = True
        Me.txt_moneda.Size = New System.Drawing.Size(50, 26)
        Me.txt_moneda.TabIndex = 10
        Me.txt_moneda.Text = "-"
        Me.txt_moneda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_adaos
        '
        Me.lbl_adaos.AutoSize = True
        Me.lbl_adaos.ForeColor = System.Drawing.Color.Black
        Me.lbl_adaos.Location = New System.Drawing.Point(333, 22)
        Me.lbl_adaos.Name = "lbl_adaos"
        Me.lbl_adaos.Size = New System.Drawing.Size(54, 13)
        Me.lbl_adaos.TabIndex = 9
        Me.lbl_adaos.Text = "Adaos (%)"
        '
        'txt_adaos
        '
        Me.txt_adaos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_adaos.ForeColor = System.Drawing.Color.Black
        Me.txt_adaos.Location = New System.Drawing.Point(336, 38)
        Me.txt_adaos.Name = "txt_adaos"
        Me.txt_adaos.Size = New System.Drawing.Size(52, 26)
        Me.txt_adaos.TabIndex = 8
        Me.txt_adaos.Text = "0.00"
        '
        'lbl_tva
        '
        Me.lbl_tva.AutoSize = True
        Me.lbl_tva.ForeColor = System.Drawing.Color.Black
        Me.lbl_tva.Location = New System.Drawing.Point(275, 22)
        Me.lbl_tva.Name = "lbl_tva"
        Me.lbl_tva.Size = New System.Drawing.Size(45, 13)
        Me.lbl_tva.TabIndex = 7
        Me.lbl_tva.Text = "TVA (%)"
        '
        'lbl_valuta
        '
        Me.lbl_valuta.AutoSize = True
        Me.lbl_valuta.ForeColor = System.Drawing.Color.Black
        Me.lbl_valuta.Location = New System.Drawing.Point(8, 22)
        Me.lbl_valuta.Name = "lbl_valuta"
        Me.lbl_valuta.Size = New System.Drawing.Size(46, 13)
        Me.lbl_valuta.TabIndex = 5
        Me.lbl_valuta.Text = "Moneda"
        '
        'txt_tva
        '
        Me.txt_tva.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_tva.ForeColor = System.Drawing.Color.Black
        Me.txt_tva.Location = New System.Drawing.Point(278, 38)
        Me.txt_tva.Name = "txt_tva"
        Me.txt_tva.Size = New System.Drawing.Size(52, 26)
        Me.txt_tva.TabIndex = 4
        Me.txt_tva.Text = "0"
        '
        'btn_iesire
        '
        Me.btn_iesire.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btn_iesire.ForeColor = System.Drawing.Color.Black
        Me.btn_iesire.Location = New System.Drawing.Point(485, 470)
        Me.btn_iesire.Name = "btn_iesire"
        Me.btn_iesire.Size = New System.Drawing.Size(90, 25)
        Me.btn_iesire.TabIndex = 19
        Me.btn_iesire.Text = "&Ieșire"
        Me.btn_iesire.UseVisualStyleBackColor = True
        '
        'btn_copiere
        '
        Me.btn_copiere.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btn_copiere.ForeColor = System.Drawing.Color.Black
        Me.btn_copiere.Location = New System.Drawing.Point(389, 470)
        Me.btn_copiere.Name = "btn_copiere"
        Me.btn_copiere.Size = New System.Drawing.Size(90, 25)
        Me.btn_copiere.TabIndex = 17
        Me.btn_copiere.Text = "&Copiază"
        Me.btn_copiere.UseVisualStyleBackColor = True
        '
        'lkl_copyright
        '
        Me.lkl_copyright.BackColor = System.Drawing.Color.Transparent
        Me.lkl_copyright.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.lkl_copyright.IsLink = True
        Me.lkl_copyright.LinkColor = System.Drawing.Color.Black
        Me.lkl_copyright.Name = "lkl_copyright"
        Me.lkl_copyright.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lkl_copyright.Size = New System.Drawing.Size(135, 19)
        Me.lkl_copyright.Text = "ToolStripStatusLabel1"
        Me.lkl_copyright.VisitedLinkColor = System.Drawing.Color.Black
        '
        'lbl_ultima_actualizare
        '
        Me.lbl_ultima_actualizare.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ultima_actualizare.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActualizareCursToolStripMenuItem1})
        Me.lbl_ultima_actualizare.Name = "lbl_ultima_actualizare"
        Me.lbl_ultima_actualizare.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbl_ultima_actualizare.Size = New System.Drawing.Size(134, 22)
        Me.lbl_ultima_actualizare.Text = "Valută actualizată la"
        '
        'ActualizareCursToolStripMenuItem1
        '
        Me.ActualizareCursToolStripMenuItem1.Name = "ActualizareCursToolStripMenuItem1"
        Me.ActualizareCursToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.ActualizareCursToolStripMenuItem1.Text = "Actualizare curs"
        '
        'lbs_versiune
        '
        Me.lbs_versiune.BackColor = System.Drawing.Color.Transparent
        Me.lbs_versiune.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.lbs_versiune.Name = "lbs_versiune"
        Me.lbs_versiune.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbs_versiune.Size = New System.Drawing.Size(99, 19)
        Me.lbs_versiune.Text = "Versiunea 1.0.0"
        '
        'lkl_spune_unui_prieten
        '
        Me.lkl_spune_unui_prieten.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lkl_spune_unui_prieten.AutoSize = True
        Me.lkl_spune_unui_prieten.LinkColor = System.Drawing.Color.DarkGray
        Me.lkl_spune_unui_prieten.Location = New System.Drawing.Point(16, 476)
        Me.lkl_spune_unui_prieten.Name = "lkl_spune_unui_prieten"
        Me.lkl_spune_unui_prieten.Size = New System.Drawing.Size(224, 13)
        Me.lkl_spune_unui_prieten.TabIndex = 23
        Me.lkl_spune_unui_prieten.TabStop = True
        Me.lkl_spune_unui_prieten.Text = "Spune unui prieten despre Convertorul Valutar"
        '
        'lkl_propune_o_imbunatatire
        '
        Me.lkl_propune_o_imbunatatire.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lkl_propune_o_imbunatatire.AutoSize = True
        Me.lkl_propune_o_imbunatatire.LinkColor = System.Drawing.Color.DarkGray
        Me.lkl_propune_o_imbunatatire.Location = New System.Drawing.Point(246, 476)
        Me.lkl_propune_o_imbunatatire.Name = "lkl_propune_o_imbunatatire"
        Me.lkl_propune_o_imbunatatire.Size = New System.Drawing.Size(118, 13)
        Me.lkl_propune_o_imbunatatire.TabIndex = 24
        Me.lkl_propune_o_imbunatatire.TabStop = True
        Me.lkl_propune_o_imbunatatire.Text = "Propune o îmbunătățire"
        '
        'NotifyIcon
        '
        Me.NotifyIcon.ContextMenuStrip = Me.meniu_tray
        Me.NotifyIcon.Icon = CType(resources.GetObject("NotifyIcon.Icon"), System.Drawing.Icon)
        Me.NotifyIcon.Text = "Convertorul Valutar"
        Me.NotifyIcon.Visible = True
        '
        'meniu_tray
        '
        Me.meniu_tray.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ntsm_afisare, Me.ToolStripSeparator4, Me.ntsm_actualizare_curs, Me.ntsm_spune_unui_prieten, Me.ToolStripSeparator5, Me.ntsm_iesire})
        Me.meniu_tray.Name = "ContextMenuStrip1"
        Me.meniu_tray.Size = New System.Drawing.Size(176, 104)
        '
        'ntsm_afisare
        '
        Me.ntsm_afisare.Name = "ntsm_afisare"
        Me.ntsm_afisare.Size = New System.Drawing.Size(175, 22)
        Me.ntsm_afisare.Text = "&Afișare"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(172, 6)
        '
        'ntsm_actualizare_curs
        '
        Me.ntsm_actualizare_curs.Name = "ntsm_actualizare_curs"
        Me.ntsm_actualizare_curs.Size = New System.Drawing.Size(175, 22)
        Me.ntsm_actualizare_curs.Text = "Actualizare &Curs"
        '
        'ntsm_spune_unui_prieten
        '
        Me.ntsm_spune_unui_prieten.Name = "ntsm_spune_unui_prieten"
        Me.ntsm_spune_unui_prieten.Size = New System.Drawing.Size(175, 22)
        Me.ntsm_spune_unui_prieten.Text = "Spune Unui Prieten"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(172, 6)
        '
        'ntsm_iesire
        '
        Me.ntsm_iesire.Name = "ntsm_iesire"
        Me.ntsm_iesire.Size = New System.Drawing.Size(175, 22)
        Me.ntsm_iesire.Text = "&Ieșire"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = My.Resources.Resources.head
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(594, 75)
        Me.Panel1.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(15, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(165, 24)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "convertor valutar"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.shdw
        Me.Panel2.Location = New System.Drawing.Point(0, 100)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(594, 16)
        Me.Panel2.TabIndex = 25
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.shdw_up
        Me.Panel3.Location = New System.Drawing.Point(0, 503)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(594, 16)
        Me.Panel3.TabIndex = 26
        '
        'bara_status
        '
        Me.bara_status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tls_copyright, Me.tls_actualizare_curs, Me.tls_convertor_valutar})
        Me.bara_status.Location = New System.Drawing.Point(0, 518)
        Me.bara_status.Name = "bara_status"
        Me.bara_status.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.bara_status.Size = New System.Drawing.Size(594, 24)
        Me.bara_status.TabIndex = 27
        Me.bara_status.Text = "StatusStrip1"
        '
        'tls_copyright
        '
        Me.tls_copyright.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.tls_copyright.IsLink = True
        Me.tls_copyright.Name = "tls_copyright"
        Me.tls_copyright.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tls_copyright.Size = New System.Drawing.Size(75, 19)
        Me.tls_copyright.Text = "WeldaTor"
        '
        'tls_actualizare_curs
        '
        Me.tls_actualizare_curs.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.tls_actualizare_curs.IsLink = True
        Me.tls_actualizare_curs.Name = "tls_actualizare_curs"
        Me.tls_actualizare_curs.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tls_actualizare_curs.Size = New System.Drawing.Size(106, 19)
        Me.tls_actualizare_curs.Text = "Actualizare Curs"
        '
        'tls_convertor_valutar
        '
        Me.tls_convertor_valutar.IsLink = True
        Me.tls_convertor_valutar.Name = "tls_convertor_valutar"
        Me.tls_convertor_valutar.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tls_convertor_valutar.Size = New System.Drawing.Size(190, 19)
        Me.tls_convertor_valutar.Text = "Convertor Valutar - Versiunea 1.0"
        '
        'meniu_superior
        '
        Me.meniu_superior.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fisier_tsm, Me.optiuni_tsm, Me.ajutor_tsm})
        Me.meniu_superior.Location = New System.Drawing.Point(0, 0)
        Me.meniu_superior.Name = "meniu_superior"
        Me.meniu_superior.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.meniu_superior.Size = New System.Drawing.Size(594, 24)
        Me.meniu_superior.TabIndex = 28
        Me.meniu_superior.Text = "MenuStrip1"
        '
        'fisier_tsm
        '
        Me.fisier_tsm.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.iesire_tsmi})
        Me.fisier_tsm.Name = "fisier_tsm"
        Me.fisier_tsm.Size = New System.Drawing.Size(46, 20)
        Me.fisier_tsm.Text = "&Fisier"
        '
        'iesire_tsmi
        '
        Me.iesire_tsmi.Name = "iesire_tsmi"
        Me.iesire_tsmi.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.iesire_tsmi.Size = New System.Drawing.Size(142, 22)
        Me.iesire_tsmi.Text = "&Iesire"
        '
        'optiuni_tsm
        '
        Me.optiuni_tsm.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.personalizare_tsmi, Me.ToolStripSeparator6, Me.actualizare_curs_tsmi})
        Me.optiuni_tsm.Name = "optiuni_tsm"
        Me.optiuni_tsm.Size = New System.Drawing.Size(59, 20)
        Me.optiuni_tsm.Text = "&Optiuni"
        '
        'personalizare_tsmi
        '
        Me.personalizare_tsmi.Name = "personalizare_tsmi"
        Me.personalizare_tsmi.Size = New System.Drawing.Size(157, 22)
        Me.personalizare_tsmi.Text = "&Setari"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(154, 6)
        '
        'actualizare_curs_tsmi
        '
        Me.actualizare_curs_tsmi.Name = "actualizare_curs_tsmi"
        Me.actualizare_curs_tsmi.Size = New System.Drawing.Size(157, 22)
        Me.actualizare_curs_tsmi.Text = "&Actualizare curs"
        '
        'ajutor_tsm
        '
        Me.ajutor_tsm.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.despre_tsmi, Me.ToolStripSeparator7, Me.verificare_versiune_tsmi, Me.ToolStripSeparator8, Me.spune_unui_prieten_tsmi, Me.propune_imbunatatire_tsmi, Me.raporteaza_eroare_tsmi, Me.ToolStripSeparator9, Me.pagina_weldator_tsmi})
        Me.ajutor_tsm.Name = "ajutor_tsm"
        Me.ajutor_tsm.Size = New System.Drawing.Size(52, 20)
        Me.ajutor_tsm.Text = "&Ajutor"
        '
        'despre_tsmi
        '
        Me.despre_tsmi.Name = "despre_tsmi"
        Me.despre_tsmi.Size = New System.Drawing.Size(200, 22)
        Me.despre_tsmi.Text = "&Despre"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(197, 6)
        '
        'verificare_versiune_tsmi
        '
        Me.verificare_versiune_tsmi.Name = "verificare_versiune_tsmi"
        Me.verificare_versiune_tsmi.Size = New System.Drawing.Size(200, 22)
        Me.verificare_versiune_tsmi.Text = "&Verificare versiune"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(197, 6)
        '
        'spune_unui_prieten_tsmi
        '
        Me.spune_unui_prieten_tsmi.Name = "spune_unui_prieten_tsmi"
        Me.spune_unui_prieten_tsmi.Size = New System.Drawing.Size(200, 22)
        Me.spune_unui_prieten_tsmi.Text = "&Spune unui prieten"
        '
        'propune_imbunatatire_tsmi
        '
        Me.propune_imbunatatire_tsmi.Name = "propune_imbunatatire_tsmi"
        Me.propune_imbunatatire_tsmi.Size = New System.Drawing.Size(200, 22)
        Me.propune_imbunatatire_tsmi.Text = "&Propune o imbunatatire"
        '
        'raporteaza_eroare_tsmi
        '
        Me.raporteaza_eroare_tsmi.Name = "raporteaza_eroare_tsmi"
        Me.raporteaza_eroare_tsmi.Size = New System.Drawing.Size(200, 22)
        Me.raporteaza_eroare_tsmi.Text = "Raporteaza o eroare"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(197, 6)
        '
        'pagina_weldator_tsmi
        '
        Me.pagina_weldator_tsmi.Name = "pagina_weldator_tsmi"
        Me.pagina_weldator_tsmi.Size = New System.Drawing.Size(200, 22)
        Me.pagina_weldator_tsmi.Text = "P&agina WeldaTor"
        '
        'tmr_actualizare
        '
        Me.tmr_actualizare.Enabled = True
        Me.tmr_actualizare.Interval = 60000
        '
        'lkl_indici_tranzactii_forex
        '
        Me.lkl_indici_tranzactii_forex.AutoSize = True
        Me.lkl_indici_tranzactii_forex.Location = New System.Drawing.Point(474, 352)
        Me.lkl_indici_tranzactii_forex.Name = "lkl_indici_tranzactii_forex"
        Me.lkl_indici_tranzactii_forex.Size = New System.Drawing.Size(100, 13)
        Me.lkl_indici_tranzactii_forex.TabIndex = 29
        Me.lkl_indici_tranzactii_forex.TabStop = True
        Me.lkl_indici_tranzactii_forex.Text = "Indici tranzatii Forex"
        '
        'frm_convertor_valutar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(594, 542)
        Me.Controls.Add(Me.lkl_indici_tranzactii_forex)
        Me.Controls.Add(Me.bara_status)
        Me.Controls.Add(Me.meniu_superior)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lkl_spune_unui_prieten)
        Me.Controls.Add(Me.lkl_propune_o_imbunatatire)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btn_iesire)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btn_copiere)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel3)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.meniu_superior
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(600, 570)
        Me.MinimumSize = New System.Drawing.Size(600, 570)
        Me.Name = "frm_convertor_valutar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WeldaTor - Convertor Valutar"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.meniu_tray.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.bara_status.ResumeLayout(False)
        Me.bara_status.PerformLayout()
        Me.meniu_superior.ResumeLayout(False)
        Me.meniu_superior.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
