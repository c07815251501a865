''' <summary>
''' Covers the purchasing screen end to end. The flow runs from creating a purchase order with a
''' down payment, through finding it to edit or cancel it and receiving goods against it, to
''' cancelling a receipt from the purchase list and moving received goods into stock. IsiPO seeds a
''' two-line order that stores a down payment of 5000 on each line. The screen shows the order's
''' down payment as the sum of its lines, and saving splits a typed total evenly back over the
''' lines. Each test drives the form and then checks the last message shown and the rows written,
''' read through Nilai.
''' </summary>
Public Class PembelianTest
    ''' <summary>PO24050001 for Sumber Jaya with a down payment of 5000 per line: Kopi Bubuk 10 x 5000, Kopi Lama 5 x 2000.</summary>
    Private Sub IsiPO()
        IsiBarang()
        ' The values are given by position and follow the column order of Tb_PurchaseOrder. The
        ' twelfth value is the down payment stored per line, and the last is the received count,
        ' which starts at 0.
        Perintah("INSERT INTO Tb_PurchaseOrder VALUES
            ('PO24050001', '2024/05/02', 'ID240001', 'Kopi Bubuk', 'Sumber Jaya', 'Jl. Mawar 1', '0811', 'Makanan', 'Pcs', 5000, 10, 5000, 50000, '', '2024/05/30', 'DOWNPAYMENT', 'admin', 0),
            ('PO24050001', '2024/05/02', 'ID240003', 'Kopi Lama', 'Sumber Jaya', 'Jl. Mawar 1', '0811', 'Makanan', 'Pcs', 2000, 5, 5000, 10000, '', '2024/05/30', 'DOWNPAYMENT', 'admin', 0)")
    End Sub

    <Fact>
    Public Sub PurchaseOrderMenyimpanBarisDanUangMukaPerBaris()
        Jalankan(
            Sub()
                IsiBarang()
                Masuk()
                Dim m = Layar.FormMenuUtama
                m.ToolStripPembelian.PerformClick()
                Dim nopo = "PO" & Format(Now, "yyMM") & "0001"
                Assert.Equal(nopo, m.lblnopo.Text)
                m.cmbsupplierpo.SelectedItem = "Sumber Jaya"
                m.cmbstatuspo.SelectedItem = "DOWNPAYMENT"
                ' Choosing DOWNPAYMENT as the status is what enables the down payment box.
                Assert.True(m.txtdppo.Enabled)
                ' Each tuple holds a list index, a price and a count: the first and third items of
                ' the list, at 5000 x 10 and 2000 x 5.
                For Each baris In {(0, "5000", "10"), (2, "2000", "5")}
                    KlikItem(m.lvitempo, baris.Item1)
                    m.txthargapo.Text = baris.Item2
                    m.txtjumlahpo.Text = baris.Item3
                    m.cmbsatuanpo.SelectedItem = "Pcs"
                    m.cmdinsertpo.PerformClick()
                Next
                ' 50000 + 10000 = 60000.
                Assert.Equal("Rp 60000", m.txtsubtotalpo.Text)
                m.txtdppo.Text = "20000"
                ' The amount still owed is the subtotal less the down payment: 60000 - 20000 =
                ' 40000.
                Assert.Equal("Rp 40000", m.txtkekuranganpo.Text)
                m.cmdsavepo.PerformClick()
                Assert.Equal("Transaksi Telah Berhasil Disimpan", PesanTerakhir())
                ' The down payment of 20000 is stored as 10000.0 on each of the two lines. Each
                ' line is saved with Diterima 0, and the supplier's address is copied in from the
                ' supplier.
                Assert.Equal("ID240001 10 50000 10000.0 DOWNPAYMENT 0|ID240003 5 10000 10000.0 DOWNPAYMENT 0|Jl. Mawar 1", Nilai("SELECT group_concat(KodeItem || ' ' || Jumlah || ' ' || SubTotal || ' ' || UangMuka || ' ' || Status || ' ' || Diterima, '|') || '|' || max(Alamat) FROM Tb_PurchaseOrder WHERE NoPO = '" & nopo & "'"))
                ' After saving, the form moves on to the next number of the month.
                Assert.Equal("PO" & Format(Now, "yyMM") & "0002", m.lblnopo.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CariPOEditDanBatalPO()
        Jalankan(
            Sub()
                IsiPO()
                Masuk()
                Dim m = Layar.FormMenuUtama
                m.ToolStripPembelian.PerformClick()
                m.cmdsearchpo.PerformClick()
                KlikItem(Layar.FormListPO.lvlistpo, 0)
                ' Picking a PO from the search list closes that list.
                Assert.False(Application.OpenForms.OfType(Of FormListPO).Any())
                Assert.Equal("PO24050001", m.lblnopo.Text)
                Assert.Equal(2, m.tabelitempo.Rows.Count)
                ' the order's down payment is shown: 5000 per line for two lines
                Assert.Equal("10000", m.txtdppo.Text)
                ' Opening an existing order turns the save button into the cancel-order button.
                Assert.Equal("Batal PO", m.cmdsavepo.Text)

                KetikSel(m.tabelitempo, "Jumlah", 0, "12")
                Assert.Equal("Rp 70000", m.txtsubtotalpo.Text)
                ' a price that is not a number is refused in its cell alone: the lines stay
                KetikSel(m.tabelitempo, "Harga", 1, "2.500")
                Assert.Equal("Nilai yang diinput harus angka!", PesanTerakhir())
                Assert.Equal({"5000", "2000"}, Kolom(m.tabelitempo, "Harga"))
                Assert.Equal("Rp 70000", m.txtsubtotalpo.Text)
                m.txtdppo.Text = "30000"
                m.cmdeditpo.PerformClick()
                Assert.Equal("Transaksi Telah Berhasil Diedit", PesanTerakhir())
                ' The new down payment of 30000 is split as 15000.0 on each line, while the edited
                ' count and subtotal are stored as typed.
                Assert.Equal("12 60000 15000.0|5 10000 15000.0", Nilai("SELECT group_concat(Jumlah || ' ' || SubTotal || ' ' || UangMuka, '|') FROM Tb_PurchaseOrder WHERE NoPO = 'PO24050001'"))

                m.cmdsearchpo.PerformClick()
                KlikItem(Layar.FormListPO.lvlistpo, 0)
                ' Reopening the order shows the sum of the per-line values again: 15000 x 2 =
                ' 30000.
                Assert.Equal("30000", m.txtdppo.Text)
                m.cmdsavepo.PerformClick()
                ' Cancelling asks for confirmation, naming the order number, before it marks the
                ' rows.
                Assert.Contains("Apakah anda yakin ingin batal PO PO24050001 ?", Pesan)
                Assert.Equal("Data Berhasil dibatalkan", PesanTerakhir())
                ' Every row of the order is set to CANCEL. The rows are kept, not deleted.
                Assert.Equal("CANCEL", Nilai("SELECT group_concat(DISTINCT Status) FROM Tb_PurchaseOrder"))
            End Sub)
    End Sub

    <Fact>
    Public Sub PenerimaanBarangMenghitungTotalBayarDanStatusPO()
        Jalankan(
            Sub()
                IsiPO()
                Masuk()
                Dim m = Layar.FormMenuUtama
                m.ToolStripPembelian.PerformClick()
                BukaTab(m.TabPageReceivedOrder)
                KlikItem(m.lvlistpopenerimaan, 0)
                ' The check is true when the displayed total bayar equals the given amount with
                ' culture group separators. The label text is passed as the failure message.
                Dim bayar = Function(nilai As Integer) nilai.ToString("N0") = m.Lblrupiahreceived.Text

                ' TOTAL BAYAR is the subtotal less the discount (rupiah or percent) less the down payment, whichever is changed
                m.tabelpenerimaan.Rows(0).Cells("Diterima").Value = "4"
                ' 4 received x 5000 = 20000.
                Assert.True(bayar(20000), m.Lblrupiahreceived.Text)
                m.rbpersenreceived.Checked = True
                m.txtdiskonreceived.Text = "10"
                ' A 10 percent discount: 20000 - 2000 = 18000.
                Assert.True(bayar(18000), m.Lblrupiahreceived.Text)
                m.cbuangmuka.Checked = True
                ' Ticking the down payment brings in the PO's total of 5000 per line x 2 = 10000,
                ' and the total bayar becomes 18000 - 10000 = 8000.
                Assert.Equal("10000", m.txtdpreceived.Text)
                Assert.True(bayar(8000), m.Lblrupiahreceived.Text)
                ' a count that is not a number is refused in its cell alone, which stays empty
                KetikSel(m.tabelpenerimaan, "Diterima", 1, "lima")
                Assert.Equal("Nilai yang diinput harus angka!", PesanTerakhir())
                Assert.Equal({"4", Nothing}, m.tabelpenerimaan.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Diterima").Value))
                Assert.True(bayar(8000), m.Lblrupiahreceived.Text)
                m.tabelpenerimaan.Rows(1).Cells("Diterima").Value = "5"
                ' The subtotal is now 20000 + 5 x 2000 = 30000, less 10 percent, less 10000 of
                ' down payment: 30000 - 3000 - 10000 = 17000.
                Assert.True(bayar(17000), m.Lblrupiahreceived.Text)
                m.rbrupiahreceived.Checked = True
                ' In rupiah mode the same 10 is taken as 10 rupiah: 30000 - 10 - 10000 = 19990.
                Assert.True(bayar(19990), m.Lblrupiahreceived.Text)
                m.rbpersenreceived.Checked = True
                Assert.True(bayar(17000), m.Lblrupiahreceived.Text)

                m.txtnoinvoice.Text = "INV-01"
                m.cmdsavereceived.PerformClick()
                Assert.Equal("Transaksi telah berhasil disimpan", PesanTerakhir())
                ' Both the discount of 3000 and the down payment of 10000 are halved across the
                ' two lines, giving 1500.0 and 5000.0 each.
                Assert.Equal("4 20000 1500.0 5000.0 GUDANG|5 10000 1500.0 5000.0 GUDANG", Nilai("SELECT group_concat(Jumlah || ' ' || SubTotal || ' ' || Diskon || ' ' || UangMuka || ' ' || Status, '|') FROM Tb_Pembelian WHERE NoInvoice = 'INV-01'"))
                ' A partial receipt marks each PO line Kirim Sebagian and stores how many have
                ' arrived so far.
                Assert.Equal("Kirim Sebagian 4|Kirim Sebagian 5", Nilai("SELECT group_concat(Status || ' ' || Diterima, '|') FROM Tb_PurchaseOrder"))

                ' the rest arrives: all received makes the PO PAID and it leaves the list
                KlikItem(m.lvlistpopenerimaan, 0)
                m.tabelpenerimaan.Rows(0).Cells("Diterima").Value = "6"
                m.tabelpenerimaan.Rows(1).Cells("Diterima").Value = "0"
                m.txtnoinvoice.Text = "INV-02"
                m.cbterima.Checked = True
                m.cmdsavereceived.PerformClick()
                ' With cbterima ticked and every count reached, each line becomes PAID with its
                ' total received.
                Assert.Equal("PAID 10|PAID 5", Nilai("SELECT group_concat(Status || ' ' || Diterima, '|') FROM Tb_PurchaseOrder"))
                Assert.Equal(0, m.lvlistpopenerimaan.Items.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub DaftarPembelianMembatalkanPenerimaan()
        Jalankan(
            Sub()
                IsiPO()
                ' PO24050001 is set as partly received and given two receipt rows under INV-01. A
                ' third row belongs to PO24050002, which has no order rows and must survive the
                ' cancel.
                Perintah("UPDATE Tb_PurchaseOrder SET Status = 'Kirim Sebagian', Diterima = 4;
                    INSERT INTO Tb_Pembelian VALUES ('PO24050001', 'INV-01', '2024/05/10', 'ID240001', 'Kopi Bubuk', 'Sumber Jaya', 'Makanan', 'Pcs', 5000, 4, 0, 0, 20000, 'admin', 0, 0, 0, 'GUDANG'),
                    ('PO24050001', 'INV-01', '2024/05/10', 'ID240003', 'Kopi Lama', 'Sumber Jaya', 'Makanan', 'Pcs', 2000, 4, 0, 0, 8000, 'admin', 0, 0, 0, 'GUDANG'),
                    ('PO24050002', 'INV-07', '2024/05/11', 'ID240001', 'Kopi Bubuk', 'Sumber Jaya', 'Makanan', 'Pcs', 5000, 1, 0, 0, 5000, 'admin', 0, 0, 0, 'GUDANG')")
                Masuk()
                Dim m = Layar.FormMenuUtama
                m.ToolStripPembelian.PerformClick()
                BukaTab(m.TabPageDaftarPembelian)
                KlikItem(m.lvdaftarpopembelian, 1)
                ' List index 1 is PO24050002, whose single receipt line has a subtotal of 5000.
                Assert.Equal({"5000"}, Kolom(m.tabeldaftarpembelian, "SubTotal"))
                ' switching to another PO shows it without an error message in between
                Dim sebelum = Pesan.Count
                KlikItem(m.lvdaftarpopembelian, 0)
                Assert.Equal(sebelum, Pesan.Count)
                Assert.Equal({"20000", "8000"}, Kolom(m.tabeldaftarpembelian, "SubTotal"))

                ' Cancelling removes the selected PO's receipt rows and sets its order back to
                ' UNPAID with nothing received.
                m.cmdeditdaftar.PerformClick()
                Assert.Contains("Apakah anda yakin ingin batal pembelian ?", Pesan)
                Assert.Equal("Data berhasil dibatalkan", PesanTerakhir())
                Assert.Equal("PO24050002", Nilai("SELECT group_concat(DISTINCT NoPO) FROM Tb_Pembelian"))
                Assert.Equal("UNPAID 0", Nilai("SELECT group_concat(DISTINCT Status || ' ' || Diterima) FROM Tb_PurchaseOrder"))
                ' Only the untouched PO is left in the purchase list.
                Assert.Equal({"PO24050002"}, m.lvdaftarpopembelian.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub StokGudangMenambahStokDanBatalMengosongkan()
        Jalankan(
            Sub()
                IsiBarang()
                ' A received line of 2 Dus at 100000 in total, still marked GUDANG and waiting to
                ' be put into stock.
                Perintah("INSERT INTO Tb_Pembelian VALUES ('PO24050001', 'INV-01', '2024/05/10', 'ID240001', 'Kopi Bubuk', 'Sumber Jaya', 'Makanan', 'Dus', 50000, 2, 0, 0, 100000, 'admin', 0, 0, 0, 'GUDANG')")
                Masuk()
                Dim m = Layar.FormMenuUtama
                m.ToolStripPembelian.PerformClick()
                BukaTab(m.TabPageStokGudang)
                KlikItem(m.lvlistpostok, 0)
                Assert.Equal("PO24050001", m.lblnopostok.Text)
                Assert.Equal(1, m.tabelstokgudang.Rows.Count)
                ' Cancel clears the loaded PO and its lines but keeps the receipt, which is why
                ' the same item can be clicked again below.
                m.cmdcancelstokgudang.PerformClick()
                Assert.Equal("", m.lblnopostok.Text)
                Assert.Equal(0, m.tabelstokgudang.Rows.Count)

                ' 2 Dus of 12 pieces: 24 pieces in, at 100000 / 24 a piece
                KlikItem(m.lvlistpostok, 0)
                KetikSel(m.tabelstokgudang, "JumlahPcs", 0, "12 pcs")
                Assert.Equal("Nilai yang diinput harus angka!", PesanTerakhir())
                Assert.Equal(1, m.tabelstokgudang.Rows.Count)
                ' The refused entry leaves the cell empty without removing the row.
                Assert.Null(m.tabelstokgudang.Rows(0).Cells("JumlahPcs").Value)
                m.tabelstokgudang.Rows(0).Cells("JumlahPcs").Value = "12"
                ' 2 Dus x 12 = 24 pieces, and 100000 / 24 = 4166.67, which shows as 4167 a piece.
                Assert.Equal({"24", "4167"}, {m.tabelstokgudang.Rows(0).Cells("SubTotalPcs").Value.ToString(), m.tabelstokgudang.Rows(0).Cells("HargaBeliPcs").Value.ToString()})
                m.cmdsavestokgudang.PerformClick()
                Assert.Equal("Transaksi telah berhasil disimpan", PesanTerakhir())
                Assert.Equal("12 24 4167 INPUT STOK", Nilai("SELECT JumlahPcs || ' ' || TotalPcs || ' ' || HargaBeli || ' ' || Status FROM Tb_Pembelian"))
                ' The stock goes up by 24 pieces, from the seeded 10 to 34.
                Assert.Equal(34L, Nilai("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = 'ID240001'"))
                ' The movement is recorded in pieces, as 24 in, under the first transaction id.
                Assert.Equal(Today.ToString("yyyy/MM/dd") & " ID240001 Pcs 24 T00001", Nilai("SELECT Tanggal || ' ' || KodeItem || ' ' || Satuan || ' ' || StokMasuk || ' ' || IdTransaksi FROM Tb_MutasiItem"))
                ' Once marked INPUT STOK, the receipt no longer appears in the list of POs waiting
                ' for stock.
                Assert.Equal(0, m.lvlistpostok.Items.Count)
            End Sub)
    End Sub
End Class
