''' <summary>
''' Exercises the report tabs of the main menu against rows seeded straight into the database. It
''' reads back what each report viewer shows rather than the stored rows. Each test logs in, opens a
''' report group with its button and enters a tab through Buka so the tab's Enter handler runs. It
''' then sets filters, prints, and reads one column of a named data set back through Kolom. Together
''' the tests pin each report's rules: date ranges include both end days, pending sales lines are
''' left out, combo boxes fill in a fixed order, and printing without a required choice is refused
''' with a message.
''' </summary>
Public Class LaporanTest
    ''' <summary>Picks the tab as the user clicks it and moves the focus into it, so its Enter runs.</summary>
    Private Sub Buka(tab As TabPage)
        ' Setting SelectedTab on the parent control switches pages the way a click would.
        DirectCast(tab.Parent, TabControl).SelectedTab = tab
        ' Focus moves to the first tab-stop control inside the page, nested controls included, so
        ' the page's Enter event fires and its data loads.
        tab.SelectNextControl(Nothing, True, True, True, True)
        ' Pending window messages are processed so the handlers triggered by the switch finish
        ' before the test goes on.
        Application.DoEvents()
    End Sub

    ''' <summary>One column of a data set's rows as the report viewer shows them.</summary>
    Private Function Kolom(viewer As Control, dataSet As String, nama As String) As String()
        ' The viewer's text is split into lines. Lines are skipped up to the one equal to the data
        ' set's name, and the tab-separated lines right after it are kept. The first kept line is
        ' the header and the rest are rows.
        Dim baris = viewer.Text.Replace(vbCr, "").Split(vbLf).SkipWhile(Function(b) b <> dataSet).Skip(1).TakeWhile(Function(b) b.Contains(vbTab)).ToList()
        ' If the data set's name is missing or has no rows under it, the test fails here instead
        ' of returning an empty column.
        Assert.NotEmpty(baris)
        ' If the column name is not in the header, the index is -1 and the lookup below throws.
        Dim i = Array.IndexOf(baris(0).Split(vbTab), nama)
        ' The header line is skipped, and each row gives the field at the header's index.
        Return baris.Skip(1).Select(Function(b) b.Split(vbTab)(i)).ToArray()
    End Function

    Private Sub BukaLaporan()
        Masuk()
        Layar.FormMenuUtama.ToolStripLaporan.PerformClick()
    End Sub

    <Fact>
    Public Sub LaporanUmumMenampilkanItemMutasiSupplierCustomer()
        Jalankan(
            Sub()
                ' These two items supply the names that the mutation report lists next to its
                ' movements.
                Perintah("INSERT INTO Tb_ListItem (KodeItem, NamaItem) VALUES ('BRG001', 'Sabun'), ('BRG002', 'Sikat')")
                ' There is one movement on each side of each end of January, so the filter below
                ' must include 2024/01/01 and 2024/01/31 and leave out the days just outside.
                Perintah("INSERT INTO Tb_MutasiItem (Tanggal, KodeItem, IdTransaksi) VALUES ('2023/12/31', 'BRG001', 'T0'), ('2024/01/01', 'BRG001', 'T1'), ('2024/01/31', 'BRG002', 'T2'), ('2024/02/01', 'BRG002', 'T3')")
                Perintah("INSERT INTO Tb_Supplier VALUES ('SUP001', 'Sumber Jaya', 'Jl. A', '0811')")
                Perintah("INSERT INTO Tb_Customer VALUES ('CST001', 'Budi', 'Jl. B', '0812')")
                BukaLaporan()
                Dim menu = Layar.FormMenuUtama
                menu.cmdlapumum.PerformClick()

                Buka(menu.TabPageLapDaftarItem)
                Assert.Equal({"BRG001", "BRG002"}, Kolom(menu.RVDaftarItem, "DataSet_DaftarItem", "KodeItem"))

                Buka(menu.TabPageLapMutasiItem)
                menu.DateTimeLapMutasiAwal.Value = New Date(2024, 1, 1)
                menu.DateTimeLapMutasiAkhir.Value = New Date(2024, 1, 31)
                menu.cmdsearchlapmutasi.PerformClick()
                ' Only the January movements T1 and T2 show, which means both end dates of the
                ' range count.
                Assert.Equal({"T1", "T2"}, Kolom(menu.RVMutasiItem, "DataSet_MutasiItem", "IdTransaksi"))
                ' The mutation viewer also carries the item data set, so each movement can show
                ' its item's name.
                Assert.Equal({"Sabun", "Sikat"}, Kolom(menu.RVMutasiItem, "DataSet_DaftarItem", "NamaItem"))

                Buka(menu.TabPageLapSupplier)
                Assert.Equal({"Sumber Jaya"}, Kolom(menu.RVSupplier, "DataSet_Supplier", "NamaSupplier"))

                Buka(menu.TabPageLapCustomer)
                Assert.Equal({"Budi"}, Kolom(menu.RVCustomer, "DataSet_Customer", "NamaCustomer"))
            End Sub)
    End Sub

    <Fact>
    Public Sub LaporanPembelianMenyaringPOPenerimaanDanSupplier()
        Jalankan(
            Sub()
                Perintah("INSERT INTO Tb_Supplier VALUES ('SUP001', 'Sumber Jaya', '', ''), ('SUP002', 'Maju', '', '')")
                ' PO001 has two lines in January and PO002 has one line in March. Each line is its
                ' own row.
                Perintah("INSERT INTO Tb_PurchaseOrder (NoPO, Tanggal, KodeItem, Supplier) VALUES ('PO001', '2024/01/10', 'BRG001', 'Sumber Jaya'), ('PO001', '2024/01/10', 'BRG002', 'Sumber Jaya'), ('PO002', '2024/03/01', 'BRG003', 'Maju')")
                ' PO001 is received twice, on different days, and PO002 is received on the same
                ' day as PO001's first receipt. The receipt report must filter by both PO and
                ' date.
                Perintah("INSERT INTO Tb_Pembelian (NoPO, NoInvoice, Tanggal, Supplier) VALUES ('PO001', 'INV1', '2024/01/15', 'Sumber Jaya'), ('PO001', 'INV2', '2024/01/20', 'Sumber Jaya'), ('PO002', 'INV3', '2024/01/15', 'Maju')")
                BukaLaporan()
                Dim menu = Layar.FormMenuUtama
                menu.cmdlappembelian.PerformClick()

                Buka(menu.TabPageLapPemesananBarang)
                ' The PO list holds each number once, newest first.
                Assert.Equal({"PO002", "PO001"}, menu.cmblapnopo.Items.Cast(Of String)())
                menu.cmblapnopo.SelectedItem = "PO001"
                menu.cmdprintpo.PerformClick()
                Assert.Equal({"BRG001", "BRG002"}, Kolom(menu.RVPemesananBarang, "DataSet_PurchaseOrder", "KodeItem"))
                ' The purchase order report also fills a profile data set, which is where the
                ' store's name and address come from.
                Assert.Equal({"Nama Toko"}, Kolom(menu.RVPemesananBarang, "DataSet_Profil", "NamaPerusahaan"))
                Assert.Equal({"Alamat Toko"}, Kolom(menu.RVPemesananBarang, "DataSet_Profil", "Alamat"))

                Buka(menu.TabPageLapDaftarPemesanan)
                menu.DateTimeLapDaftarAwal.Value = New Date(2024, 1, 1)
                menu.DateTimeLapDaftarAkhir.Value = New Date(2024, 1, 31)
                menu.cmdprintdaftarpemesanan.PerformClick()
                ' PO001 appears once per line in January. PO002 is outside the range because it is
                ' dated in March.
                Assert.Equal({"PO001", "PO001"}, Kolom(menu.RVDaftarPemesanan, "DataSet_PurchaseOrder", "NoPO"))

                ' only the receipts of the chosen PO on the chosen day
                Buka(menu.TabPageLapPenerimaanBarang)
                menu.cmblapnoporeceived.SelectedItem = "PO001"
                menu.DateTimeLapReceived.Value = New Date(2024, 1, 15)
                menu.cmdprintporeceived.PerformClick()
                ' INV1 is the only receipt that matches both the PO and the day. INV2 is on
                ' another day and INV3 belongs to PO002.
                Assert.Equal({"INV1"}, Kolom(menu.RVPenerimaanBarang, "DataSet_PenerimaanBarang", "NoInvoice"))
                ' The receipt report also lists every line of the chosen PO, whatever was
                ' received.
                Assert.Equal({"BRG001", "BRG002"}, Kolom(menu.RVPenerimaanBarang, "DataSet_PurchaseOrder", "KodeItem"))

                Buka(menu.TabPageLapMutasiPembelian)
                ' Suppliers appear in the order they were inserted.
                Assert.Equal({"Sumber Jaya", "Maju"}, menu.cmblapsupplier.Items.Cast(Of String)())
                menu.cmblapsupplier.SelectedItem = "Sumber Jaya"
                menu.cmdprintmutasipembelian.PerformClick()
                ' Both receipts of the chosen supplier show, across all their dates.
                Assert.Equal({"INV1", "INV2"}, Kolom(menu.RVMutasiPembelian, "DataSet_Pembelian", "NoInvoice"))
            End Sub)
    End Sub

    <Fact>
    Public Sub LaporanReturKonsinyasiMenurutTanggal()
        Jalankan(
            Sub()
                ' Four returns sit on and around the edges of January, to test a date range that
                ' includes both of its ends.
                Perintah("INSERT INTO Tb_ReturKonsinyasi (NoRetur, Tanggal) VALUES ('R0', '2023/12/31'), ('R1', '2024/01/01'), ('R2', '2024/01/31'), ('R3', '2024/02/01')")
                BukaLaporan()
                Dim menu = Layar.FormMenuUtama
                menu.cmdlapkonsinyasi.PerformClick()
                Buka(menu.TabPageLapReturKonsinyasi)
                menu.DateTimeReturKonAwal.Value = New Date(2024, 1, 1)
                menu.DateTimeReturKonAkhir.Value = New Date(2024, 1, 31)
                menu.cmdprintreturkonsinyasi.PerformClick()
                Assert.Equal({"R1", "R2"}, Kolom(menu.RVReturKonsinyasi, "DataSet_ReturKonsinyasi", "NoRetur"))
            End Sub)
    End Sub

    <Fact>
    Public Sub LaporanPenjualanTanpaPending()
        Jalankan(
            Sub()
                Perintah("INSERT INTO Tb_Customer VALUES ('CST001', 'Budi', '', '')")
                ' ORD1 mixes a paid line with a pending line, ORD3 falls in February and ORD4 is
                ' only pending. Each filter below drops a different subset of these.
                Perintah("INSERT INTO Tb_Penjualan (NoOrder, Tanggal, KodeItem, Status, Customer) VALUES ('ORD1', '2024/01/10', 'BRG001', 'BAYAR', 'Umum'), ('ORD1', '2024/01/10', 'BRG002', 'PENDING', 'Umum'), ('ORD2', '2024/01/20', 'BRG001', 'BAYAR', 'Budi'), ('ORD3', '2024/02/05', 'BRG002', 'BAYAR', 'Budi'), ('ORD4', '2024/01/25', 'BRG002', 'PENDING', 'Budi')")
                BukaLaporan()
                Dim menu = Layar.FormMenuUtama
                menu.cmdlappenjualan.PerformClick()

                Buka(menu.TabPageLapDaftarPenjualan)
                menu.DateTimeJualAwal.Value = New Date(2024, 1, 1)
                menu.DateTimeJualAkhir.Value = New Date(2024, 1, 31)
                menu.cmdcarilapdaftarjual.PerformClick()
                ' ORD1 appears for its paid line only, and ORD4 is left out because it is pending.
                ' Each order shows once here because each has a single paid line in range.
                Assert.Equal({"ORD1", "ORD2"}, Kolom(menu.RVPenjualanBarang, "DataSet_Penjualan", "NoOrder"))

                Buka(menu.TabPageStrukBelanja)
                ' The receipt order list includes pending orders, newest first: ORD4, ORD3, ORD2,
                ' ORD1.
                Assert.Equal({"ORD4", "ORD3", "ORD2", "ORD1"}, menu.cmbnoorder.Items.Cast(Of String)())
                menu.cmbnoorder.SelectedItem = "ORD1"
                menu.cmdprintstrukbelanja.PerformClick()
                ' The printed receipt for ORD1 leaves out its pending BRG002 line.
                Assert.Equal({"BRG001"}, Kolom(menu.RVLapStrukBelanja, "DataSet_Penjualan", "KodeItem"))
                Assert.Equal({"Nama Toko"}, Kolom(menu.RVLapStrukBelanja, "DataSet_Profil", "NamaPerusahaan"))

                Buka(menu.TabPagePenjualanCustomer)
                ' The customer list starts with the walk-in entry Umum, followed by the customer
                ' table.
                Assert.Equal({"Umum", "Budi"}, menu.cmblapcustomer.Items.Cast(Of String)())
                menu.cmblapcustomer.SelectedItem = "Budi"
                menu.DateTimeJualAwalCust.Value = New Date(2024, 1, 1)
                menu.DateTimeJualAkhirCust.Value = New Date(2024, 1, 31)
                menu.cmdprintpenjcustomer.PerformClick()
                ' For the chosen customer in January, ORD2 is the only paid order. ORD4 is pending
                ' and ORD3 is in February.
                Assert.Equal({"ORD2"}, Kolom(menu.RVPenjCustomer, "DataSet_Penjualan", "NoOrder"))

                Buka(menu.TabPageItemLaku)
                menu.DateTimeJualAwalLaku.Value = New Date(2024, 1, 1)
                ' The range runs to 2024/02/29, so ORD3 is included alongside the two January
                ' orders.
                menu.DateTimeJualAkhirLaku.Value = New Date(2024, 2, 29)
                menu.cmdprintpalinglaku.PerformClick()
                Assert.Equal({"ORD1", "ORD2", "ORD3"}, Kolom(menu.RVPalingLaku, "DataSet_Penjualan", "NoOrder"))
            End Sub)
    End Sub

    <Fact>
    Public Sub LaporanStockOpnameSemuaAtauSelisih()
        Jalankan(
            Sub()
                ' SO001 has one line with no difference, one above zero and one below. SO002
                ' exists to test the number list and the filter by number.
                Perintah("INSERT INTO Tb_StockOpname (NoSO, KodeItem, Selisih) VALUES ('SO001', 'BRG001', 0), ('SO001', 'BRG002', 2), ('SO001', 'BRG003', -1), ('SO002', 'BRG004', 5)")
                BukaLaporan()
                Dim menu = Layar.FormMenuUtama
                menu.cmdlapso.PerformClick()
                Buka(menu.TabPageLapHasilSO)
                ' Stock opname numbers are listed newest first.
                Assert.Equal({"SO002", "SO001"}, menu.cmbnoso.Items.Cast(Of String)())
                menu.cmbnoso.SelectedItem = "SO001"
                menu.cmdprinthasilso.PerformClick()
                ' With the default choice, every line of SO001 is printed, including BRG001 with a
                ' difference of 0.
                Assert.Equal({"BRG001", "BRG002", "BRG003"}, Kolom(menu.RVHasilStockOpname, "DataSet_StockOpname", "KodeItem"))

                menu.rbhasilsoselisih.Checked = True
                menu.cmdprinthasilso.PerformClick()
                ' With the difference option, only lines whose Selisih is not 0 are printed: +2
                ' and -1.
                Assert.Equal({"BRG002", "BRG003"}, Kolom(menu.RVHasilStockOpname, "DataSet_StockOpname", "KodeItem"))
            End Sub)
    End Sub

    <Fact>
    Public Sub FormulirSOHanyaBarangYangDijual()
        Jalankan(
            Sub()
                ' Only BRG001 is both a stocked good and marked for sale. The other two rows each
                ' fail one of these conditions.
                Perintah("INSERT INTO Tb_ListItem (KodeItem, TipeItem, StatusItem) VALUES ('BRG001', 'Barang', 'Dijual'), ('BRG002', 'Barang', 'Tidak dijual'), ('JSA001', 'Jasa', 'Dijual')")
                Masuk()
                Dim menu = Layar.FormMenuUtama
                menu.ToolStripStockOpname.PerformClick()
                Buka(menu.TabPageFormulirSO)
                ' The stock opname form lists only the item of type Barang whose status is Dijual.
                Assert.Equal({"BRG001"}, Kolom(menu.RVFormulirSO, "DataSet_DaftarItem", "KodeItem"))
            End Sub)
    End Sub

    <Fact>
    Public Sub LaporanTanpaPilihanDitolak()
        Jalankan(
            Sub()
                BukaLaporan()
                Dim menu = Layar.FormMenuUtama
                Dim tolak =
                    Sub(tab As TabPage, cetak As Button, viewer As Control, pesanan As String)
                        Buka(tab)
                        Pesan.Clear()
                        cetak.PerformClick()
                        Assert.Equal({pesanan}, Pesan)
                        Assert.Equal("", viewer.Text)
                    End Sub
                ' Each report group is opened before its tabs are used, since the tabs checked
                ' below belong to that group.
                menu.cmdlappembelian.PerformClick()
                tolak(menu.TabPageLapPemesananBarang, menu.cmdprintpo, menu.RVPemesananBarang, "Silahkan pilih No PO terlebih dahulu")
                tolak(menu.TabPageLapPenerimaanBarang, menu.cmdprintporeceived, menu.RVPenerimaanBarang, "Silahkan pilih No PO terlebih dahulu")
                tolak(menu.TabPageLapMutasiPembelian, menu.cmdprintmutasipembelian, menu.RVMutasiPembelian, "Silahkan pilih supplier terlebih dahulu")
                menu.cmdlappenjualan.PerformClick()
                tolak(menu.TabPageStrukBelanja, menu.cmdprintstrukbelanja, menu.RVLapStrukBelanja, "Silahkan pilih No Order terlebih dahulu")
                tolak(menu.TabPagePenjualanCustomer, menu.cmdprintpenjcustomer, menu.RVPenjCustomer, "Silahkan pilih customer terlebih dahulu")
                menu.cmdlapso.PerformClick()
                tolak(menu.TabPageLapHasilSO, menu.cmdprinthasilso, menu.RVHasilStockOpname, "Silahkan pilih No SO terlebih dahulu")
            End Sub)
    End Sub
End Class
