' Handles the sales panel and the opening of the stock opname panel on the main menu form, working
' through the shared Cmd, Rd and Conn objects against SQLite tables. Paying a sale writes one
' Tb_Penjualan row per grid line, one outgoing Tb_MutasiItem row per line, and subtracts each sold
' quantity from Tb_ListItem. The button's text decides between inserting fresh rows and updating
' rows already stored under the same order number. A pending sale only writes Tb_Penjualan rows
' with status PENDING and leaves stock untouched. The stock opname side resets its inputs,
' generates the next SO number and binds an item list to an RDLC report viewer.
Imports Microsoft.Reporting.WinForms

Partial Public Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the order, then persists it in the branch chosen by the button text, then offers a
    ''' receipt; every path that gets past validation ends by resetting the sales panel.
    ''' </summary>
    Private Sub Cmdbayarpenjualan_Click(sender As Object, e As EventArgs) Handles cmdbayarpenjualan.Click
        ' All four fields are checked as raw text, so a label holding only spaces still counts as
        ' filled.
        If txtnoorder.Text = "" Or txttunaipenjualan.Text = "" Or lblitempenjualan.Text = "" Or lblrupiahpenjualan.Text = "" Then
            MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf Val(txttunaipenjualan.Text) < Val(lblrupiahpenjualan.Text.Replace(",", "")) Then
            MessageBox.Show("Uang tunai kurang dari total belanja !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            ' "Bayar" without a trailing space means a new order. "Bayar " with a trailing space
            ' takes the update-or-insert branch below. Any other text skips all database writes
            ' but still reaches the receipt prompt.
            If cmdbayarpenjualan.Text = "Bayar" Then
                'Simpan Data Penjualan
                For i As Integer = 0 To tabelpenjualan.Rows.Count - 1

                    ' New order, step one of three: one Tb_Penjualan row per grid row, all sharing
                    ' the same order number, cash, change, user, time and customer.
                    Dim Tanggal As String = DateTimePenjualan.Value.ToString("yyyy/MM/dd")
                    ' The VALUES list is positional, so the table's column order must match it.
                    ' The parameters are bound by name, which is why @harga can be added before
                    ' @satuan without mismatching.
                    Dim SimpanPenjualan As String = "Insert into Tb_Penjualan values (@noorder, @tanggal, @kodeitem, @namaitem, @supplier, @jenis, @satuan, @harga, @jumlah, @diskon, @subtotal, @tunai, @kembalian, @status, @user, @jam, @customer)"
                    Cmd = New SQLite.SQLiteCommand(SimpanPenjualan, Conn)
                    Cmd.Parameters.AddWithValue("@noorder", txtnoorder.Text)
                    Cmd.Parameters.AddWithValue("@tanggal", Tanggal)
                    Cmd.Parameters.AddWithValue("@kodeitem", tabelpenjualan.Rows(i).Cells(0).Value)
                    Cmd.Parameters.AddWithValue("@namaitem", tabelpenjualan.Rows(i).Cells(1).Value)
                    Cmd.Parameters.AddWithValue("@supplier", tabelpenjualan.Rows(i).Cells(2).Value)
                    Cmd.Parameters.AddWithValue("@jenis", tabelpenjualan.Rows(i).Cells(3).Value)
                    Cmd.Parameters.AddWithValue("@harga", tabelpenjualan.Rows(i).Cells(4).Value)
                    Cmd.Parameters.AddWithValue("@jumlah", tabelpenjualan.Rows(i).Cells(5).Value)
                    Cmd.Parameters.AddWithValue("@satuan", tabelpenjualan.Rows(i).Cells(6).Value)
                    Cmd.Parameters.AddWithValue("@diskon", tabelpenjualan.Rows(i).Cells(7).Value)
                    Cmd.Parameters.AddWithValue("@subtotal", tabelpenjualan.Rows(i).Cells(8).Value)
                    Cmd.Parameters.AddWithValue("@tunai", txttunaipenjualan.Text)
                    Cmd.Parameters.AddWithValue("@kembalian", txtkembalianpenjualan.Text)
                    Cmd.Parameters.AddWithValue("@status", "BAYAR")
                    Cmd.Parameters.AddWithValue("@user", STLabel4.Text)
                    Cmd.Parameters.AddWithValue("@jam", STLabel8.Text)
                    Cmd.Parameters.AddWithValue("@customer", cmbcustomerpenjualan.Text)
                    Cmd.ExecuteNonQuery()
                Next
                'Simpan Mutasi Keluar
                For i As Integer = 0 To tabelpenjualan.Rows.Count - 1

                    ' Step two: each sold line is logged as an outgoing movement, with its
                    ' quantity from column 5 and zero for opening and incoming stock.
                    Dim Tanggal As String = DateTimePenjualan.Value.ToString("yyyy/MM/dd")
                    Dim Mutasi As String = "Insert into Tb_MutasiItem values (@tanggal, @kodeitem, @namaitem, @supplier, @jenis, @satuan, @stokawal, @stokmasuk, @stokkeluar, @idtransaksi)"
                    Cmd = New SQLite.SQLiteCommand(Mutasi, Conn)
                    Cmd.Parameters.AddWithValue("@tanggal", Tanggal)
                    Cmd.Parameters.AddWithValue("@kodeitem", tabelpenjualan.Rows(i).Cells(0).Value)
                    Cmd.Parameters.AddWithValue("@namaitem", tabelpenjualan.Rows(i).Cells(1).Value)
                    Cmd.Parameters.AddWithValue("@supplier", tabelpenjualan.Rows(i).Cells(2).Value)
                    Cmd.Parameters.AddWithValue("@jenis", tabelpenjualan.Rows(i).Cells(3).Value)
                    Cmd.Parameters.AddWithValue("@satuan", tabelpenjualan.Rows(i).Cells(6).Value)
                    Cmd.Parameters.AddWithValue("@stokawal", "0")
                    Cmd.Parameters.AddWithValue("@stokmasuk", "0")
                    Cmd.Parameters.AddWithValue("@stokkeluar", tabelpenjualan.Rows(i).Cells(5).Value)

                    ' Every movement row of this sale carries the same transaction id taken from
                    ' the label.
                    Cmd.Parameters.AddWithValue("@idtransaksi", lblidtransaksipenjualan.Text)

                    Cmd.ExecuteNonQuery()
                Next
                'Mengurangi Stok Item 
                For i As Integer = 0 To tabelpenjualan.Rows.Count - 1
                    ' Step three: each item's current stock is read, then rewritten as stock minus
                    ' the sold quantity.
                    Call Konfig()

                    Cmd = New SQLite.SQLiteCommand("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = @kode ", Conn)
                    Cmd.Parameters.AddWithValue("@kode", tabelpenjualan.Rows(i).Cells(0).Value)
                    Rd = Cmd.ExecuteReader
                    If Rd.HasRows Then
                        Rd.Read()
                        Dim rumus As String = "UPDATE Tb_ListItem SET
                                      StokItem = @stokitem WHERE KodeItem = @kode"

                        Dim CmdUpdateStok As New SQLite.SQLiteCommand(rumus, Conn)
                        ' The new stock is computed in code rather than in SQL; e.g. stored
                        ' StokItem 10 and quantity 3 writes 7. An item code missing from
                        ' Tb_ListItem is silently skipped.
                        CmdUpdateStok.Parameters.AddWithValue("@stokitem", Rd("StokItem") - tabelpenjualan.Rows(i).Cells(5).Value)
                        CmdUpdateStok.Parameters.AddWithValue("@kode", tabelpenjualan.Rows(i).Cells(0).Value)
                        CmdUpdateStok.ExecuteNonQuery()

                    End If
                    ' The reader is closed every iteration because Rd is reassigned on the next
                    ' pass.
                    Rd.Close()
                Next
            ElseIf cmdbayarpenjualan.Text = "Bayar " Then
                ' For each grid row, an existing Tb_Penjualan row with the same order number and
                ' item code is overwritten. Otherwise a new row is inserted, so lines added after
                ' the order was first saved are still stored.
                For i As Integer = 0 To tabelpenjualan.Rows.Count - 1
                    Call Konfig()
                    Cmd = New SQLite.SQLiteCommand("SELECT * FROM Tb_Penjualan WHERE NoOrder = @noorder AND KodeItem = @kode", Conn)
                    Cmd.Parameters.AddWithValue("@noorder", txtnoorder.Text)
                    Cmd.Parameters.AddWithValue("@kode", tabelpenjualan.Rows(i).Cells(0).Value)
                    Rd = Cmd.ExecuteReader
                    ' Only the presence of a matching row matters; the values read from it are not
                    ' used.
                    If Rd.HasRows Then
                        Rd.Read()

                        Dim Tanggal As String = DateTimePenjualan.Value.ToString("yyyy/MM/dd")
                        Dim UpdatePembayaranPenjualan As String = "UPDATE Tb_Penjualan SET 
                                          Tanggal = @tanggal,
                                          KodeItem = @kodeitem,
                                          NamaItem = @namaitem,
                                          Supplier = @supplier,
                                          Jenis = @jenis,
                                          Satuan = @satuan,
                                          Harga = @harga,
                                          Jumlah = @jumlah,
                                          Diskon = @diskon,
                                          SubTotal = @subtotal,
                                          Tunai = @tunai,
                                          Kembalian = @kembalian,
                                          Status = @status,
                                          User = @user,
                                          Jam = @jam,
                                          Customer = @customer WHERE NoOrder = @noorder AND KodeItem = @kodeitem"
                        ' @kodeitem serves both as the new KodeItem and in the WHERE clause, so
                        ' the key is effectively rewritten with itself and only the other columns
                        ' change.
                        Dim CmdUpdatePenjualan As New SQLite.SQLiteCommand(UpdatePembayaranPenjualan, Conn)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@tanggal", Tanggal)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@kodeitem", tabelpenjualan.Rows(i).Cells(0).Value)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@namaitem", tabelpenjualan.Rows(i).Cells(1).Value)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@supplier", tabelpenjualan.Rows(i).Cells(2).Value)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@jenis", tabelpenjualan.Rows(i).Cells(3).Value)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@harga", tabelpenjualan.Rows(i).Cells(4).Value)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@jumlah", tabelpenjualan.Rows(i).Cells(5).Value)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@satuan", tabelpenjualan.Rows(i).Cells(6).Value)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@diskon", tabelpenjualan.Rows(i).Cells(7).Value)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@subtotal", tabelpenjualan.Rows(i).Cells(8).Value)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@tunai", txttunaipenjualan.Text)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@kembalian", txtkembalianpenjualan.Text)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@status", "BAYAR")
                        CmdUpdatePenjualan.Parameters.AddWithValue("@noorder", txtnoorder.Text)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@user", STLabel4.Text)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@jam", STLabel8.Text)
                        CmdUpdatePenjualan.Parameters.AddWithValue("@customer", cmbcustomerpenjualan.Text)

                        ' The status is forced to BAYAR here, so the stored order leaves any
                        ' earlier state once it is paid.
                        CmdUpdatePenjualan.ExecuteNonQuery()

                    Else

                        ' This insert mirrors the new-order insert and fills every grid line that
                        ' had no stored row.
                        Dim Tanggal As String = DateTimePenjualan.Value.ToString("yyyy/MM/dd")
                        Dim SimpanPenjualanNol As String = "Insert into Tb_Penjualan values (@noorder, @tanggal, @kodeitem, @namaitem, @supplier, @jenis, @satuan, @harga, @jumlah, @diskon, @subtotal, @tunai, @kembalian, @status, @user, @jam, @customer)"
                        Cmd = New SQLite.SQLiteCommand(SimpanPenjualanNol, Conn)
                        Cmd.Parameters.AddWithValue("@noorder", txtnoorder.Text)
                        Cmd.Parameters.AddWithValue("@tanggal", Tanggal)
                        Cmd.Parameters.AddWithValue("@kodeitem", tabelpenjualan.Rows(i).Cells(0).Value)
                        Cmd.Parameters.AddWithValue("@namaitem", tabelpenjualan.Rows(i).Cells(1).Value)
                        Cmd.Parameters.AddWithValue("@supplier", tabelpenjualan.Rows(i).Cells(2).Value)
                        Cmd.Parameters.AddWithValue("@jenis", tabelpenjualan.Rows(i).Cells(3).Value)
                        Cmd.Parameters.AddWithValue("@harga", tabelpenjualan.Rows(i).Cells(4).Value)
                        Cmd.Parameters.AddWithValue("@jumlah", tabelpenjualan.Rows(i).Cells(5).Value)
                        Cmd.Parameters.AddWithValue("@satuan", tabelpenjualan.Rows(i).Cells(6).Value)
                        Cmd.Parameters.AddWithValue("@diskon", tabelpenjualan.Rows(i).Cells(7).Value)
                        Cmd.Parameters.AddWithValue("@subtotal", tabelpenjualan.Rows(i).Cells(8).Value)
                        Cmd.Parameters.AddWithValue("@tunai", txttunaipenjualan.Text)
                        Cmd.Parameters.AddWithValue("@kembalian", txtkembalianpenjualan.Text)
                        Cmd.Parameters.AddWithValue("@status", "BAYAR")
                        Cmd.Parameters.AddWithValue("@user", STLabel4.Text)
                        Cmd.Parameters.AddWithValue("@jam", STLabel8.Text)
                        Cmd.Parameters.AddWithValue("@customer", cmbcustomerpenjualan.Text)
                        Cmd.ExecuteNonQuery()

                    End If
                    Rd.Close()
                Next
                ' In this branch stock is reduced before the movements are logged, the reverse of
                ' the new-order branch. Each table still ends with the same rows either way.
                For i As Integer = 0 To tabelpenjualan.Rows.Count - 1
                    Call Konfig()

                    Cmd = New SQLite.SQLiteCommand("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = @kode ", Conn)
                    Cmd.Parameters.AddWithValue("@kode", tabelpenjualan.Rows(i).Cells(0).Value)
                    Rd = Cmd.ExecuteReader
                    If Rd.HasRows Then
                        Rd.Read()

                        Dim rumus As String = "UPDATE Tb_ListItem SET
                                      StokItem = @stokitem WHERE KodeItem = @kode"

                        Dim CmdUpdateStok As New SQLite.SQLiteCommand(rumus, Conn)
                        ' Same arithmetic as the new-order branch: stored StokItem minus the grid
                        ' quantity in column 5.
                        CmdUpdateStok.Parameters.AddWithValue("@stokitem", Rd("StokItem") - tabelpenjualan.Rows(i).Cells(5).Value)
                        CmdUpdateStok.Parameters.AddWithValue("@kode", tabelpenjualan.Rows(i).Cells(0).Value)
                        CmdUpdateStok.ExecuteNonQuery()

                    End If
                    Rd.Close()
                Next
                'Simpan Mutasi Keluar
                For i As Integer = 0 To tabelpenjualan.Rows.Count - 1

                    ' Outgoing movement rows for every grid line, including lines that were
                    ' updated rather than inserted.
                    Dim Tanggal As String = DateTimePenjualan.Value.ToString("yyyy/MM/dd")
                    Dim Mutasi As String = "Insert into Tb_MutasiItem values (@tanggal, @kodeitem, @namaitem, @supplier, @jenis, @satuan, @stokawal, @stokmasuk, @stokkeluar, @idtransaksi)"
                    Cmd = New SQLite.SQLiteCommand(Mutasi, Conn)
                    Cmd.Parameters.AddWithValue("@tanggal", Tanggal)
                    Cmd.Parameters.AddWithValue("@kodeitem", tabelpenjualan.Rows(i).Cells(0).Value)
                    Cmd.Parameters.AddWithValue("@namaitem", tabelpenjualan.Rows(i).Cells(1).Value)
                    Cmd.Parameters.AddWithValue("@supplier", tabelpenjualan.Rows(i).Cells(2).Value)
                    Cmd.Parameters.AddWithValue("@jenis", tabelpenjualan.Rows(i).Cells(3).Value)
                    Cmd.Parameters.AddWithValue("@satuan", tabelpenjualan.Rows(i).Cells(6).Value)
                    Cmd.Parameters.AddWithValue("@stokawal", "0")
                    Cmd.Parameters.AddWithValue("@stokmasuk", "0")
                    Cmd.Parameters.AddWithValue("@stokkeluar", tabelpenjualan.Rows(i).Cells(5).Value)
                    Cmd.Parameters.AddWithValue("@idtransaksi", lblidtransaksipenjualan.Text)

                    Cmd.ExecuteNonQuery()
                Next
            End If
            ' The receipt prompt runs only after all the writes above have finished.
            If MessageBox.Show("Apakah ingin cetak Struk Belanja ?", "Pemberitahuan", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                ' ShowDialog is modal, so the panel reset on the next line waits until the receipt
                ' form is closed.
                FormStrukBelanja.ShowDialog()
                KondisiAwalPenjualan()
            Else
                MessageBox.Show("Transaksi telah berhasil disimpan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                KondisiAwalPenjualan()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Saves the grid as a held order without checking the cash field, so cash and change may be
    ''' stored empty.
    ''' </summary>
    Private Sub Cmdpendingpenjualan_Click(sender As Object, e As EventArgs) Handles cmdpendingpenjualan.Click
        If txtnoorder.Text = "" Or lblitempenjualan.Text = "" Or lblrupiahpenjualan.Text = "" Then
            MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            ' Nothing is written unless the user confirms, and when they decline the panel keeps
            ' its contents.
            If MessageBox.Show("Apakah anda yakin ingin pending penjualan ?", "Konfirmasi Pending", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                For i As Integer = 0 To tabelpenjualan.Rows.Count - 1

                    Dim Tanggal As String = DateTimePenjualan.Value.ToString("yyyy/MM/dd")
                    Dim SimpanSementaraPenjualan As String = "Insert into Tb_Penjualan values (@noorder, @tanggal, @kodeitem, @namaitem, @supplier, @jenis, @satuan, @harga, @jumlah, @diskon, @subtotal, @tunai, @kembalian, @status, @user, @jam, @customer)"
                    Cmd = New SQLite.SQLiteCommand(SimpanSementaraPenjualan, Conn)
                    Cmd.Parameters.AddWithValue("@noorder", txtnoorder.Text)
                    Cmd.Parameters.AddWithValue("@tanggal", Tanggal)
                    Cmd.Parameters.AddWithValue("@kodeitem", tabelpenjualan.Rows(i).Cells(0).Value)
                    Cmd.Parameters.AddWithValue("@namaitem", tabelpenjualan.Rows(i).Cells(1).Value)
                    Cmd.Parameters.AddWithValue("@supplier", tabelpenjualan.Rows(i).Cells(2).Value)
                    Cmd.Parameters.AddWithValue("@jenis", tabelpenjualan.Rows(i).Cells(3).Value)
                    Cmd.Parameters.AddWithValue("@harga", tabelpenjualan.Rows(i).Cells(4).Value)
                    Cmd.Parameters.AddWithValue("@jumlah", tabelpenjualan.Rows(i).Cells(5).Value)
                    Cmd.Parameters.AddWithValue("@satuan", tabelpenjualan.Rows(i).Cells(6).Value)
                    Cmd.Parameters.AddWithValue("@diskon", tabelpenjualan.Rows(i).Cells(7).Value)
                    Cmd.Parameters.AddWithValue("@subtotal", tabelpenjualan.Rows(i).Cells(8).Value)
                    Cmd.Parameters.AddWithValue("@tunai", txttunaipenjualan.Text)
                    Cmd.Parameters.AddWithValue("@kembalian", txtkembalianpenjualan.Text)
                    ' PENDING marks these rows for the "Bayar " branch of the pay handler, which
                    ' later updates them by order number and item code. No stock or movement rows
                    ' are written here.
                    Cmd.Parameters.AddWithValue("@status", "PENDING")
                    Cmd.Parameters.AddWithValue("@user", STLabel4.Text)
                    Cmd.Parameters.AddWithValue("@jam", STLabel8.Text)
                    Cmd.Parameters.AddWithValue("@customer", cmbcustomerpenjualan.Text)


                    Cmd.ExecuteNonQuery()
                Next

                MessageBox.Show("Transaksi telah berhasil disimpan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                KondisiAwalPenjualan()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Recomputes the change on every keystroke in the cash box.
    ''' </summary>
    Private Sub Txttunaipenjualan_TextChanged(sender As Object, e As EventArgs) Handles txttunaipenjualan.TextChanged
        Dim TotalBelanjaPro As String = lblrupiahpenjualan.Text.Replace(",", "")
        ' The comma-free total is a string and is converted implicitly in the subtraction; e.g.
        ' cash "200000" against "150,000" shows 50000, and a short payment shows a negative
        ' number.
        txtkembalianpenjualan.Text = Val(txttunaipenjualan.Text) - TotalBelanjaPro
    End Sub

    Private Sub Cmddaftarpending_Click(sender As Object, e As EventArgs) Handles cmddaftarpending.Click
        ' Opens the pending-order list modally, so the sales panel waits until it is closed.
        FormPendingPenjualan.ShowDialog()

    End Sub

    Private Sub Cmdclosepenjualan_Click(sender As Object, e As EventArgs) Handles cmdclosepenjualan.Click
        ' Only hides the panel; its fields keep their values until the next reset.
        PanelPenjualan.Visible = False

    End Sub

    ''' <summary>
    ''' Shows the stock opname panel alone by hiding every other main panel, then resets it.
    ''' </summary>
    Private Sub ToolStripStockOpname_Click(sender As Object, e As EventArgs) Handles ToolStripStockOpname.Click
        PanelDataItem.Visible = False
        PanelPembelian.Visible = False
        PanelKonsinyasi.Visible = False
        PanelPenjualan.Visible = False
        PanelStockOpname.Visible = True
        PanelLaporan.Visible = False
        PanelPengaturan.Visible = False


        Call KondisiAwalStockOpname()

    End Sub

    ''' <summary>
    ''' Returns the stock opname panel to its starting state: today's date, empty inputs, the save
    ''' button labelled "Simpan", and a newly generated SO number.
    ''' </summary>
    Sub KondisiAwalStockOpname()
        txtbarcodeinputso.Focus()
        DateTimeInputSO.Value = Today
        txtnoso.Text = ""
        txtpetugasso.Text = ""
        txtbarcodeinputso.Text = ""
        txtcariinputso.Text = ""
        cmdsimpaninputso.Text = "Simpan"

        ' The SO number box is read-only because NomorSO fills it.
        txtnoso.Enabled = False
        lvlistiteminputso.Enabled = True
        txtnosinkron.Text = ""

        ' NomorSO runs first so the number is in place before the lists and tables are rebuilt.
        ' BuatListItemInputSO defines the list's columns before UpdateListItemInputSO runs.
        Call NomorSO()
        Call BuatListItemInputSO()
        Call BuatTabelInputSO()
        Call UpdateListItemInputSO()
        Call MunculSelisih()
        Call BuatListSinkronSO()
        Call BuatTabelSinkronSO()
        Call UpdateSinkronSO()
        Call NomorTransaksiSinkronSO()


    End Sub

    ''' <summary>
    ''' Rebuilds the stock opname form report every time its tab is entered, so it reflects the
    ''' current item list.
    ''' </summary>
    Private Sub TabPageFormulirSO_Enter(sender As Object, e As EventArgs) Handles TabPageFormulirSO.Enter
        Dim dtFormulirSO As New DataTable()
        'Jalankan SQLite Connection
        Using connection As New SQLite.SQLiteConnection(LokasiDB)
            ' A separate connection built from LokasiDB is opened here and disposed at the end of
            ' the block; the shared Conn is not used.
            connection.Open()

            ' Buat SQLite command dan data adapter untuk menjalankan kueri dan mengisi data item ke dalam datatable
            Dim query As String = "Select * from Tb_ListItem where StatusItem NOT IN ('Tidak dijual') AND TipeItem NOT IN ('Jasa')"
            ' The query keeps items whose status is not 'Tidak dijual' and whose type is not
            ' 'Jasa'.
            Using command As New SQLite.SQLiteCommand(query, connection)
                Using adapter As New SQLite.SQLiteDataAdapter(command)
                    ' Fill copies the rows into the DataTable, so the data stays usable after the
                    ' connection is disposed.
                    adapter.Fill(dtFormulirSO)

                End Using
            End Using

            ' Bersihkan RVFormulirSO 
            With RVFormulirSO.LocalReport
                ' Old data sources are cleared first so that repeated tab entries do not stack
                ' duplicate sources on the report.
                .DataSources.Clear()

                ' The report layout is loaded from a fixed absolute path, so it must exist at that
                ' location on every machine.
                .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanFormulirSO.rdlc"

                ' Join data source pada datatable dengan report viewer
                .DataSources.Add(New ReportDataSource("DataSet_DaftarItem", dtFormulirSO))
            End With

        End Using

        ' Print layout at 100 percent zoom is applied before RefreshReport renders the report with
        ' the new data source.
        RVFormulirSO.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        RVFormulirSO.ZoomMode = ZoomMode.Percent
        RVFormulirSO.ZoomPercent = 100

        RVFormulirSO.RefreshReport()
    End Sub

    ''' <summary>
    ''' Builds the next SO number as "SO", the current two-digit year, and a four-digit sequence
    ''' taken from the highest stored NoSO.
    ''' </summary>
    Sub NomorSO()
        Call Konfig()

        'Menampilkan Nomor SO dengan sistem otomatis
        Cmd = New SQLite.SQLiteCommand("Select * from Tb_StockOpname where NoSO In (Select max (NoSO) from Tb_StockOpname)", Conn)
        Rd = Cmd.ExecuteReader
        ' Read is called before HasRows is tested; on an empty table Read returns False and the
        ' first branch below is taken.
        Rd.Read()
        Dim NomorOtomatis As String

        ' An empty Tb_StockOpname starts the sequence at 0001.
        If (Not Rd.HasRows) Then
            NomorOtomatis = "SO" + Format(Now, "yy") + "0001"
        Else
            ' The first column is read as the number, and its last six characters are converted
            ' implicitly and incremented; e.g. a stored number ending in 240007 yields 240008.
            Dim urutan As Long = Microsoft.VisualBasic.Right(Rd.GetString(0), 6) + 1
            ' Only the last four digits are kept, e.g. 240008 becomes 0008. The sequence continues
            ' from the last stored number even when the current year differs, and after 9999 it
            ' wraps to 0000.
            NomorOtomatis = "SO" + Format(Now, "yy") + Microsoft.VisualBasic.Right("0000" & urutan, 4)
        End If

        txtnoso.Text = NomorOtomatis
        Rd.Close()
    End Sub


    Sub BuatListItemInputSO()
        ' The columns are cleared before they are added, so calling this on every reset does not
        ' duplicate them.
        lvlistiteminputso.Columns.Clear()
        lvlistiteminputso.Columns.Add("Barcode", 100, HorizontalAlignment.Left)
        lvlistiteminputso.Columns.Add("Nama Item", 150, HorizontalAlignment.Left)
    End Sub


End Class
