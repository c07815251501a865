' Handlers on the main menu form for two screens backed by SQLite through the shared Conn, Cmd and
' Rd fields. Saving a consignment return makes three passes over the return grid: it writes the
' return lines, lowers each item's stock, then logs each line as outgoing stock in Tb_MutasiItem.
' The sales screen is reset by KondisiAwalPenjualan, which builds the list and grid columns and
' derives the next order and transaction numbers. Items reach the sale grid by barcode scan or
' list selection, and each edit to quantity or discount recomputes that line's subtotal and then
' the totals.
Imports System.Data.SQLite
Partial Public Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    Private Sub Cmdsavereturkonsinyasi_Click(sender As Object, _
        e As EventArgs) Handles cmdsavereturkonsinyasi.Click
        ' The only completeness check is the total label. If the grid has no rows but the label is
        ' filled in, all three loops run zero times and the success message still appears.
        If lblrupiahreturkonsinyasi.Text = "" Then
            MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", _
            "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            If MessageBox.Show("Apakah anda yakin ingin simpan transaksi ?", _
                "Konfirmasi Transaksi", MessageBoxButtons.YesNo) = _
                Windows.Forms.DialogResult.Yes Then

                ' First pass: one Tb_ReturKonsinyasi row per grid line. The grid's column order
                ' differs from the insert order: unit is cell 6, price 4, quantity 5 and subtotal
                ' 7.
                For baris As Integer = 0 To tabelitemreturkonsinyasi.Rows.Count - 1
                    ' Every line of the return gets the same date from the picker, written as
                    ' yyyy/MM/dd text.
                    Dim TanggalTransaksi As String = DateTimeReturKonsinyasi.Value _
                    .ToString("yyyy/MM/dd")
                    Dim Insert As String = "Insert into Tb_ReturKonsinyasi values " & _
                        "(@noretur, @tanggal, @kodeitem, @namaitem, @supplier, @jenis, @satuan, @harga, @jumlah, @subtotal)"
                    Cmd = New SQLiteCommand(Insert, Conn)
                    Cmd.Parameters.AddWithValue("@noretur", lblnork.Text)
                    Cmd.Parameters.AddWithValue("@tanggal", TanggalTransaksi)
                    Cmd.Parameters.AddWithValue("@kodeitem", _
                        tabelitemreturkonsinyasi.Rows(baris).Cells(0).Value)
                    Cmd.Parameters.AddWithValue("@namaitem", _
                        tabelitemreturkonsinyasi.Rows(baris).Cells(1).Value)
                    Cmd.Parameters.AddWithValue("@supplier", _
                        tabelitemreturkonsinyasi.Rows(baris).Cells(2).Value)
                    Cmd.Parameters.AddWithValue("@jenis", _
                        tabelitemreturkonsinyasi.Rows(baris).Cells(3).Value)
                    Cmd.Parameters.AddWithValue("@satuan", _
                        tabelitemreturkonsinyasi.Rows(baris).Cells(6).Value)
                    Cmd.Parameters.AddWithValue("@harga", _
                        tabelitemreturkonsinyasi.Rows(baris).Cells(4).Value)
                    Cmd.Parameters.AddWithValue("@jumlah", _
                        tabelitemreturkonsinyasi.Rows(baris).Cells(5).Value)
                    Cmd.Parameters.AddWithValue("@subtotal", _
                        tabelitemreturkonsinyasi.Rows(baris).Cells(7).Value)
                    Cmd.ExecuteNonQuery()
                Next baris
                'Proses untuk mengupdate stok pada tabel list item berdasarkan jumlah yang diretur
                For baris As Integer = 0 To tabelitemreturkonsinyasi.Rows.Count - 1
                    'membuka koneksi database
                    Konfig()
                    'Select Stok Awal
                    Cmd = New SQLiteCommand("SELECT StokItem " &
                        "FROM Tb_ListItem WHERE KodeItem = @kode ",
                        Conn)
                    Cmd.Parameters.AddWithValue("@kode", tabelitemreturkonsinyasi.Rows(baris).Cells(0).Value)
                    ' Second pass: read the current stock for this item code, then write it back
                    ' minus the returned quantity in cell 5.
                    Rd = Cmd.ExecuteReader
                    ' An item code with no Tb_ListItem row is skipped here, so its stock is not
                    ' touched, but it is still logged in the third pass.
                    If Rd.HasRows Then
                        Rd.Read()
                        Dim editstokitem As String = "UPDATE Tb_ListItem SET
                                      StokItem = @stokitem WHERE KodeItem = @kode"
                        Dim fungsi As New SQLiteCommand(editstokitem, Conn)
                        ' The stored stock minus the returned quantity. For example, stock 20 with
                        ' 3 returned is written as 17.
                        fungsi.Parameters.AddWithValue("@stokitem", Rd("StokItem") - tabelitemreturkonsinyasi.Rows(baris).Cells(5).Value)
                        fungsi.Parameters.AddWithValue("@kode", tabelitemreturkonsinyasi.Rows(baris).Cells(0).Value)
                        fungsi.ExecuteNonQuery()
                    End If
                    'menutup reader
                    Rd.Close()
                Next baris
                'menambahkan ke tabel mutasi item
                For i = 0 To tabelitemreturkonsinyasi.Rows.Count - 1
                    ' Third pass: each line is logged as a stock movement. The returned quantity
                    ' goes into stokkeluar, and stokawal and stokmasuk are fixed at "0".
                    Dim tgltransaksi As String = DateTimeReturKonsinyasi.Value.ToString("yyyy/MM/dd")
                    Dim Input As String = "Insert into Tb_MutasiItem values " & "(@tanggal, @kodeitem, @namaitem, @supplier, @jenis, @satuan, @stokawal, @stokmasuk, @stokkeluar, @idtransaksi)"
                    Cmd = New SQLiteCommand(Input, Conn)
                    Cmd.Parameters.AddWithValue("@tanggal", tgltransaksi)
                    Cmd.Parameters.AddWithValue("@kodeitem", _
                        tabelitemreturkonsinyasi.Rows(i).Cells(0).Value)
                    Cmd.Parameters.AddWithValue("@namaitem", _
                        tabelitemreturkonsinyasi.Rows(i).Cells(1).Value)
                    Cmd.Parameters.AddWithValue("@supplier", _
                        tabelitemreturkonsinyasi.Rows(i).Cells(2).Value)
                    Cmd.Parameters.AddWithValue("@jenis", _
                        tabelitemreturkonsinyasi.Rows(i).Cells(3).Value)
                    Cmd.Parameters.AddWithValue("@satuan", _
                        tabelitemreturkonsinyasi.Rows(i).Cells(6).Value)
                    Cmd.Parameters.AddWithValue("@stokawal", "0")
                    Cmd.Parameters.AddWithValue("@stokmasuk", "0")
                    Cmd.Parameters.AddWithValue("@stokkeluar", _
                        tabelitemreturkonsinyasi.Rows(i).Cells(5).Value)
                    ' Every line of this return shares the one transaction id shown on the return
                    ' screen.
                    Cmd.Parameters.AddWithValue("@idtransaksi", lblidtransaksireturkonsinyasi.Text)
                    Cmd.ExecuteNonQuery()
                Next
                ' The return form is reset only after all three passes finish.
                MessageBox.Show("Transaksi Telah Berhasil Disimpan", "Informasi",
                MessageBoxButtons.OK, MessageBoxIcon.Information)
                'Menampilkan Data Kosong Di Tabel
                KondisiAwalReturKonsinyasi()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Throws away the unsaved return by resetting the screen. Nothing has been written to the
    ''' database at this point.
    ''' </summary>
    Private Sub Cmdcancelreturkonsinyasi_Click(sender As Object, e As EventArgs) Handles cmdcancelreturkonsinyasi.Click
        KondisiAwalReturKonsinyasi()
    End Sub

    ''' <summary>
    ''' Only hides the panel. The return screen's state is not reset here.
    ''' </summary>
    Private Sub Cmdclosekonsinyasi_Click(sender As Object, e As EventArgs) Handles cmdclosekonsinyasi.Click
        PanelKonsinyasi.Visible = False
    End Sub

    ''' <summary>
    ''' Shows only the sales panel, then resets it, so every visit starts a fresh sale.
    ''' </summary>
    Private Sub ToolStripPenjualan_Click(sender As Object, e As EventArgs) Handles ToolStripPenjualan.Click
        PanelDataItem.Visible = False
        PanelPembelian.Visible = False
        PanelKonsinyasi.Visible = False
        PanelPenjualan.Visible = True
        PanelStockOpname.Visible = False
        PanelLaporan.Visible = False
        PanelPengaturan.Visible = False

        ' Kondisi awal untuk penjualan
        KondisiAwalPenjualan()
    End Sub

    ''' <summary>
    ''' Resets the sales screen. The sub calls at the end fill the order number, the customer list,
    ''' the grid columns, the item list and the transaction id, in that order.
    ''' </summary>
    Public Sub KondisiAwalPenjualan()
        'membuat fungsi barang melakukan scanning
        txtbarcodepenjualan.Focus()
        'menampilkan tanggal hari ini
        DateTimePenjualan.Value = Today
        'mengkosongkan data pada textbox
        txtnoorder.Text = ""
        ' "Umum" is also the first entry that MunculCustomer puts back into the combo list.
        cmbcustomerpenjualan.Text = "Umum"
        txtbarcodepenjualan.Text = ""
        txtcaripenjualan.Text = ""
        txttunaipenjualan.Text = ""
        txtkembalianpenjualan.Text = ""
        lblitempenjualan.Text = ""
        ' The total starts at "0", the same number format that RumusSubTotalPenjualan writes.
        lblrupiahpenjualan.Text = "0"

        'mengatur fitur yang ada
        txtnoorder.Enabled = False
        ' Restores the pay button's caption in case another code path has changed it.
        cmdbayarpenjualan.Text = "Bayar"
        cmdpendingpenjualan.Enabled = True
        txtkembalianpenjualan.Enabled = False

        'memanggil fungsi dari sub program
        NomorOrder()
        MunculCustomer()
        BuatListItemPenjualan()
        ' Clearing and rebuilding the grid's columns is what empties the sale lines from the
        ' previous transaction.
        BuatTabelPenjualan()
        UpdateListItemPenjualan()
        NomorTransaksiPenjualan()
    End Sub

    ''' <summary>
    ''' Takes the Tb_Penjualan row with the largest NoOrder and builds the next order number as
    ''' "PB", the current two-digit year and a five-digit counter.
    ''' </summary>
    Public Sub NomorOrder()
        Konfig()
        Cmd = New SQLiteCommand("Select * from Tb_Penjualan where NoOrder In (Select max (NoOrder) from Tb_Penjualan)", Conn)
        Rd = Cmd.ExecuteReader
        Rd.Read()
        Dim urutan As String
        ' HasRows does not depend on the Read call above, so an empty table gives the first number
        ' of the year, the counter 00001.
        If Not Rd.HasRows Then
            urutan = "PB" + Format(Now, "yy") + "00001"
        Else
            Dim hitung As Long = Microsoft.VisualBasic.Right(Rd.GetString(0), 7) + 1
            ' Pads the counter by prefixing "00000" and keeping the last five characters. A
            ' counter of 42 becomes "0000042" and then "00042". A counter above 99999 would lose
            ' its leading digits.
            urutan = "PB" + Format(Now, "yy") + Microsoft.VisualBasic.Right("00000" & hitung, 5)
        End If
        txtnoorder.Text = urutan
        Rd.Close()
    End Sub

    ''' <summary>
    ''' "Umum" is added first so it is always the first choice, ahead of every customer name in
    ''' Tb_Customer.
    ''' </summary>
    Public Sub MunculCustomer()
        Konfig()
        cmbcustomerpenjualan.Items.Clear()
        cmbcustomerpenjualan.Items.Add("Umum")
        Cmd = New SQLiteCommand("Select * from Tb_Customer", Conn)
        Rd = Cmd.ExecuteReader
        Do While Rd.Read
            cmbcustomerpenjualan.Items.Add(Rd.Item("NamaCustomer"))
        Loop
        Rd.Close()
    End Sub

    ''' <summary>
    ''' These three columns match the barcode, name and type sub-items added by
    ''' UpdateListItemPenjualan and by the search handler.
    ''' </summary>
    Public Sub BuatListItemPenjualan()
        lvlistitempenjualan.Columns.Clear()
        lvlistitempenjualan.Columns.Add("Barcode", 100, HorizontalAlignment.Left)
        lvlistitempenjualan.Columns.Add("Nama Item", 150, HorizontalAlignment.Left)
        lvlistitempenjualan.Columns.Add("Jenis", 150, HorizontalAlignment.Left)
    End Sub

    ''' <summary>
    ''' The SubTotal column must stay at index 8, because RumusSubTotalPenjualan reads cell 8. Other
    ''' code finds the Harga, Jumlah, Diskon and SubTotal columns by these names.
    ''' </summary>
    Public Sub BuatTabelPenjualan()
        'Mengatur kolom tabel penjualan
        tabelpenjualan.Columns.Clear()
        tabelpenjualan.Columns.Add("KodeItem", "Kode")
        tabelpenjualan.Columns.Add("NamaItem", "Nama Item")
        tabelpenjualan.Columns.Add("Supplier", "Supplier")
        tabelpenjualan.Columns.Add("Jenis", "Jenis")
        tabelpenjualan.Columns.Add("Harga", "Harga")
        tabelpenjualan.Columns.Add("Jumlah", "Jumlah")
        tabelpenjualan.Columns.Add("Satuan", "Satuan")
        tabelpenjualan.Columns.Add("Diskon", "Diskon")
        tabelpenjualan.Columns.Add("SubTotal", "Sub Total")

        'Mengatur lebar kolom tabel penjualan
        tabelpenjualan.Columns(0).Width = 100
        tabelpenjualan.Columns(1).Width = 150
        tabelpenjualan.Columns(2).Width = 150
        tabelpenjualan.Columns(3).Width = 150
        tabelpenjualan.Columns(4).Width = 100
        tabelpenjualan.Columns(5).Width = 80
        tabelpenjualan.Columns(6).Width = 80
        tabelpenjualan.Columns(7).Width = 100
        tabelpenjualan.Columns(8).Width = 100

        'Mengatur alignment kolom tabel penjualan
        tabelpenjualan.Columns("Harga").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        tabelpenjualan.Columns("Jumlah").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelpenjualan.Columns("Satuan").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelpenjualan.Columns("Diskon").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        tabelpenjualan.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        'Kolom Read Only
        For Each kolom As DataGridViewColumn In tabelpenjualan.Columns
            ' Only quantity and discount can be edited, and these are the two columns the
            ' CellValueChanged handler recalculates.
            If kolom.Name <> "Jumlah" AndAlso kolom.Name <> "Diskon" Then
                kolom.ReadOnly = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Derives the next id in the T00001 format from the Tb_MutasiItem row with the largest
    ''' IdTransaksi.
    ''' </summary>
    Public Sub NomorTransaksiPenjualan()
        ' Koneksi ke database
        Konfig()
        Cmd = New SQLiteCommand("Select * from Tb_MutasiItem where IdTransaksi In (Select max (IdTransaksi) from Tb_MutasiItem)", Conn)
        Rd = Cmd.ExecuteReader
        Rd.Read()
        Dim urutan As String
        If Not Rd.HasRows Then
            urutan = "T00001"
        Else
            ' Nomor transaksi memiliki format T00001
            Dim hitung As Long = Microsoft.VisualBasic.Right(Rd.GetString(9), 5) + 1
            urutan = "T" + Microsoft.VisualBasic.Right("00000" & hitung, 5)
        End If
        lblidtransaksipenjualan.Text = urutan
        Rd.Close()
    End Sub

    Public Sub UpdateListItemPenjualan()
        'Koneksi ke database
        Konfig()
        ' Lists every item except those marked 'Tidak dijual', so items not for sale cannot be
        ' picked from the list.
        Cmd = New SQLiteCommand("Select * from Tb_ListItem where StatusItem NOT IN ('Tidak dijual')", Conn)
        Rd = Cmd.ExecuteReader
        lvlistitempenjualan.Items.Clear()
        Do While Rd.Read
            Dim TampilListItem As New ListViewItem(Rd.Item("Barcode").ToString)
            TampilListItem.SubItems.Add(Rd.Item("NamaItem").ToString)
            TampilListItem.SubItems.Add(Rd.Item("Jenis").ToString)
            lvlistitempenjualan.Items.Add(TampilListItem)
        Loop
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Runs on every keystroke. An empty search box gives the pattern "%%", which matches every
    ''' item for sale, the same list as UpdateListItemPenjualan.
    ''' </summary>
    Private Sub Txtcaripenjualan_TextChanged(sender As Object, e As EventArgs) Handles txtcaripenjualan.TextChanged
        'Melakukan pencarian Item melalui nama item
        Konfig()
        ' The not-for-sale filter is applied here as well, so searching cannot show an item the
        ' full list hides.
        Cmd = New SQLiteCommand("Select * from Tb_ListItem where NamaItem Like @cari AND StatusItem NOT IN ('Tidak dijual')", Conn)
        Cmd.Parameters.AddWithValue("@cari", "%" & txtcaripenjualan.Text & "%")
        Rd = Cmd.ExecuteReader
        lvlistitempenjualan.Items.Clear()
        Do While Rd.Read
            Dim TampilListItem As New ListViewItem(Rd.Item("Barcode").ToString)
            TampilListItem.SubItems.Add(Rd.Item("NamaItem").ToString)
            TampilListItem.SubItems.Add(Rd.Item("Jenis").ToString)
            lvlistitempenjualan.Items.Add(TampilListItem)
        Loop
        Rd.Close()
    End Sub

    Private Sub Txtbarcodepenjualan_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbarcodepenjualan.KeyDown
        ' Fungsi muncul ketika scanning barcode
        If e.KeyCode = Keys.Enter Then
            ' Stops the Enter key from reaching the textbox once the scan is handled.
            e.SuppressKeyPress = True
            HandleBarcodeScanning()
        End If
    End Sub

    ''' <summary>
    ''' Each matching item adds a new sale line with quantity "1", discount "0" and subtotal equal
    ''' to HargaJual. Scanning the same barcode twice gives two lines, not a higher quantity.
    ''' </summary>
    Private Sub HandleBarcodeScanning()
        ' Mencari data barcode di database Tb_ListItem
        Konfig()
        Using CmdBarcode As New SQLiteCommand("SELECT * FROM Tb_ListItem WHERE Barcode = @barcode", Conn)
            CmdBarcode.Parameters.AddWithValue("@barcode", txtbarcodepenjualan.Text)
            Using RdBarcode As SQLiteDataReader = CmdBarcode.ExecuteReader()
                ' Menampilkan data barcode pada tabel penjualan
                If RdBarcode.HasRows Then
                    Do While RdBarcode.Read
                        tabelpenjualan.Rows.Add(RdBarcode.Item("KodeItem").ToString, RdBarcode.Item("NamaItem").ToString, RdBarcode.Item("Supplier").ToString, RdBarcode.Item("Jenis").ToString, RdBarcode.Item("HargaJual").ToString, "1", RdBarcode.Item("Satuan").ToString, "0", RdBarcode.Item("HargaJual").ToString)
                    Loop
                End If
                ' The barcode box is cleared even when no item matched, so the next scan starts
                ' with an empty box.
                txtbarcodepenjualan.Text = ""
            End Using
        End Using

        ' Totals are recomputed explicitly after adding rows, because the subtotal was filled in
        ' directly rather than by the edit handler.
        RumusCariItemPenjualan()
        RumusSubTotalPenjualan()

        ' Menggulir ke baris terakhir yang ditambahkan pada tabel penjualan
        If tabelpenjualan.Rows.Count > 0 Then
            Dim LastDisplayedRowIndex As Integer = tabelpenjualan.Rows.Count - 1
            tabelpenjualan.FirstDisplayedScrollingRowIndex = LastDisplayedRowIndex
        End If
    End Sub

    Private Sub Lvlistitempenjualan_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvlistitempenjualan.SelectedIndexChanged
        ' Fungsi muncul ketika memilih item penjualan
        If lvlistitempenjualan.SelectedItems.Count > 0 Then
            Dim DipilihListItem As ListViewItem = lvlistitempenjualan.SelectedItems(0)

            ' Mengambil barcode untuk mencocokkan barcode di Tb_ListItem
            Using CmdPilih As New SQLiteCommand("SELECT * FROM Tb_ListItem WHERE Barcode = @barcode", Conn)
                CmdPilih.Parameters.AddWithValue("@barcode", DipilihListItem.SubItems(0).Text)
                Using RdBarcode As SQLiteDataReader = CmdPilih.ExecuteReader()
                    ' Menampilkan data yang dipilih ke DataGridView
                    While RdBarcode.Read()
                        tabelpenjualan.Rows.Add(RdBarcode.Item("KodeItem").ToString, RdBarcode.Item("NamaItem").ToString, RdBarcode.Item("Supplier").ToString, RdBarcode.Item("Jenis").ToString, RdBarcode.Item("HargaJual").ToString, "1", RdBarcode.Item("Satuan").ToString, "0", RdBarcode.Item("HargaJual").ToString)
                    End While
                End Using
            End Using

            RumusCariItemPenjualan()
            RumusSubTotalPenjualan()

            ' Menggulir ke baris terakhir yang ditambahkan pada tabel penjualan
            If tabelpenjualan.Rows.Count > 0 Then
                Dim LastDisplayedRowIndex As Integer = tabelpenjualan.Rows.Count - 1
                tabelpenjualan.FirstDisplayedScrollingRowIndex = LastDisplayedRowIndex
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sums cell 8 (SubTotal) of every row and shows the result with thousands separators, for
    ''' example 43000 is shown as "43,000" under the current culture.
    ''' </summary>
    Public Sub RumusSubTotalPenjualan()
        ' Menampilkan total pada tabel penjualan
        Dim TotalPenjualan As Long = 0
        For baris As Integer = 0 To tabelpenjualan.Rows.Count - 1
            ' Convert.ToInt64 turns Nothing into 0, so a row with an empty SubTotal adds nothing
            ' to the total.
            TotalPenjualan += Convert.ToInt64(tabelpenjualan.Rows(baris).Cells(8).Value)
        Next baris
        lblrupiahpenjualan.Text = TotalPenjualan.ToString("N0")
    End Sub

    ''' <summary>
    ''' Counts grid rows, not quantities. A single line with Jumlah 3 counts as one item.
    ''' </summary>
    Public Sub RumusCariItemPenjualan()
        ' Menampilkan jumlah item pada tabel penjualan
        Dim Hitung As Integer = tabelpenjualan.Rows.Count
        Dim TotalItemPenjualan As Integer = Hitung
        lblitempenjualan.Text = TotalItemPenjualan.ToString
    End Sub

    ''' <summary>
    ''' Writing SubTotal below raises this event again for column 8. That call matches neither
    ''' branch and only recomputes the totals.
    ''' </summary>
    Private Sub Tabelpenjualan_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles tabelpenjualan.CellValueChanged
        ' Fungsi muncul ketika nilai sel pada tabel penjualan diubah
        If e.ColumnIndex = tabelpenjualan.Columns("Jumlah").Index Then
            ' A negative RowIndex means a header cell, which has no values to recompute.
            If Not e.RowIndex < 0 Then
                Dim Jumlah As Integer
                If Integer.TryParse(tabelpenjualan.Rows(e.RowIndex).Cells("Jumlah").Value.ToString, Jumlah) Then
                    ' Menghitung subtotal berdasarkan harga, jumlah, dan diskon
                    Dim Harga As Integer = tabelpenjualan.Rows(e.RowIndex).Cells("Harga").Value
                    Dim Diskon As Integer = tabelpenjualan.Rows(e.RowIndex).Cells("Diskon").Value
                    ' The discount is a flat amount per line, not a percentage. For example, 15000
                    ' × 3 − 2000 = 43000. The product is computed as Long, so it may pass
                    ' Integer.MaxValue.
                    Dim Subtotal As Long = (CLng(Harga) * Jumlah) - Diskon
                    tabelpenjualan.Rows(e.RowIndex).Cells("SubTotal").Value = Subtotal
                Else
                    ' On non-numeric input the old subtotal stays, but the totals below are still
                    ' recomputed.
                    MessageBox.Show("Nilai yang diinput harus angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        ElseIf e.ColumnIndex = tabelpenjualan.Columns("Diskon").Index Then
            If Not e.RowIndex < 0 Then
                Dim Diskon As Integer
                ' The discount branch uses the same formula. For example, 15000 × 2 − 0 = 30000.
                If Integer.TryParse(tabelpenjualan.Rows(e.RowIndex).Cells("Diskon").Value.ToString, Diskon) Then
                    ' Menghitung subtotal berdasarkan harga, jumlah, dan diskon
                    Dim Harga As Integer = tabelpenjualan.Rows(e.RowIndex).Cells("Harga").Value
                    Dim Jumlah As Integer = tabelpenjualan.Rows(e.RowIndex).Cells("Jumlah").Value
                    Dim Subtotal As Long = (CLng(Harga) * Jumlah) - Diskon
                    tabelpenjualan.Rows(e.RowIndex).Cells("SubTotal").Value = Subtotal
                Else
                    MessageBox.Show("Nilai yang diinput harus angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        End If
        ' Menampilkan total pada tabel penjualan
        RumusSubTotalPenjualan()
        ' Menampilkan jumlah item pada tabel penjualan
        RumusCariItemPenjualan()
    End Sub

    ''' <summary>
    ''' Drops the unsaved sale and takes fresh order and transaction numbers. Nothing has been
    ''' written to the database yet.
    ''' </summary>
    Private Sub Cmdcancelpenjualan_Click(sender As Object, e As EventArgs) Handles cmdcancelpenjualan.Click
        'Menampilkan data kosong di tabel
        KondisiAwalPenjualan()
    End Sub
End Class
