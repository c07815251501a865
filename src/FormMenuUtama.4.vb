' Drives the purchase-order tab of the main form and starts the goods-receiving tab. A supplier
' chosen in the combo filters the item list, leaving out the consignment category. A picked item
' fills the entry labels and, through the supplier text box, the supplier's address and phone, and
' the insert button adds a priced line to the order grid. Every grid change recalculates the
' subtotal and the line count, whose text-changed handlers then recompute the remaining balance
' and the per-line down payment. Save writes one Tb_PurchaseOrder row per grid line under a shared
' PO number, edit updates or inserts each line, and cancel marks that number CANCEL.
Imports System.Data.SQLite
Partial Public Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    Public Sub BuatListItemPO()
        ' Clearing first lets this run again without duplicating the four columns; their order
        ' matches the subitems added by the item-list fillers: code, name, type, supplier.
        lvitempo.Columns.Clear()
        lvitempo.Columns.Add("Kode", 70, HorizontalAlignment.Left)
        lvitempo.Columns.Add("Nama Item", 100, HorizontalAlignment.Left)
        lvitempo.Columns.Add("Jenis", 100, HorizontalAlignment.Left)
        lvitempo.Columns.Add("Supplier", 100, HorizontalAlignment.Left)
    End Sub

    Public Sub UpdateListItemPO()
        Konfig()
        ' Items of category Konsinyasi are excluded, and an item appears only if its Supplier
        ' equals the combo text exactly.
        Cmd = New SQLiteCommand("Select * from Tb_ListItem where Supplier = @supplier AND KategoriItem NOT IN ('Konsinyasi')", Conn)
        Cmd.Parameters.AddWithValue("@supplier", cmbsupplierpo.Text)
        Rd = Cmd.ExecuteReader
        ' The list is cleared only after the query has run, and the loop adds one entry per item
        ' with subitems in the column order set by BuatListItemPO.
        lvitempo.Items.Clear()

        While Rd.Read
            Dim LsItm As New ListViewItem(Rd("KodeItem").ToString)
            LsItm.SubItems.Add(Rd("NamaItem").ToString)
            LsItm.SubItems.Add(Rd("Jenis").ToString)
            LsItm.SubItems.Add(Rd("Supplier").ToString)
            lvitempo.Items.Add(LsItm)
        End While
        Rd.Close()
    End Sub

    Public Sub BuatTabelPO()
        ' Clearing the columns also drops any rows, so calling this starts an empty order grid.
        tabelitempo.Columns.Clear()
        ' The first argument is the column name used by lookups such as Cells("Harga") in the
        ' value-changed handler; the index order set here (0 code through 7 subtotal) is what
        ' save, edit and RumusSubTotalPO read by number.
        tabelitempo.Columns.Add("KodeItem", "Kode")
        tabelitempo.Columns.Add("NamaItem", "Nama Item")
        tabelitempo.Columns.Add("Supplier", "Supplier")
        tabelitempo.Columns.Add("Jenis", "Jenis")
        tabelitempo.Columns.Add("Harga", "Harga")
        tabelitempo.Columns.Add("Jumlah", "Jumlah")
        tabelitempo.Columns.Add("Satuan", "Satuan")
        tabelitempo.Columns.Add("SubTotal", "Sub Total")
        ' Widths are set by index, so they follow the order of the Add calls above.
        tabelitempo.Columns(0).Width = 100
        tabelitempo.Columns(1).Width = 150
        tabelitempo.Columns(2).Width = 150
        tabelitempo.Columns(3).Width = 150
        tabelitempo.Columns(4).Width = 100
        tabelitempo.Columns(5).Width = 100
        tabelitempo.Columns(6).Width = 80
        tabelitempo.Columns(7).Width = 150

        tabelitempo.Columns("Harga").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        tabelitempo.Columns("Jumlah").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelitempo.Columns("Satuan").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelitempo.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ' Only Harga and Jumlah stay editable, matching the two columns
        ' Tabelitempo_CellValueChanged checks and uses to recompute SubTotal.
        For Each column As DataGridViewColumn In tabelitempo.Columns
            If column.Name <> "Harga" AndAlso column.Name <> "Jumlah" Then
                column.ReadOnly = True
            End If
        Next
    End Sub

    ' Under Mono a DropDownList combo raises only SelectedIndexChanged when an item is picked.
    Private Sub Cmbsupplierpo_TextChanged(sender As Object, e As EventArgs) Handles cmbsupplierpo.TextChanged, cmbsupplierpo.SelectedIndexChanged
        ' Same query and fill as UpdateListItemPO, run whenever the combo's text or selection
        ' changes.
        Konfig()
        Cmd = New SQLiteCommand("Select * from Tb_ListItem where Supplier = @supplier AND KategoriItem NOT IN ('Konsinyasi')", Conn)
        Cmd.Parameters.AddWithValue("@supplier", cmbsupplierpo.Text)
        Rd = Cmd.ExecuteReader
        lvitempo.Items.Clear()

        While Rd.Read
            Dim LsItm As New ListViewItem(Rd("KodeItem").ToString)
            LsItm.SubItems.Add(Rd("NamaItem").ToString)
            LsItm.SubItems.Add(Rd("Jenis").ToString)
            LsItm.SubItems.Add(Rd("Supplier").ToString)
            lvitempo.Items.Add(LsItm)
        End While
        Rd.Close()
    End Sub

    Private Sub Txtsupplierpo_TextChanged(sender As Object, e As EventArgs) Handles txtsupplierpo.TextChanged
        Konfig()
        ' Runs on every change to the supplier text, including when Lvitempo_SelectedIndexChanged
        ' copies a picked item's supplier into it.
        Cmd = New SQLiteCommand("Select * from Tb_Supplier where NamaSupplier = @namasupplier", Conn)
        Cmd.Parameters.AddWithValue("@namasupplier", txtsupplierpo.Text)
        Rd = Cmd.ExecuteReader
        ' With no matching supplier Read finds nothing, and the address and phone labels keep
        ' whatever they showed before.
        Rd.Read()
        If Rd.HasRows Then
            lblalamatpo.Text = Rd("Alamat")
            lblnohppo.Text = Rd("NoHP")
        End If
        Rd.Close()
    End Sub

    Public Sub NomorPO()
        Konfig()
        ' The inner query picks the largest NoPO by the column's own ordering, the outer query
        ' fetches the rows carrying it, and only the first of them is read.
        Cmd = New SQLiteCommand("Select * from Tb_PurchaseOrder where NoPO In (Select max (NoPO) from Tb_PurchaseOrder)", Conn)
        Rd = Cmd.ExecuteReader
        Rd.Read()
        If Not Rd.HasRows Then
            ' With no orders yet the counter starts at 0001 after the current two-digit year and
            ' month.
            lblnopo.Text = "PO" + Format(Now, "yyMM") + "0001"
        Else
            Dim IncrementNoPOPO As Long
            ' The last eight characters of the latest number (yyMM plus the four-digit counter)
            ' convert to a number and are incremented, and the next line keeps only the last four
            ' digits, so a counter of 0007 yields 0008 after the current yyMM prefix.
            IncrementNoPOPO = Microsoft.VisualBasic.Right(Rd.GetString(0), 8) + 1
            lblnopo.Text = "PO" + Format(Now, "yyMM") + Microsoft.VisualBasic.Right("0000" & IncrementNoPOPO, 4)
        End If

        Rd.Close()
    End Sub

    Private Sub Txtcaripo_TextChanged(sender As Object, e As EventArgs) Handles txtcaripo.TextChanged
        Konfig()
        ' The search term is wrapped in % on both sides, so an empty box lists every
        ' non-consignment item of the current supplier, and any % or _ typed by the user acts as a
        ' LIKE wildcard.
        Cmd = New SQLiteCommand("Select * from Tb_ListItem where NamaItem Like @cari AND Supplier = @supplier AND KategoriItem NOT IN ('Konsinyasi')", Conn)
        Cmd.Parameters.AddWithValue("@cari", "%" & txtcaripo.Text & "%")
        Cmd.Parameters.AddWithValue("@supplier", cmbsupplierpo.Text)
        Rd = Cmd.ExecuteReader
        lvitempo.Items.Clear()

        While Rd.Read
            Dim LsItm As New ListViewItem(Rd("KodeItem").ToString)
            LsItm.SubItems.Add(Rd("NamaItem").ToString)
            LsItm.SubItems.Add(Rd("Jenis").ToString)
            LsItm.SubItems.Add(Rd("Supplier").ToString)
            lvitempo.Items.Add(LsItm)
        End While
        Rd.Close()
    End Sub

    Private Sub Lvitempo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvitempo.SelectedIndexChanged
        ' Deselecting leaves the labels unchanged, because the block runs only while an item is
        ' selected.
        If lvitempo.SelectedItems.Count > 0 Then
            Dim SelectStokpo As ListViewItem = lvitempo.SelectedItems(0)
            lblkodepo.Text = SelectStokpo.SubItems(0).Text
            lblbarangpo.Text = SelectStokpo.SubItems(1).Text
            lbljenispo.Text = SelectStokpo.SubItems(2).Text
            ' Setting this text box raises Txtsupplierpo_TextChanged, which loads the supplier's
            ' address and phone for the order header; if the text is unchanged, no event fires.
            txtsupplierpo.Text = SelectStokpo.SubItems(3).Text
        End If
    End Sub

    Private Sub Cmdinsertpo_Click(sender As Object, e As EventArgs) Handles cmdinsertpo.Click
        ' Status must be chosen before the first line is added, since status, both dates and the
        ' supplier combo are disabled once a line is in the grid.
        If lblkodepo.Text = "" Or lblbarangpo.Text = "" Or txthargapo.Text = "" Or txtjumlahpo.Text = "" Or cmbsatuanpo.Text = "" Or cmbstatuspo.Text = "" Then
            MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        Else
            Dim jumlah As Integer
            Dim harga As Integer
            ' TryParse accepts only whole numbers within Integer range, so "12.5" or "1.000" are
            ' rejected. The product harga * jumlah is computed as Long, so it may exceed the
            ' Integer range (for example 2,000,000 × 1,100).
            If Integer.TryParse(txtjumlahpo.Text, jumlah) AndAlso Integer.TryParse(txthargapo.Text, harga) Then
                ' Jika berhasil, lanjutkan dengan menambahkan ke tabelitempo
                tabelitempo.Rows.Add({lblkodepo.Text, lblbarangpo.Text, txtsupplierpo.Text, lbljenispo.Text, harga.ToString, jumlah.ToString, cmbsatuanpo.Text, (CLng(harga) * jumlah).ToString})
            Else
                ' Jika input tidak valid, tampilkan pesan kesalahan
                MessageBox.Show("Jumlah dan Harga harus berupa angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            ' The row added above stores Harga, Jumlah and SubTotal as strings, which
            ' RumusSubTotalPO converts back with Convert.ToInt64; harga 2500 with jumlah 4 gives
            ' SubTotal "10000".
            RumusSubTotalPO()
            RumusCariItemPO()
            ' The entry fields are cleared for the next item, while supplier, status and dates are
            ' locked so every line of one order shares them, and saving becomes possible.
            lblkodepo.Text = ""
            lblbarangpo.Text = ""
            lbljenispo.Text = ""
            txthargapo.Text = ""
            txtjumlahpo.Text = ""
            cmbsatuanpo.Text = ""
            cmbstatuspo.Enabled = False
            DateTimeKirimPO.Enabled = False
            DateTimeJatuhTempoPO.Enabled = False
            cmbsupplierpo.Enabled = False
            cmdsavepo.Enabled = True
        End If
    End Sub

    Public Sub RumusSubTotalPO()
        ' Sums column 7 of every row, with an empty cell counting as 0; lines of 100000 and 50000
        ' give "Rp 150000", and writing the text box raises Txtsubtotalpo_TextChanged to refresh
        ' the remaining balance.
        Dim subtotalpo As Long = 0
        For i As Integer = 0 To tabelitempo.Rows.Count - 1
            subtotalpo += Convert.ToInt64(tabelitempo.Rows(i).Cells(7).Value)
        Next
        txtsubtotalpo.Text = "Rp " + subtotalpo.ToString()
    End Sub

    Public Sub RumusCariItemPO()
        Dim counterpo As Integer = 0
        ' The line count is written as text, and that change raises Lblitempo_TextChanged, which
        ' recomputes the per-line down payment.
        Dim countpo As Integer = tabelitempo.Rows.Count
        counterpo = countpo
        lblitempo.Text = counterpo.ToString()
    End Sub

    Private Sub Cmbstatuspo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbstatuspo.SelectedIndexChanged
        ' Only the exact text DOWNPAYMENT enables the down-payment box; any other status disables
        ' it without clearing its contents.
        If cmbstatuspo.Text = "DOWNPAYMENT" Then
            txtdppo.Enabled = True
        Else
            txtdppo.Enabled = False
        End If
    End Sub

    Private Sub Txtsubtotalpo_TextChanged(sender As Object, e As EventArgs) Handles txtsubtotalpo.TextChanged
        ' Depends on the "Rp " + integer format written by RumusSubTotalPO. Any other text makes
        ' Long.Parse throw. Example: "Rp 150000" with a down payment of 50000 gives "Rp
        ' 100000".
        Dim x As Long = Long.Parse(txtsubtotalpo.Text.Replace("Rp ", ""))
        ' Val returns 0 for empty or non-numeric text, so with no down payment the shortfall
        ' equals the subtotal.
        Dim sisapo As Long = x - Val(txtdppo.Text)
        txtkekuranganpo.Text = "Rp " + sisapo.ToString()
    End Sub

    Private Sub Txtdppo_TextChanged(sender As Object, e As EventArgs) Handles txtdppo.TextChanged
        ' Repeats the shortfall calculation from Txtsubtotalpo_TextChanged so that typing a down
        ' payment updates it too; the same "Rp " format rule applies here.
        Dim saat As Long = Long.Parse(txtsubtotalpo.Text.Replace("Rp ", ""))
        Dim sisa As Long = saat - Val(txtdppo.Text)
        txtkekuranganpo.Text = "Rp " + sisa.ToString()
        ' The down payment is split evenly across the order lines, and lbldppo is what save and
        ' edit store as UangMuka on each row; 60000 over 3 lines gives 20000.
        lbldppo.Text = Val(txtdppo.Text) / Val(lblitempo.Text)
    End Sub

    Private Sub Lblitempo_TextChanged(sender As Object, e As EventArgs) Handles lblitempo.TextChanged
        ' Keeps the per-line share current whenever lines are added or removed.
        lbldppo.Text = Val(txtdppo.Text) / Val(lblitempo.Text)
    End Sub

    ' The value a cell held when the user began to edit it. A non-numeric entry puts it back, so
    ' only that cell's edit is refused and the other lines stay.
    Private nilaiSebelumEdit As Object

    Private Sub TabelAngka_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles tabelitempo.CellBeginEdit, tabelpenerimaan.CellBeginEdit, tabelstokgudang.CellBeginEdit, tabelitemkonsinyasi.CellBeginEdit, tabelitemreturkonsinyasi.CellBeginEdit
        ' The shared field is overwritten by whichever of these five grids begins an edit, so it
        ' holds the value from the edit most recently started.
        nilaiSebelumEdit = CType(sender, DataGridView)(e.ColumnIndex, e.RowIndex).Value
    End Sub

    Private Sub Tabelitempo_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles tabelitempo.CellValueChanged
        ' Pastikan untuk mengabaikan sel pada header kolom atau baris
        If e.ColumnIndex = tabelitempo.Columns("Harga").Index AndAlso e.RowIndex >= 0 Then
            Dim hargapo As Integer
            ' On success SubTotal is recomputed as a Long so the product cannot overflow Integer;
            ' Harga 2500 with Jumlah 4 gives 10000.
            If Integer.TryParse(tabelitempo.Rows(e.RowIndex).Cells("Harga").Value.ToString(), hargapo) Then
                Dim jumlahpo As Integer = CInt(tabelitempo.Rows(e.RowIndex).Cells("Jumlah").Value)
                Dim subtotalpo As Long = CLng(jumlahpo) * hargapo
                tabelitempo.Rows(e.RowIndex).Cells("SubTotal").Value = subtotalpo
            Else
                MessageBox.Show("Nilai yang diinput harus angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Writing the old value back raises this event again; that value parses, so
                ' SubTotal is recomputed from it and the rejected entry leaves no trace.
                tabelitempo.Rows(e.RowIndex).Cells("Harga").Value = nilaiSebelumEdit
            End If
        ElseIf e.ColumnIndex = tabelitempo.Columns("Jumlah").Index AndAlso e.RowIndex >= 0 Then
            Dim jumlahpo As Integer
            If Integer.TryParse(tabelitempo.Rows(e.RowIndex).Cells("Jumlah").Value.ToString(), jumlahpo) Then
                ' The other factor is read with CInt from its cell, which may hold a string from
                ' the insert button or a number from an earlier edit.
                Dim hargapo As Integer = CInt(tabelitempo.Rows(e.RowIndex).Cells("Harga").Value)
                Dim subtotalpo As Long = CLng(hargapo) * jumlahpo
                tabelitempo.Rows(e.RowIndex).Cells("SubTotal").Value = subtotalpo
            Else
                MessageBox.Show("Nilai yang diinput harus angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                tabelitempo.Rows(e.RowIndex).Cells("Jumlah").Value = nilaiSebelumEdit
            End If
        End If
        ' Also runs when the SubTotal cell is written above, since that write raises this event
        ' for the SubTotal column, so the totals refresh after every change.
        RumusSubTotalPO()
        RumusCariItemPO()
    End Sub

    Private Sub Cmdsavepo_Click(sender As Object, e As EventArgs) Handles cmdsavepo.Click
        ' The button caption selects the action: "Simpan" saves a new order, "Batal PO" cancels an
        ' existing one, and any other caption does nothing.
        If cmdsavepo.Text = "Simpan" Then
            If lblnopo.Text = "" Or txtdppo.Text = "" Or txtkekuranganpo.Text = "" Then
                MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            Else
                ' Each grid line becomes its own row under lblnopo, and the header values
                ' (supplier, address, phone, per-line down payment, note, dates, status, user) are
                ' repeated on every row.
                For i As Integer = 0 To tabelitempo.Rows.Count - 1
                    Dim tanggalpo As String = DateTimeKirimPO.Value.ToString("yyyy/MM/dd")
                    Dim jatuhtempopo As String = DateTimeJatuhTempoPO.Value.ToString("yyyy/MM/dd")
                    ' Menyiapkan command SQL untuk memasukkan data
                    Dim savedatapoin As String = "Insert into Tb_PurchaseOrder values (@nopo, @tanggal, @kodeitem, @namaitem, @supplier, @alamat, @nohp, @jenis, @satuan, @harga, @jumlah, @uangmuka, @subtotal, @keterangan, @jatuhtempo, @status, @user, @diterima)"
                    ' The VALUES list is positional, so its 18 placeholders must stay in the
                    ' table's column order, while the named parameters below may be added in any
                    ' order; Diterima starts as "0".
                    Cmd = New SQLiteCommand(savedatapoin, Conn)
                    Cmd.Parameters.AddWithValue("@nopo", lblnopo.Text)
                    Cmd.Parameters.AddWithValue("@tanggal", tanggalpo)
                    Cmd.Parameters.AddWithValue("@kodeitem", tabelitempo.Rows(i).Cells(0).Value)
                    Cmd.Parameters.AddWithValue("@namaitem", tabelitempo.Rows(i).Cells(1).Value)
                    ' The supplier comes from txtsupplierpo, not from the grid's Supplier cell.
                    Cmd.Parameters.AddWithValue("@supplier", txtsupplierpo.Text)
                    Cmd.Parameters.AddWithValue("@alamat", lblalamatpo.Text)
                    Cmd.Parameters.AddWithValue("@nohp", lblnohppo.Text)
                    Cmd.Parameters.AddWithValue("@jenis", tabelitempo.Rows(i).Cells(3).Value)
                    Cmd.Parameters.AddWithValue("@satuan", tabelitempo.Rows(i).Cells(6).Value)
                    Cmd.Parameters.AddWithValue("@harga", tabelitempo.Rows(i).Cells(4).Value)
                    Cmd.Parameters.AddWithValue("@jumlah", tabelitempo.Rows(i).Cells(5).Value)
                    Cmd.Parameters.AddWithValue("@uangmuka", lbldppo.Text)
                    Cmd.Parameters.AddWithValue("@subtotal", tabelitempo.Rows(i).Cells(7).Value)
                    Cmd.Parameters.AddWithValue("@keterangan", txtketeranganpo.Text)
                    Cmd.Parameters.AddWithValue("@jatuhtempo", jatuhtempopo)
                    Cmd.Parameters.AddWithValue("@status", cmbstatuspo.Text)
                    Cmd.Parameters.AddWithValue("@user", STLabel4.Text)
                    Cmd.Parameters.AddWithValue("@diterima", "0")
                    Cmd.ExecuteNonQuery()
                Next
                MessageBox.Show("Transaksi Telah Berhasil Disimpan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                KondisiAwalPO()
            End If
        ElseIf cmdsavepo.Text = "Batal PO" Then
            Dim result = MessageBox.Show("Apakah anda yakin ingin batal PO " & lblnopo.Text & " ?", "Konfirmasi Batal", MessageBoxButtons.YesNo)
            If result = DialogResult.Yes Then
                ' The cancel runs on its own connection opened from LokasiDB and disposed by
                ' Using, not on the shared Conn.
                Using KonPO As New SQLiteConnection(LokasiDB)
                    KonPO.Open()
                    Dim updatedataproduk As String = "UPDATE Tb_PurchaseOrder SET 
                                          Status = @status WHERE NoPO = @noPO"

                    Dim CmdPO As New SQLiteCommand(updatedataproduk, KonPO)
                    ' Every row carrying this order number gets status CANCEL; no rows are
                    ' deleted.
                    CmdPO.Parameters.AddWithValue("@status", "CANCEL")
                    CmdPO.Parameters.AddWithValue("@noPO", lblnopo.Text)
                    CmdPO.ExecuteNonQuery()
                End Using
                MessageBox.Show("Data Berhasil dibatalkan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                KondisiAwalPO()
            End If
        End If
    End Sub

    Private Sub Cmdeditpo_Click(sender As Object, e As EventArgs) Handles cmdeditpo.Click
        ' For each grid line, an existing row with the same NoPO and KodeItem is updated,
        ' otherwise a new row is inserted; the loop never deletes, so lines absent from the grid
        ' stay in the table.
        For i As Integer = 0 To tabelitempo.Rows.Count - 1
            Konfig()
            ' Persiapkan perintah SQL dan parameternya
            Cmd = New SQLiteCommand("SELECT * FROM Tb_PurchaseOrder WHERE NoPO = @nopo AND KodeItem = @kode", Conn)
            Cmd.Parameters.AddWithValue("@nopo", lblnopo.Text)
            Cmd.Parameters.AddWithValue("@kode", tabelitempo.Rows(i).Cells(0).Value)
            ' The reader stays open on Conn while the update or insert runs and is closed at the
            ' end of each iteration, before the next line's query.
            Rd = Cmd.ExecuteReader
            If Rd.HasRows Then
                Rd.Read()
                ' Diterima is not in the SET list, so a received flag already stored is kept.
                Dim sqlPOedit As String = "UPDATE Tb_PurchaseOrder SET
                                      Tanggal = @tanggal,
                                      NamaItem = @namaitem,
                                      Supplier = @supplier,
                                      Alamat = @alamat,
                                      NoHP = @nohp,
                                      Jenis = @jenis,
                                      Satuan = @satuan,
                                      Harga = @harga,
                                      Jumlah = @jumlah,
                                      UangMuka = @uangmuka,
                                      SubTotal = @subtotal,
                                      Keterangan = @keterangan,
                                      JatuhTempo = @jatuhtempo,
                                      Status = @status,
                                      User = @user WHERE NoPO = @nopo AND KodeItem = @kodeitem"
                Dim CmdeditPO As New SQLiteCommand(sqlPOedit, Conn)
                CmdeditPO.Parameters.AddWithValue("@nopo", lblnopo.Text)
                CmdeditPO.Parameters.AddWithValue("@tanggal", DateTimeKirimPO.Value.ToString("yyyy/MM/dd"))
                CmdeditPO.Parameters.AddWithValue("@kodeitem", tabelitempo.Rows(i).Cells(0).Value)
                CmdeditPO.Parameters.AddWithValue("@namaitem", tabelitempo.Rows(i).Cells(1).Value)
                ' Unlike the insert branch, the update takes the supplier from the grid's Supplier
                ' cell.
                CmdeditPO.Parameters.AddWithValue("@supplier", tabelitempo.Rows(i).Cells(2).Value)
                CmdeditPO.Parameters.AddWithValue("@alamat", lblalamatpo.Text)
                CmdeditPO.Parameters.AddWithValue("@nohp", lblnohppo.Text)
                CmdeditPO.Parameters.AddWithValue("@jenis", tabelitempo.Rows(i).Cells(3).Value)
                CmdeditPO.Parameters.AddWithValue("@harga", tabelitempo.Rows(i).Cells(4).Value)
                CmdeditPO.Parameters.AddWithValue("@jumlah", tabelitempo.Rows(i).Cells(5).Value)
                CmdeditPO.Parameters.AddWithValue("@satuan", tabelitempo.Rows(i).Cells(6).Value)
                CmdeditPO.Parameters.AddWithValue("@uangmuka", lbldppo.Text)
                CmdeditPO.Parameters.AddWithValue("@subtotal", tabelitempo.Rows(i).Cells(7).Value)
                CmdeditPO.Parameters.AddWithValue("@keterangan", txtketeranganpo.Text)
                CmdeditPO.Parameters.AddWithValue("@jatuhtempo", DateTimeJatuhTempoPO.Value.ToString("yyyy/MM/dd"))
                CmdeditPO.Parameters.AddWithValue("@status", cmbstatuspo.Text)
                CmdeditPO.Parameters.AddWithValue("@user", STLabel4.Text)
                CmdeditPO.ExecuteNonQuery()
            Else
                Dim tanggalpo As String = DateTimeKirimPO.Value.ToString("yyyy/MM/dd")
                Dim jatuhtempopo As String = DateTimeJatuhTempoPO.Value.ToString("yyyy/MM/dd")
                ' Menyiapkan command SQL untuk memasukkan data
                Dim savedatapoin As String = "Insert into Tb_PurchaseOrder values (@nopo, @tanggal, @kodeitem, @namaitem, @supplier, @alamat, @nohp, @jenis, @satuan, @harga, @jumlah, @uangmuka, @subtotal, @keterangan, @jatuhtempo, @status, @user, @diterima)"
                ' Same positional insert as in Cmdsavepo_Click, used for lines added while
                ' editing.
                Cmd = New SQLiteCommand(savedatapoin, Conn)
                Cmd.Parameters.AddWithValue("@nopo", lblnopo.Text)
                Cmd.Parameters.AddWithValue("@tanggal", tanggalpo)
                Cmd.Parameters.AddWithValue("@kodeitem", tabelitempo.Rows(i).Cells(0).Value)
                Cmd.Parameters.AddWithValue("@namaitem", tabelitempo.Rows(i).Cells(1).Value)
                Cmd.Parameters.AddWithValue("@supplier", txtsupplierpo.Text)
                Cmd.Parameters.AddWithValue("@alamat", lblalamatpo.Text)
                Cmd.Parameters.AddWithValue("@nohp", lblnohppo.Text)
                Cmd.Parameters.AddWithValue("@jenis", tabelitempo.Rows(i).Cells(3).Value)
                Cmd.Parameters.AddWithValue("@satuan", tabelitempo.Rows(i).Cells(6).Value)
                Cmd.Parameters.AddWithValue("@harga", tabelitempo.Rows(i).Cells(4).Value)
                Cmd.Parameters.AddWithValue("@jumlah", tabelitempo.Rows(i).Cells(5).Value)
                Cmd.Parameters.AddWithValue("@uangmuka", lbldppo.Text)
                Cmd.Parameters.AddWithValue("@subtotal", tabelitempo.Rows(i).Cells(7).Value)
                Cmd.Parameters.AddWithValue("@keterangan", txtketeranganpo.Text)
                Cmd.Parameters.AddWithValue("@jatuhtempo", jatuhtempopo)
                Cmd.Parameters.AddWithValue("@status", cmbstatuspo.Text)
                Cmd.Parameters.AddWithValue("@user", STLabel4.Text)
                Cmd.Parameters.AddWithValue("@diterima", "0")
                Cmd.ExecuteNonQuery()
            End If

            Rd.Close()
        Next
        MessageBox.Show("Transaksi Telah Berhasil Diedit", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        KondisiAwalPO()
    End Sub

    Private Sub Cmdsearchpo_Click(sender As Object, e As EventArgs) Handles cmdsearchpo.Click
        FormListPO.Show()
    End Sub

    Private Sub Cmdcancelpo_Click(sender As Object, e As EventArgs) Handles cmdcancelpo.Click
        KondisiAwalPO()
    End Sub

    Private Sub TabPageReceivedOrder_Enter(sender As Object, e As EventArgs) Handles TabPageReceivedOrder.Enter
        ' Entering the tab always resets it, so anything typed there is lost when the user leaves
        ' and comes back.
        KondisiAwalPenerimaan()
    End Sub

    Public Sub KondisiAwalPenerimaan()
        DateTimeReceivedPO.Value = Today
        txtnoinvoice.Text = ""
        lblnoporeceived.Text = ""
        txtcarisupplier.Text = ""
        lblitemreceived.Text = ""
        lblbarangditerima.Text = ""
        ' Discount, down payment and the totals start as the text "0" rather than empty.
        txtdiskonreceived.Text = "0"
        txtdpreceived.Text = "0"
        lbldiskon.Text = "0"
        lblpersen.Text = "0"
        lbluangmuka.Text = "0"
        lblsubtotal.Text = "0"
        Lblrupiahreceived.Text = "0"

        ' Menonaktifkan elemen yang tidak diperlukan
        txtdpreceived.Enabled = False
        txtnoinvoice.Enabled = True
        ' The rupiah option is selected by default, and both checkboxes are cleared while the
        ' down-payment box stays disabled.
        rbrupiahreceived.Checked = True
        cbuangmuka.Checked = False
        cbterima.Checked = False

        ' The list and table columns are rebuilt before UpdateListBarang runs.
        BuatListPOPenerimaan()
        BuatTabelPenerimaan()
        UpdateListBarang()
    End Sub

    Public Sub BuatListPOPenerimaan()
        ' Cleared first so that repeated tab entries don't add the columns again.
        lvlistpopenerimaan.Columns.Clear()
        lvlistpopenerimaan.Columns.Add("No PO", 100, HorizontalAlignment.Left)
        lvlistpopenerimaan.Columns.Add("Supplier", 150, HorizontalAlignment.Left)
        lvlistpopenerimaan.Columns.Add("Jatuh Tempo", 100, HorizontalAlignment.Left)
    End Sub

End Class
