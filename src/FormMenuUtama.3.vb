' Runs the item-list, stock-movement and purchase-order screens of the main form against a SQLite
' database. Each search builds a LIKE pattern from the typed text and first probes Tb_ListItem or
' Tb_MutasiItem with a reader. The grid is refilled through a data adapter only when that probe
' finds a matching name, so a search that matches nothing leaves the previous rows on screen.
' Handlers share the Conn, Cmd, Rd, Da and Ds fields and call Konfig before querying, while
' deletes open their own connection from LokasiDB. Reset routines clear inputs and then reload
' grids and totals in a fixed order, because the ending stock is computed from labels that the
' other total routines fill first.
Imports System.Data.SQLite

Partial Public Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills the item grid on every keystroke, using the search text as a substring pattern; for
    ''' "kopi" the pattern is "%kopi%". The checked radio button picks the filter: all items, items
    ''' whose TipeItem is not 'Jasa', or items whose TipeItem is not 'Barang'. Every branch also
    ''' hides items whose StatusItem is 'Tidak dijual'.
    ''' </summary>
    Private Sub Txtcaridataitem_TextChanged(sender As Object, e As EventArgs) Handles txtcaridataitem.TextChanged
        If rbsemua.Checked = True Then
            Konfig()
            Cmd = New SQLiteCommand("Select * from Tb_ListItem where NamaItem Like @cari", Conn)
            Cmd.Parameters.AddWithValue("@cari", "%" & txtcaridataitem.Text & "%")
            Rd = Cmd.ExecuteReader
            ' The probe checks only the name, not type or status, so HasRows can be true while the
            ' filtered query below returns no rows; the grid then empties and the count shows 0.
            Rd.Read()

            If Rd.HasRows Then
                Konfig()
                ' The column order here fixes the cell positions other handlers read: 0 is
                ' KodeItem, 1 is Barcode, 7 is HargaPokok and 8 is HargaJual.
                Da = New SQLiteDataAdapter("Select KodeItem, Barcode, NamaItem, StokItem, Satuan, Rak, Jenis, HargaPokok, HargaJual, Supplier from Tb_ListItem where NamaItem Like @cari AND StatusItem NOT IN ('Tidak dijual')", Conn)
                Da.SelectCommand.Parameters.AddWithValue("@cari", "%" & txtcaridataitem.Text & "%")
                Ds = New DataSet
                Da.Fill(Ds, "DataDitemukan")
                tabeldaftaritem.DataSource = Ds.Tables("DataDitemukan")
                tabeldaftaritem.ReadOnly = True

                ' The count is refreshed only when the probe matched, so it stays in step with
                ' whatever the grid shows.
                RumusJumlahItem()
            End If
        ElseIf rbbarang.Checked = True Then
            Konfig()
            Cmd = New SQLiteCommand("Select * from Tb_ListItem where NamaItem Like @cari", Conn)
            Cmd.Parameters.AddWithValue("@cari", "%" & txtcaridataitem.Text & "%")
            Rd = Cmd.ExecuteReader
            Rd.Read()

            If Rd.HasRows Then
                Konfig()
                Da = New SQLiteDataAdapter("Select KodeItem, Barcode, NamaItem, StokItem, Satuan, Rak, Jenis, HargaPokok, HargaJual, Supplier from Tb_ListItem where NamaItem Like @cari AND TipeItem NOT IN ('Jasa') AND StatusItem NOT IN ('Tidak dijual')", Conn)
                Da.SelectCommand.Parameters.AddWithValue("@cari", "%" & txtcaridataitem.Text & "%")
                Ds = New DataSet
                Da.Fill(Ds, "DataDitemukan")
                tabeldaftaritem.DataSource = Ds.Tables("DataDitemukan")
                tabeldaftaritem.ReadOnly = True

                RumusJumlahItem()
            End If
        ElseIf rbjasa.Checked = True Then
            Konfig()
            Cmd = New SQLiteCommand("Select * from Tb_ListItem where NamaItem Like @cari", Conn)
            Cmd.Parameters.AddWithValue("@cari", "%" & txtcaridataitem.Text & "%")
            Rd = Cmd.ExecuteReader
            Rd.Read()

            If Rd.HasRows Then
                Konfig()
                Da = New SQLiteDataAdapter("Select KodeItem, Barcode, NamaItem, StokItem, Satuan, Rak, Jenis, HargaPokok, HargaJual, Supplier from Tb_ListItem where NamaItem Like @cari AND TipeItem NOT IN ('Barang') AND StatusItem NOT IN ('Tidak dijual')", Conn)
                Da.SelectCommand.Parameters.AddWithValue("@cari", "%" & txtcaridataitem.Text & "%")
                Ds = New DataSet
                Da.Fill(Ds, "DataDitemukan")
                tabeldaftaritem.DataSource = Ds.Tables("DataDitemukan")
                tabeldaftaritem.ReadOnly = True

                RumusJumlahItem()
            End If
        End If
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Shows the grid's Rows.Count as the number of listed items; the Integer copy adds nothing to
    ''' the value.
    ''' </summary>
    Sub RumusJumlahItem()
        Dim Hitung As Integer = tabeldaftaritem.Rows.Count
        Dim Jumlah As Integer = Hitung
        lbljumlahitem.Text = Jumlah.ToString
    End Sub

    ''' <summary>
    ''' Opens FormInputItem with its heading and save-button caption set for entering a new item,
    ''' without loading any record.
    ''' </summary>
    Private Sub Cmdadditem_Click(sender As Object, e As EventArgs) Handles cmdadditem.Click
        FormInputItem.Show()
        FormInputItem.lblinput.Text = "INPUT DATA ITEM"
        FormInputItem.cmdsimpan.Text = "Simpan"

    End Sub

    ''' <summary>
    ''' Opens FormInputItem for editing and fills it from the Tb_ListItem record whose KodeItem is
    ''' in cell 0 of the current grid row.
    ''' </summary>
    Private Sub Cmdedititem_Click(sender As Object, e As EventArgs) Handles cmdedititem.Click
        Try
            FormInputItem.Show()
            FormInputItem.lblinput.Text = "EDIT DATA ITEM"
            FormInputItem.cmdsimpan.Text = "Edit"

            ' CurrentRow is Nothing when the grid has no rows; the resulting exception falls to
            ' the Catch, which asks the user to enter an item first.
            Dim Baris = tabeldaftaritem.CurrentRow.Index
            Konfig()
            Cmd = New SQLiteCommand("Select * from Tb_ListItem where KodeItem = @kodeitem", Conn)
            Cmd.Parameters.AddWithValue("@kodeitem", tabeldaftaritem(0, Baris).Value)
            Rd = Cmd.ExecuteReader
            Rd.Read()

            If Not Rd.HasRows Then
                MessageBox.Show("Data belum di pilih !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' TipeItem, StatusItem and KategoriItem are mapped onto radio buttons and a
                ' checkbox; any value other than the two tested leaves that control as it was.
                If Rd.Item("TipeItem") = "Barang" Then
                    FormInputItem.rbbarang.Checked = True
                ElseIf Rd.Item("TipeItem") = "Jasa" Then
                    FormInputItem.rbjasa.Checked = True
                End If

                ' These assignments rely on the columns holding values that convert to text; a
                ' null column would throw and land in the Catch.
                FormInputItem.txtkodeitem.Text = Rd.Item("KodeItem")
                FormInputItem.txtnamaitem.Text = Rd.Item("NamaItem")
                FormInputItem.txtstokawal.Text = Rd.Item("StokItem")
                FormInputItem.cmbsatuan.Text = Rd.Item("Satuan")
                FormInputItem.txtrak.Text = Rd.Item("Rak")
                FormInputItem.cmbjenis.Text = Rd.Item("Jenis")
                FormInputItem.cmbsupplier.Text = Rd.Item("Supplier")

                If Rd.Item("StatusItem") = "Masih dijual" Then
                    FormInputItem.rbmasihdijual.Checked = True
                ElseIf Rd.Item("StatusItem") = "Tidak dijual" Then
                    FormInputItem.rbtidakdijual.Checked = True
                End If

                If Rd.Item("KategoriItem") = "Pembelian" Then
                    FormInputItem.cbkonsinyasimasuk.Checked = False
                ElseIf Rd.Item("KategoriItem") = "Konsinyasi" Then
                    FormInputItem.cbkonsinyasimasuk.Checked = True
                End If
            End If
            Rd.Close()

            ' Opening stock and unit are locked in edit mode; this runs even when no record was
            ' found.
            FormInputItem.txtstokawal.Enabled = False
            FormInputItem.lblstokawal.Enabled = False
            FormInputItem.cmbsatuan.Enabled = False

        Catch ex As Exception
            MessageBox.Show("Input item terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens FormInputHarga for the selected item: name, supplier and kind come from the database
    ''' record, while the two prices and the barcode come from grid cells 7, 8 and 1 in the search
    ''' query's column order.
    ''' </summary>
    Private Sub Cmdaddharga_Click(sender As Object, e As EventArgs) Handles cmdaddharga.Click
        Try
            FormInputHarga.Show()
            FormInputHarga.txtbarcode.Focus()

            Dim Baris As Integer
            Baris = tabeldaftaritem.CurrentRow.Index

            Konfig()
            Using Cmd = New SQLiteCommand("SELECT * FROM Tb_ListItem WHERE KodeItem = @kodeitem", Conn)
                Cmd.Parameters.AddWithValue("@kodeitem", tabeldaftaritem(0, Baris).Value)

                Using Rd = Cmd.ExecuteReader()
                    ' Read returns False when no row has that KodeItem, and then the form is left
                    ' open but unfilled.
                    If Rd.Read() Then
                        FormInputHarga.txtnamaitem.Text = Rd("NamaItem")
                        FormInputHarga.lblsupplier.Text = Rd("Supplier")
                        FormInputHarga.lbljenis.Text = Rd("Jenis")
                        FormInputHarga.txthargapokok.Text = tabeldaftaritem(7, Baris).Value
                        FormInputHarga.txthargajual.Text = tabeldaftaritem(8, Baris).Value
                        FormInputHarga.txtbarcode.Text = tabeldaftaritem(1, Baris).Value
                    Else
                        MessageBox.Show("Data belum di pilih !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End Using
                Rd.Close()
            End Using
        Catch ex As Exception
            MessageBox.Show("Input item terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Cmdrefreshitem_Click(sender As Object, e As EventArgs) Handles cmdrefreshitem.Click
        KondisiAwalItem()
    End Sub

    ''' <summary>
    ''' Stores the clicked row's KodeItem in txtkodeitem, which the Delete-key handler uses as the
    ''' key of the row to remove; On Error Resume Next skips the assignment silently if the cell
    ''' cannot be read.
    ''' </summary>
    Private Sub Tabeldaftaritem_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles tabeldaftaritem.CellClick
        Dim x = tabeldaftaritem.CurrentRow.Index
        On Error Resume Next
        txtkodeitem.Text = tabeldaftaritem(0, x).Value
    End Sub

    ''' <summary>
    ''' Pressing Delete removes the Tb_ListItem row whose KodeItem is in txtkodeitem after a Yes/No
    ''' confirmation. Either answer resets the list through KodeisiAwalItem.
    ''' </summary>
    Private Sub Tabeldaftaritem_KeyDown(sender As Object, e As KeyEventArgs) Handles tabeldaftaritem.KeyDown
        If e.KeyCode = Keys.Delete Then
            If txtkodeitem.Text = "" Then
                MessageBox.Show("Pilih data yang akan dihapus terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim Hapus As DialogResult = MessageBox.Show("Apakah anda yakin ingin hapus data item " & txtkodeitem.Text & " ?", "Konfirmasi Hapus", MessageBoxButtons.YesNo)
            If Hapus = Windows.Forms.DialogResult.Yes Then
                ' A local connection scoped by Using is opened and disposed here instead of
                ' reusing the shared Conn.
                Using Conn As New SQLiteConnection(LokasiDB)
                    Conn.Open()

                    Dim Query As String = "DELETE FROM Tb_ListItem WHERE KodeItem = @kodeitem"
                    Using Cmd As New SQLiteCommand(Query, Conn)
                        Cmd.Parameters.AddWithValue("@kodeitem", txtkodeitem.Text)
                        Cmd.ExecuteNonQuery()
                    End Using
                End Using

                MessageBox.Show("Data berhasil dihapus", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                KondisiAwalItem()
            Else
                KondisiAwalItem()
            End If
        End If
    End Sub

    Private Sub Cmdprintbarcode_Click(sender As Object, e As EventArgs) Handles cmdprintbarcode.Click
        FormCetakBarcode.Show()
    End Sub

    Private Sub Cmdcloseitem_Click(sender As Object, e As EventArgs) Handles cmdcloseitem.Click
        PanelDataItem.Visible = False
    End Sub

    Private Sub TabPageMutasiItem_Enter(sender As Object, e As EventArgs) Handles TabPageMutasiItem.Enter
        KondisiAwalMutasiItem()
    End Sub

    ''' <summary>
    ''' Resets the stock-movement tab: it clears the search and total labels, sets the range from
    ''' the first of January of the current year to today, reloads every movement row and recomputes
    ''' the totals.
    ''' </summary>
    Sub KondisiAwalMutasiItem()
        txtcarimutasiitem.Text = ""
        lblstokawal.Text = ""
        lblstokmasuk.Text = ""
        lblstokkeluar.Text = ""
        lblstokakhir.Text = ""

        ' Assigning a new Value raises the ValueChanged handlers below, which run a filtered
        ' search. UpdateTabelMutasiItem then replaces that result with the unfiltered table.
        DateTimeAwal.Value = New DateTime(Today.Year, 1, 1)
        DateTimeAkhir.Value = Today

        UpdateTabelMutasiItem()
        ' StokAkhir must run last because it reads the three labels the preceding routines fill.
        RumusSubTotalStokAwal()
        RumusSubTotalStokMasuk()
        RumusSubTotalStokKeluar()
        RumusSubTotalStokAkhir()
    End Sub

    ''' <summary>
    ''' Loads every Tb_MutasiItem row with no date or name filter. The select order makes columns 6,
    ''' 7 and 8 StokAwal, StokMasuk and StokKeluar, which the width settings and the subtotal
    ''' routines address by position.
    ''' </summary>
    Sub UpdateTabelMutasiItem()
        Konfig()
        Da = New SQLiteDataAdapter("Select Tanggal, KodeItem, NamaItem, Supplier, Jenis, Satuan, StokAwal, StokMasuk, StokKeluar, IdTransaksi from Tb_MutasiItem", Conn)
        Ds = New DataSet
        Ds.Clear()
        Da.Fill(Ds, "Tb_MutasiItem")
        tabelmutasiitem.DataSource = Ds.Tables("Tb_MutasiItem")
        tabelmutasiitem.Columns("Tanggal").HeaderText = "Tanggal"
        tabelmutasiitem.Columns("KodeItem").HeaderText = "Kode"
        tabelmutasiitem.Columns("NamaItem").HeaderText = "Nama Item"
        tabelmutasiitem.Columns("Supplier").HeaderText = "Supplier"
        tabelmutasiitem.Columns("Jenis").HeaderText = "Jenis"
        tabelmutasiitem.Columns("Satuan").HeaderText = "Satuan"
        tabelmutasiitem.Columns("StokAwal").HeaderText = "Stok Awal"
        tabelmutasiitem.Columns("StokMasuk").HeaderText = "Stok Masuk"
        tabelmutasiitem.Columns("StokKeluar").HeaderText = "Stok Keluar"
        tabelmutasiitem.Columns("IdTransaksi").HeaderText = "Id"

        tabelmutasiitem.Columns(0).Width = 100
        tabelmutasiitem.Columns(1).Width = 100
        tabelmutasiitem.Columns(2).Width = 200
        tabelmutasiitem.Columns(3).Width = 200
        tabelmutasiitem.Columns(4).Width = 180
        tabelmutasiitem.Columns(5).Width = 100
        tabelmutasiitem.Columns(6).Width = 100
        tabelmutasiitem.Columns(7).Width = 100
        tabelmutasiitem.Columns(8).Width = 100
        tabelmutasiitem.Columns(9).Width = 100
        tabelmutasiitem.Columns("Satuan").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelmutasiitem.Columns("StokAwal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelmutasiitem.Columns("StokMasuk").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelmutasiitem.Columns("StokKeluar").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub

    ''' <summary>
    ''' Clicks on the header row arrive with RowIndex -1 and are ignored. For a data row, the record
    ''' matching both KodeItem and IdTransaksi is looked up and copied into the text boxes that the
    ''' Delete-key handler reads.
    ''' </summary>
    Private Sub Tabelmutasiitem_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles tabelmutasiitem.CellClick
        If e.RowIndex < 0 Then Exit Sub
        Dim kodeitemttable As String = tabelmutasiitem.Item("KodeItem", e.RowIndex).Value.ToString
        Dim idtransaksittable As String = tabelmutasiitem.Item("IdTransaksi", e.RowIndex).Value.ToString

        Konfig()
        Cmd = New SQLiteCommand("SELECT * FROM Tb_MutasiItem WHERE KodeItem = @kodeitem AND IdTransaksi = @idtransaksi", Conn)
        Cmd.Parameters.AddWithValue("@kodeitem", kodeitemttable)
        Cmd.Parameters.AddWithValue("@idtransaksi", idtransaksittable)
        Rd = Cmd.ExecuteReader
        Rd.Read()

        If Not Rd.HasRows Then
            MessageBox.Show("Data belum dipilih!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' From here on, a failing assignment is skipped rather than raised, so a column that
            ' cannot be converted just leaves its box unchanged.
            On Error Resume Next
            txttanggal.Text = Rd.Item("Tanggal").ToString
            txtkodeitem.Text = Rd.Item("KodeItem").ToString
            txtidtransaksi.Text = Rd.Item("IdTransaksi").ToString
        End If

        Rd.Close()
    End Sub

    ''' <summary>
    ''' Deletes the movement row identified by the last clicked KodeItem and IdTransaksi after a
    ''' Yes/No confirmation; either answer resets the tab.
    ''' </summary>
    Private Sub Tabelmutasiitem_KeyDown(sender As Object, e As KeyEventArgs) Handles tabelmutasiitem.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' Only the transaction id is checked for emptiness; the item code and date in the
            ' message come from whatever the last click stored.
            If txtidtransaksi.Text = "" Then
                MessageBox.Show("Pilih data yang akan dihapus terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim Hapus As DialogResult = MessageBox.Show("Apakah anda yakin ingin hapus data item " & txtkodeitem.Text & " pada transaksi tanggal " & txttanggal.Text & "?", "Konfirmasi Hapus", MessageBoxButtons.YesNo)
            If Hapus = Windows.Forms.DialogResult.Yes Then
                Using Conn As New SQLiteConnection(LokasiDB)
                    Conn.Open()

                    ' This matches KodeItem and IdTransaksi, as the lookup on click does, so only
                    ' the clicked item's row of this transaction is removed.
                    Dim Query As String = "DELETE FROM Tb_MutasiItem WHERE KodeItem = @kodeitem AND IdTransaksi = @IdTransaksi"
                    Using Cmd As New SQLiteCommand(Query, Conn)
                        Cmd.Parameters.AddWithValue("@kodeitem", txtkodeitem.Text)
                        Cmd.Parameters.AddWithValue("@IdTransaksi", txtidtransaksi.Text)
                        Cmd.ExecuteNonQuery()
                    End Using
                End Using

                MessageBox.Show("Data Berhasil Dihapus", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                KondisiAwalMutasiItem()
            Else
                KondisiAwalMutasiItem()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds up column 6 (StokAwal) over all grid rows; with values 10 and 5 the label shows 15, and
    ''' an empty grid shows 0.
    ''' </summary>
    Sub RumusSubTotalStokAwal()
        Dim stokawal As Integer = 0
        For Index As Integer = 0 To tabelmutasiitem.Rows.Count - 1
            stokawal += Convert.ToInt32(tabelmutasiitem.Rows(Index).Cells(6).Value)
        Next
        lblstokawal.Text = stokawal.ToString
    End Sub

    ''' <summary>
    ''' Same summation for column 7 (StokMasuk).
    ''' </summary>
    Sub RumusSubTotalStokMasuk()
        Dim stokmasuk As Integer = 0
        For Index As Integer = 0 To tabelmutasiitem.Rows.Count - 1
            stokmasuk += Convert.ToInt32(tabelmutasiitem.Rows(Index).Cells(7).Value)
        Next
        lblstokmasuk.Text = stokmasuk.ToString
    End Sub
    ''' <summary>
    ''' Same summation for column 8 (StokKeluar).
    ''' </summary>
    Sub RumusSubTotalStokKeluar()
        Dim stokkeluar As Integer = 0
        For Index As Integer = 0 To tabelmutasiitem.Rows.Count - 1
            stokkeluar += Convert.ToInt32(tabelmutasiitem.Rows(Index).Cells(8).Value)
        Next
        lblstokkeluar.Text = stokkeluar.ToString
    End Sub

    Sub RumusSubTotalStokAkhir()
        ' Val reads the leading number of each label and gives 0 for empty text; with labels 15,
        ' 20 and 8 the result is 15 + 20 - 8 = 27.
        lblstokakhir.Text = Val(lblstokawal.Text) + Val(lblstokmasuk.Text) - Val(lblstokkeluar.Text)
    End Sub

    ''' <summary>
    ''' Filters movements by name substring and by the two date pickers. The bounds are passed as
    ''' text in yyyy/MM/dd form, so BETWEEN matches as intended only when Tanggal is stored in that
    ''' same text form. The "/" in the format is the current culture's date separator.
    ''' </summary>
    Private Sub Txtcarimutasiitem_TextChanged(sender As Object, e As EventArgs) Handles txtcarimutasiitem.TextChanged
        Konfig()
        Cmd = New SQLiteCommand("Select * from Tb_MutasiItem where NamaItem Like @cari", Conn)
        Cmd.Parameters.AddWithValue("@cari", "%" & txtcarimutasiitem.Text & "%")
        Rd = Cmd.ExecuteReader
        Rd.Read()
        If Rd.HasRows Then
            Konfig()
            ' Both bounds are inclusive under BETWEEN; a range from the first of the month to
            ' today includes rows dated exactly on either day.
            Dim StartDate As String = DateTimeAwal.Value.ToString("yyyy/MM/dd")
            Dim EndDate As String = DateTimeAkhir.Value.ToString("yyyy/MM/dd")
            Da = New SQLiteDataAdapter("Select * from Tb_MutasiItem where NamaItem Like @cari AND Tanggal BETWEEN @StartDate AND @EndDate", Conn)
            Da.SelectCommand.Parameters.AddWithValue("@cari", "%" & txtcarimutasiitem.Text & "%")
            Da.SelectCommand.Parameters.AddWithValue("@StartDate", StartDate)
            Da.SelectCommand.Parameters.AddWithValue("@EndDate", EndDate)
            Ds = New DataSet
            Da.Fill(Ds, "DataDitemukan")
            tabelmutasiitem.DataSource = Ds.Tables("DataDitemukan")
            tabelmutasiitem.ReadOnly = True

            RumusSubTotalStokAwal()
            RumusSubTotalStokMasuk()
            RumusSubTotalStokKeluar()
            RumusSubTotalStokAkhir()
        End If
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Changing the start date reruns the same name and date filter as the search box, so the grid
    ''' and totals follow the picker.
    ''' </summary>
    Private Sub DateTimeAwal_ValueChanged(sender As Object, e As EventArgs) Handles DateTimeAwal.ValueChanged
        Konfig()
        Cmd = New SQLiteCommand("Select * from Tb_MutasiItem where NamaItem Like @cari", Conn)
        Cmd.Parameters.AddWithValue("@cari", "%" & txtcarimutasiitem.Text & "%")
        Rd = Cmd.ExecuteReader
        Rd.Read()
        If Rd.HasRows Then
            Konfig()
            Dim StartDate As String = DateTimeAwal.Value.ToString("yyyy/MM/dd")
            Dim EndDate As String = DateTimeAkhir.Value.ToString("yyyy/MM/dd")
            Da = New SQLiteDataAdapter("Select * from Tb_MutasiItem where NamaItem Like @cari AND Tanggal BETWEEN @StartDate AND @EndDate", Conn)
            Da.SelectCommand.Parameters.AddWithValue("@cari", "%" & txtcarimutasiitem.Text & "%")
            Da.SelectCommand.Parameters.AddWithValue("@StartDate", StartDate)
            Da.SelectCommand.Parameters.AddWithValue("@EndDate", EndDate)
            Ds = New DataSet
            Da.Fill(Ds, "DataDitemukan")
            tabelmutasiitem.DataSource = Ds.Tables("DataDitemukan")
            tabelmutasiitem.ReadOnly = True

            RumusSubTotalStokAwal()
            RumusSubTotalStokMasuk()
            RumusSubTotalStokKeluar()
            RumusSubTotalStokAkhir()
        End If
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Changing the end date reruns the same name and date filter as the search box.
    ''' </summary>
    Private Sub DateTimeAkhir_ValueChanged(sender As Object, e As EventArgs) Handles DateTimeAkhir.ValueChanged
        Konfig()
        Cmd = New SQLiteCommand("Select * from Tb_MutasiItem where NamaItem Like @cari", Conn)
        Cmd.Parameters.AddWithValue("@cari", "%" & txtcarimutasiitem.Text & "%")
        Rd = Cmd.ExecuteReader
        Rd.Read()
        If Rd.HasRows Then
            Konfig()
            Dim StartDate As String = DateTimeAwal.Value.ToString("yyyy/MM/dd")
            Dim EndDate As String = DateTimeAkhir.Value.ToString("yyyy/MM/dd")
            Da = New SQLiteDataAdapter("Select * from Tb_MutasiItem where NamaItem Like @cari AND Tanggal BETWEEN @StartDate AND @EndDate", Conn)
            Da.SelectCommand.Parameters.AddWithValue("@cari", "%" & txtcarimutasiitem.Text & "%")
            Da.SelectCommand.Parameters.AddWithValue("@StartDate", StartDate)
            Da.SelectCommand.Parameters.AddWithValue("@EndDate", EndDate)
            Ds = New DataSet
            Da.Fill(Ds, "DataDitemukan")
            tabelmutasiitem.DataSource = Ds.Tables("DataDitemukan")
            tabelmutasiitem.ReadOnly = True

            RumusSubTotalStokAwal()
            RumusSubTotalStokMasuk()
            RumusSubTotalStokKeluar()
            RumusSubTotalStokAkhir()
        End If
        Rd.Close()
    End Sub

    Private Sub Cmdrefreshmutasiitem_Click(sender As Object, e As EventArgs) Handles cmdrefreshmutasiitem.Click
        KondisiAwalMutasiItem()
    End Sub

    ''' <summary>
    ''' Shows only the purchase panel, hiding the six others, and resets the purchase-order form.
    ''' </summary>
    Private Sub ToolStripPembelian_Click(sender As Object, e As EventArgs) Handles ToolStripPembelian.Click
        PanelDataItem.Visible = False
        PanelPembelian.Visible = True
        PanelKonsinyasi.Visible = False
        PanelPenjualan.Visible = False
        PanelStockOpname.Visible = False
        PanelLaporan.Visible = False
        PanelPengaturan.Visible = False

        KondisiAwalPO()

    End Sub

    Private Sub TabPagePurchaseOrder_Enter(sender As Object, e As EventArgs) Handles TabPagePurchaseOrder.Enter
        KondisiAwalPO()
    End Sub

    ''' <summary>
    ''' Resets the purchase-order form. It clears every input, sets both dates to today and zeroes
    ''' the subtotal and down payment. Save and edit stay disabled and the computed fields stay
    ''' read-only. It then reloads the status, supplier, item and unit lists before building the
    ''' item list and order table and assigning a number.
    ''' </summary>
    Sub KondisiAwalPO()
        DateTimeKirimPO.Value = Today
        DateTimeJatuhTempoPO.Value = Today
        txtcaripo.Text = ""
        lblnopo.Text = ""
        txtsupplierpo.Text = ""
        lblalamatpo.Text = ""
        lblnohppo.Text = ""
        txtketeranganpo.Text = ""
        lblkodepo.Text = ""
        lblbarangpo.Text = ""
        txthargapo.Text = ""
        txtjumlahpo.Text = ""
        cmbsatuanpo.Text = ""
        cmbstatuspo.Text = ""
        lblitempo.Text = ""
        txtsubtotalpo.Text = "0"
        txtdppo.Text = "0"

        cmdsavepo.Text = "Simpan"
        cmbstatuspo.Enabled = True
        cmbsupplierpo.Enabled = True
        DateTimeKirimPO.Enabled = True
        DateTimeJatuhTempoPO.Enabled = True
        cmdsavepo.Enabled = False
        cmdeditpo.Enabled = False
        txtsupplierpo.Enabled = False
        txtsubtotalpo.Enabled = False
        txtkekuranganpo.Enabled = False
        txtdppo.Enabled = False

        MunculStatusPO()
        MunculSupplier()
        UpdateListItemPO()
        MunculSatuanPO()
        BuatListItemPO()
        BuatTabelPO()
        NomorPO()
    End Sub

    ''' <summary>
    ''' Offers exactly two payment statuses, rebuilt from scratch on each reset so entries never
    ''' duplicate.
    ''' </summary>
    Sub MunculStatusPO()
        cmbstatuspo.Items.Clear()
        cmbstatuspo.Items.Add("UNPAID")
        cmbstatuspo.Items.Add("DOWNPAYMENT")
    End Sub

    ''' <summary>
    ''' Fills the unit box from every Tb_Satuan row, clearing it first so repeated resets do not
    ''' stack entries.
    ''' </summary>
    Sub MunculSatuanPO()
        Konfig()
        cmbsatuanpo.Items.Clear()
        Cmd = New SQLiteCommand("Select * from Tb_Satuan", Conn)
        Rd = Cmd.ExecuteReader
        While Rd.Read
            cmbsatuanpo.Items.Add(Rd.Item("Satuan"))
        End While
        Rd.Close()
    End Sub

    Sub MunculSupplier()
        Konfig()
        cmbsupplierpo.Items.Clear()
        ' The leading empty entry lets the supplier box be shown with no supplier selected.
        cmbsupplierpo.Items.Add("")
        Cmd = New SQLiteCommand("Select * from Tb_Supplier", Conn)
        Rd = Cmd.ExecuteReader
        While Rd.Read
            cmbsupplierpo.Items.Add(Rd.Item("NamaSupplier"))
        End While
        Rd.Close()
    End Sub

End Class
