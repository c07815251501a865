' Stock opname (physical stock count) screens: items picked from a list or scanned by barcode
' become rows in the tabelinputso grid. Editing a row's StokFisik recomputes its Selisih and
' TotalSelisih, and the save button writes every row to Tb_StockOpname under the number in
' txtnoso. A second part lists counts that are not yet marked SINKRON and still hold a nonzero
' difference, then shows either the positive or the negative rows of the chosen count in
' tabelsinkronso. Most queries share the form-wide Cmd and Rd members, with Konfig called first.
' BuatTabelInputSO must run before any rows are added, because later code reads cells by the names
' and positions it creates.
Imports System.Data.SQLite

Partial Public Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the nine input columns. Several places rely on this order: Rows.Add in the barcode
    ''' and list handlers, and the Cells(0) to Cells(8) reads used when saving. A new column has to
    ''' be added in all of those places together.
    ''' </summary>
    Public Sub BuatTabelInputSO()
        ' Menghapus semua kolom
        tabelinputso.Columns.Clear()

        ' Menambah kolom dengan menggunakan metode Add()
        tabelinputso.Columns.Add("KodeItem", "Kode")
        tabelinputso.Columns.Add("NamaItem", "Nama Item")
        tabelinputso.Columns.Add("Supplier", "Supplier")
        tabelinputso.Columns.Add("Jenis", "Jenis")
        tabelinputso.Columns.Add("StokItem", "Stok Item")
        tabelinputso.Columns.Add("StokFisik", "Stok Fisik")
        tabelinputso.Columns.Add("Selisih", "Selisih")
        tabelinputso.Columns.Add("HargaPokok", "Harga Pokok")
        tabelinputso.Columns.Add("TotalSelisih", "Total Selisih")

        ' Mengatur lebar kolom
        tabelinputso.Columns(0).Width = 100
        tabelinputso.Columns(1).Width = 150
        tabelinputso.Columns(2).Width = 100
        tabelinputso.Columns(3).Width = 100
        tabelinputso.Columns(4).Width = 100
        tabelinputso.Columns(5).Width = 100
        tabelinputso.Columns(6).Width = 100
        tabelinputso.Columns(7).Width = 100
        tabelinputso.Columns(8).Width = 100

        ' Menyembunyikan kolom
        tabelinputso.Columns("Supplier").Visible = False
        ' Supplier and Jenis stay hidden but still hold values, and SimpanBarisSO writes those
        ' values to the database.
        tabelinputso.Columns("Jenis").Visible = False

        ' Mengatur format untuk kolom angka
        tabelinputso.Columns("StokItem").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelinputso.Columns("StokFisik").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelinputso.Columns("Selisih").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelinputso.Columns("HargaPokok").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        tabelinputso.Columns("TotalSelisih").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        ' Menonaktifkan pengeditan pada kolom
        For Each column As DataGridViewColumn In tabelinputso.Columns
            ' Only StokFisik stays editable, because Selisih and TotalSelisih are filled in by
            ' Tabelinputso_CellValueChanged.
            If column.Name <> "StokFisik" Then
                column.ReadOnly = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills the item picker with every item whose StatusItem is not 'Tidak dijual'. The barcode
    ''' goes in the first column because Lvlistiteminputso_SelectedIndexChanged looks items up by
    ''' that text.
    ''' </summary>
    Public Sub UpdateListItemInputSO()
        Call Konfig()

        Cmd = New SQLiteCommand("Select * from Tb_ListItem where StatusItem NOT IN ('Tidak dijual')", Conn)
        Rd = Cmd.ExecuteReader
        lvlistiteminputso.Items.Clear()
        Do While Rd.Read
            Dim lvitem As New ListViewItem(Rd!Barcode.ToString())
            lvitem.SubItems.Add(Rd!NamaItem.ToString())
            lvlistiteminputso.Items.Add(lvitem)
        Loop
        Rd.Close()
    End Sub

    Private Sub Txtcariinputso_TextChanged(sender As Object, e As EventArgs) Handles txtcariinputso.TextChanged
        Call Konfig()
        Cmd = New SQLiteCommand("Select * from Tb_ListItem where NamaItem Like @cari AND StatusItem NOT IN ('Tidak dijual')", Conn)
        ' The search text is wrapped in % so that LIKE matches it anywhere in NamaItem, and the
        ' same status exclusion as the full list still applies.
        Cmd.Parameters.AddWithValue("@cari", "%" & txtcariinputso.Text & "%")
        Rd = Cmd.ExecuteReader
        lvlistiteminputso.Items.Clear()
        Do While Rd.Read
            Dim lvitem As New ListViewItem(Rd!Barcode.ToString())
            lvitem.SubItems.Add(Rd!NamaItem.ToString())
            lvlistiteminputso.Items.Add(lvitem)
        Loop
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Runs on every change to the box, so a row is added only once the text equals a stored
    ''' barcode exactly. Unlike the picker list, this lookup does not exclude items marked 'Tidak
    ''' dijual'.
    ''' </summary>
    Private Sub Txtbarcodeinputso_TextChanged(sender As Object, e As EventArgs) Handles txtbarcodeinputso.TextChanged
        Call Konfig()

        ' Using blocks dispose this command and reader here instead of going through the shared
        ' Cmd and Rd.
        Using cmdbarcode = New SQLiteCommand("SELECT * FROM Tb_ListItem WHERE Barcode = @barcode", Conn)
            cmdbarcode.Parameters.AddWithValue("@barcode", txtbarcodeinputso.Text)
            Using rdbarcode = cmdbarcode.ExecuteReader()
                If rdbarcode.HasRows Then
                    Do While rdbarcode.Read()
                        ' Values follow the column order set in BuatTabelInputSO. StokFisik starts
                        ' at "0", Selisih starts as minus StokItem and TotalSelisih as minus
                        ' StokItem × HargaPokok, until StokFisik is edited.
                        tabelinputso.Rows.Add(rdbarcode!KodeItem.ToString(), rdbarcode!NamaItem.ToString(), rdbarcode!Supplier.ToString(), rdbarcode!Jenis.ToString(), rdbarcode!StokItem.ToString(), "0", (0 - CDbl(rdbarcode!StokItem.ToString())).ToString(), rdbarcode!HargaPokok.ToString(), (0 - CDbl(rdbarcode!StokItem.ToString())) * CDbl(rdbarcode!HargaPokok.ToString()))
                    Loop
                    ' Clearing the box after a match readies it for the next scan. Scanning the
                    ' same barcode twice adds two separate rows for that item, and both are saved.
                    txtbarcodeinputso.Text = ""
                End If
            End Using
        End Using
        ' Scrolling to the last row keeps the newest row in view. It also runs when the text
        ' matched nothing.
        If tabelinputso.Rows.Count > 0 Then
            Dim RowIndex As Integer = tabelinputso.Rows.Count - 1
            tabelinputso.FirstDisplayedScrollingRowIndex = RowIndex
        End If
    End Sub

    ''' <summary>
    ''' Adds the selected item as a new grid row with the same starting values as a scanned one.
    ''' Selecting an item again adds another row for it.
    ''' </summary>
    Private Sub Lvlistiteminputso_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvlistiteminputso.SelectedIndexChanged
        If lvlistiteminputso.SelectedItems.Count > 0 Then
            Dim selectedItem As ListViewItem = lvlistiteminputso.SelectedItems(0)

            Using cmdlist = New SQLiteCommand("SELECT * FROM Tb_ListItem WHERE Barcode = @barcode", Conn)
                cmdlist.Parameters.AddWithValue("@barcode", selectedItem.SubItems(0).Text)
                Using rdlist = cmdlist.ExecuteReader()
                    Do While rdlist.Read()
                        tabelinputso.Rows.Add(rdlist!KodeItem.ToString(), rdlist!NamaItem.ToString(), rdlist!Supplier.ToString(), rdlist!Jenis.ToString(), rdlist!StokItem.ToString(), "0", (0 - CDbl(rdlist!StokItem.ToString())).ToString(), rdlist!HargaPokok.ToString(), (0 - CDbl(rdlist!StokItem.ToString())) * CDbl(rdlist!HargaPokok.ToString()))
                    Loop
                End Using
            End Using
            If tabelinputso.Rows.Count > 0 Then
                Dim RowIndex As Integer = tabelinputso.Rows.Count - 1
                tabelinputso.FirstDisplayedScrollingRowIndex = RowIndex
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the row's difference whenever StokFisik changes. Example: StokItem 10, StokFisik
    ''' typed as 7 and HargaPokok 5000 give Selisih 7 − 10 = −3 and TotalSelisih −3 × 5000 = −15000.
    ''' Writing Selisih and TotalSelisih raises this event again, but those writes fail the column
    ''' test, so the handler does not loop.
    ''' </summary>
    Private Sub Tabelinputso_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles tabelinputso.CellValueChanged
        ' Memastikan perubahan terjadi pada kolom "StokFisik"
        If e.ColumnIndex = tabelinputso.Columns("StokFisik").Index AndAlso e.RowIndex >= 0 Then
            Dim stokfisik As Integer

            ' Mencoba mengonversi nilai yang diinput ke Integer
            If Integer.TryParse(tabelinputso.Rows(e.RowIndex).Cells("StokFisik").Value.ToString(), stokfisik) Then
                ' Mendapatkan stokitem dari kolom "StokItem" pada baris yang sama
                Dim stokitem As Integer = CInt(tabelinputso.Rows(e.RowIndex).Cells("StokItem").Value)

                ' Mendapatkan harga pokok dari kolom "HargaPokok" pada baris yang sama
                Dim hpp As Integer = CInt(tabelinputso.Rows(e.RowIndex).Cells("HargaPokok").Value)

                ' Menghitung "Selisih" sebagai stokfisik - stokitem
                Dim selisih As Integer = stokfisik - stokitem
                tabelinputso.Rows(e.RowIndex).Cells("Selisih").Value = selisih

                ' Menghitung "TotalSelisih" sebagai Selisih * HargaPokok
                Dim totalSelisih As Double = CDbl(selisih) * hpp
                tabelinputso.Rows(e.RowIndex).Cells("TotalSelisih").Value = totalSelisih
            Else
                ' Tampilkan error jika nilai input bukan Integer
                MessageBox.Show("Nilai yang diinput harus angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The button caption chooses the mode. "Simpan" inserts every row as a new record, while
    ''' "Edit" updates rows already stored for txtnoso and inserts the rest. Any other caption does
    ''' nothing.
    ''' </summary>
    Private Sub Cmdsimpaninputso_Click(sender As Object, e As EventArgs) Handles cmdsimpaninputso.Click
        If cmdsimpaninputso.Text = "Simpan" Then
            Dim kon As DialogResult = MessageBox.Show("Apakah anda yakin ingin simpan hasil stock opname ?", "Konfirmasi Simpan", MessageBoxButtons.YesNo)

            If kon = DialogResult.Yes Then
                For a As Integer = 0 To tabelinputso.Rows.Count - 1
                    SimpanBarisSO(a)
                Next

                MessageBox.Show("Stock Opname telah berhasil disimpan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Runs only after every row has been written; KondisiAwalStockOpname is called
                ' last in both modes.
                Call KondisiAwalStockOpname()

            End If
        ElseIf cmdsimpaninputso.Text = "Edit" Then
            Dim kon As DialogResult = MessageBox.Show("Apakah anda yakin ingin edit hasil stock opname ?", "Konfirmasi Simpan", MessageBoxButtons.YesNo)

            If kon = DialogResult.Yes Then
                For a As Integer = 0 To tabelinputso.Rows.Count - 1
                    Call Konfig()
                    ' Each row is matched by NoSO plus KodeItem, so that pair is what identifies a
                    ' stored line of a count.
                    Cmd = New SQLiteCommand("SELECT * FROM Tb_StockOpname WHERE NoSO = @noso AND KodeItem = @kode", Conn)
                    Cmd.Parameters.AddWithValue("@noso", txtnoso.Text)
                    Cmd.Parameters.AddWithValue("@kode", tabelinputso.Rows(a).Cells(0).Value)
                    Rd = Cmd.ExecuteReader()
                    ' Rows with no stored record for this NoSO and KodeItem are inserted, so items
                    ' added while editing are saved as new records.
                    If Rd.HasRows Then
                        Rd.Read()
                        ' Only the counted figures are rewritten. StokItem, HargaPokok, the date
                        ' and the petugas keep their stored values.
                        Dim strupdate As String = "UPDATE Tb_StockOpname SET
                                                StokFisik = @stokfisik,
                                                Selisih = @selisih,
                                                TotalSelisih = @total WHERE NoSO = @noso AND KodeItem = @kode"
                        Dim Cmdupdate As New SQLiteCommand(strupdate, Conn)
                        Cmdupdate.Parameters.AddWithValue("@stokfisik", tabelinputso.Rows(a).Cells(5).Value)
                        Cmdupdate.Parameters.AddWithValue("@selisih", tabelinputso.Rows(a).Cells(6).Value)
                        Cmdupdate.Parameters.AddWithValue("@total", tabelinputso.Rows(a).Cells(8).Value)
                        Cmdupdate.Parameters.AddWithValue("@noso", txtnoso.Text)
                        Cmdupdate.Parameters.AddWithValue("@kode", tabelinputso.Rows(a).Cells(0).Value)
                        Cmdupdate.ExecuteNonQuery()
                    Else
                        SimpanBarisSO(a)
                    End If
                    ' The existence reader stays open while the update or insert runs, and it is
                    ' closed once per row afterwards.
                    Rd.Close()
                Next

                MessageBox.Show("Stock Opname telah berhasil diedit", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Call KondisiAwalStockOpname()

            End If
        End If
    End Sub

    ''' <summary>Inserts grid row a of the count as one Tb_StockOpname record marked INPUT.</summary>
    Private Sub SimpanBarisSO(a As Integer)
        ' The date is stored as zero-padded yyyy/MM/dd text, so sorting these values as text
        ' follows calendar order.
        Dim Tgl As String = DateTimeInputSO.Value.ToString("yyyy/MM/dd")
        ' The insert names no columns, so its 13 values must follow the column order of
        ' Tb_StockOpname.
        Dim strsimpan As String = "Insert into Tb_StockOpname values (@noso, @tanggal, @kodeitem, @namaitem, @supplier, @jenis, @stokitem, @stokfisik, @selisih, @hargapokok, @totalselisih, @petugas, @status)"
        Cmd = New SQLiteCommand(strsimpan, Conn)
        Cmd.Parameters.AddWithValue("@noso", txtnoso.Text)
        Cmd.Parameters.AddWithValue("@tanggal", Tgl)
        Cmd.Parameters.AddWithValue("@kodeitem", tabelinputso.Rows(a).Cells(0).Value)
        Cmd.Parameters.AddWithValue("@namaitem", tabelinputso.Rows(a).Cells(1).Value)
        Cmd.Parameters.AddWithValue("@supplier", tabelinputso.Rows(a).Cells(2).Value)
        Cmd.Parameters.AddWithValue("@jenis", tabelinputso.Rows(a).Cells(3).Value)
        Cmd.Parameters.AddWithValue("@stokitem", tabelinputso.Rows(a).Cells(4).Value)
        Cmd.Parameters.AddWithValue("@stokfisik", tabelinputso.Rows(a).Cells(5).Value)
        Cmd.Parameters.AddWithValue("@selisih", tabelinputso.Rows(a).Cells(6).Value)
        Cmd.Parameters.AddWithValue("@hargapokok", tabelinputso.Rows(a).Cells(7).Value)
        Cmd.Parameters.AddWithValue("@totalselisih", tabelinputso.Rows(a).Cells(8).Value)
        Cmd.Parameters.AddWithValue("@petugas", txtpetugasso.Text)
        ' Every new record starts with Status INPUT. UpdateSinkronSO lists only counts whose
        ' status is not SINKRON.
        Cmd.Parameters.AddWithValue("@status", "INPUT")
        Cmd.ExecuteNonQuery()
    End Sub

    Private Sub Cmddaftarso_Click(sender As Object, e As EventArgs) Handles cmddaftarso.Click
        FormDaftarSO.ShowDialog()
    End Sub

    Private Sub Cmdcancelinputso_Click(sender As Object, e As EventArgs) Handles cmdcancelinputso.Click
        Call KondisiAwalStockOpname()
    End Sub

    ''' <summary>
    ''' These two captions are the exact strings that Lvdaftarso_SelectedIndexChanged compares
    ''' cmbselisih.Text against.
    ''' </summary>
    Public Sub MunculSelisih()
        cmbselisih.Items.Clear() ' Menghapus item sebelumnya jika ada

        ' Menambahkan item ke ComboBox
        cmbselisih.Items.Add("PLUS")
        cmbselisih.Items.Add("MINUS")
    End Sub

    ''' <summary>
    ''' Creates five columns in the order that Lvdaftarso_SelectedIndexChanged passes to Rows.Add.
    ''' </summary>
    Public Sub BuatTabelSinkronSO()
        ' Menghapus semua kolom
        tabelsinkronso.Columns.Clear()

        ' Menambah kolom dengan menggunakan metode Add()
        tabelsinkronso.Columns.Add("KodeItem", "Kode")
        tabelsinkronso.Columns.Add("NamaItem", "Nama Item")
        tabelsinkronso.Columns.Add("Supplier", "Supplier")
        tabelsinkronso.Columns.Add("Jenis", "Jenis")
        tabelsinkronso.Columns.Add("Selisih", "Selisih")

        ' Mengatur lebar kolom
        tabelsinkronso.Columns(0).Width = 100
        tabelsinkronso.Columns(1).Width = 150
        tabelsinkronso.Columns(2).Width = 100
        tabelsinkronso.Columns(3).Width = 100
        tabelsinkronso.Columns(4).Width = 100

        ' Menyembunyikan kolom
        tabelsinkronso.Columns("Supplier").Visible = False
        tabelsinkronso.Columns("Jenis").Visible = False

        ' Mengatur format untuk kolom angka
        tabelsinkronso.Columns("Selisih").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub

    ''' <summary>
    ''' Derives the next transaction id from the Tb_MutasiItem row with the highest IdTransaksi. It
    ''' takes the last five characters of that row's tenth column, adds one, and zero-pads the
    ''' result behind a T. Example: "T00041" gives 41 + 1 = 42, then "0000042" is cut to "00042" and
    ''' shown as "T00042". An empty table gives "T00001".
    ''' </summary>
    Public Sub NomorTransaksiSinkronSO()
        Call Konfig()
        Cmd = New SQLiteCommand("Select * from Tb_MutasiItem where IdTransaksi In (Select max (IdTransaksi) from Tb_MutasiItem)", Conn)
        Rd = Cmd.ExecuteReader
        Rd.Read()
        Dim urutan As String
        If Not Rd.HasRows Then
            urutan = "T00001"
        Else
            Dim hitung As Long
            ' Adding 1 to the text returned by Right converts those five characters to a number,
            ' so they must be digits.
            hitung = Microsoft.VisualBasic.Strings.Right(Rd.GetString(9), 5) + 1
            urutan = "T" + Microsoft.VisualBasic.Strings.Right("00000" & hitung, 5)
        End If
        lblidtransaksisinkron.Text = urutan
        Rd.Close()
    End Sub

    Public Sub BuatListSinkronSO()
        lvdaftarso.Columns.Clear()

        ' These two columns hold the NoSO and Tanggal values that UpdateSinkronSO adds for each
        ' count.
        lvdaftarso.Columns.Add("No SO", 120, HorizontalAlignment.Center)
        lvdaftarso.Columns.Add("Tanggal", 120, HorizontalAlignment.Center)
    End Sub

    ''' <summary>
    ''' Lists each count number once with its date. A count appears if at least one of its rows is
    ''' not marked SINKRON and does not hold a Selisih of '0'.
    ''' </summary>
    Public Sub UpdateSinkronSO()
        Call Konfig()

        ' Menambahkan klausa DISTINCT untuk menghilangkan duplikasi
        Cmd = New SQLiteCommand("Select DISTINCT NoSO, Tanggal from Tb_StockOpname WHERE Status NOT IN ('SINKRON') AND Selisih NOT IN ('0') ", Conn)
        Rd = Cmd.ExecuteReader()
        lvdaftarso.Items.Clear()
        Do While Rd.Read
            Dim lvitem As New ListViewItem(Rd!NoSO.ToString())
            lvitem.SubItems.Add(Rd!Tanggal.ToString())
            lvdaftarso.Items.Add(lvitem)
        Loop
        Rd.Close()
    End Sub

    ''' <summary>
    ''' The first read only confirms that the chosen count exists. The second query then loads its
    ''' rows with Selisih above zero for PLUS, meaning physical stock above the record, or below
    ''' zero for MINUS. With nothing chosen in cmbselisih, the grid and txtnosinkron are left
    ''' unchanged.
    ''' </summary>
    Private Sub Lvdaftarso_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvdaftarso.SelectedIndexChanged
        If lvdaftarso.SelectedItems.Count > 0 Then
            Dim selectedItem As ListViewItem = lvdaftarso.SelectedItems(0)

            Using cmdso = New SQLiteCommand("Select * from Tb_StockOpname WHERE NoSO = @noso", Conn)
                cmdso.Parameters.AddWithValue("@noso", selectedItem.SubItems(0).Text)
                Using rdso = cmdso.ExecuteReader()
                    If rdso.Read Then
                        If cmbselisih.Text = "PLUS" Then
                            txtnosinkron.Text = rdso!NoSO.ToString()
                            ' Clearing first makes the grid show only the currently chosen count
                            ' rather than adding onto the previous one.
                            tabelsinkronso.Rows.Clear()
                            Using cmdduasql = New SQLiteCommand("SELECT * FROM Tb_StockOpname WHERE NoSO = @noso AND Selisih > 0 ", Conn)
                                cmdduasql.Parameters.AddWithValue("@noso", rdso!NoSO)
                                Using rdduasql = cmdduasql.ExecuteReader()
                                    Do While rdduasql.Read()
                                        tabelsinkronso.Rows.Add(rdduasql!KodeItem.ToString(), rdduasql!NamaItem.ToString(), rdduasql!Supplier.ToString(), rdduasql!Jenis.ToString(), rdduasql!Selisih.ToString())
                                    Loop
                                End Using
                            End Using
                        ElseIf cmbselisih.Text = "MINUS" Then
                            txtnosinkron.Text = rdso!NoSO.ToString()
                            tabelsinkronso.Rows.Clear()
                            Using cmdduasql = New SQLiteCommand("SELECT * FROM Tb_StockOpname WHERE NoSO = @noso AND Selisih < 0 ", Conn)
                                cmdduasql.Parameters.AddWithValue("@noso", rdso!NoSO)
                                Using rdduasql = cmdduasql.ExecuteReader()
                                    Do While rdduasql.Read()
                                        tabelsinkronso.Rows.Add(rdduasql!KodeItem.ToString(), rdduasql!NamaItem.ToString(), rdduasql!Supplier.ToString(), rdduasql!Jenis.ToString(), rdduasql!Selisih.ToString())
                                    Loop
                                End Using
                            End Using
                        End If
                    Else
                        MessageBox.Show("Data belum di pilih!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End Using
            End Using
            ' Closes the shared Rd reader, which is separate from the readers this handler opened
            ' in its Using blocks.
            Rd.Close()
        End If

    End Sub

End Class
