Imports System.IO
Imports System.Reflection

''' <summary>Seed rows and control helpers shared by DataItemTest, PembelianTest and KonsinyasiTest.</summary>
Friend Module UjiBarang
    ''' <summary>A supplier, two units, a type and three items: goods, a service, and goods no longer sold.</summary>
    Sub IsiBarang()
        ' Codes ID240001 to ID240003 set the next code the item form proposes. 899100000001 is the
        ' barcode the duplicate check finds, and ID240003 is the unsold row that lists must hide.
        Perintah("INSERT INTO Tb_Supplier VALUES ('SUP001', 'Sumber Jaya', 'Jl. Mawar 1', '0811');
            INSERT INTO Tb_Satuan VALUES ('S01', 'Pcs', ''), ('S02', 'Dus', '');
            INSERT INTO Tb_JenisItem VALUES ('J01', 'Makanan', '');
            INSERT INTO Tb_ListItem VALUES ('ID240001', '899100000001', 'Kopi Bubuk', 10, 'Pcs', 'A1', 'Makanan', 5000, 7000, 'Barang', 'RP', 'Sumber Jaya', 'Masih dijual', 'Pembelian'),
            ('ID240002', '', 'Servis Timbangan', 0, 'Pcs', '', 'Makanan', 0, 20000, 'Jasa', 'RP', 'Sumber Jaya', 'Masih dijual', 'Pembelian'),
            ('ID240003', '', 'Kopi Lama', 3, 'Pcs', '', 'Makanan', 0, 0, 'Barang', 'RP', 'Sumber Jaya', 'Tidak dijual', 'Pembelian')")
    End Sub

    ''' <summary>The values of one grid column, top to bottom.</summary>
    Function Kolom(grid As DataGridView, nama As String) As List(Of String)
        ' Every row needs a value in the column, because a cell holding Nothing makes ToString
        ' throw.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(nama).Value.ToString()).ToList()
    End Function

    ''' <summary>A mouse click on a grid cell: the grid's own OnCellClick raises CellClick (no mouse input here).</summary>
    Sub KlikSel(grid As DataGridView, kolom As Integer, baris As Integer)
        ' CurrentCell is set first, as a real click would, so handlers that read the current row
        ' see the clicked one.
        grid.CurrentCell = grid(kolom, baris)
        ' Reflection is needed because OnCellClick is protected; calling it raises CellClick to
        ' the handlers the form attached.
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(kolom, baris)})
    End Sub

    ''' <summary>A value typed into a grid cell: the grid's own OnCellBeginEdit raises CellBeginEdit, then the value is committed.</summary>
    Sub KetikSel(grid As DataGridView, kolom As String, baris As Integer, nilai As String)
        ' The begin-edit event comes before the new value is written, as when a user starts
        ' typing; no editing control is involved.
        GetType(DataGridView).GetMethod("OnCellBeginEdit", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellCancelEventArgs(grid.Columns(kolom).Index, baris)})
        grid(kolom, baris).Value = nilai
    End Sub

    ''' <summary>The Delete key on a control: its own OnKeyDown raises KeyDown.</summary>
    Sub TekanDelete(kontrol As Control)
        ' The method is looked up on the control's own type, so the protected OnKeyDown inherited
        ' from Control is found for a grid or any other control.
        kontrol.GetType().GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kontrol, {New KeyEventArgs(Keys.Delete)})
    End Sub

    ''' <summary>A click on a list item: the list first drops its earlier selection.</summary>
    Sub KlikItem(daftar As ListView, indeks As Integer)
        ' Clearing first leaves exactly one selected item, like a plain click without modifier
        ' keys.
        daftar.SelectedItems.Clear()
        daftar.Items(indeks).Selected = True
    End Sub

    ''' <summary>Selects a tab page as a click on its tab does; its Enter event resets the page.</summary>
    Sub BukaTab(halaman As TabPage)
        Dim tab = DirectCast(halaman.Parent, TabControl)
        ' Focus then selection mirrors a click, and DoEvents runs the window messages queued by
        ' the switch before the test reads the page.
        tab.Focus()
        tab.SelectedTab = halaman
        Application.DoEvents()
    End Sub
End Module

