''' <summary>
''' Tests the sales screen: items are added by barcode or by name search, quantity and discount are
''' changed in the grid, and the sale is either paid or held as pending. SiapkanItem seeds two items
''' and a customer before login, and TambahDuaItem gives both tests the same two grid rows. Each
''' outcome is checked through the stored sale rows, item stock and stock movements. The receipt and
''' pending-list forms are handled through SaatDialog, and queued Jawaban entries answer the
''' question boxes in order.
''' </summary>
Public Class PenjualanTest
    Private Sub SiapkanItem()
        ' Kopi: stock 20, sale price 15000. Gula: stock 10, sale price 12000. The totals and stock
        ' checks below derive from these.
        Perintah("INSERT INTO Tb_ListItem VALUES ('BRG001', '8991001', 'Kopi Bubuk', 20, 'Pcs', 'A1', 'Minuman', 10000, 15000, 'Barang', 'IDR', 'Sumber Jaya', 'Dijual', 'Umum')")
        Perintah("INSERT INTO Tb_ListItem VALUES ('BRG002', '8991002', 'Gula Pasir', 10, 'Kg', 'A2', 'Sembako', 9000, 12000, 'Barang', 'IDR', 'Sumber Jaya', 'Dijual', 'Umum')")
        Perintah("INSERT INTO Tb_Customer VALUES ('CST001', 'Budi', 'Jl. Mawar', '0811')")
    End Sub

    ''' <summary>Enter pressed in a text box: the key message goes through the control's own window procedure.</summary>
    Private Sub TekanEnter(kotak As TextBox)
        kotak.Focus()
        ' &H100 is WM_KEYDOWN, carrying Enter as its key code; focus is set first so the box
        ' handles it as typed input.
        Dim pesan = Message.Create(kotak.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)
        kotak.WindowTarget.OnMessage(pesan)
    End Sub

    ''' <summary>Lets the status-bar clock tick, so that the sale has a time to record.</summary>
    Private Sub TungguJam(menu As FormMenuUtama)
        ' Up to 100 rounds of 50 ms, about five seconds. DoEvents lets the clock timer run, and
        ' the loop stops as soon as the label has text.
        For i = 1 To 100
            If menu.STLabel8.Text <> "" Then Exit For
            Threading.Thread.Sleep(50)
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Kopi by barcode + Enter, Gula from the name list.</summary>
    Private Sub TambahDuaItem(menu As FormMenuUtama)
        menu.txtbarcodepenjualan.Text = "8991001"
        TekanEnter(menu.txtbarcodepenjualan)
        menu.txtcaripenjualan.Text = "gula"
        ' Typing "gula" filters the name list down to one entry; selecting it adds the item to the
        ' grid.
        Assert.Equal(1, menu.lvlistitempenjualan.Items.Count)
        menu.lvlistitempenjualan.Items(0).Selected = True
        Assert.Equal(2, menu.tabelpenjualan.Rows.Count)
    End Sub

    <Fact>
    Public Sub PenjualanDibayarTunaiDanStrukDicetak()
        Jalankan(
            Sub()
                SiapkanItem()
                Masuk()
                Dim menu = Layar.FormMenuUtama
                menu.ToolStripPenjualan.PerformClick()
                ' The first order number is "PB", the two-digit year and 00001.
                Dim noorder = "PB" & Format(Now, "yy") & "00001"
                Assert.Matches("^PB\d{7}$", menu.txtnoorder.Text)
                Assert.Equal(noorder, menu.txtnoorder.Text)
                Assert.Equal("T00001", menu.lblidtransaksipenjualan.Text)

                TambahDuaItem(menu)
                Assert.Equal("", menu.txtbarcodepenjualan.Text)
                ' Kopi 3 × 15000 = 45000. Gula 1 × 12000 − 2000 = 10000. The total is shown with a
                ' separator as 55,000.
                menu.tabelpenjualan.Rows(0).Cells("Jumlah").Value = "3"
                menu.tabelpenjualan.Rows(1).Cells("Diskon").Value = "2000"
                Assert.Equal("45000", menu.tabelpenjualan.Rows(0).Cells("SubTotal").Value.ToString())
                Assert.Equal("10000", menu.tabelpenjualan.Rows(1).Cells("SubTotal").Value.ToString())
                Assert.Equal("2", menu.lblitempenjualan.Text)
                Assert.Equal("55,000", menu.lblrupiahpenjualan.Text)

                menu.cmbcustomerpenjualan.SelectedItem = "Budi"
                ' cash short of the total is refused and nothing is saved
                menu.txttunaipenjualan.Text = "50000"
                ' 50000 is below the 55000 total, so the payment is refused.
                menu.cmdbayarpenjualan.PerformClick()
                Assert.Equal("Uang tunai kurang dari total belanja !", PesanTerakhir())
                Assert.Equal(0L, Nilai("SELECT COUNT(*) FROM Tb_Penjualan"))
                menu.txttunaipenjualan.Text = "100000"
                ' The change follows the typed cash: 100000 − 55000 = 45000.
                Assert.Equal("45000", menu.txtkembalianpenjualan.Text)

                TungguJam(menu)
                Dim struk As String = Nothing
                ' Reads the receipt's text and closes it so the payment click can return.
                SaatDialog =
                    Sub(f)
                        struk = DirectCast(f, FormStrukBelanja).RVStrukBelanja.Text
                        f.Close()
                    End Sub
                ' The queued Yes answers the print question asked during payment.
                Jawaban.Enqueue(DialogResult.Yes)
                menu.cmdbayarpenjualan.PerformClick()
                Assert.Equal("Apakah ingin cetak Struk Belanja ?", PesanTerakhir())

                ' One sale row is stored per item, so both rows carry the same order number.
                Assert.Equal(2L, Nilai("SELECT COUNT(*) FROM Tb_Penjualan WHERE NoOrder = '" & noorder & "' AND Status = 'BAYAR' AND User = 'admin' AND Customer = 'Budi' AND Jam LIKE '%:%:%' AND Tunai = 100000 AND Kembalian = 45000"))
                Assert.Equal(55000L, Nilai("SELECT SUM(SubTotal) FROM Tb_Penjualan"))
                ' Stock falls by the sold quantities: 20 − 3 = 17 and 10 − 1 = 9. The movements
                ' add up to 3 + 1 = 4.
                Assert.Equal(17L, Nilai("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = 'BRG001'"))
                Assert.Equal(9L, Nilai("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = 'BRG002'"))
                Assert.Equal(2L, Nilai("SELECT COUNT(*) FROM Tb_MutasiItem WHERE IdTransaksi = 'T00001' AND Tanggal = '" & Today.ToString("yyyy/MM/dd") & "'"))
                Assert.Equal(4L, Nilai("SELECT SUM(StokKeluar) FROM Tb_MutasiItem"))

                Assert.NotNull(struk)
                Dim baris = struk.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Assert.Equal(2, baris.Count(Function(b) b.StartsWith(noorder & vbTab)))
                Assert.Contains(baris, Function(b) b.Contains("Kopi Bubuk") AndAlso b.Contains(vbTab & "45000" & vbTab))
                Assert.Contains("Nama Toko", struk)

                ' the form is ready for the next order
                Assert.Equal("PB" & Format(Now, "yy") & "00002", menu.txtnoorder.Text)
                Assert.Equal("T00002", menu.lblidtransaksipenjualan.Text)
                Assert.Equal(0, menu.tabelpenjualan.Rows.Count)

                menu.txtbarcodepenjualan.Text = "8991001"
                TekanEnter(menu.txtbarcodepenjualan)
                ' Paying with an item but no cash entered is refused, and the count stays at 2.
                menu.cmdbayarpenjualan.PerformClick()
                Assert.Equal("Data belum lengkap, Silahkan isi terlebih dahulu !", PesanTerakhir())
                Assert.Equal(2L, Nilai("SELECT COUNT(*) FROM Tb_Penjualan"))
            End Sub)
    End Sub

    <Fact>
    Public Sub PendingDisimpanLaluDibayarDariDaftarPending()
        Jalankan(
            Sub()
                SiapkanItem()
                Masuk()
                Dim menu = Layar.FormMenuUtama
                menu.ToolStripPenjualan.PerformClick()
                Dim noorder = menu.txtnoorder.Text
                TambahDuaItem(menu)
                ' 2 × 15000 + 12000 = 42000, the total expected when the order is reloaded.
                menu.tabelpenjualan.Rows(0).Cells("Jumlah").Value = "2"

                Jawaban.Enqueue(DialogResult.Yes)
                ' The queued Yes confirms holding the order.
                menu.cmdpendingpenjualan.PerformClick()
                Assert.Equal("Transaksi telah berhasil disimpan", PesanTerakhir())
                Assert.Equal(2L, Nilai("SELECT COUNT(*) FROM Tb_Penjualan WHERE NoOrder = '" & noorder & "' AND Status = 'PENDING'"))
                ' A pending order changes no stock and writes no movement.
                Assert.Equal(20L, Nilai("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = 'BRG001'"))
                Assert.Equal(0L, Nilai("SELECT COUNT(*) FROM Tb_MutasiItem"))
                Assert.Equal(0, menu.tabelpenjualan.Rows.Count)

                Dim daftar As List(Of String) = Nothing
                SaatDialog =
                    Sub(f)
                        Dim pending = DirectCast(f, FormPendingPenjualan)
                        daftar = pending.lvlistpending.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToList()
                        ' Selecting the first order loads it into the sales screen and closes the
                        ' list form.
                        pending.lvlistpending.Items(0).Selected = True
                    End Sub
                menu.cmddaftarpending.PerformClick()
                Assert.Equal({noorder}, daftar)
                Assert.False(Application.OpenForms.OfType(Of FormPendingPenjualan)().Any())
                Assert.Equal(noorder, menu.txtnoorder.Text)
                Assert.Equal(2, menu.tabelpenjualan.Rows.Count)
                Assert.Equal("42,000", menu.lblrupiahpenjualan.Text)
                ' A reloaded order cannot be held again.
                Assert.False(menu.cmdpendingpenjualan.Enabled)

                menu.txttunaipenjualan.Text = "50000"
                ' 50000 − 42000 = 8000.
                Assert.Equal("8000", menu.txtkembalianpenjualan.Text)
                ' No declines the receipt, so no receipt form opens.
                Jawaban.Enqueue(DialogResult.No)
                menu.cmdbayarpenjualan.PerformClick()
                Assert.Equal("Transaksi telah berhasil disimpan", PesanTerakhir())
                ' Still two rows: paying updates the pending rows instead of adding new ones.
                Assert.Equal(2L, Nilai("SELECT COUNT(*) FROM Tb_Penjualan"))
                Assert.Equal(2L, Nilai("SELECT COUNT(*) FROM Tb_Penjualan WHERE Status = 'BAYAR' AND Tunai = 50000 AND Kembalian = 8000"))
                ' Stock changes only now: 20 − 2 = 18 and 10 − 1 = 9.
                Assert.Equal(18L, Nilai("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = 'BRG001'"))
                Assert.Equal(9L, Nilai("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = 'BRG002'"))
                Assert.Equal(2L, Nilai("SELECT COUNT(*) FROM Tb_MutasiItem WHERE StokKeluar > 0"))
            End Sub)
    End Sub
End Class
