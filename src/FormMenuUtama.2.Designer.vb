Partial Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDataItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripPembelian = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripKonsinyasi = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripPenjualan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripStockOpname = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLaporan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripPengaturan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripExit = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.STLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.STLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.STLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.STLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.STLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.STLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.STLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.STLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.STLabel9 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.STLabel10 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.STProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelDataItem = New System.Windows.Forms.Panel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TabDataItem = New System.Windows.Forms.TabControl()
        Me.TabPageDaftarItem = New System.Windows.Forms.TabPage()
        Me.cmdprintbarcode = New System.Windows.Forms.Button()
        Me.cmdaddharga = New System.Windows.Forms.Button()
        Me.cmdrefreshitem = New System.Windows.Forms.Button()
        Me.rbsemua = New System.Windows.Forms.RadioButton()
        Me.rbjasa = New System.Windows.Forms.RadioButton()
        Me.rbbarang = New System.Windows.Forms.RadioButton()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.cmdedititem = New System.Windows.Forms.Button()
        Me.cmdadditem = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtcaridataitem = New System.Windows.Forms.TextBox()
        Me.tabeldaftaritem = New System.Windows.Forms.DataGridView()
        Me.lbljumlahitem = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPageMutasiItem = New System.Windows.Forms.TabPage()
        Me.lblstokakhir = New System.Windows.Forms.Label()
        Me.lblstokkeluar = New System.Windows.Forms.Label()
        Me.lblstokmasuk = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lblstokawal = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.DateTimeAkhir = New System.Windows.Forms.DateTimePicker()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.DateTimeAwal = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtcarimutasiitem = New System.Windows.Forms.TextBox()
        Me.tabelmutasiitem = New System.Windows.Forms.DataGridView()
        Me.cmdrefreshmutasiitem = New System.Windows.Forms.Button()
        Me.cmdcloseitem = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.txttanggal = New System.Windows.Forms.TextBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.txtkodeitem = New System.Windows.Forms.TextBox()
        Me.txtidtransaksi = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdinsertpo = New System.Windows.Forms.Button()
        Me.TabPageLapSupplier = New System.Windows.Forms.TabPage()
        Me.RVSupplier = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPageLapMutasiItem = New System.Windows.Forms.TabPage()
        Me.cmdsearchlapmutasi = New System.Windows.Forms.Button()
        Me.DateTimeLapMutasiAkhir = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.DateTimeLapMutasiAwal = New System.Windows.Forms.DateTimePicker()
        Me.RVMutasiItem = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPageLapDaftarItem = New System.Windows.Forms.TabPage()
        Me.RVDaftarItem = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.cmdlappembelian = New System.Windows.Forms.Button()
        Me.cmdlapumum = New System.Windows.Forms.Button()
        Me.cmdlappenjualan = New System.Windows.Forms.Button()
        Me.TabPageLapPemesananBarang = New System.Windows.Forms.TabPage()
        Me.cmdprintpo = New System.Windows.Forms.Button()
        Me.cmblapnopo = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.RVPemesananBarang = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.cmdpengpassword = New System.Windows.Forms.Button()
        Me.cmdpengprofil = New System.Windows.Forms.Button()
        Me.cmdpenguser = New System.Windows.Forms.Button()
        Me.cmdpengakses = New System.Windows.Forms.Button()
        Me.TabPageLapPenerimaanBarang = New System.Windows.Forms.TabPage()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.DateTimeLapReceived = New System.Windows.Forms.DateTimePicker()
        Me.cmdprintporeceived = New System.Windows.Forms.Button()
        Me.cmblapnoporeceived = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.RVPenerimaanBarang = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPageLapMutasiPembelian = New System.Windows.Forms.TabPage()
        Me.cmblapsupplier = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.cmdprintmutasipembelian = New System.Windows.Forms.Button()
        Me.RVMutasiPembelian = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.cmdprintdaftarpemesanan = New System.Windows.Forms.Button()
        Me.TabPageLapDaftarPenjualan = New System.Windows.Forms.TabPage()
        Me.cmdcarilapdaftarjual = New System.Windows.Forms.Button()
        Me.DateTimeJualAkhir = New System.Windows.Forms.DateTimePicker()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.DateTimeJualAwal = New System.Windows.Forms.DateTimePicker()
        Me.RVPenjualanBarang = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.cmddaftarpending = New System.Windows.Forms.Button()
        Me.cmdprintstrukbelanja = New System.Windows.Forms.Button()
        Me.cmdpengrestore = New System.Windows.Forms.Button()
        Me.cmdlapso = New System.Windows.Forms.Button()
        Me.cmdprinthasilso = New System.Windows.Forms.Button()
        Me.cmdinsertkonsinyasi = New System.Windows.Forms.Button()
        Me.cmdpengumum = New System.Windows.Forms.Button()
        Me.TabPageSatuan = New System.Windows.Forms.TabPage()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.txtketerangansatuan = New System.Windows.Forms.TextBox()
        Me.tabelsatuan = New System.Windows.Forms.DataGridView()
        Me.cmdsimpansatuan = New System.Windows.Forms.Button()
        Me.txtsatuan = New System.Windows.Forms.TextBox()
        Me.ListView23 = New System.Windows.Forms.ListView()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.ListView31 = New System.Windows.Forms.ListView()
        Me.txtkodesatuan = New System.Windows.Forms.TextBox()
        Me.TabPageJenisItem = New System.Windows.Forms.TabPage()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.txtketeranganjenis = New System.Windows.Forms.TextBox()
        Me.tabeljenisitem = New System.Windows.Forms.DataGridView()
        Me.txtjenis = New System.Windows.Forms.TextBox()
        Me.cmdsimpanjenis = New System.Windows.Forms.Button()
        Me.ListView32 = New System.Windows.Forms.ListView()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.ListView33 = New System.Windows.Forms.ListView()
        Me.txtkodejenis = New System.Windows.Forms.TextBox()
        Me.TabPageSupplier = New System.Windows.Forms.TabPage()
        Me.txtnohpsupplier = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.txtalamatsupplier = New System.Windows.Forms.TextBox()
        Me.tabelsupplier = New System.Windows.Forms.DataGridView()
        Me.txtnamasupplier = New System.Windows.Forms.TextBox()
        Me.cmdsimpansupplier = New System.Windows.Forms.Button()
        Me.ListView34 = New System.Windows.Forms.ListView()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.ListView35 = New System.Windows.Forms.ListView()
        Me.txtidsupplier = New System.Windows.Forms.TextBox()
        Me.TabPageStrukBelanja = New System.Windows.Forms.TabPage()
        Me.cmbnoorder = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.RVLapStrukBelanja = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPageCustomer = New System.Windows.Forms.TabPage()
        Me.txtnohpcustomer = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.txtalamatcustomer = New System.Windows.Forms.TextBox()
        Me.tabelcustomer = New System.Windows.Forms.DataGridView()
        Me.txtnamacustomer = New System.Windows.Forms.TextBox()
        Me.cmdsimpancustomer = New System.Windows.Forms.Button()
        Me.ListView36 = New System.Windows.Forms.ListView()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.ListView37 = New System.Windows.Forms.ListView()
        Me.txtidcustomer = New System.Windows.Forms.TextBox()
        Me.cmdprintpenjcustomer = New System.Windows.Forms.Button()
        Me.cmdprintpalinglaku = New System.Windows.Forms.Button()
        Me.cmdinsertreturkonsinyasi = New System.Windows.Forms.Button()
        Me.cmdlapkonsinyasi = New System.Windows.Forms.Button()
        Me.cmdprintreturkonsinyasi = New System.Windows.Forms.Button()
        Me.cmddaftarso = New System.Windows.Forms.Button()
        Me.cmdcancelinputso = New System.Windows.Forms.Button()
        Me.cmdsimpaninputso = New System.Windows.Forms.Button()
        Me.cmdclosestockopname = New System.Windows.Forms.Button()
        Me.cmdcloselaporan = New System.Windows.Forms.Button()
        Me.cmdclosepengaturan = New System.Windows.Forms.Button()
        Me.cmdsimpanprofil = New System.Windows.Forms.Button()
        Me.cmdsimpanuser = New System.Windows.Forms.Button()
        Me.cmdsimpanpassword = New System.Windows.Forms.Button()
        Me.cmdsimpanakses = New System.Windows.Forms.Button()
        Me.cmdcleandatabase = New System.Windows.Forms.Button()
        Me.cmdcarirestore = New System.Windows.Forms.Button()
        Me.cmdcaribackup = New System.Windows.Forms.Button()
        Me.cmdprosesrestore = New System.Windows.Forms.Button()
        Me.cmdprosesbackup = New System.Windows.Forms.Button()
        Me.cmdclosepembelian = New System.Windows.Forms.Button()
        Me.cmdeditpo = New System.Windows.Forms.Button()
        Me.cmdsearchpo = New System.Windows.Forms.Button()
        Me.cmdcancelpo = New System.Windows.Forms.Button()
        Me.cmdsavepo = New System.Windows.Forms.Button()
        Me.cmdcancelreceived = New System.Windows.Forms.Button()
        Me.cmdsavereceived = New System.Windows.Forms.Button()
        Me.cmdcanceldaftar = New System.Windows.Forms.Button()
        Me.cmdeditdaftar = New System.Windows.Forms.Button()
        Me.cmdcancelstokgudang = New System.Windows.Forms.Button()
        Me.cmdsavestokgudang = New System.Windows.Forms.Button()
        Me.cmdclosekonsinyasi = New System.Windows.Forms.Button()
        Me.cmdcancelkonsinyasi = New System.Windows.Forms.Button()
        Me.cmdsavekonsinyasi = New System.Windows.Forms.Button()
        Me.cmdcancelreturkonsinyasi = New System.Windows.Forms.Button()
        Me.cmdsavereturkonsinyasi = New System.Windows.Forms.Button()
        Me.cmdclosepenjualan = New System.Windows.Forms.Button()
        Me.cmdpendingpenjualan = New System.Windows.Forms.Button()
        Me.cmdcancelpenjualan = New System.Windows.Forms.Button()
        Me.cmdbayarpenjualan = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.cmdcancelsinkronso = New System.Windows.Forms.Button()
        Me.cmdsimpansinkronso = New System.Windows.Forms.Button()
        Me.PanelPenjualan = New System.Windows.Forms.Panel()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtbarcodepenjualan = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.lvlistitempenjualan = New System.Windows.Forms.ListView()
        Me.txtcaripenjualan = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtkembalianpenjualan = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txttunaipenjualan = New System.Windows.Forms.TextBox()
        Me.lblidtransaksipenjualan = New System.Windows.Forms.Label()
        Me.lblitempenjualan = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.DateTimePenjualan = New System.Windows.Forms.DateTimePicker()
        Me.cmbcustomerpenjualan = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtnoorder = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblrupiahpenjualan = New System.Windows.Forms.Label()
        Me.tabelpenjualan = New System.Windows.Forms.DataGridView()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ListView5 = New System.Windows.Forms.ListView()
        Me.ListView6 = New System.Windows.Forms.ListView()
        Me.PanelKonsinyasi = New System.Windows.Forms.Panel()
        Me.TabKonsinyasi = New System.Windows.Forms.TabControl()
        Me.TabPageKonsinyasiMasuk = New System.Windows.Forms.TabPage()
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.lvitemkonsinyasi = New System.Windows.Forms.ListView()
        Me.cmbsupplierkonsinyasi = New System.Windows.Forms.ComboBox()
        Me.txtcarikonsinyasi = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.lblidtransaksikonsinyasi = New System.Windows.Forms.Label()
        Me.lbljeniskonsinyasi = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.cmbsatuankonsinyasi = New System.Windows.Forms.ComboBox()
        Me.txtjumlahkonsinyasi = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.txthargakonsinyasi = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.lblbarangkonsinyasi = New System.Windows.Forms.Label()
        Me.lblkodekonsinyasi = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.lblrupiahkonsinyasi = New System.Windows.Forms.Label()
        Me.txtsupplierkonsinyasi = New System.Windows.Forms.TextBox()
        Me.lblnokm = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.DateTimeKonsinyasiMasuk = New System.Windows.Forms.DateTimePicker()
        Me.tabelitemkonsinyasi = New System.Windows.Forms.DataGridView()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.lblitemkonsinyasi = New System.Windows.Forms.Label()
        Me.TabPageReturKonsinyasi = New System.Windows.Forms.TabPage()
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.lvitemreturkonsinyasi = New System.Windows.Forms.ListView()
        Me.cmbsupplierreturkonsinyasi = New System.Windows.Forms.ComboBox()
        Me.txtcarireturkonsinyasi = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.lblidtransaksireturkonsinyasi = New System.Windows.Forms.Label()
        Me.lbljenisreturkonsinyasi = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.cmbsatuanreturkonsinyasi = New System.Windows.Forms.ComboBox()
        Me.txtjumlahreturkonsinyasi = New System.Windows.Forms.TextBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.txthargareturkonsinyasi = New System.Windows.Forms.TextBox()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.lblbarangreturkonsinyasi = New System.Windows.Forms.Label()
        Me.lblkodereturkonsinyasi = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblrupiahreturkonsinyasi = New System.Windows.Forms.Label()
        Me.txtsupplierreturkonsinyasi = New System.Windows.Forms.TextBox()
        Me.lblnork = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.DateTimeReturKonsinyasi = New System.Windows.Forms.DateTimePicker()
        Me.tabelitemreturkonsinyasi = New System.Windows.Forms.DataGridView()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.lblitemreturkonsinyasi = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.ListView29 = New System.Windows.Forms.ListView()
        Me.ListView30 = New System.Windows.Forms.ListView()
        Me.ListView4 = New System.Windows.Forms.ListView()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PanelPembelian = New System.Windows.Forms.Panel()
        Me.TabPembelian = New System.Windows.Forms.TabControl()
        Me.TabPagePurchaseOrder = New System.Windows.Forms.TabPage()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lvitempo = New System.Windows.Forms.ListView()
        Me.cmbsupplierpo = New System.Windows.Forms.ComboBox()
        Me.txtcaripo = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbldppo = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtkekuranganpo = New System.Windows.Forms.TextBox()
        Me.txtsubtotalpo = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtdppo = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lbljenispo = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cmbsatuanpo = New System.Windows.Forms.ComboBox()
        Me.txtjumlahpo = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txthargapo = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblbarangpo = New System.Windows.Forms.Label()
        Me.lblkodepo = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtsupplierpo = New System.Windows.Forms.TextBox()
        Me.txtketeranganpo = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DateTimeJatuhTempoPO = New System.Windows.Forms.DateTimePicker()
        Me.lblnopo = New System.Windows.Forms.Label()
        Me.lblnohppo = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmbstatuspo = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.DateTimeKirimPO = New System.Windows.Forms.DateTimePicker()
        Me.lblalamatpo = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.tabelitempo = New System.Windows.Forms.DataGridView()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblitempo = New System.Windows.Forms.Label()
        Me.TabPageReceivedOrder = New System.Windows.Forms.TabPage()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lvlistpopenerimaan = New System.Windows.Forms.ListView()
        Me.txtcarisupplier = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbluangmuka = New System.Windows.Forms.Label()
        Me.cbuangmuka = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtdpreceived = New System.Windows.Forms.TextBox()
        Me.lblsubtotal = New System.Windows.Forms.Label()
        Me.cbterima = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblpersen = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbldiskon = New System.Windows.Forms.Label()
        Me.rbpersenreceived = New System.Windows.Forms.RadioButton()
        Me.rbrupiahreceived = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtdiskonreceived = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblbarangditerima = New System.Windows.Forms.Label()
        Me.lblnoporeceived = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.DateTimeReceivedPO = New System.Windows.Forms.DateTimePicker()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblitemreceived = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtnoinvoice = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Lblrupiahreceived = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tabelpenerimaan = New System.Windows.Forms.DataGridView()
        Me.TabPageDaftarPembelian = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.lvdaftarpopembelian = New System.Windows.Forms.ListView()
        Me.txtcaridaftar = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.tabeldaftarpembelian = New System.Windows.Forms.DataGridView()
        Me.TabPageStokGudang = New System.Windows.Forms.TabPage()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.txtcaripostok = New System.Windows.Forms.TextBox()
        Me.lvlistpostok = New System.Windows.Forms.ListView()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtidtransaksistok = New System.Windows.Forms.TextBox()
        Me.lbljenisstok = New System.Windows.Forms.Label()
        Me.lblsupplierstok = New System.Windows.Forms.Label()
        Me.lblnopostok = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.tabelstokgudang = New System.Windows.Forms.DataGridView()
        Me.PanelLaporan = New System.Windows.Forms.Panel()
        Me.KolomLaporan = New System.Windows.Forms.TableLayoutPanel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ListView7 = New System.Windows.Forms.ListView()
        Me.ListView8 = New System.Windows.Forms.ListView()
        Me.PanelLaporanUmum = New System.Windows.Forms.Panel()
        Me.TabLaporanUmum = New System.Windows.Forms.TabControl()
        Me.TabPageLapCustomer = New System.Windows.Forms.TabPage()
        Me.RVCustomer = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.PanelLaporanPembelian = New System.Windows.Forms.Panel()
        Me.TabLaporanPembelian = New System.Windows.Forms.TabControl()
        Me.TabPageLapDaftarPemesanan = New System.Windows.Forms.TabPage()
        Me.DateTimeLapDaftarAkhir = New System.Windows.Forms.DateTimePicker()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.DateTimeLapDaftarAwal = New System.Windows.Forms.DateTimePicker()
        Me.RVDaftarPemesanan = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.PanelLaporanKonsinyasi = New System.Windows.Forms.Panel()
        Me.TabLaporanKonsinyasi = New System.Windows.Forms.TabControl()
        Me.TabPageLapReturKonsinyasi = New System.Windows.Forms.TabPage()
        Me.DateTimeReturKonAkhir = New System.Windows.Forms.DateTimePicker()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.DateTimeReturKonAwal = New System.Windows.Forms.DateTimePicker()
        Me.RVReturKonsinyasi = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.PanelLaporanPenjualan = New System.Windows.Forms.Panel()
        Me.TabLaporanPenjualan = New System.Windows.Forms.TabControl()
        Me.TabPagePenjualanCustomer = New System.Windows.Forms.TabPage()
        Me.DateTimeJualAkhirCust = New System.Windows.Forms.DateTimePicker()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.DateTimeJualAwalCust = New System.Windows.Forms.DateTimePicker()
        Me.cmblapcustomer = New System.Windows.Forms.ComboBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.RVPenjCustomer = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPageItemLaku = New System.Windows.Forms.TabPage()
        Me.DateTimeJualAkhirLaku = New System.Windows.Forms.DateTimePicker()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.DateTimeJualAwalLaku = New System.Windows.Forms.DateTimePicker()
        Me.RVPalingLaku = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.PanelLaporanStockOpname = New System.Windows.Forms.Panel()
        Me.TabLaporanStockOpname = New System.Windows.Forms.TabControl()
        Me.TabPageLapHasilSO = New System.Windows.Forms.TabPage()
        Me.rbhasilsosemua = New System.Windows.Forms.RadioButton()
        Me.rbhasilsoselisih = New System.Windows.Forms.RadioButton()
        Me.cmbnoso = New System.Windows.Forms.ComboBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.RVHasilStockOpname = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.PanelPengaturan = New System.Windows.Forms.Panel()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ListView9 = New System.Windows.Forms.ListView()
        Me.ListView10 = New System.Windows.Forms.ListView()
        Me.PanelProfil = New System.Windows.Forms.Panel()
        Me.txtnohp = New System.Windows.Forms.TextBox()
        Me.ListView11 = New System.Windows.Forms.ListView()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txtalamat = New System.Windows.Forms.TextBox()
        Me.ListView12 = New System.Windows.Forms.ListView()
        Me.txtnamaperusahaan = New System.Windows.Forms.TextBox()
        Me.PanelUmum = New System.Windows.Forms.Panel()
        Me.TabUmum = New System.Windows.Forms.TabControl()
        Me.PanelPengguna = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cbshow = New System.Windows.Forms.CheckBox()
        Me.cmblevel = New System.Windows.Forms.ComboBox()
        Me.txtpassword = New System.Windows.Forms.TextBox()
        Me.txtusername = New System.Windows.Forms.TextBox()
        Me.txtuserid = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.ListView13 = New System.Windows.Forms.ListView()
        Me.ListView14 = New System.Windows.Forms.ListView()
        Me.lbljudul = New System.Windows.Forms.Label()
        Me.PanelPassword = New System.Windows.Forms.Panel()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.cbshowpassword = New System.Windows.Forms.CheckBox()
        Me.txtkonfirmasi = New System.Windows.Forms.TextBox()
        Me.ListView15 = New System.Windows.Forms.ListView()
        Me.txtpasswordbaru = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.ListView16 = New System.Windows.Forms.ListView()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.txtpasswordlama = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.PanelAkses = New System.Windows.Forms.Panel()
        Me.cbstockopname = New System.Windows.Forms.CheckBox()
        Me.cbpengaturan = New System.Windows.Forms.CheckBox()
        Me.cblaporan = New System.Windows.Forms.CheckBox()
        Me.cbpenjualan = New System.Windows.Forms.CheckBox()
        Me.cbpembelian = New System.Windows.Forms.CheckBox()
        Me.cbdataitem = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cbumum = New System.Windows.Forms.CheckBox()
        Me.cbkonsinyasi = New System.Windows.Forms.CheckBox()
        Me.cblaporanstockopname = New System.Windows.Forms.CheckBox()
        Me.cbrestore = New System.Windows.Forms.CheckBox()
        Me.cbinputharga = New System.Windows.Forms.CheckBox()
        Me.cbedititem = New System.Windows.Forms.CheckBox()
        Me.cbitembaru = New System.Windows.Forms.CheckBox()
        Me.cblaporanpenjualan = New System.Windows.Forms.CheckBox()
        Me.cblaporanpembelian = New System.Windows.Forms.CheckBox()
        Me.cblaporanumum = New System.Windows.Forms.CheckBox()
        Me.cbhakakses = New System.Windows.Forms.CheckBox()
        Me.cbubahpassword = New System.Windows.Forms.CheckBox()
        Me.cbuser = New System.Windows.Forms.CheckBox()
        Me.cbprofil = New System.Windows.Forms.CheckBox()
        Me.cmblevelakses = New System.Windows.Forms.ComboBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.ListView17 = New System.Windows.Forms.ListView()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.ListView18 = New System.Windows.Forms.ListView()
        Me.PanelRestore = New System.Windows.Forms.Panel()
        Me.txtfilerestore = New System.Windows.Forms.TextBox()
        Me.ListView21 = New System.Windows.Forms.ListView()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.ListView22 = New System.Windows.Forms.ListView()
        Me.txtfilebackup = New System.Windows.Forms.TextBox()
        Me.ListView19 = New System.Windows.Forms.ListView()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.ListView20 = New System.Windows.Forms.ListView()
        Me.PanelStockOpname = New System.Windows.Forms.Panel()
        Me.TabStockOpname = New System.Windows.Forms.TabControl()
        Me.TabPageFormulirSO = New System.Windows.Forms.TabPage()
        Me.RVFormulirSO = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPageInputSO = New System.Windows.Forms.TabPage()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.txtpetugasso = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.DateTimeInputSO = New System.Windows.Forms.DateTimePicker()
        Me.txtbarcodeinputso = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.txtnoso = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.lvlistiteminputso = New System.Windows.Forms.ListView()
        Me.txtcariinputso = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.tabelinputso = New System.Windows.Forms.DataGridView()
        Me.TabPageSinkronData = New System.Windows.Forms.TabPage()
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.txtnosinkron = New System.Windows.Forms.TextBox()
        Me.cmbselisih = New System.Windows.Forms.ComboBox()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.lvdaftarso = New System.Windows.Forms.ListView()
        Me.lblidtransaksisinkron = New System.Windows.Forms.Label()
        Me.tabelsinkronso = New System.Windows.Forms.DataGridView()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.ListView24 = New System.Windows.Forms.ListView()
        Me.ListView25 = New System.Windows.Forms.ListView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.ListView26 = New System.Windows.Forms.ListView()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.ListView27 = New System.Windows.Forms.ListView()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.ListView28 = New System.Windows.Forms.ListView()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.PanelDataItem.SuspendLayout()
        Me.TabDataItem.SuspendLayout()
        Me.TabPageDaftarItem.SuspendLayout()
        CType(Me.tabeldaftaritem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageMutasiItem.SuspendLayout()
        CType(Me.tabelmutasiitem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageLapSupplier.SuspendLayout()
        Me.TabPageLapMutasiItem.SuspendLayout()
        Me.TabPageLapDaftarItem.SuspendLayout()
        Me.TabPageLapPemesananBarang.SuspendLayout()
        Me.TabPageLapPenerimaanBarang.SuspendLayout()
        Me.TabPageLapMutasiPembelian.SuspendLayout()
        Me.TabPageLapDaftarPenjualan.SuspendLayout()
        Me.TabPageSatuan.SuspendLayout()
        CType(Me.tabelsatuan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageJenisItem.SuspendLayout()
        CType(Me.tabeljenisitem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSupplier.SuspendLayout()
        CType(Me.tabelsupplier, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageStrukBelanja.SuspendLayout()
        Me.TabPageCustomer.SuspendLayout()
        CType(Me.tabelcustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPenjualan.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.tabelpenjualan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelKonsinyasi.SuspendLayout()
        Me.TabKonsinyasi.SuspendLayout()
        Me.TabPageKonsinyasiMasuk.SuspendLayout()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.tabelitemkonsinyasi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageReturKonsinyasi.SuspendLayout()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.tabelitemreturkonsinyasi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPembelian.SuspendLayout()
        Me.TabPembelian.SuspendLayout()
        Me.TabPagePurchaseOrder.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.tabelitempo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageReceivedOrder.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.tabelpenerimaan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageDaftarPembelian.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.tabeldaftarpembelian, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageStokGudang.SuspendLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.tabelstokgudang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelLaporan.SuspendLayout()
        Me.KolomLaporan.SuspendLayout()
        Me.PanelLaporanUmum.SuspendLayout()
        Me.TabLaporanUmum.SuspendLayout()
        Me.TabPageLapCustomer.SuspendLayout()
        Me.PanelLaporanPembelian.SuspendLayout()
        Me.TabLaporanPembelian.SuspendLayout()
        Me.TabPageLapDaftarPemesanan.SuspendLayout()
        Me.PanelLaporanKonsinyasi.SuspendLayout()
        Me.TabLaporanKonsinyasi.SuspendLayout()
        Me.TabPageLapReturKonsinyasi.SuspendLayout()
        Me.PanelLaporanPenjualan.SuspendLayout()
        Me.TabLaporanPenjualan.SuspendLayout()
        Me.TabPagePenjualanCustomer.SuspendLayout()
        Me.TabPageItemLaku.SuspendLayout()
        Me.PanelLaporanStockOpname.SuspendLayout()
        Me.TabLaporanStockOpname.SuspendLayout()
        Me.TabPageLapHasilSO.SuspendLayout()
        Me.PanelPengaturan.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.PanelProfil.SuspendLayout()
        Me.PanelUmum.SuspendLayout()
        Me.TabUmum.SuspendLayout()
        Me.PanelPengguna.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.PanelPassword.SuspendLayout()
        Me.PanelAkses.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.PanelRestore.SuspendLayout()
        Me.PanelStockOpname.SuspendLayout()
        Me.TabStockOpname.SuspendLayout()
        Me.TabPageFormulirSO.SuspendLayout()
        Me.TabPageInputSO.SuspendLayout()
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        CType(Me.tabelinputso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSinkronData.SuspendLayout()
        CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer9.Panel1.SuspendLayout()
        Me.SplitContainer9.Panel2.SuspendLayout()
        Me.SplitContainer9.SuspendLayout()
        CType(Me.tabelsinkronso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.White
        Me.MenuStrip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ViewMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip.Size = New System.Drawing.Size(1034, 24)
        Me.MenuStrip.Stretch = False
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoginToolStripMenuItem, Me.LogoutToolStripMenuItem, Me.ToolStripSeparator3, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(39, 20)
        Me.FileMenu.Text = "&File"
        '
        'LoginToolStripMenuItem
        '
        Me.LoginToolStripMenuItem.Name = "LoginToolStripMenuItem"
        Me.LoginToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.LoginToolStripMenuItem.Text = "Login"
        '
        'LogoutToolStripMenuItem
        '
        Me.LogoutToolStripMenuItem.Name = "LogoutToolStripMenuItem"
        Me.LogoutToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.LogoutToolStripMenuItem.Text = "Logout"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(109, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolBarToolStripMenuItem, Me.StatusBarToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(45, 20)
        Me.ViewMenu.Text = "&View"
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.Checked = True
        Me.ToolBarToolStripMenuItem.CheckOnClick = True
        Me.ToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        Me.ToolBarToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.ToolBarToolStripMenuItem.Text = "&Toolbar"
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.Checked = True
        Me.StatusBarToolStripMenuItem.CheckOnClick = True
        Me.StatusBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        Me.StatusBarToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.StatusBarToolStripMenuItem.Text = "&Status Bar"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(45, 20)
        Me.HelpMenu.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.AboutToolStripMenuItem.Text = "&About POS"
        '
        'ToolStrip
        '
        Me.ToolStrip.BackColor = System.Drawing.Color.White
        Me.ToolStrip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(18, 18)
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDataItem, Me.ToolStripSeparator2, Me.ToolStripPembelian, Me.ToolStripKonsinyasi, Me.ToolStripPenjualan, Me.ToolStripSeparator1, Me.ToolStripStockOpname, Me.ToolStripLaporan, Me.ToolStripPengaturan, Me.ToolStripExit})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip.Size = New System.Drawing.Size(1034, 54)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'ToolStripDataItem
        '
        Me.ToolStripDataItem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDataItem.Image = My.Resources.Resources.add_database
        Me.ToolStripDataItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDataItem.ImageTransparentColor = System.Drawing.Color.PowderBlue
        Me.ToolStripDataItem.Margin = New System.Windows.Forms.Padding(5, 1, 3, 1)
        Me.ToolStripDataItem.Name = "ToolStripDataItem"
        Me.ToolStripDataItem.Size = New System.Drawing.Size(67, 52)
        Me.ToolStripDataItem.Text = "Data Item"
        Me.ToolStripDataItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripDataItem.ToolTipText = "Data Item"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 54)
        '
        'ToolStripPembelian
        '
        Me.ToolStripPembelian.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripPembelian.Image = My.Resources.Resources.shopping_cart2
        Me.ToolStripPembelian.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripPembelian.ImageTransparentColor = System.Drawing.Color.PowderBlue
        Me.ToolStripPembelian.Margin = New System.Windows.Forms.Padding(1, 1, 3, 1)
        Me.ToolStripPembelian.Name = "ToolStripPembelian"
        Me.ToolStripPembelian.Size = New System.Drawing.Size(72, 52)
        Me.ToolStripPembelian.Text = "Pembelian"
        Me.ToolStripPembelian.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripPembelian.ToolTipText = "Pembelian"
        '
        'ToolStripKonsinyasi
        '
        Me.ToolStripKonsinyasi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripKonsinyasi.Image = My.Resources.Resources.procurement2
        Me.ToolStripKonsinyasi.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripKonsinyasi.ImageTransparentColor = System.Drawing.Color.PowderBlue
        Me.ToolStripKonsinyasi.Margin = New System.Windows.Forms.Padding(1, 1, 3, 1)
        Me.ToolStripKonsinyasi.Name = "ToolStripKonsinyasi"
        Me.ToolStripKonsinyasi.Size = New System.Drawing.Size(75, 52)
        Me.ToolStripKonsinyasi.Text = "Konsinyasi"
        Me.ToolStripKonsinyasi.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripKonsinyasi.ToolTipText = "Penjualan"
        '
        'ToolStripPenjualan
        '
        Me.ToolStripPenjualan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripPenjualan.Image = My.Resources.Resources.point_of_sale2
        Me.ToolStripPenjualan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripPenjualan.ImageTransparentColor = System.Drawing.Color.PowderBlue
        Me.ToolStripPenjualan.Margin = New System.Windows.Forms.Padding(1, 1, 3, 1)
        Me.ToolStripPenjualan.Name = "ToolStripPenjualan"
        Me.ToolStripPenjualan.Size = New System.Drawing.Size(68, 52)
        Me.ToolStripPenjualan.Text = "Penjualan"
        Me.ToolStripPenjualan.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripPenjualan.ToolTipText = "Penjualan"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 54)
        '
        'ToolStripStockOpname
        '
        Me.ToolStripStockOpname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStockOpname.Image = My.Resources.Resources.testing2
        Me.ToolStripStockOpname.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripStockOpname.ImageTransparentColor = System.Drawing.Color.PowderBlue
        Me.ToolStripStockOpname.Margin = New System.Windows.Forms.Padding(1, 1, 3, 1)
        Me.ToolStripStockOpname.Name = "ToolStripStockOpname"
        Me.ToolStripStockOpname.Size = New System.Drawing.Size(98, 52)
        Me.ToolStripStockOpname.Text = "Stock Opname"
        Me.ToolStripStockOpname.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripStockOpname.ToolTipText = "Pembelian"
        '
        'ToolStripLaporan
        '
        Me.ToolStripLaporan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLaporan.Image = My.Resources.Resources.laporan
        Me.ToolStripLaporan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripLaporan.ImageTransparentColor = System.Drawing.Color.PowderBlue
        Me.ToolStripLaporan.Margin = New System.Windows.Forms.Padding(1, 1, 3, 1)
        Me.ToolStripLaporan.Name = "ToolStripLaporan"
        Me.ToolStripLaporan.Size = New System.Drawing.Size(57, 52)
        Me.ToolStripLaporan.Text = "Laporan"
        Me.ToolStripLaporan.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripLaporan.ToolTipText = "Laporan"
        '
        'ToolStripPengaturan
        '
        Me.ToolStripPengaturan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripPengaturan.Image = My.Resources.Resources.settings_1_
        Me.ToolStripPengaturan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripPengaturan.ImageTransparentColor = System.Drawing.Color.PowderBlue
        Me.ToolStripPengaturan.Margin = New System.Windows.Forms.Padding(1, 1, 3, 1)
        Me.ToolStripPengaturan.Name = "ToolStripPengaturan"
        Me.ToolStripPengaturan.Size = New System.Drawing.Size(77, 52)
        Me.ToolStripPengaturan.Text = "Pengaturan"
        Me.ToolStripPengaturan.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripPengaturan.ToolTipText = "Pengaturan"
        '
        'ToolStripExit
        '
        Me.ToolStripExit.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripExit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripExit.Image = My.Resources.Resources.logout2
        Me.ToolStripExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripExit.ImageTransparentColor = System.Drawing.Color.PowderBlue
        Me.ToolStripExit.Margin = New System.Windows.Forms.Padding(1, 1, 15, 1)
        Me.ToolStripExit.Name = "ToolStripExit"
        Me.ToolStripExit.Size = New System.Drawing.Size(36, 52)
        Me.ToolStripExit.Text = "Exit"
        Me.ToolStripExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripExit.ToolTipText = "Exit"
        '
        'StatusStrip
        '
        Me.StatusStrip.BackColor = System.Drawing.Color.White
        Me.StatusStrip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.STLabel1, Me.STLabel2, Me.STLabel3, Me.STLabel4, Me.STLabel5, Me.STLabel6, Me.STLabel7, Me.STLabel8, Me.STLabel9, Me.STLabel10, Me.STProgressBar})
        Me.StatusStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.StatusStrip.Location = New System.Drawing.Point(0, 518)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip.Size = New System.Drawing.Size(1034, 22)
        Me.StatusStrip.Stretch = False
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'STLabel1
        '
        Me.STLabel1.Name = "STLabel1"
        Me.STLabel1.Size = New System.Drawing.Size(50, 17)
        Me.STLabel1.Text = "KODE : "
        '
        'STLabel2
        '
        Me.STLabel2.Name = "STLabel2"
        Me.STLabel2.Size = New System.Drawing.Size(0, 17)
        '
        'STLabel3
        '
        Me.STLabel3.Name = "STLabel3"
        Me.STLabel3.Size = New System.Drawing.Size(47, 17)
        Me.STLabel3.Text = "NAMA : "
        '
        'STLabel4
        '
        Me.STLabel4.Name = "STLabel4"
        Me.STLabel4.Size = New System.Drawing.Size(0, 17)
        '
        'STLabel5
        '
        Me.STLabel5.Name = "STLabel5"
        Me.STLabel5.Size = New System.Drawing.Size(53, 17)
        Me.STLabel5.Text = "LEVEL : "
        '
        'STLabel6
        '
        Me.STLabel6.Name = "STLabel6"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub

End Class
