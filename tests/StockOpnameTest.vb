''' <summary>
''' Drives the stock opname screens end to end, each test inside Jalankan on a fresh database.
''' SiapkanItem seeds the items and SiapkanSO seeds saved counts. BukaStockOpname logs in and opens
''' a tab, then the test types into the form's controls and checks the tables with Nilai. Saving a
''' count from the input tab leaves item stock and Tb_MutasiItem alone, while the sync tab moves
''' stock one difference sign (PLUS or MINUS) at a time. A Yes is queued in Jawaban before each save
''' click to answer its confirmation box.
''' </summary>
Public Class StockOpnameTest
    Private Sub SiapkanItem()
        ' The values follow Tb_ListItem's column order, since no column list is given. The 10000
        ' and 9000 here are the prices the TotalSelisih figures below are multiplied from.
        Perintah("INSERT INTO Tb_ListItem VALUES ('BRG001', '8991001', 'Kopi Bubuk', 20, 'Pcs', 'A1', 'Minuman', 10000, 15000, 'Barang', 'IDR', 'Sumber Jaya', 'Dijual', 'Umum')")
        Perintah("INSERT INTO Tb_ListItem VALUES ('BRG002', '8991002', 'Gula Pasir', 10, 'Kg', 'A2', 'Sembako', 9000, 12000, 'Barang', 'IDR', 'Sumber Jaya', 'Dijual', 'Umum')")
    End Sub

    ''' <summary>A saved count as Simpan writes it: Kopi counted 25 of 20, Gula 7 of 10.</summary>
    Private Sub SiapkanSO(noso As String, status As String)
        ' Tanggal is stored as text, so the same yyyy/MM/dd format is needed wherever the tests
        ' compare it.
        Dim tanggal = Today.ToString("yyyy/MM/dd")
        ' Rows give StokItem, StokFisik, Selisih, price and TotalSelisih in that order. Kopi is 25
        ' − 20 = 5 over, and 5 × 10000 = 50000.
        Perintah("INSERT INTO Tb_StockOpname VALUES ('" & noso & "', '" & tanggal & "', 'BRG001', 'Kopi Bubuk', 'Sumber Jaya', 'Minuman', 20, 25, 5, 10000, 50000, 'Andi', '" & status & "')")
        ' 7 − 10 = −3 and −3 × 9000 = −27000. This negative row is the one the MINUS filter picks
        ' during sync.
        Perintah("INSERT INTO Tb_StockOpname VALUES ('" & noso & "', '" & tanggal & "', 'BRG002', 'Gula Pasir', 'Sumber Jaya', 'Sembako', 10, 7, -3, 9000, -27000, 'Andi', '" & status & "')")
    End Sub

    ''' <summary>
    ''' The tab comes from a function because the tab pages belong to the default FormMenuUtama
    ''' instance, which is only reached after Masuk has logged in.
    ''' </summary>
    Private Function BukaStockOpname(halaman As Func(Of FormMenuUtama, TabPage)) As FormMenuUtama
        Masuk()
        Dim menu = Layar.FormMenuUtama
        menu.ToolStripStockOpname.PerformClick()
        menu.TabStockOpname.SelectedTab = halaman(menu)
        Return menu
    End Function

    <Fact>
    Public Sub InputSOMenyimpanHitunganTanpaMengubahStok()
        Jalankan(
            Sub()
                SiapkanItem()
                Dim menu = BukaStockOpname(Function(m) m.TabPageInputSO)
                ' The number is SO, the two-digit year and a four-digit sequence, so an empty
                ' table gives sequence 0001.
                Assert.Matches("^SO\d{6}$", menu.txtnoso.Text)
                Assert.Equal("SO" & Format(Now, "yy") & "0001", menu.txtnoso.Text)

                ' A full barcode adds BRG001 straight away, while the search text only filters the
                ' list down to Gula for selecting.
                menu.txtbarcodeinputso.Text = "8991001"
                menu.txtcariinputso.Text = "gula"
                Assert.Equal(1, menu.lvlistiteminputso.Items.Count)
                menu.lvlistiteminputso.Items(0).Selected = True
                Dim tabel = menu.tabelinputso
                Assert.Equal(2, tabel.Rows.Count)
                ' Setting StokFisik recomputes the row: Selisih = StokFisik − StokItem and
                ' TotalSelisih = Selisih × price.
                tabel.Rows(0).Cells("StokFisik").Value = "25"
                tabel.Rows(1).Cells("StokFisik").Value = "7"
                Assert.Equal("5", tabel.Rows(0).Cells("Selisih").Value.ToString())
                Assert.Equal("50000", tabel.Rows(0).Cells("TotalSelisih").Value.ToString())
                Assert.Equal("-3", tabel.Rows(1).Cells("Selisih").Value.ToString())
                Assert.Equal("-27000", tabel.Rows(1).Cells("TotalSelisih").Value.ToString())

                menu.txtpetugasso.Text = "Andi"
                ' The Yes answers the save confirmation. The success box that follows finds the
                ' queue empty, so the timer answers it with its first button.
                Jawaban.Enqueue(DialogResult.Yes)
                menu.cmdsimpaninputso.PerformClick()
                Assert.Equal("Stock Opname telah berhasil disimpan", PesanTerakhir())
                Dim noso = "SO" & Format(Now, "yy") & "0001"
                Assert.Equal(2L, Nilai("SELECT COUNT(*) FROM Tb_StockOpname WHERE NoSO = '" & noso & "' AND Status = 'INPUT' AND Petugas = 'Andi' AND Tanggal = '" & Today.ToString("yyyy/MM/dd") & "'"))
                Assert.Equal(1L, Nilai("SELECT COUNT(*) FROM Tb_StockOpname WHERE KodeItem = 'BRG001' AND StokItem = 20 AND StokFisik = 25 AND Selisih = 5 AND TotalSelisih = 50000"))
                Assert.Equal(1L, Nilai("SELECT COUNT(*) FROM Tb_StockOpname WHERE KodeItem = 'BRG002' AND StokItem = 10 AND StokFisik = 7 AND Selisih = -3 AND TotalSelisih = -27000"))
                ' Only the sync tab may change stock, so stock stays at 20 and 10 and no mutation
                ' row exists.
                Assert.Equal(20L, Nilai("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = 'BRG001'"))
                Assert.Equal(10L, Nilai("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = 'BRG002'"))
                Assert.Equal(0L, Nilai("SELECT COUNT(*) FROM Tb_MutasiItem"))

                ' After saving, the form moves on to the next number and clears the grid.
                Assert.Equal("SO" & Format(Now, "yy") & "0002", menu.txtnoso.Text)
                Assert.Equal(0, tabel.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub DaftarSOMemuatHitunganUntukDiedit()
        Jalankan(
            Sub()
                SiapkanItem()
                ' SO250001 is already synced and must be left out of the list, which only offers
                ' SO250002.
                SiapkanSO("SO250001", "SINKRON")
                SiapkanSO("SO250002", "INPUT")
                Dim menu = BukaStockOpname(Function(m) m.TabPageInputSO)

                Dim daftar As List(Of String) = Nothing
                ' SaatDialog runs when FormDaftarSO is shown modally. It records the listed
                ' numbers and selects the first one, and that selection closes the dialog and
                ' loads the count.
                SaatDialog =
                    Sub(f)
                        Dim daftarso = DirectCast(f, FormDaftarSO)
                        daftar = daftarso.lvlistso.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToList()
                        daftarso.lvlistso.Items(0).Selected = True
                    End Sub
                menu.cmddaftarso.PerformClick()
                Assert.Equal({"SO250002"}, daftar)
                Assert.False(Application.OpenForms.OfType(Of FormDaftarSO)().Any())
                Assert.Equal("SO250002", menu.txtnoso.Text)
                Assert.Equal("Andi", menu.txtpetugasso.Text)
                Assert.Equal("Edit", menu.cmdsimpaninputso.Text)
                ' In edit mode the item list is locked, so the edited count keeps its rows apart
                ' from barcodes.
                Assert.False(menu.lvlistiteminputso.Enabled)
                Dim tabel = menu.tabelinputso
                Assert.Equal(2, tabel.Rows.Count)
                Assert.Equal("25", tabel.Rows(0).Cells("StokFisik").Value.ToString())

                ' 8 − 10 = −2, so the saved total must be −2 × 9000 = −18000.
                tabel.Rows(1).Cells("StokFisik").Value = "8"
                Assert.Equal("-2", tabel.Rows(1).Cells("Selisih").Value.ToString())
                Jawaban.Enqueue(DialogResult.Yes)
                menu.cmdsimpaninputso.PerformClick()
                Assert.Equal("Stock Opname telah berhasil diedit", PesanTerakhir())
                Assert.Equal(1L, Nilai("SELECT COUNT(*) FROM Tb_StockOpname WHERE NoSO = 'SO250002' AND KodeItem = 'BRG002' AND StokFisik = 8 AND Selisih = -2 AND TotalSelisih = -18000"))
                Assert.Equal(1L, Nilai("SELECT COUNT(*) FROM Tb_StockOpname WHERE NoSO = 'SO250002' AND KodeItem = 'BRG001' AND StokFisik = 25 AND Selisih = 5"))
                ' The other SO keeps its row, and a total of four rows shows the edit replaced
                ' SO250002's two rows rather than adding to them.
                Assert.Equal(1L, Nilai("SELECT COUNT(*) FROM Tb_StockOpname WHERE NoSO = 'SO250001' AND KodeItem = 'BRG002' AND StokFisik = 7"))
                Assert.Equal(4L, Nilai("SELECT COUNT(*) FROM Tb_StockOpname"))
                Assert.Equal("Simpan", menu.cmdsimpaninputso.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditSOMenyimpanItemBaruDariBarcodeYangDiketik()
        Jalankan(
            Sub()
                SiapkanItem()
                Perintah("INSERT INTO Tb_ListItem VALUES ('BRG003', '8991003', 'Teh Celup', 6, 'Pcs', 'A3', 'Minuman', 4000, 6000, 'Barang', 'IDR', 'Sumber Jaya', 'Dijual', 'Umum')")
                SiapkanSO("SO250002", "INPUT")
                Dim menu = BukaStockOpname(Function(m) m.TabPageInputSO)
                SaatDialog = Sub(f) DirectCast(f, FormDaftarSO).lvlistso.Items(0).Selected = True
                menu.cmddaftarso.PerformClick()
                Assert.Equal("Edit", menu.cmdsimpaninputso.Text)

                ' a barcode typed one character at a time adds its item once it is whole; not yet
                ' counted, its physical stock 0 is 6 short
                For Each c In "8991003"
                    ' Appending one character at a time fires a change for each partial code. Only
                    ' the complete barcode matches an item and adds a row.
                    menu.txtbarcodeinputso.Text &= c
                Next
                Dim tabel = menu.tabelinputso
                Assert.Equal(3, tabel.Rows.Count)
                ' Cells are read by position: 0 is the code, 5 the physical count, 6 the
                ' difference and 8 the total. The new row has 0 − 6 = −6 and −6 × 4000 = −24000.
                Assert.Equal({"BRG003", "0", "-6", "-24000"}, {0, 5, 6, 8}.Select(Function(k) tabel.Rows(2).Cells(k).Value.ToString()))
                ' A matched barcode empties the box, ready for the next scan.
                Assert.Equal("", menu.txtbarcodeinputso.Text)

                Jawaban.Enqueue(DialogResult.Yes)
                menu.cmdsimpaninputso.PerformClick()
                Assert.Equal("Stock Opname telah berhasil diedit", PesanTerakhir())
                ' The added row takes the Petugas and INPUT status of the count being edited.
                Assert.Equal(1L, Nilai("SELECT COUNT(*) FROM Tb_StockOpname WHERE NoSO = 'SO250002' AND KodeItem = 'BRG003' AND StokItem = 6 AND StokFisik = 0 AND Selisih = -6 AND TotalSelisih = -24000 AND Petugas = 'Andi' AND Status = 'INPUT'"))
            End Sub)
    End Sub

    <Fact>
    Public Sub SinkronPlusDanMinusMenyesuaikanStok()
        Jalankan(
            Sub()
                SiapkanItem()
                SiapkanSO("SO250001", "INPUT")
                Dim menu = BukaStockOpname(Function(m) m.TabPageSinkronData)
                Dim hariini = Today.ToString("yyyy/MM/dd")

                ' PLUS lists counts that have a row with a positive difference and shows only
                ' those rows, here BRG001.
                menu.cmbselisih.SelectedItem = "PLUS"
                Assert.Equal(1, menu.lvdaftarso.Items.Count)
                menu.lvdaftarso.Items(0).Selected = True
                Assert.Equal("SO250001", menu.txtnosinkron.Text)
                Assert.Equal(1, menu.tabelsinkronso.Rows.Count)
                Assert.Equal("BRG001", menu.tabelsinkronso.Rows(0).Cells("KodeItem").Value)
                ' The transaction id is T00001 while Tb_MutasiItem is empty.
                Assert.Equal("T00001", menu.lblidtransaksisinkron.Text)
                Jawaban.Enqueue(DialogResult.Yes)
                menu.cmdsimpansinkronso.PerformClick()
                Assert.Equal("Data Stock Opname telah berhasil di Sinkronkan", PesanTerakhir())
                ' Sync sets stock to the physical count (25) and logs the +5 as StokMasuk. Gula,
                ' outside the PLUS rows, keeps 10.
                Assert.Equal(25L, Nilai("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = 'BRG001'"))
                Assert.Equal(10L, Nilai("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = 'BRG002'"))
                Assert.Equal(1L, Nilai("SELECT COUNT(*) FROM Tb_MutasiItem WHERE KodeItem = 'BRG001' AND Tanggal = '" & hariini & "' AND StokMasuk = 5 AND StokKeluar = 0 AND IdTransaksi = 'T00001'"))
                ' Status changes only on synced rows, so SO250001 still appears under MINUS for
                ' its BRG002 row.
                Assert.Equal("SINKRON", Nilai("SELECT Status FROM Tb_StockOpname WHERE KodeItem = 'BRG001'"))
                Assert.Equal("INPUT", Nilai("SELECT Status FROM Tb_StockOpname WHERE KodeItem = 'BRG002'"))

                menu.cmbselisih.SelectedItem = "MINUS"
                Assert.Equal(1, menu.lvdaftarso.Items.Count)
                menu.lvdaftarso.Items(0).Selected = True
                Assert.Equal(1, menu.tabelsinkronso.Rows.Count)
                Assert.Equal("BRG002", menu.tabelsinkronso.Rows(0).Cells("KodeItem").Value)
                ' The id increases after the first mutation is written.
                Assert.Equal("T00002", menu.lblidtransaksisinkron.Text)
                Jawaban.Enqueue(DialogResult.Yes)
                menu.cmdsimpansinkronso.PerformClick()
                ' 10 − 3 = 7, and the 3 is logged as StokKeluar.
                Assert.Equal(7L, Nilai("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = 'BRG002'"))
                Assert.Equal(25L, Nilai("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = 'BRG001'"))
                Assert.Equal(1L, Nilai("SELECT COUNT(*) FROM Tb_MutasiItem WHERE KodeItem = 'BRG002' AND Tanggal = '" & hariini & "' AND StokMasuk = 0 AND StokKeluar = 3 AND IdTransaksi = 'T00002'"))
                Assert.Equal(2L, Nilai("SELECT COUNT(*) FROM Tb_StockOpname WHERE Status = 'SINKRON'"))
                ' With every row synced, no count is left to list.
                Assert.Equal(0, menu.lvdaftarso.Items.Count)
            End Sub)
    End Sub
End Class
