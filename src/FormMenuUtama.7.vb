' Runs two staging grids on the main form, the konsinyasi entry and the retur konsinyasi entry,
' which the user fills one row at a time before anything reaches the SQLite database. An insert
' handler validates the entry fields and appends a row with a computed subtotal. It then calls the
' subtotal and item-count routines and locks the date and supplier. The cell-edit handlers
' recompute a row's subtotal and call the same two routines. Saving a konsinyasi receipt walks the
' grid three times: it writes Tb_KonsinyasiMasuk rows, raises stock in Tb_ListItem and writes
' Tb_MutasiItem movement rows. Entering the retur tab resets it, reloads suppliers, units and the
' filtered item list, and draws the next return and transaction numbers from the highest stored
' ones.
Partial Public Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rejected input leaves every field as typed. After a good row the entry fields are cleared
    ''' for the next item, and the date picker and supplier combo are locked so all rows of one
    ''' receipt share a single date and supplier. Save is enabled here, after at least one row
    ''' exists.
    ''' </summary>
    Private Sub Cmdinsertkonsinyasi_Click(sender As Object, e As EventArgs) Handles cmdinsertkonsinyasi.Click
        ' Or does not short-circuit, so all five fields are read and any blank one blocks the
        ' insert; the supplier text box and type label are not part of this check.
        If lblkodekonsinyasi.Text = "" Or lblbarangkonsinyasi.Text = "" Or txthargakonsinyasi.Text = "" Or txtjumlahkonsinyasi.Text = "" Or cmbsatuankonsinyasi.Text = "" Then
            MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim jml As Integer
            Dim hrg As Integer
            ' TryParse with default styles rejects decimals, group separators and values beyond
            ' Integer range, e.g. "2.500" or "3000000000", so both fields must be plain whole
            ' numbers.
            If Integer.TryParse(txtjumlahkonsinyasi.Text, jml) AndAlso Integer.TryParse(txthargakonsinyasi.Text, hrg) Then

                ' The cell order is code, name, supplier, type, price, quantity, unit, subtotal.
                ' The save reads cells by these indexes, so the column order must not change.
                ' Subtotal example: price 2500 × quantity 4 = 10000. The product is computed as
                ' Long, so it may exceed the Integer range.
                tabelitemkonsinyasi.Rows.Add(lblkodekonsinyasi.Text, lblbarangkonsinyasi.Text, txtsupplierkonsinyasi.Text, lbljeniskonsinyasi.Text, hrg.ToString(), jml.ToString(), cmbsatuankonsinyasi.Text, (CLng(hrg) * jml).ToString())
            Else
                ' Leaving here keeps the entry fields filled so the user can correct them.
                MessageBox.Show("Jumlah dan Harga harus berupa angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Both refreshes follow each successful insert so the total label and item count match
            ' the grid right after the new row.
            RumusSubTotalKonsinyasi()
            RumusCariItemKonsinyasi()
            lblkodekonsinyasi.Text = ""
            lblbarangkonsinyasi.Text = ""
            lbljeniskonsinyasi.Text = ""
            txthargakonsinyasi.Text = ""
            txtjumlahkonsinyasi.Text = ""
            cmbsatuankonsinyasi.Text = ""
            DateTimeKonsinyasiMasuk.Enabled = False
            cmbsupplierkonsinyasi.Enabled = False
            cmdsavekonsinyasi.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the receipt total from scratch over every row instead of adding the new subtotal,
    ''' so it stays right after an edit changes any row. With rows of 10000 and 2500 the label shows
    ''' 12,500, the group separator coming from the current culture. An empty grid gives "0".
    ''' </summary>
    Sub RumusSubTotalKonsinyasi()
        Dim total As Long = 0

        For i = 0 To tabelitemkonsinyasi.Rows.Count - 1
            ' Each SubTotal cell must convert to Int64. Cells hold either text from the insert or
            ' an Integer from the edit handler.
            total += Convert.ToInt64(tabelitemkonsinyasi.Rows(i).Cells(7).Value)
        Next

        lblrupiahkonsinyasi.Text = total.ToString("N0")

    End Sub

    ''' <summary>
    ''' The count is the grid's row count, refreshed by the insert and edit handlers.
    ''' </summary>
    Sub RumusCariItemKonsinyasi()
        Dim itemKonsinyasi As Integer = tabelitemkonsinyasi.Rows.Count
        lblitemkonsinyasi.Text = itemKonsinyasi.ToString()
    End Sub


    ''' <summary>
    ''' The RowIndex check skips header events. The changed cell is parsed with TryParse, while the
    ''' other cell is taken with CInt, which converts the text the insert stored. Example: Jumlah 4
    ''' with Harga edited to 3000 gives subtotal 12000, stored as a Long. Writing the SubTotal cell
    ''' raises this event again for that column, which matches neither branch and only refreshes the
    ''' totals.
    ''' </summary>
    Private Sub Tabelitemkonsinyasi_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles tabelitemkonsinyasi.CellValueChanged
        If e.ColumnIndex = tabelitemkonsinyasi.Columns("Harga").Index AndAlso e.RowIndex >= 0 Then
            Dim harga As Integer
            If Integer.TryParse(tabelitemkonsinyasi.Rows(e.RowIndex).Cells("Harga").Value.ToString(), harga) Then
                Dim jumlah As Integer = CInt(tabelitemkonsinyasi.Rows(e.RowIndex).Cells("Jumlah").Value)
                Dim subtotal As Long = CLng(jumlah) * harga
                tabelitemkonsinyasi.Rows(e.RowIndex).Cells("SubTotal").Value = subtotal
            Else
                MessageBox.Show("Nilai yang diinput harus angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Setting the cell back to the form-level nilaiSebelumEdit raises this event once
                ' more for Harga, so the restored value goes through this branch again.
                tabelitemkonsinyasi.Rows(e.RowIndex).Cells("Harga").Value = nilaiSebelumEdit
            End If
        ElseIf e.ColumnIndex = tabelitemkonsinyasi.Columns("Jumlah").Index AndAlso e.RowIndex >= 0 Then
            Dim jumlah As Integer
            If Integer.TryParse(tabelitemkonsinyasi.Rows(e.RowIndex).Cells("Jumlah").Value.ToString(), jumlah) Then
                Dim harga As Integer = CInt(tabelitemkonsinyasi.Rows(e.RowIndex).Cells("Harga").Value)
                Dim subtotal As Long = CLng(harga) * jumlah
                tabelitemkonsinyasi.Rows(e.RowIndex).Cells("SubTotal").Value = subtotal
            Else
                MessageBox.Show("Nilai yang diinput harus angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' The same re-entry happens for Jumlah: the restored value is parsed and the
                ' subtotal rebuilt from it.
                tabelitemkonsinyasi.Rows(e.RowIndex).Cells("Jumlah").Value = nilaiSebelumEdit
            End If
        End If
        ' Runs for every cell change, including the SubTotal writes above, so the totals follow
        ' each edit.
        RumusSubTotalKonsinyasi()
        RumusCariItemKonsinyasi()
    End Sub


    Private Sub Cmdsavekonsinyasi_Click(sender As Object, e As EventArgs) Handles cmdsavekonsinyasi.Click
        ' The total label is blank only before any subtotal has been computed; once the subtotal
        ' routine runs it holds at least "0".
        If lblrupiahkonsinyasi.Text = "" Then
            MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' YesNo returns only Yes or No, so every answer other than No goes on to write.
        If MessageBox.Show("Apakah anda yakin ingin simpan transaksi ?", "Konfirmasi Transaksi", MessageBoxButtons.YesNo) = DialogResult.No Then
            Exit Sub
        End If

        Dim d As Integer
        Dim fTgl As String
        Dim sqlKonsinyasiMasuk As String
        ' One Tb_KonsinyasiMasuk row per grid line, all sharing the receipt number in lblnokm and
        ' the picker date.
        For d = 0 To tabelitemkonsinyasi.Rows.Count - 1
            ' In a custom format the slashes become the current culture's date separator, and the
            ' date is stored as text.
            fTgl = Me.DateTimeKonsinyasiMasuk.Value.ToString("yyyy/MM/dd")
            ' The VALUES list names no columns, so its ten placeholders map to the table's columns
            ' by position; here satuan comes before harga even though the grid keeps unit after
            ' quantity.
            sqlKonsinyasiMasuk = "Insert into Tb_KonsinyasiMasuk values (@nokm, @tanggal, @kodeitem, @namaitem, @supplier, @jenis, @satuan, @harga, @jumlah, @subtotal)"
            Cmd = New Data.SQLite.SQLiteCommand(sqlKonsinyasiMasuk, Conn)
            Cmd.Parameters.AddWithValue("@nokm", lblnokm.Text)
            Cmd.Parameters.AddWithValue("@tanggal", fTgl)
            Cmd.Parameters.AddWithValue("@kodeitem", tabelitemkonsinyasi.Rows(d).Cells(0).Value)
            Cmd.Parameters.AddWithValue("@namaitem", tabelitemkonsinyasi.Rows(d).Cells(1).Value)
            Cmd.Parameters.AddWithValue("@supplier", tabelitemkonsinyasi.Rows(d).Cells(2).Value)
            Cmd.Parameters.AddWithValue("@jenis", tabelitemkonsinyasi.Rows(d).Cells(3).Value)
            Cmd.Parameters.AddWithValue("@satuan", tabelitemkonsinyasi.Rows(d).Cells(6).Value)
            Cmd.Parameters.AddWithValue("@harga", tabelitemkonsinyasi.Rows(d).Cells(4).Value)
            Cmd.Parameters.AddWithValue("@jumlah", tabelitemkonsinyasi.Rows(d).Cells(5).Value)
            Cmd.Parameters.AddWithValue("@subtotal", tabelitemkonsinyasi.Rows(d).Cells(7).Value)
            Cmd.ExecuteNonQuery()
        Next

        'Update Stok Item
        For a = 0 To tabelitemkonsinyasi.Rows.Count - 1
            ' Konfig is called before each stock lookup, as every query routine here does before
            ' building its command.
            Konfig()
            Cmd = New Data.SQLite.SQLiteCommand("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = @kode ", Conn)
            Cmd.Parameters.AddWithValue("@kode", tabelitemkonsinyasi.Rows(a).Cells(0).Value)
            Rd = Cmd.ExecuteReader
            ' An item code with no Tb_ListItem row is skipped, so its stock stays as it is while
            ' its receipt and movement rows are still written.
            If Rd.HasRows Then
                Rd.Read()
                Dim updatestock As String = "UPDATE Tb_ListItem SET
                                      StokItem = @stokitem WHERE KodeItem = @kode"
                Dim qryupdate As SQLite.SQLiteCommand = New SQLite.SQLiteCommand(updatestock, Conn)
                ' The addition is late-bound: the quantity cell holds text such as "4", which is
                ' converted to a number, so a stock of 10 becomes 14.
                qryupdate.Parameters.AddWithValue("@stokitem", Rd("StokItem") + tabelitemkonsinyasi.Rows(a).Cells(5).Value)
                qryupdate.Parameters.AddWithValue("@kode", tabelitemkonsinyasi.Rows(a).Cells(0).Value)
                qryupdate.ExecuteNonQuery()
            End If
            ' Closing the reader each pass lets the shared Rd be reused for the next item's
            ' lookup.
            Rd.Close()
        Next

        'Insert Tabel Mutasi Item Awal
        For b = 0 To tabelitemkonsinyasi.Rows.Count - 1
            ' stokawal and stokkeluar are fixed at "0" and stokmasuk is the received quantity, so
            ' each movement row records only incoming stock.
            Dim fTglawal As String = DateTimeKonsinyasiMasuk.Value.ToString("yyyy/MM/dd")
            Dim sqlKonsinyasiMasukmutasi As String = "Insert into Tb_MutasiItem values (@tanggal, @kodeitem, @namaitem, @supplier, @jenis, @satuan, @stokawal, @stokmasuk, @stokkeluar, @idtransaksi)"
            Cmd = New Data.SQLite.SQLiteCommand(sqlKonsinyasiMasukmutasi, Conn)
            Cmd.Parameters.AddWithValue("@tanggal", fTglawal)
            Cmd.Parameters.AddWithValue("@kodeitem", tabelitemkonsinyasi.Rows(b).Cells(0).Value)
            Cmd.Parameters.AddWithValue("@namaitem", tabelitemkonsinyasi.Rows(b).Cells(1).Value)
            Cmd.Parameters.AddWithValue("@supplier", tabelitemkonsinyasi.Rows(b).Cells(2).Value)
            Cmd.Parameters.AddWithValue("@jenis", tabelitemkonsinyasi.Rows(b).Cells(3).Value)
            Cmd.Parameters.AddWithValue("@satuan", tabelitemkonsinyasi.Rows(b).Cells(6).Value)
            Cmd.Parameters.AddWithValue("@stokawal", "0")
            Cmd.Parameters.AddWithValue("@stokmasuk", tabelitemkonsinyasi.Rows(b).Cells(5).Value)
            Cmd.Parameters.AddWithValue("@stokkeluar", "0")
            ' All movement rows of one receipt carry this same id; NomorTransaksiReturKonsinyasi
            ' reads these ids when it takes the highest IdTransaksi.
            Cmd.Parameters.AddWithValue("@idtransaksi", lblidtransaksikonsinyasi.Text)
            Cmd.ExecuteNonQuery()
        Next

        MessageBox.Show("Transaksi Telah Berhasil Disimpan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Cancel runs the same reset, so after a save the form is left as a cancel would leave it.
        KondisiAwalKonsinyasi()
    End Sub


    Private Sub Cmdcancelkonsinyasi_Click(sender As Object, e As EventArgs) Handles cmdcancelkonsinyasi.Click
        ' Nothing is written here; the form only returns to the state set by
        ' KondisiAwalKonsinyasi.
        KondisiAwalKonsinyasi()
    End Sub

    ' RETUR BARANG KONSINYASI

    Private Sub TabPageReturKonsinyasi_Enter(sender As Object, e As EventArgs) Handles TabPageReturKonsinyasi.Enter
        ' Enter fires each time the tab is entered, so leaving and coming back discards unsaved
        ' return rows and draws fresh numbers.
        KondisiAwalReturKonsinyasi()
    End Sub

    ''' <summary>
    ''' Suppliers and units load before the item list, the grid columns are rebuilt before any row
    ''' can be added, and the two number routines run last so they read the current database maxima.
    ''' The supplier text box is disabled because the item list selection fills it.
    ''' </summary>
    Sub KondisiAwalReturKonsinyasi()
        DateTimeReturKonsinyasi.Value = Today
        txtcarireturkonsinyasi.Text = ""
        lblnork.Text = ""
        txtsupplierreturkonsinyasi.Text = ""
        lblrupiahreturkonsinyasi.Text = ""
        lblkodereturkonsinyasi.Text = ""
        lblbarangreturkonsinyasi.Text = ""
        txthargareturkonsinyasi.Text = ""
        txtjumlahreturkonsinyasi.Text = ""
        lbljenisreturkonsinyasi.Text = ""
        lblidtransaksireturkonsinyasi.Text = ""
        cmbsatuanreturkonsinyasi.Text = ""
        lblitemreturkonsinyasi.Text = ""
        cmbsupplierreturkonsinyasi.Enabled = True
        DateTimeReturKonsinyasi.Enabled = True
        txtsupplierreturkonsinyasi.Enabled = False

        cmdsavereturkonsinyasi.Enabled = False
        ' The item list is filtered by the supplier combo text, so it shows only items matching
        ' whatever text the combo holds after the reload.
        MunculSupplierReturKonsinyasi()
        UpdateListItemReturKonsinyasi()
        MunculSatuanReturKonsinyasi()
        BuatListItemReturKonsinyasi()

        ' Rebuilding the columns from nothing also leaves the grid with no rows.
        BuatTabelReturKonsinyasi()
        NomorReturKonsinyasi()
        NomorTransaksiReturKonsinyasi()
    End Sub


    ''' <summary>
    ''' Clearing first keeps repeated resets from duplicating units; entries come from the Satuan
    ''' column of Tb_Satuan.
    ''' </summary>
    Sub MunculSatuanReturKonsinyasi()
        Konfig()
        cmbsatuanreturkonsinyasi.Items.Clear()
        Cmd = New Data.SQLite.SQLiteCommand("Select * from Tb_Satuan", Conn)
        Rd = Cmd.ExecuteReader
        Do While Rd.Read = True
            cmbsatuanreturkonsinyasi.Items.Add(Rd("Satuan"))
        Loop
        Rd.Close()
    End Sub

    ''' <summary>
    ''' The blank first entry lets the user go back to no supplier; with it chosen, the item queries
    ''' match only items whose Supplier is an empty string.
    ''' </summary>
    Sub MunculSupplierReturKonsinyasi()
        Konfig()
        cmbsupplierreturkonsinyasi.Items.Clear()
        cmbsupplierreturkonsinyasi.Items.Add("")
        Cmd = New Data.SQLite.SQLiteCommand("Select * from Tb_Supplier", Conn)
        Rd = Cmd.ExecuteReader
        Do While Rd.Read = True
            cmbsupplierreturkonsinyasi.Items.Add(Rd("NamaSupplier"))
        Loop
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Reads the row with the highest IdTransaksi in Tb_MutasiItem, takes the last five characters
    ''' of its column 9 and adds one; Right returns text that the addition converts to a number.
    ''' Example: highest "T00041" gives 41 + 1 = 42, padded to "T00042"; an empty table gives
    ''' "T00001". MAX compares text, so ordering holds while ids keep this fixed width, and past
    ''' 99999 the padding keeps only the last five digits.
    ''' </summary>
    Sub NomorTransaksiReturKonsinyasi()
        Konfig()
        Cmd = New Data.SQLite.SQLiteCommand("Select * from Tb_MutasiItem where IdTransaksi In (Select max (IdTransaksi) from Tb_MutasiItem)", Conn)
        Rd = Cmd.ExecuteReader
        ' HasRows reports whether the query returned any row, so calling Read first does not
        ' change the empty-table test.
        Rd.Read()
        Dim st_IdTransaksi As String
        If Not Rd.HasRows Then
            st_IdTransaksi = "T" + "00001"
        Else
            Dim urutan As Long
            urutan = Microsoft.VisualBasic.Right(Rd.GetString(9), 5) + 1
            st_IdTransaksi = "T" + Microsoft.VisualBasic.Right("00000" & urutan, 5)
        End If

        lblidtransaksireturkonsinyasi.Text = st_IdTransaksi
        Rd.Close()
    End Sub

    ''' <summary>
    ''' The column order Kode, Nama Item, Jenis, Supplier must match the subitem order added by the
    ''' list loaders and the indexes read by the selection handler.
    ''' </summary>
    Sub BuatListItemReturKonsinyasi()
        lvitemreturkonsinyasi.Columns.Clear()
        lvitemreturkonsinyasi.Columns.Add("Kode", 70, HorizontalAlignment.Left)
        lvitemreturkonsinyasi.Columns.Add("Nama Item", 100, HorizontalAlignment.Left)
        lvitemreturkonsinyasi.Columns.Add("Jenis", 100, HorizontalAlignment.Left)
        lvitemreturkonsinyasi.Columns.Add("Supplier", 100, HorizontalAlignment.Left)

    End Sub

    ''' <summary>
    ''' The supplier must match the combo text exactly, and items with KategoriItem Pembelian are
    ''' left out.
    ''' </summary>
    Sub UpdateListItemReturKonsinyasi()
        Konfig()
        Cmd = New Data.SQLite.SQLiteCommand("Select * from Tb_ListItem where Supplier = @supplier AND KategoriItem NOT IN ('Pembelian')", Conn)
        Cmd.Parameters.AddWithValue("@supplier", cmbsupplierreturkonsinyasi.Text)
        Rd = Cmd.ExecuteReader
        lvitemreturkonsinyasi.Items.Clear()

        Do While Rd.Read = True
            Dim lvitm As New ListViewItem(Rd("KodeItem").ToString)
            lvitm.SubItems.Add(Rd("NamaItem").ToString)
            lvitm.SubItems.Add(Rd("Jenis").ToString)
            lvitm.SubItems.Add(Rd("Supplier").ToString)
            lvitemreturkonsinyasi.Items.Add(lvitm)
        Loop
        Rd.Close()
    End Sub
    ''' <summary>
    ''' The edit handler finds columns by these names, while the insert, the total and any save read
    ''' them by index, so neither names nor order can change alone.
    ''' </summary>
    Sub BuatTabelReturKonsinyasi()
        tabelitemreturkonsinyasi.Columns.Clear()
        tabelitemreturkonsinyasi.Columns.Add("KodeItem", "Kode")
        tabelitemreturkonsinyasi.Columns.Add("NamaItem", "Nama Item")
        tabelitemreturkonsinyasi.Columns.Add("Supplier", "Supplier")
        tabelitemreturkonsinyasi.Columns.Add("Jenis", "Jenis")
        tabelitemreturkonsinyasi.Columns.Add("Harga", "Harga")
        tabelitemreturkonsinyasi.Columns.Add("Jumlah", "Jumlah")
        tabelitemreturkonsinyasi.Columns.Add("Satuan", "Satuan")
        tabelitemreturkonsinyasi.Columns.Add("SubTotal", "Sub Total")
        tabelitemreturkonsinyasi.Columns(0).Width = 100
        tabelitemreturkonsinyasi.Columns(1).Width = 150
        tabelitemreturkonsinyasi.Columns(2).Width = 150
        tabelitemreturkonsinyasi.Columns(3).Width = 150
        tabelitemreturkonsinyasi.Columns(4).Width = 100
        tabelitemreturkonsinyasi.Columns(5).Width = 100
        tabelitemreturkonsinyasi.Columns(6).Width = 80
        tabelitemreturkonsinyasi.Columns(7).Width = 150
        tabelitemreturkonsinyasi.Columns("Harga").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        tabelitemreturkonsinyasi.Columns("Jumlah").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelitemreturkonsinyasi.Columns("Satuan").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelitemreturkonsinyasi.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        'Mengatur kolom-kolom agar hanya kolom tertentu yang dapat diubah
        For Each column As DataGridViewColumn In tabelitemreturkonsinyasi.Columns
            ' Only Harga and Jumlah stay editable, and these are the two columns the edit handler
            ' recalculates.
            If column.Name <> "Harga" AndAlso column.Name <> "Jumlah" Then
                column.ReadOnly = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' This repeats the query in UpdateListItemReturKonsinyasi, so both must be changed together.
    ''' Changing the supplier ignores any text already typed in the search box. Under Mono a
    ''' DropDownList combo raises only SelectedIndexChanged when an item is picked.
    ''' </summary>
    Private Sub Cmbsupplierreturkonsinyasi_TextChanged(sender As Object, e As EventArgs) Handles cmbsupplierreturkonsinyasi.TextChanged, cmbsupplierreturkonsinyasi.SelectedIndexChanged
        ' Because both events are handled, the list is refilled at each typed character and at
        ' each pick.
        Konfig()
        Cmd = New Data.SQLite.SQLiteCommand("Select * from Tb_ListItem where Supplier = @supplier AND KategoriItem NOT IN ('Pembelian')", Conn)
        Cmd.Parameters.AddWithValue("@supplier", cmbsupplierreturkonsinyasi.Text)
        Rd = Cmd.ExecuteReader
        lvitemreturkonsinyasi.Items.Clear()

        Do While Rd.Read = True
            Dim lvitm As New ListViewItem(Rd("KodeItem").ToString)
            lvitm.SubItems.Add(Rd("NamaItem").ToString)
            lvitm.SubItems.Add(Rd("Jenis").ToString)
            lvitm.SubItems.Add(Rd("Supplier").ToString)
            lvitemreturkonsinyasi.Items.Add(lvitm)
        Loop
        Rd.Close()
    End Sub

    'No Retur
    Sub NomorReturKonsinyasi()
        ' Builds "RK" + the current yyMM + a four-digit sequence. Right with 8 reads the month
        ' digits and sequence of the highest stored number as one number; after adding one, Right
        ' with 4 keeps only the sequence. Example: last eight digits 99990041 become 99990042,
        ' giving sequence 0042. The sequence continues from the highest stored number even when
        ' the month prefix changes, and after 9999 it wraps to 0000.
        Konfig()
        Cmd = New Data.SQLite.SQLiteCommand("Select * from Tb_ReturKonsinyasi where NoRetur In (Select max (NoRetur) from Tb_ReturKonsinyasi)", Conn)
        Rd = Cmd.ExecuteReader
        Rd.Read()
        Dim st_No As String
        If Not Rd.HasRows Then
            ' An empty table starts the sequence at 0001.
            st_No = "RK" + Format(Now, "yyMM") + "0001"
        Else
            Dim urutan As Long
            urutan = Microsoft.VisualBasic.Right(Rd.GetString(0), 8) + 1
            st_No = "RK" + Format(Now, "yyMM") + Microsoft.VisualBasic.Right("0000" & urutan, 4)
        End If

        lblnork.Text = st_No
        Rd.Close()
    End Sub

    Private Sub Txtcarireturkonsinyasi_TextChanged(sender As Object, e As EventArgs) Handles txtcarireturkonsinyasi.TextChanged
        'Update List View
        Konfig()
        ' Each keystroke reruns the search: % on both sides matches the text anywhere in NamaItem,
        ' SQLite LIKE ignores ASCII case, and % or _ typed by the user act as wildcards. The
        ' supplier filter still applies.
        Cmd = New Data.SQLite.SQLiteCommand("Select * from Tb_ListItem where NamaItem Like @cari AND Supplier = @supplier AND KategoriItem NOT IN ('Pembelian')", Conn)
        Cmd.Parameters.AddWithValue("@cari", "%" & txtcarireturkonsinyasi.Text & "%")
        Cmd.Parameters.AddWithValue("@supplier", cmbsupplierreturkonsinyasi.Text)
        Rd = Cmd.ExecuteReader
        lvitemreturkonsinyasi.Items.Clear()

        Do While Rd.Read = True
            Dim lvitm As New ListViewItem(Rd("KodeItem").ToString)
            lvitm.SubItems.Add(Rd("NamaItem").ToString)
            lvitm.SubItems.Add(Rd("Jenis").ToString)
            lvitm.SubItems.Add(Rd("Supplier").ToString)
            lvitemreturkonsinyasi.Items.Add(lvitm)
        Loop
        Rd.Close()
    End Sub

    Private Sub Lvitemreturkonsinyasi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvitemreturkonsinyasi.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared; this check leaves the
        ' entry fields unchanged then.
        If lvitemreturkonsinyasi.SelectedItems.Count > 0 Then
            Dim selectedItem As ListViewItem = lvitemreturkonsinyasi.SelectedItems(0)
            lblkodereturkonsinyasi.Text = selectedItem.SubItems(0).Text
            lblbarangreturkonsinyasi.Text = selectedItem.SubItems(1).Text
            lbljenisreturkonsinyasi.Text = selectedItem.SubItems(2).Text
            txtsupplierreturkonsinyasi.Text = selectedItem.SubItems(3).Text
        End If
    End Sub

    ''' <summary>
    ''' Cells follow the column order from BuatTabelReturKonsinyasi. Example: price 1500 and
    ''' quantity 3 give subtotal 4500. Locking the supplier after the first row keeps one return on
    ''' a single supplier, which the item list also filters by.
    ''' </summary>
    Private Sub Cmdinsertreturkonsinyasi_Click(sender As Object, e As EventArgs) Handles cmdinsertreturkonsinyasi.Click
        If lblkodereturkonsinyasi.Text = "" Or lblbarangreturkonsinyasi.Text = "" Or txthargareturkonsinyasi.Text = "" Or txtjumlahreturkonsinyasi.Text = "" Or cmbsatuanreturkonsinyasi.Text = "" Then
            MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim jml As Integer
            Dim hrg As Integer
            ' Same whole-number rule as the konsinyasi insert: decimals, separators and
            ' out-of-range values fail.
            If Integer.TryParse(txtjumlahreturkonsinyasi.Text, jml) AndAlso Integer.TryParse(txthargareturkonsinyasi.Text, hrg) Then

                tabelitemreturkonsinyasi.Rows.Add(lblkodereturkonsinyasi.Text, lblbarangreturkonsinyasi.Text, txtsupplierreturkonsinyasi.Text, lbljenisreturkonsinyasi.Text, hrg.ToString(), jml.ToString(), cmbsatuanreturkonsinyasi.Text, (CLng(hrg) * jml).ToString())
            Else
                MessageBox.Show("Jumlah dan Harga harus berupa angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            RumusSubTotalReturKonsinyasi()
            RumusCariItemReturKonsinyasi()
            lblkodereturkonsinyasi.Text = ""
            lblbarangreturkonsinyasi.Text = ""
            lbljenisreturkonsinyasi.Text = ""
            txthargareturkonsinyasi.Text = ""
            txtjumlahreturkonsinyasi.Text = ""
            cmbsatuanreturkonsinyasi.Text = ""
            DateTimeReturKonsinyasi.Enabled = False
            cmbsupplierreturkonsinyasi.Enabled = False
            cmdsavereturkonsinyasi.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same full recomputation as the konsinyasi total; an empty grid shows "0", and the separator
    ''' in "N0" follows the current culture.
    ''' </summary>
    Sub RumusSubTotalReturKonsinyasi()
        Dim total As Long = 0

        For i = 0 To tabelitemreturkonsinyasi.Rows.Count - 1
            ' Each SubTotal cell must convert to Int64, so a non-numeric subtotal stops the sum
            ' with an exception.
            total += Convert.ToInt64(tabelitemreturkonsinyasi.Rows(i).Cells(7).Value)
        Next

        lblrupiahreturkonsinyasi.Text = total.ToString("N0")

    End Sub
    ''' <summary>
    ''' Counts grid rows, refreshed after each insert and edit.
    ''' </summary>
    Sub RumusCariItemReturKonsinyasi()
        Dim itemReturKonsinyasi As Integer = tabelitemreturkonsinyasi.Rows.Count
        lblitemreturkonsinyasi.Text = itemReturKonsinyasi.ToString()
    End Sub

    ''' <summary>
    ''' The changed cell is parsed and the other cell converted with CInt. The Long subtotal written
    ''' back re-raises this event for SubTotal, which only refreshes the totals. Example: Harga 1500
    ''' with Jumlah changed to 5 gives 7500.
    ''' </summary>
    Private Sub Tabelitemreturkonsinyasi_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles tabelitemreturkonsinyasi.CellValueChanged
        If e.ColumnIndex = tabelitemreturkonsinyasi.Columns("Harga").Index AndAlso e.RowIndex >= 0 Then
            Dim harga As Integer
            If Integer.TryParse(tabelitemreturkonsinyasi.Rows(e.RowIndex).Cells("Harga").Value.ToString(), harga) Then
                Dim jumlah As Integer = CInt(tabelitemreturkonsinyasi.Rows(e.RowIndex).Cells("Jumlah").Value)
                Dim subtotal As Long = CLng(jumlah) * harga
                tabelitemreturkonsinyasi.Rows(e.RowIndex).Cells("SubTotal").Value = subtotal
            Else
                MessageBox.Show("Nilai yang diinput harus angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Restoring nilaiSebelumEdit re-raises the event for Harga, so the restored value
                ' goes through this branch again.
                tabelitemreturkonsinyasi.Rows(e.RowIndex).Cells("Harga").Value = nilaiSebelumEdit
            End If
        ElseIf e.ColumnIndex = tabelitemreturkonsinyasi.Columns("Jumlah").Index AndAlso e.RowIndex >= 0 Then
            Dim jumlah As Integer
            If Integer.TryParse(tabelitemreturkonsinyasi.Rows(e.RowIndex).Cells("Jumlah").Value.ToString(), jumlah) Then
                Dim harga As Integer = CInt(tabelitemreturkonsinyasi.Rows(e.RowIndex).Cells("Harga").Value)
                Dim subtotal As Long = CLng(harga) * jumlah
                tabelitemreturkonsinyasi.Rows(e.RowIndex).Cells("SubTotal").Value = subtotal
            Else
                MessageBox.Show("Nilai yang diinput harus angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' The same re-entry applies to Jumlah, rebuilding the subtotal from the restored
                ' value.
                tabelitemreturkonsinyasi.Rows(e.RowIndex).Cells("Jumlah").Value = nilaiSebelumEdit
            End If
        End If
        ' Totals refresh after every change, including the restore and SubTotal writes.
        RumusSubTotalReturKonsinyasi()
        RumusCariItemReturKonsinyasi()
    End Sub

End Class
