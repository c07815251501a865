' Handles two warehouse screens on the main form: receiving purchased goods into stock, and
' preparing a consignment-in entry. For receiving, UpdateListStokGudang or the search box lists
' purchase rows not yet marked 'INPUT STOK', and picking one fills tabelstokgudang from
' Tb_Pembelian. The user types pieces per unit, and the CellValueChanged handler derives the piece
' totals. Saving then updates Tb_Pembelian, inserts Tb_MutasiItem rows under the id from
' NomorTransaksi, and raises StokItem in Tb_ListItem. Queries share the form-level Cmd, Rd and
' Conn, with Konfig called before them. KondisiAwalKonsinyasi resets the consignment tab and
' reloads its supplier combo, item list, grid and both numbers.
Imports System.Data.SQLite
Partial Public Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    '----------- Stok Item Masuk Gudang-----------------------

    Public Sub BuatTabelStokGudang()
        ' Columns are cleared first so repeated calls don't stack duplicates. The column names are
        ' used by name in the edit handler, while the save handler reads cells by position 0 to 9,
        ' so this add order must not change.
        tabelstokgudang.Columns.Clear()
        tabelstokgudang.Columns.Add("Tanggal", "Tanggal")
        tabelstokgudang.Columns.Add("NoInvoice", "Invoice")
        tabelstokgudang.Columns.Add("KodeItem", "Kode")
        tabelstokgudang.Columns.Add("NamaItem", "Nama Item")
        tabelstokgudang.Columns.Add("TotalHarga", "Total Harga")
        tabelstokgudang.Columns.Add("Jumlah", "Jumlah")
        tabelstokgudang.Columns.Add("Satuan", "Satuan")
        tabelstokgudang.Columns.Add("JumlahPcs", "Satuan per Pcs")
        tabelstokgudang.Columns.Add("SubTotalPcs", "SubTotal per Pcs")
        tabelstokgudang.Columns.Add("HargaBeliPcs", "HargaBeli per Pcs")


        ' Widths are set by index, so they depend on the add order above.
        tabelstokgudang.Columns(0).Width = 100 ' Kolom "Tanggal"
        tabelstokgudang.Columns(1).Width = 100  ' Kolom "Invoice"
        tabelstokgudang.Columns(2).Width = 120  ' Kolom "Kode"
        tabelstokgudang.Columns(3).Width = 180 ' Kolom "Nama Item"
        tabelstokgudang.Columns(4).Width = 100 ' Kolom "Total Harga"
        tabelstokgudang.Columns(5).Width = 90 ' Kolom "Jumlah"
        tabelstokgudang.Columns(6).Width = 90 ' Kolom "Satuan"
        tabelstokgudang.Columns(7).Width = 90 ' Kolom "Satuan per Pcs"
        tabelstokgudang.Columns(8).Width = 90 ' Kolom "SubTotal per Pcs"
        tabelstokgudang.Columns(9).Width = 100 ' Kolom "HargaBeli per Pcs"

        tabelstokgudang.Columns("TotalHarga").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        tabelstokgudang.Columns("Jumlah").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelstokgudang.Columns("Satuan").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelstokgudang.Columns("JumlahPcs").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelstokgudang.Columns("SubTotalPcs").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelstokgudang.Columns("HargaBeliPcs").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        ' Membuat kolom-kolom read-only
        For Each column As DataGridViewColumn In tabelstokgudang.Columns
            ' JumlahPcs is the only editable column. Typing pieces per unit there drives the
            ' CellValueChanged handler, which fills SubTotalPcs and HargaBeliPcs.
            If column.Name <> "JumlahPcs" Then
                column.ReadOnly = True
            End If
        Next

    End Sub

    Public Sub UpdateListStokGudang()

        Call Konfig()

        ' Only rows whose Status isn't 'INPUT STOK' are listed. The save handler sets that status,
        ' so saved rows drop out on the next refresh. There is one list entry per Tb_Pembelian
        ' row, so a PO with several items appears several times.
        Cmd = New SQLiteCommand("Select NoPO, NamaItem, Tanggal from Tb_Pembelian WHERE Status NOT IN ('INPUT STOK')", Conn)
        Rd = Cmd.ExecuteReader
        ' Sub-items are added in the order NoPO, NamaItem, Tanggal, and the selection handler
        ' reads them by index 0, 1 and 2.
        lvlistpostok.Items.Clear()

        Do While Rd.Read
            Dim list As New ListViewItem(Rd.Item("NoPO").ToString)
            list.SubItems.Add(Rd.Item("NamaItem").ToString)
            list.SubItems.Add(Rd.Item("Tanggal").ToString)

            lvlistpostok.Items.Add(list)
        Loop
        Rd.Close()
    End Sub

    Public Sub NomorTransaksi()
        Call Konfig()

        ' Fetches the row(s) holding the largest IdTransaksi. Ids written by this form are T plus
        ' five zero-padded digits, so the largest is the latest.
        Cmd = New SQLiteCommand("Select * from Tb_MutasiItem where IdTransaksi In (Select max (IdTransaksi) from Tb_MutasiItem)", Conn)
        Rd = Cmd.ExecuteReader
        ' HasRows below reports whether the query returned anything, whether or not this Read
        ' succeeded.
        Rd.Read()

        Dim urutan As String
        Dim hitung As Long

        If Not Rd.HasRows Then
            urutan = "T" + "00001"
        Else
            ' Column index 9 is the tenth column, the same slot @idtransaksi fills in the save
            ' handler's insert. For example, "T00041" gives "00041", converted implicitly to 41,
            ' plus 1 is 42. Padding gives "0000042", and the right five characters make "T00042".
            ' After 99999 the sum is 100000, and its right five digits are "00000".
            hitung = Microsoft.VisualBasic.Right(Rd.GetString(9), 5) + 1
            urutan = "T" + Microsoft.VisualBasic.Right("00000" & hitung, 5)
        End If

        txtidtransaksistok.Text = urutan
        Rd.Close()
    End Sub


    Private Sub Lvlistpostok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvlistpostok.SelectedIndexChanged
        If lvlistpostok.SelectedItems.Count > 0 Then

            Call Konfig()
            ' SubItems(1) is the item name. Supplier and Jenis come from the first Tb_ListItem row
            ' with that name; if none matches, the labels keep their previous text.
            Dim selectitem As String = lvlistpostok.SelectedItems(0).SubItems(1).Text

            Using Cmd = New SQLiteCommand("SELECT * FROM Tb_ListItem WHERE NamaItem = @namaitem", Conn)
                Cmd.Parameters.AddWithValue("@namaitem", selectitem)
                Using Rd = Cmd.ExecuteReader()
                    If Rd.Read Then
                        lblsupplierstok.Text = Rd.Item("Supplier").ToString
                        lbljenisstok.Text = Rd.Item("Jenis").ToString
                    End If
                End Using
            End Using

            ' Mendapatkan item yang dipilih dari ListView
            Dim selectedItem As ListViewItem = lvlistpostok.SelectedItems(0)

            ' Checks that the PO from the list still exists before the grid is rebuilt. When it
            ' doesn't, the grid is left as it was and the message below is shown.
            Using Cmd = New SQLiteCommand("SELECT NoPO FROM Tb_Pembelian WHERE NoPO = @NoPO", Conn)
                Cmd.Parameters.AddWithValue("@NoPO", selectedItem.SubItems(0).Text)

                Using Rd = Cmd.ExecuteReader()

                    If Rd.Read Then

                        lblnopostok.Text = Rd.Item("NoPO").ToString

                        ' Kosongkan tabel terlebih dahulu
                        tabelstokgudang.Rows.Clear()

                        ' Runs while the outer reader is still open on the same connection. The
                        ' date is matched against the list's Tanggal text, so it must equal the
                        ' stored text exactly. Values go in column order: SubTotal lands in
                        ' TotalHarga, and the last three cells start empty.
                        Using cmdd = New SQLiteCommand("SELECT * FROM Tb_Pembelian WHERE NoPO = @NoPO AND NamaItem = @namaitem AND Tanggal = @tanggal", Conn)
                            cmdd.Parameters.AddWithValue("@NoPO", Rd("NoPO"))
                            cmdd.Parameters.AddWithValue("@namaitem", lvlistpostok.SelectedItems(0).SubItems(1).Text)
                            cmdd.Parameters.AddWithValue("@tanggal", lvlistpostok.SelectedItems(0).SubItems(2).Text)
                            Using rdd = cmdd.ExecuteReader()
                                While rdd.Read
                                    ' Tambahkan baris ke tabel DataGridView
                                    ' JumlahPcs is Nothing, not "": Mono raises CellValueChanged
                                    ' for each value Rows.Add sets, and "" fails the number check.
                                    tabelstokgudang.Rows.Add(rdd.Item("Tanggal").ToString, rdd.Item("NoInvoice").ToString, rdd.Item("KodeItem").ToString, rdd.Item("NamaItem").ToString, rdd.Item("SubTotal").ToString, rdd.Item("Jumlah").ToString, rdd.Item("Satuan").ToString, Nothing, "", "")
                                End While
                            End Using
                        End Using


                    Else
                        ' Reached only when the selected PO number has no row in Tb_Pembelian.
                        MessageBox.Show("Data belum di pilih!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If

                End Using
            End Using
            Rd.Close()
        End If
    End Sub


    Private Sub Tabelstokgudang_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles tabelstokgudang.CellValueChanged
        ' Memeriksa apakah perubahan terjadi pada sel "JumlahPcs". An empty cell, as a row starts
        ' and as a refused entry puts it back, has nothing to compute.
        If e.ColumnIndex = tabelstokgudang.Columns("JumlahPcs").Index AndAlso e.RowIndex >= 0 AndAlso tabelstokgudang.Rows(e.RowIndex).Cells("JumlahPcs").Value IsNot Nothing Then
            ' Mendapatkan nilai baru dari sel "JumlahPcs"
            Dim newValue As Integer
            ' TryParse accepts whole numbers only, so "2.5" or "abc" goes to the error branch.
            ' Zero and negative whole numbers pass.
            If Integer.TryParse(tabelstokgudang.Rows(e.RowIndex).Cells("JumlahPcs").Value.ToString(), newValue) Then
                ' Mendapatkan nilai jumlah dan harga dari baris tersebut
                Dim jumlah As Integer = CInt(tabelstokgudang.Rows(e.RowIndex).Cells("Jumlah").Value)
                ' CInt converts the text the selection handler placed in the row. Text that isn't
                ' numeric throws here rather than reaching the message box.
                Dim hargaSatuan As Integer = CInt(tabelstokgudang.Rows(e.RowIndex).Cells("TotalHarga").Value)

                ' Menghitung nilai baru berdasarkan nilai baru yang diinput
                Dim nilaiBaru As Integer = jumlah * newValue
                ' Integer / Integer in VB produces a Double, which is rounded back to Integer.
                ' With TotalHarga 100000, Jumlah 2 and 12 pieces per unit, nilaiBaru is 24 and the
                ' per-piece cost is 100000 / 24 = 4166.67, stored as 4167. A total piece count of
                ' 0 leaves the per-piece cost at 0.
                Dim harga As Integer = If(nilaiBaru = 0, 0, hargaSatuan / nilaiBaru)

                ' Memperbarui nilai pada sel "SubTotalPcs" dan "HargaBeliPcs"
                tabelstokgudang.Rows(e.RowIndex).Cells("SubTotalPcs").Value = nilaiBaru
                tabelstokgudang.Rows(e.RowIndex).Cells("HargaBeliPcs").Value = harga
            Else
                ' Menampilkan pesan jika input bukan angka
                MessageBox.Show("Nilai yang diinput harus angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Writing this cell raises this handler again. If the restored value is Nothing
                ' the guard above stops it; otherwise the value is parsed again.
                tabelstokgudang.Rows(e.RowIndex).Cells("JumlahPcs").Value = nilaiSebelumEdit
            End If
        End If
    End Sub

    Private Sub Txtcaripostok_TextChanged(sender As Object, e As EventArgs) Handles txtcaripostok.TextChanged
        Call Konfig()

        ' Same filter as UpdateListStokGudang plus a substring match on NoPO. An empty box matches
        ' every pending row, giving the same list.
        Cmd = New SQLiteCommand("Select * from Tb_Pembelian where NoPO Like @cari and Status NOT IN ('INPUT STOK')", Conn)
        Cmd.Parameters.AddWithValue("@cari", "%" & txtcaripostok.Text & "%")
        Rd = Cmd.ExecuteReader
        lvlistpostok.Items.Clear()

        Do While Rd.Read
            Dim list As New ListViewItem(Rd.Item("NoPO").ToString)
            list.SubItems.Add(Rd.Item("NamaItem").ToString)
            list.SubItems.Add(Rd.Item("Tanggal").ToString)

            lvlistpostok.Items.Add(list)
        Loop
        Rd.Close()
    End Sub

    Private Sub Cmdsavestokgudang_Click(sender As Object, e As EventArgs) Handles cmdsavestokgudang.Click

        ' lblnopostok is filled only when a PO is selected in the list, so an empty label means no
        ' grid was loaded from a PO.
        If lblnopostok.Text = "" Then
            ' Tampilkan pesan kesalahan
            MessageBox.Show("Pilih No PO terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub ' Hentikan proses penyimpanan
        End If


        ' The grid is walked three times, in this order: update the purchase rows, insert mutation
        ' rows, then raise item stock. Each pass handles one row per iteration.
        For i As Integer = 0 To tabelstokgudang.Rows.Count - 1

            Call Konfig()
            ' This query only checks that the row exists; the three columns it reads are not used.
            Cmd = New SQLiteCommand("SELECT JumlahPcs, TotalPcs, HargaBeli FROM Tb_Pembelian WHERE NoPO = @nopo AND Tanggal = @tanggal AND NoInvoice = @invoice AND KodeItem = @kode ", Conn)
            Cmd.Parameters.AddWithValue("@nopo", lblnopostok.Text)
            Cmd.Parameters.AddWithValue("@tanggal", tabelstokgudang.Rows(i).Cells(0).Value)
            Cmd.Parameters.AddWithValue("@invoice", tabelstokgudang.Rows(i).Cells(1).Value)
            Cmd.Parameters.AddWithValue("@kode", tabelstokgudang.Rows(i).Cells(2).Value)
            Rd = Cmd.ExecuteReader

            If Rd.HasRows Then
                Rd.Read()

                Dim str As String

                ' Setting Status to 'INPUT STOK' is what removes these rows from the pending PO
                ' list.
                str = "UPDATE Tb_Pembelian SET
                                      JumlahPcs = @jumlahpcs,
                                      TotalPcs = @totalpcs,
                                      HargaBeli = @hargabeli,
                                      Status = @status WHERE NoPO = @nopo AND Tanggal = @tanggal AND NoInvoice = @invoice AND KodeItem = @kode"


                Dim cmdUpdate As New SQLiteCommand(str, Conn)

                cmdUpdate.Parameters.AddWithValue("@nopo", lblnopostok.Text)
                cmdUpdate.Parameters.AddWithValue("@tanggal", tabelstokgudang.Rows(i).Cells(0).Value)
                cmdUpdate.Parameters.AddWithValue("@invoice", tabelstokgudang.Rows(i).Cells(1).Value)
                cmdUpdate.Parameters.AddWithValue("@kode", tabelstokgudang.Rows(i).Cells(2).Value)

                ' Cells 7, 8 and 9 are JumlahPcs, SubTotalPcs and HargaBeliPcs. TotalPcs stores
                ' the derived piece count and HargaBeli stores the per-piece cost.
                cmdUpdate.Parameters.AddWithValue("@jumlahpcs", tabelstokgudang.Rows(i).Cells(7).Value)
                cmdUpdate.Parameters.AddWithValue("@totalpcs", tabelstokgudang.Rows(i).Cells(8).Value)
                cmdUpdate.Parameters.AddWithValue("@hargabeli", tabelstokgudang.Rows(i).Cells(9).Value)
                cmdUpdate.Parameters.AddWithValue("@status", "INPUT STOK")

                cmdUpdate.ExecuteNonQuery()
            End If
            Rd.Close()
        Next

        For i As Integer = 0 To tabelstokgudang.Rows.Count - 1
            Dim Str As String

            ' Values are matched to Tb_MutasiItem by column position, with idtransaksi tenth,
            ' which is where NomorTransaksi reads the last id.
            Str = "Insert into Tb_MutasiItem values (@tanggal, @kodeitem, @namaitem, @supplier, @jenis, @satuan, @stokawal, @stokmasuk, @stokkeluar, @idtransaksi)"

            Cmd = New SQLiteCommand(Str, Conn)
            ' The mutation date comes from STLabel10's text, not from the grid's Tanggal cell.
            Cmd.Parameters.AddWithValue("@tanggal", STLabel10.Text)
            Cmd.Parameters.AddWithValue("@kodeitem", tabelstokgudang.Rows(i).Cells(2).Value)
            Cmd.Parameters.AddWithValue("@namaitem", tabelstokgudang.Rows(i).Cells(3).Value)
            Cmd.Parameters.AddWithValue("@supplier", lblsupplierstok.Text)
            Cmd.Parameters.AddWithValue("@jenis", lbljenisstok.Text)
            Cmd.Parameters.AddWithValue("@satuan", "Pcs")
            Cmd.Parameters.AddWithValue("@stokawal", "0")
            ' Incoming stock is the piece count SubTotalPcs with unit fixed to "Pcs". Every row of
            ' this save shares the one id in txtidtransaksistok.
            Cmd.Parameters.AddWithValue("@stokmasuk", tabelstokgudang.Rows(i).Cells(8).Value)
            Cmd.Parameters.AddWithValue("@stokkeluar", "0")
            Cmd.Parameters.AddWithValue("@idtransaksi", txtidtransaksistok.Text)
            Cmd.ExecuteNonQuery()
        Next

        For i As Integer = 0 To tabelstokgudang.Rows.Count - 1
            Call Konfig()
            ' Reads the current StokItem, then writes back the sum.
            Cmd = New SQLiteCommand("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = @kode ", Conn)
            Cmd.Parameters.AddWithValue("@kode", tabelstokgudang.Rows(i).Cells(2).Value)
            Rd = Cmd.ExecuteReader

            If Rd.HasRows Then
                Rd.Read()

                Dim str As String

                str = "UPDATE Tb_ListItem SET
                                      StokItem = @stokitem WHERE KodeItem = @kode"


                Dim cmdStok As New SQLiteCommand(str, Conn)

                ' Val turns an empty SubTotalPcs into 0, so a row without pieces adds nothing. For
                ' example, StokItem 50 plus SubTotalPcs 24 stores 74.
                cmdStok.Parameters.AddWithValue("@stokitem", Rd.Item("StokItem") + CInt(Val(tabelstokgudang.Rows(i).Cells(8).Value)))
                cmdStok.Parameters.AddWithValue("@kode", tabelstokgudang.Rows(i).Cells(2).Value)

                cmdStok.ExecuteNonQuery()
            End If
            Rd.Close()
        Next

        MessageBox.Show("Transaksi telah berhasil disimpan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Call KondisiAwalStokGudang()
    End Sub

    Private Sub Cmdcancelstokgudang_Click(sender As Object, e As EventArgs) Handles cmdcancelstokgudang.Click
        Call KondisiAwalStokGudang()
    End Sub

    ' Konsinyasi Masuk
    Private Sub ToolStripKonsinyasi_Click(sender As Object, e As EventArgs) Handles ToolStripKonsinyasi.Click

        ' Exactly one of the seven panels is left visible. Both the consignment-in and
        ' consignment-return tabs are then reset.
        PanelDataItem.Visible = False
        PanelPembelian.Visible = False
        PanelKonsinyasi.Visible = True
        PanelPenjualan.Visible = False
        PanelStockOpname.Visible = False
        PanelLaporan.Visible = False
        PanelPengaturan.Visible = False

        Call KondisiAwalKonsinyasi()
        Call KondisiAwalReturKonsinyasi()
    End Sub
    ''' <summary>
    ''' Entering the tab resets it, so any unsaved input on it is cleared.
    ''' </summary>
    Private Sub TabPageKonsinyasiMasuk_Enter(sender As Object, e As EventArgs) Handles TabPageKonsinyasiMasuk.Enter
        Call KondisiAwalKonsinyasi()
    End Sub

    ''' <summary>
    ''' Clears every input and label before the lists and numbers are rebuilt below.
    ''' </summary>
    Public Sub KondisiAwalKonsinyasi()
        DateTimeKonsinyasiMasuk.Value = Today
        txtcarikonsinyasi.Text = ""
        lblnokm.Text = ""
        txtsupplierkonsinyasi.Text = ""
        lblrupiahkonsinyasi.Text = ""
        lblkodekonsinyasi.Text = ""
        lblbarangkonsinyasi.Text = ""
        txthargakonsinyasi.Text = ""
        txtjumlahkonsinyasi.Text = ""
        lbljeniskonsinyasi.Text = ""
        lblidtransaksikonsinyasi.Text = ""
        cmbsatuankonsinyasi.Text = ""
        lblitemkonsinyasi.Text = ""


        cmbsupplierkonsinyasi.Enabled = True
        DateTimeKonsinyasiMasuk.Enabled = True
        ' The supplier textbox is filled only from the item list selection, not typed.
        txtsupplierkonsinyasi.Enabled = False

        ' Saving starts disabled on every reset.
        cmdsavekonsinyasi.Enabled = False

        ' The supplier combo is refilled before UpdateListItemKonsinyasi, which filters by the
        ' combo's current text.
        Call MunculSupplierKonsinyasi()
        Call UpdateListItemKonsinyasi()
        Call MunculSatuanKonsinyasi()
        Call BuatListItemKonsinyasi()
        Call BuatTabelKonsinyasi()
        Call NomorKonsinyasi()
        Call NomorTransaksiKonsinyasi()
    End Sub

    Public Sub MunculSatuanKonsinyasi()
        Call Konfig()
        ' Cleared first so repeated resets don't duplicate units.
        cmbsatuankonsinyasi.Items.Clear()
        Cmd = New SQLiteCommand("Select * from Tb_Satuan", Conn)
        Rd = Cmd.ExecuteReader
        Do While Rd.Read
            cmbsatuankonsinyasi.Items.Add(Rd.Item("Satuan"))
        Loop
        Rd.Close()

    End Sub

    Public Sub MunculSupplierKonsinyasi()
        Call Konfig()
        cmbsupplierkonsinyasi.Items.Clear()
        ' The blank first entry lets no supplier be chosen. With a blank supplier, the item query
        ' matches only items whose Supplier equals an empty string.
        cmbsupplierkonsinyasi.Items.Add("")
        Cmd = New SQLiteCommand("Select * from Tb_Supplier", Conn)
        Rd = Cmd.ExecuteReader
        Do While Rd.Read
            cmbsupplierkonsinyasi.Items.Add(Rd.Item("NamaSupplier"))
        Loop
        Rd.Close()

    End Sub

    Public Sub NomorTransaksiKonsinyasi()
        Call Konfig()

        ' Same numbering as NomorTransaksi, but shown in the consignment label. Both read the same
        ' table, so they give the same next id until a mutation row is saved.
        Cmd = New SQLiteCommand("Select * from Tb_MutasiItem where IdTransaksi In (Select max (IdTransaksi) from Tb_MutasiItem)", Conn)
        Rd = Cmd.ExecuteReader
        Rd.Read()

        Dim urutan As String
        Dim hitung As Long

        If Not Rd.HasRows Then
            urutan = "T" + "00001"
        Else
            hitung = Microsoft.VisualBasic.Right(Rd.GetString(9), 5) + 1
            urutan = "T" + Microsoft.VisualBasic.Right("00000" & hitung, 5)
        End If

        lblidtransaksikonsinyasi.Text = urutan
        Rd.Close()
    End Sub

    Public Sub BuatListItemKonsinyasi()
        ' Column order matches the sub-items added by the three list-filling methods: code, name,
        ' type, supplier.
        lvitemkonsinyasi.Columns.Clear()
        lvitemkonsinyasi.Columns.Add("Kode", 70, HorizontalAlignment.Left)
        lvitemkonsinyasi.Columns.Add("Nama Item", 100, HorizontalAlignment.Left)
        lvitemkonsinyasi.Columns.Add("Jenis", 100, HorizontalAlignment.Left)
        lvitemkonsinyasi.Columns.Add("Supplier", 100, HorizontalAlignment.Left)
    End Sub

    Public Sub UpdateListItemKonsinyasi()
        Call Konfig()

        ' KategoriItem NOT IN ('Pembelian') drops purchase items. Under SQL rules it also drops
        ' rows whose KategoriItem is NULL, since the comparison yields NULL.
        Cmd = New SQLiteCommand("Select * from Tb_ListItem where Supplier = @supplier AND KategoriItem NOT IN ('Pembelian')", Conn)
        Cmd.Parameters.AddWithValue("@supplier", cmbsupplierkonsinyasi.Text)
        Rd = Cmd.ExecuteReader
        lvitemkonsinyasi.Items.Clear()

        Do While Rd.Read
            Dim list As New ListViewItem(Rd.Item("KodeItem").ToString)
            list.SubItems.Add(Rd.Item("NamaItem").ToString)
            list.SubItems.Add(Rd.Item("Jenis").ToString)
            list.SubItems.Add(Rd.Item("Supplier").ToString)

            lvitemkonsinyasi.Items.Add(list)
        Loop
        Rd.Close()
    End Sub

    Public Sub BuatTabelKonsinyasi()
        tabelitemkonsinyasi.Columns.Clear()
        tabelitemkonsinyasi.Columns.Add("KodeItem", "Kode")
        tabelitemkonsinyasi.Columns.Add("NamaItem", "Nama Item")
        tabelitemkonsinyasi.Columns.Add("Supplier", "Supplier")
        tabelitemkonsinyasi.Columns.Add("Jenis", "Jenis")
        tabelitemkonsinyasi.Columns.Add("Harga", "Harga")
        tabelitemkonsinyasi.Columns.Add("Jumlah", "Jumlah")
        tabelitemkonsinyasi.Columns.Add("Satuan", "Satuan")
        tabelitemkonsinyasi.Columns.Add("SubTotal", "Sub Total")

        tabelitemkonsinyasi.Columns(0).Width = 100 ' Kolom "Kode"
        tabelitemkonsinyasi.Columns(1).Width = 150  ' Kolom "Nama Item"
        tabelitemkonsinyasi.Columns(2).Width = 150  ' Kolom "Supplier"
        tabelitemkonsinyasi.Columns(3).Width = 150 ' Kolom "Jenis"
        tabelitemkonsinyasi.Columns(4).Width = 100 ' Kolom "Harga"
        tabelitemkonsinyasi.Columns(5).Width = 100 ' Kolom "Jumlah"
        tabelitemkonsinyasi.Columns(6).Width = 80 ' Kolom "Satuan"
        tabelitemkonsinyasi.Columns(7).Width = 150 ' Kolom "Sub Total"

        tabelitemkonsinyasi.Columns("Harga").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        tabelitemkonsinyasi.Columns("Jumlah").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelitemkonsinyasi.Columns("Satuan").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelitemkonsinyasi.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        ' Membuat kolom-kolom read-only
        For Each column As DataGridViewColumn In tabelitemkonsinyasi.Columns
            ' Only Harga and Jumlah stay editable; SubTotal and the item details are read-only.
            If column.Name <> "Harga" AndAlso column.Name <> "Jumlah" Then
                column.ReadOnly = True
            End If
        Next
    End Sub

    ' Under Mono a DropDownList combo raises only SelectedIndexChanged when an item is picked.
    Private Sub Cmbsupplierkonsinyasi_TextChanged(sender As Object, e As EventArgs) Handles cmbsupplierkonsinyasi.TextChanged, cmbsupplierkonsinyasi.SelectedIndexChanged
        ' Both events can fire for one pick, so the list may reload twice. Clearing before each
        ' fill keeps the result the same.
        Call Konfig()

        Cmd = New SQLiteCommand("Select * from Tb_ListItem where Supplier = @supplier AND KategoriItem NOT IN ('Pembelian')", Conn)
        Cmd.Parameters.AddWithValue("@supplier", cmbsupplierkonsinyasi.Text)
        Rd = Cmd.ExecuteReader
        lvitemkonsinyasi.Items.Clear()

        Do While Rd.Read
            Dim list As New ListViewItem(Rd.Item("KodeItem").ToString)
            list.SubItems.Add(Rd.Item("NamaItem").ToString)
            list.SubItems.Add(Rd.Item("Jenis").ToString)
            list.SubItems.Add(Rd.Item("Supplier").ToString)

            lvitemkonsinyasi.Items.Add(list)
        Loop
        Rd.Close()
    End Sub

    Public Sub NomorKonsinyasi()
        Call Konfig()
        ' NoKM is "KM", then yyMM, then a four-digit counter. Text comparison finds the latest
        ' within one century.
        Cmd = New SQLiteCommand("Select * from Tb_KonsinyasiMasuk where NoKM In (Select max (NoKM) from Tb_KonsinyasiMasuk)", Conn)
        Rd = Cmd.ExecuteReader
        Rd.Read()

        Dim urutan As String
        Dim hitung As Long

        If Not Rd.HasRows Then
            ' With no consignment rows, the counter starts at 0001 under the current yyMM.
            urutan = "KM" + Format(Now, "yyMM") + "0001"
        Else
            ' The right eight characters are yyMM plus the counter, read as one number. Adding 1
            ' and keeping the right four digits yields the old counter plus one, so counter 0007
            ' becomes 0008 under the current yyMM. The counter does not restart with a new month,
            ' and 9999 becomes 0000.
            hitung = Microsoft.VisualBasic.Right(Rd.GetString(0), 8) + 1
            urutan = "KM" + Format(Now, "yyMM") + Microsoft.VisualBasic.Right("0000" & hitung, 4)
        End If

        lblnokm.Text = urutan
        Rd.Close()
    End Sub

    Private Sub Txtcarikonsinyasi_TextChanged(sender As Object, e As EventArgs) Handles txtcarikonsinyasi.TextChanged
        Call Konfig()

        ' Matches a name fragment within the chosen supplier, using the same category filter as
        ' the other item lists.
        Cmd = New SQLiteCommand("Select * from Tb_ListItem where NamaItem Like @cari AND Supplier = @supplier AND KategoriItem NOT IN ('Pembelian')", Conn)
        Cmd.Parameters.AddWithValue("@cari", "%" & txtcarikonsinyasi.Text & "%")
        Cmd.Parameters.AddWithValue("@supplier", cmbsupplierkonsinyasi.Text)
        Rd = Cmd.ExecuteReader
        lvitemkonsinyasi.Items.Clear()

        Do While Rd.Read
            Dim list As New ListViewItem(Rd.Item("KodeItem").ToString)
            list.SubItems.Add(Rd.Item("NamaItem").ToString)
            list.SubItems.Add(Rd.Item("Jenis").ToString)
            list.SubItems.Add(Rd.Item("Supplier").ToString)

            lvitemkonsinyasi.Items.Add(list)
        Loop
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Copies code, name, type and supplier by sub-item index, in the order the item lists add
    ''' them.
    ''' </summary>
    Private Sub Lvitemkonsinyasi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvitemkonsinyasi.SelectedIndexChanged
        If lvitemkonsinyasi.SelectedItems.Count > 0 Then
            Dim list As ListViewItem = lvitemkonsinyasi.SelectedItems(0)

            lblkodekonsinyasi.Text = list.SubItems(0).Text
            lblbarangkonsinyasi.Text = list.SubItems(1).Text
            lbljeniskonsinyasi.Text = list.SubItems(2).Text
            txtsupplierkonsinyasi.Text = list.SubItems(3).Text
        End If
    End Sub

End Class