Public Class DataItemTest
    <Fact>
    Public Sub DaftarItemMenyaringTipeDanNama()
        Jalankan(
            Sub()
                IsiBarang()
                Masuk()
                Dim m = Layar.FormMenuUtama
                ' Opening Data Item fills tabeldaftaritem. The seed has three items, but only two
                ' are still sold.
                m.ToolStripDataItem.PerformClick()
                ' items no longer sold are hidden in every view
                Assert.Equal({"Kopi Bubuk", "Servis Timbangan"}, Kolom(m.tabeldaftaritem, "NamaItem"))
                Assert.Equal("2", m.lbljumlahitem.Text)
                ' Each type button filters by TipeItem: Barang keeps only the goods, Jasa only the
                ' service, and the count label drops to 1.
                m.rbbarang.Checked = True
                Assert.Equal({"Kopi Bubuk"}, Kolom(m.tabeldaftaritem, "NamaItem"))
                m.rbjasa.Checked = True
                Assert.Equal({"Servis Timbangan"}, Kolom(m.tabeldaftaritem, "NamaItem"))
                Assert.Equal("1", m.lbljumlahitem.Text)
                m.rbsemua.Checked = True
                ' The search ignores case and still keeps to items that are sold, so kopi finds
                ' Kopi Bubuk but not Kopi Lama.
                m.txtcaridataitem.Text = "kopi"
                Assert.Equal({"Kopi Bubuk"}, Kolom(m.tabeldaftaritem, "NamaItem"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ItemBaruMenyimpanItemDanStokAwal()
        Jalankan(
            Sub()
                IsiBarang()
                Masuk()
                Dim m = Layar.FormMenuUtama
                m.ToolStripDataItem.PerformClick()
                m.cmdadditem.PerformClick()
                Dim f = Layar.FormInputItem
                ' The three seeded codes end in 0001 to 0003, so the proposed code is ID, then the
                ' two-digit current year, then 0004.
                Dim kode = "ID" & Today.ToString("yy") & "0004"
                Assert.Equal(kode, f.txtkodeitem.Text)
                ' Saving with only the proposed code fails validation and writes nothing, leaving
                ' the three seeded items.
                f.cmdsimpan.PerformClick()
                Assert.Equal("Data belum lengkap, Silahkan isi terlebih dahulu !", PesanTerakhir())
                Assert.Equal(3L, Nilai("SELECT COUNT(*) FROM Tb_ListItem"))

                f.txtnamaitem.Text = "Gula Pasir"
                f.cmbsatuan.Text = "Pcs"
                f.cmbjenis.Text = "Makanan"
                f.cmbsupplier.Text = "Sumber Jaya"
                ' Stock 25 is expected both as the item's StokItem and as StokAwal of its first
                ' mutation row.
                f.txtstokawal.Text = "25"
                f.cmdsimpan.PerformClick()
                Assert.Equal("Data Berhasil Ditambahkan", PesanTerakhir())
                ' A successful add closes and disposes the input form.
                Assert.True(f.IsDisposed)
                Assert.Equal("Gula Pasir|25|Barang|Masih dijual|Pembelian", Nilai("SELECT NamaItem || '|' || StokItem || '|' || TipeItem || '|' || StatusItem || '|' || KategoriItem FROM Tb_ListItem WHERE KodeItem = '" & kode & "'"))
                ' The mutation row has today's date in yyyy/MM/dd, no stock in or out, and T00001,
                ' since the seed holds no mutations.
                Assert.Equal(Today.ToString("yyyy/MM/dd") & "|25|0|0|T00001", Nilai("SELECT Tanggal || '|' || StokAwal || '|' || StokMasuk || '|' || StokKeluar || '|' || IdTransaksi FROM Tb_MutasiItem WHERE KodeItem = '" & kode & "'"))
                Assert.Contains("Gula Pasir", Kolom(m.tabeldaftaritem, "NamaItem"))
            End Sub)
    End Sub

    <Fact>
    Public Sub EditItemMengubahItemDanMutasinya()
        Jalankan(
            Sub()
                IsiBarang()
                ' A mutation row for ID240001 lets the test check that renaming the item renames
                ' it there too.
                Perintah("INSERT INTO Tb_MutasiItem VALUES ('2024/01/02', 'ID240001', 'Kopi Bubuk', 'Sumber Jaya', 'Makanan', 'Pcs', 10, 0, 0, 'T00001')")
                Masuk()
                Dim m = Layar.FormMenuUtama
                m.ToolStripDataItem.PerformClick()
                m.tabeldaftaritem.CurrentCell = m.tabeldaftaritem(0, 0)
                m.cmdedititem.PerformClick()
                Dim f = Layar.FormInputItem
                Assert.Equal("Kopi Bubuk", f.txtnamaitem.Text)
                ' Opening stock is locked in edit mode, and StokItem stays 10 after the save.
                Assert.False(f.txtstokawal.Enabled)
                f.txtnamaitem.Text = "Kopi Arabika"
                ' Marking the item as not sold hides it, so only Servis Timbangan remains in the
                ' list.
                f.rbtidakdijual.Checked = True
                f.cmdsimpan.PerformClick()
                Assert.Equal("Data Berhasil Diedit", PesanTerakhir())
                Assert.Equal("Kopi Arabika|Tidak dijual|10", Nilai("SELECT NamaItem || '|' || StatusItem || '|' || StokItem FROM Tb_ListItem WHERE KodeItem = 'ID240001'"))
                Assert.Equal("Kopi Arabika", Nilai("SELECT NamaItem FROM Tb_MutasiItem WHERE KodeItem = 'ID240001'"))
                Assert.Equal({"Servis Timbangan"}, Kolom(m.tabeldaftaritem, "NamaItem"))
            End Sub)
    End Sub

    <Fact>
    Public Sub HapusItemDariDaftar()
        Jalankan(
            Sub()
                IsiBarang()
                Masuk()
                Dim m = Layar.FormMenuUtama
                m.ToolStripDataItem.PerformClick()
                ' Column 2 of row 1 is a cell of Servis Timbangan, ID240002, the item the
                ' confirmation must name.
                KlikSel(m.tabeldaftaritem, 2, 1)
                TekanDelete(m.tabeldaftaritem)
                ' Pesan collects the messages shown; the success message after the confirmation
                ' shows that the Yes path ran.
                Assert.Contains("Apakah anda yakin ingin hapus data item ID240002 ?", Pesan)
                Assert.Equal("Data berhasil dihapus", PesanTerakhir())
                Assert.Equal(0L, Nilai("SELECT COUNT(*) FROM Tb_ListItem WHERE KodeItem = 'ID240002'"))
                Assert.Equal({"Kopi Bubuk"}, Kolom(m.tabeldaftaritem, "NamaItem"))
            End Sub)
    End Sub

    <Fact>
    Public Sub InputHargaMemeriksaBarcodeDanMenyimpanHarga()
        Jalankan(
            Sub()
                IsiBarang()
                Masuk()
                Dim m = Layar.FormMenuUtama
                m.ToolStripDataItem.PerformClick()
                ' Row 1 is Servis Timbangan, so the price form opens with its name and selling
                ' price 20000.
                m.tabeldaftaritem.CurrentCell = m.tabeldaftaritem(0, 1)
                m.cmdaddharga.PerformClick()
                Dim f = Layar.FormInputHarga
                Assert.Equal("Servis Timbangan", f.txtnamaitem.Text)
                Assert.Equal("20000", f.txthargajual.Text)
                f.txtbarcode.Text = "899100000001"
                ' 899100000001 already belongs to Kopi Bubuk, so the check names that item;
                ' 899100000002 is free.
                f.cmdcekbarcode.PerformClick()
                Assert.Equal("*Barcode sudah digunakan oleh Kopi Bubuk", f.lblketerangan.Text)
                f.txtbarcode.Text = "899100000002"
                f.cmdcekbarcode.PerformClick()
                Assert.Equal("*Barcode belum digunakan", f.lblketerangan.Text)
                f.txthargapokok.Text = "15000"
                f.txthargajual.Text = "25000"
                ' a name that matches no item saves nothing and keeps the form open
                f.txtnamaitem.Text = "Servis"
                f.cmdsimpanharga.PerformClick()
                Assert.Equal("Nama item tidak ditemukan!", PesanTerakhir())
                Assert.True(f.Visible)
                f.txtnamaitem.Text = "Servis Timbangan"
                f.cmdsimpanharga.PerformClick()
                Assert.Equal("Data berhasil ditambahkan", PesanTerakhir())
                ' The saved row carries the new barcode and both prices, written only once the
                ' name matched an item.
                Assert.Equal("899100000002|15000|25000", Nilai("SELECT Barcode || '|' || HargaPokok || '|' || HargaJual FROM Tb_ListItem WHERE KodeItem = 'ID240002'"))
            End Sub)
    End Sub

    <Fact>
    Public Sub CetakBarcodeMenggambarDanMencetakKePrinterPdf()
        Jalankan(
            Sub()
                IsiBarang()
                Masuk()
                Dim m = Layar.FormMenuUtama
                m.ToolStripDataItem.PerformClick()
                m.cmdprintbarcode.PerformClick()
                Dim f = Layar.FormCetakBarcode
                ' The list shows the barcode of each item still sold, with an empty one for the
                ' service, and nothing for Kopi Lama.
                Assert.Equal({"899100000001", ""}, f.lvlistitem.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                ' a code still being typed shows no message; a whole one that is no EAN-13 does
                Dim pesanSebelum = Pesan.Count
                f.txtbarcode.Text = "12345"
                Assert.Equal(pesanSebelum, Pesan.Count)
                ' Twelve characters including a letter make a whole entry that is not twelve
                ' digits, so the format message shows at once.
                f.txtbarcode.Text = "12345678901X"
                Assert.Equal("Format barcode tidak valid. Harap masukkan 12 digit.", PesanTerakhir())
                ' With no valid barcode, the preview refuses and asks for one.
                f.cmdpreview.PerformClick()
                Assert.Equal("Input barcode terlebih dahulu sebelum menampilkan pratinjau.", PesanTerakhir())

                ' 12 digits give an EAN-13 image with its check digit
                KlikItem(f.lvlistitem, 0)
                ' Clicking the first list item is what fills lblbarcode, and ZXing then reads that
                ' image back.
                Assert.Equal("8991000000010", New ZXing.BarcodeReader().Decode(DirectCast(f.lblbarcode.Image, Bitmap)).Text)

                ' the preview shows the page with the labels drawn on it (dark pixels at 100 %)
                Dim gelap = 0
                ' SaatDialog is given the code to run on the dialog the next click opens. Here it
                ' measures the preview page and closes the dialog so the click returns.
                SaatDialog =
                    Sub(d)
                        Dim pratinjau = DirectCast(d, PrintPreviewDialog).PrintPreviewControl
                        ' Zoom 1 shows the page at full size, and DoEvents lets the control paint
                        ' it before it is copied.
                        pratinjau.Zoom = 1
                        Application.DoEvents()
                        Using gambar As New Bitmap(pratinjau.Width, pratinjau.Height)
                            pratinjau.DrawToBitmap(gambar, New Rectangle(Point.Empty, gambar.Size))
                            For x = 0 To gambar.Width - 1
                                For y = 0 To gambar.Height - 1
                                    ' Pixels darker than a quarter brightness count as ink. More
                                    ' than 1000 of them means labels were drawn, not an empty
                                    ' page.
                                    If gambar.GetPixel(x, y).GetBrightness() < 0.25 Then gelap += 1
                                Next
                            Next
                        End Using
                        d.Close()
                    End Sub
                f.cmdpreview.PerformClick()
                Assert.True(gelap > 1000, "dark pixels in the preview: " & gelap)

                ' Print, answered with OK, sends the page to the default printer: the CUPS PDF printer
                Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
                ' Only a PDF written from one second before the click onwards counts, so files
                ' left by earlier runs are ignored.
                Dim mulai = Date.Now.AddSeconds(-1)
                SaatDialog = Sub(d) d.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                f.cmdprintbarcode.PerformClick()
                Dim pdf As String = Nothing
                ' Polls up to 150 times at 200 ms, about 30 seconds, since the file may appear
                ' only after the click returns.
                For i = 1 To 150
                    pdf = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf").FirstOrDefault(Function(p) File.GetLastWriteTime(p) >= mulai), Nothing)
                    If pdf IsNot Nothing Then Exit For
                    Threading.Thread.Sleep(200)
                Next
                Assert.True(pdf IsNot Nothing, "no PDF from the CUPS PDF printer in " & folder)

                ' a wrong 13th digit drops the barcode shown before, so it cannot be printed
                f.txtbarcode.Text = "8991000000011"
                Assert.Equal("Digit ke 13 yang anda masukkan salah", PesanTerakhir())
                Assert.Null(f.lblbarcode.Image)
            End Sub)
    End Sub

    <Fact>
    Public Sub MutasiItemMencariMenjumlahDanMenghapusSatuBaris()
        Jalankan(
            Sub()
                IsiBarang()
                Dim hariIni = Today.ToString("yyyy/MM/dd")
                ' Last year ID240001 starts with 10. Today it gets 5 in and 3 out, and ID240002
                ' gets 2 in, so T00002 holds two items.
                Perintah("INSERT INTO Tb_MutasiItem VALUES ('" & (Today.Year - 1) & "/06/01', 'ID240001', 'Kopi Bubuk', 'Sumber Jaya', 'Makanan', 'Pcs', 10, 0, 0, 'T00001'),
                    ('" & hariIni & "', 'ID240001', 'Kopi Bubuk', 'Sumber Jaya', 'Makanan', 'Pcs', 0, 5, 0, 'T00002'),
                    ('" & hariIni & "', 'ID240002', 'Servis Timbangan', 'Sumber Jaya', 'Makanan', 'Pcs', 0, 2, 0, 'T00002'),
                    ('" & hariIni & "', 'ID240001', 'Kopi Bubuk', 'Sumber Jaya', 'Makanan', 'Pcs', 0, 0, 3, 'T00003')")
                Masuk()
                Dim m = Layar.FormMenuUtama
                m.ToolStripDataItem.PerformClick()
                BukaTab(m.TabPageMutasiItem)
                Dim total = Function() String.Join(" ", m.lblstokawal.Text, m.lblstokmasuk.Text, m.lblstokkeluar.Text, m.lblstokakhir.Text)
                Assert.Equal(4, m.tabelmutasiitem.Rows.Count)
                ' All four rows are shown: opening 10, in 5+2=7, out 3, and closing 10+7-3=14.
                Assert.Equal("10 7 3 14", total())

                ' the search keeps to the dates shown: this year up to today
                m.txtcarimutasiitem.Text = "kopi"
                Assert.Equal({"T00002", "T00003"}, Kolom(m.tabelmutasiitem, "IdTransaksi"))
                ' Only today's two kopi rows remain: opening 0, in 5, out 3, closing 0+5-3=2.
                Assert.Equal("0 5 3 2", total())
                ' Moving the start to January 1 of last year brings back the opening row: 10, 5, 3
                ' and 10+5-3=12.
                m.DateTimeAwal.Value = New Date(Today.Year - 1, 1, 1)
                Assert.Equal("10 5 3 12", total())

                ' Delete removes the clicked item of transaction T00002, not the other item of it
                KlikSel(m.tabelmutasiitem, 2, 1)
                TekanDelete(m.tabelmutasiitem)
                Assert.Contains("Apakah anda yakin ingin hapus data item ID240001 pada transaksi tanggal " & hariIni & "?", Pesan)
                Assert.Equal("Data Berhasil Dihapus", PesanTerakhir())
                ' The delete matches both the transaction and the item, so the service row in
                ' T00002 stays.
                Assert.Equal(0L, Nilai("SELECT COUNT(*) FROM Tb_MutasiItem WHERE IdTransaksi = 'T00002' AND KodeItem = 'ID240001'"))
                Assert.Equal(1L, Nilai("SELECT COUNT(*) FROM Tb_MutasiItem WHERE IdTransaksi = 'T00002' AND KodeItem = 'ID240002'"))
                ' Three rows are the four seeded less the deleted one, more than the two kopi rows
                ' left, so the reloaded grid no longer applies the search.
                Assert.Equal(3, m.tabelmutasiitem.Rows.Count)
            End Sub)
    End Sub
End Class
