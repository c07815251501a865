''' <summary>
''' Drives the consignment screen of the main menu through its incoming tab and its return tab. It
''' checks the saved transaction row, the item's stock and the stock movement row. Both tests seed a
''' consignment item with 5 in stock through BukaKonsinyasi, add one line, and try a non-numeric
''' cell edit. That edit must be refused while the line and the total stay as they were, and then
''' the transaction is saved. Transaction numbers are expected as a prefix, the two-digit year and
''' month, and a counter that starts at 0001.
''' </summary>
Public Class KonsinyasiTest
    ''' <summary>Logs in with Roti Titipan (5 in stock, a consignment item of Sumber Jaya) and opens Konsinyasi.</summary>
    Private Function BukaKonsinyasi() As FormMenuUtama
        IsiBarang()
        ' The values are given by position, so they follow the column order of Tb_ListItem. The
        ' fourth value, 5, is the stock that both tests count from.
        Perintah("INSERT INTO Tb_ListItem VALUES ('ID240004', '899100000004', 'Roti Titipan', 5, 'Pcs', '', 'Makanan', 0, 3000, 'Barang', 'RP', 'Sumber Jaya', 'Masih dijual', 'Konsinyasi')")
        Masuk()
        Layar.FormMenuUtama.ToolStripKonsinyasi.PerformClick()
        Return Layar.FormMenuUtama
    End Function

    <Fact>
    Public Sub KonsinyasiMasukMenambahStok()
        Jalankan(
            Sub()
                Dim m = BukaKonsinyasi()
                Dim nokm = "KM" & Format(Now, "yyMM") & "0001"
                Assert.Equal(nokm, m.lblnokm.Text)
                m.cmbsupplierkonsinyasi.SelectedItem = "Sumber Jaya"
                ' Once the supplier is picked, the item list holds only the consignment item
                ' seeded above, and its name is read from the second column.
                Assert.Equal({"Roti Titipan"}, m.lvitemkonsinyasi.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
                KlikItem(m.lvitemkonsinyasi, 0)
                m.txthargakonsinyasi.Text = "2500"
                m.txtjumlahkonsinyasi.Text = "4"
                m.cmbsatuankonsinyasi.SelectedItem = "Pcs"
                m.cmdinsertkonsinyasi.PerformClick()
                ' 2500 x 4 = 10000, formatted with the group separator of the current culture.
                Assert.Equal(10000.ToString("N0"), m.lblrupiahkonsinyasi.Text)
                ' a count that is not a number is refused in its cell alone: the line stays
                KetikSel(m.tabelitemkonsinyasi, "Jumlah", 0, "empat")
                Assert.Equal("Nilai yang diinput harus angka!", PesanTerakhir())
                Assert.Equal({"4"}, Kolom(m.tabelitemkonsinyasi, "Jumlah"))
                Assert.Equal(10000.ToString("N0"), m.lblrupiahkonsinyasi.Text)
                m.cmdsavekonsinyasi.PerformClick()
                Assert.Equal("Transaksi Telah Berhasil Disimpan", PesanTerakhir())
                Assert.Equal(nokm & " ID240004 2500 4 10000", Nilai("SELECT NoKM || ' ' || KodeItem || ' ' || Harga || ' ' || Jumlah || ' ' || SubTotal FROM Tb_KonsinyasiMasuk"))
                ' The stock goes up by the received count: 5 seeded + 4 = 9.
                Assert.Equal(9L, Nilai("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = 'ID240004'"))
                ' The movement row records 4 in and 0 out with StokAwal 0, dated today and tied to
                ' the first transaction id, T00001.
                Assert.Equal(Today.ToString("yyyy/MM/dd") & " 0 4 0 T00001", Nilai("SELECT Tanggal || ' ' || StokAwal || ' ' || StokMasuk || ' ' || StokKeluar || ' ' || IdTransaksi FROM Tb_MutasiItem WHERE KodeItem = 'ID240004'"))
                ' Saving also empties the line grid, ready for the next transaction.
                Assert.Equal(0, m.tabelitemkonsinyasi.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReturKonsinyasiMengurangiStok()
        Jalankan(
            Sub()
                Dim m = BukaKonsinyasi()
                BukaTab(m.TabPageReturKonsinyasi)
                Dim nork = "RK" & Format(Now, "yyMM") & "0001"
                Assert.Equal(nork, m.lblnork.Text)
                m.cmbsupplierreturkonsinyasi.SelectedItem = "Sumber Jaya"
                KlikItem(m.lvitemreturkonsinyasi, 0)
                m.txthargareturkonsinyasi.Text = "2500"
                m.txtjumlahreturkonsinyasi.Text = "3"
                m.cmbsatuanreturkonsinyasi.SelectedItem = "Pcs"
                m.cmdinsertreturkonsinyasi.PerformClick()
                ' 2500 x 3 = 7500.
                Assert.Equal(7500.ToString("N0"), m.lblrupiahreturkonsinyasi.Text)
                ' a price that is not a number is refused in its cell alone: the line stays
                KetikSel(m.tabelitemreturkonsinyasi, "Harga", 0, "2,5rb")
                Assert.Equal("Nilai yang diinput harus angka!", PesanTerakhir())
                Assert.Equal({"2500"}, Kolom(m.tabelitemreturkonsinyasi, "Harga"))
                Assert.Equal(7500.ToString("N0"), m.lblrupiahreturkonsinyasi.Text)
                m.cmdsavereturkonsinyasi.PerformClick()
                Assert.Equal("Transaksi Telah Berhasil Disimpan", PesanTerakhir())
                ' The return row keeps the count and the subtotal but has no price column.
                Assert.Equal(nork & " ID240004 3 7500", Nilai("SELECT NoRetur || ' ' || KodeItem || ' ' || Jumlah || ' ' || SubTotal FROM Tb_ReturKonsinyasi"))
                ' A return lowers the stock: 5 - 3 = 2.
                Assert.Equal(2L, Nilai("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = 'ID240004'"))
                ' Unlike an incoming consignment, the return is recorded as 3 going out and 0
                ' coming in.
                Assert.Equal(Today.ToString("yyyy/MM/dd") & " 0 0 3 T00001", Nilai("SELECT Tanggal || ' ' || StokAwal || ' ' || StokMasuk || ' ' || StokKeluar || ' ' || IdTransaksi FROM Tb_MutasiItem"))
            End Sub)
    End Sub
End Class
