' Runs the goods-receiving screen, the history of saved receipts and the start of the warehouse
' stock tab, all over SQLite through the shared Conn, Cmd and Rd fields after Konfig is called.
' Receiving lists open purchase orders from Tb_PurchaseOrder and loads the chosen order's item
' rows into a grid where only the received quantity can be edited. It then recomputes each line's
' subtotal and the net total after discount and down payment as values change. Saving writes one
' Tb_Pembelian row per grid row and adds the received quantities onto the order's Diterima.
' Running totals live in labels such as lblsubtotal and lblitemreceived, which other handlers read
' back with Val.
Imports System.Data.SQLite

Partial Public Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    '---------------------------------
    'FORM PENERIMAAN BARANG
    '---------------------------------
    Public Sub BuatTabelPenerimaan()
        ' Clearing first lets the method run again without duplicating columns. The column order
        ' set here is fixed: the save and total code read cells by index (0 code, 5 price, 6
        ' received, 7 unit, 8 subtotal).
        tabelpenerimaan.Columns.Clear()
        tabelpenerimaan.Columns.Add("KodeItem", "Kode")
        tabelpenerimaan.Columns.Add("NamaItem", "Nama Item")
        tabelpenerimaan.Columns.Add("Supplier", "Supplier")
        tabelpenerimaan.Columns.Add("Jenis", "Jenis")
        tabelpenerimaan.Columns.Add("Dipesan", "Dipesan")
        tabelpenerimaan.Columns.Add("Harga", "Harga")
        tabelpenerimaan.Columns.Add("Diterima", "Diterima")
        tabelpenerimaan.Columns.Add("Satuan", "Satuan")
        tabelpenerimaan.Columns.Add("SubTotal", "Sub Total")
        ' Widths are set by index, so they follow the Add order above.
        tabelpenerimaan.Columns(0).Width = 100
        tabelpenerimaan.Columns(1).Width = 150
        tabelpenerimaan.Columns(2).Width = 150
        tabelpenerimaan.Columns(3).Width = 150
        tabelpenerimaan.Columns(4).Width = 100
        tabelpenerimaan.Columns(5).Width = 100
        tabelpenerimaan.Columns(6).Width = 100
        tabelpenerimaan.Columns(7).Width = 80
        tabelpenerimaan.Columns(8).Width = 150
        tabelpenerimaan.Columns("Harga").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        tabelpenerimaan.Columns("Dipesan").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelpenerimaan.Columns("Diterima").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelpenerimaan.Columns("Satuan").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabelpenerimaan.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        ' Only Diterima stays editable; a change to it raises CellValueChanged, which fills
        ' SubTotal for that row.
        For Each column As DataGridViewColumn In tabelpenerimaan.Columns
            If column.Name <> "Diterima" Then
                column.ReadOnly = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' DISTINCT over NoPO, Supplier and JatuhTempo folds an order's several item rows into one list
    ''' entry when those three values agree. Orders marked CANCEL or PAID are left out, so a fully
    ''' received order drops off this list.
    ''' </summary>
    Public Sub UpdateListBarang()
        Konfig()
        Cmd = New SQLiteCommand("Select DISTINCT NoPO, Supplier, JatuhTempo from Tb_PurchaseOrder WHERE Status NOT IN ('CANCEL', 'PAID')", Conn)
        Rd = Cmd.ExecuteReader
        lvlistpopenerimaan.Items.Clear()

        Do While Rd.Read
            Dim ls As New ListViewItem(Rd.Item("NoPO").ToString)
            ls.SubItems.Add(Rd.Item("Supplier").ToString)
            ls.SubItems.Add(Rd.Item("JatuhTempo").ToString)
            lvlistpopenerimaan.Items.Add(ls)
        Loop
        Rd.Close()
    End Sub

    Private Sub Txtcarisupplier_TextChanged(sender As Object, e As EventArgs) Handles txtcarisupplier.TextChanged
        Konfig()
        Cmd = New SQLiteCommand("Select * from Tb_PurchaseOrder where Supplier Like @cari and Status NOT IN ('CANCEL', 'PAID')", Conn)
        ' The search text is wrapped in % wildcards, so an empty box matches every supplier, and
        ' any part of a name matches.
        Cmd.Parameters.AddWithValue("@cari", "%" & txtcarisupplier.Text & "%")
        Rd = Cmd.ExecuteReader
        lvlistpopenerimaan.Items.Clear()

        Do While Rd.Read
            Dim ls As New ListViewItem(Rd.Item("NoPO").ToString)
            ls.SubItems.Add(Rd.Item("Supplier").ToString)
            ls.SubItems.Add(Rd.Item("JatuhTempo").ToString)
            lvlistpopenerimaan.Items.Add(ls)
        Loop
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Deselecting also raises this event; it then skips the load and only resets the summary
    ''' fields at the bottom.
    ''' </summary>
    Private Sub Lvlistpopenerimaan_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvlistpopenerimaan.SelectedIndexChanged
        If lvlistpopenerimaan.SelectedItems.Count > 0 Then
            Dim selectedItem As ListViewItem = lvlistpopenerimaan.SelectedItems(0)

            ' Grouping by NoPO gives one row whose TotalDiterima is the sum already received
            ' across all of the order's items.
            Using cmdPO As New SqliteCommand("SELECT NoPO, SUM(Diterima) AS TotalDiterima FROM Tb_PurchaseOrder WHERE NoPO = @NoPO GROUP BY NoPO", Conn)
                cmdPO.Parameters.AddWithValue("@NoPO", selectedItem.SubItems(0).Text)

                Using rdPO As SqliteDataReader = cmdPO.ExecuteReader()
                    If rdPO.Read() Then
                        lblnoporeceived.Text = rdPO.Item("NoPO").ToString()
                        lblbarangditerima.Text = rdPO.Item("TotalDiterima").ToString()

                        tabelpenerimaan.Rows.Clear()

                        Using cmdList As New SqliteCommand("SELECT * FROM Tb_PurchaseOrder WHERE NoPO = @NoPO", Conn)
                            ' The order number is taken from the first reader, which stays open
                            ' while the item rows are read.
                            cmdList.Parameters.AddWithValue("@NoPO", rdPO.Item("NoPO"))

                            Using rdList As SqliteDataReader = cmdList.ExecuteReader()
                                While rdList.Read()
                                    ' Dipesan comes from the PO's Jumlah. Diterima and SubTotal
                                    ' start empty for the user to fill in. Diterima is Nothing, not
                                    ' "": Mono raises CellValueChanged for each value Rows.Add sets.
                                    tabelpenerimaan.Rows.Add(
                                    rdList.Item("KodeItem").ToString(),
                                    rdList.Item("NamaItem").ToString(),
                                    rdList.Item("Supplier").ToString(),
                                    rdList.Item("Jenis").ToString(),
                                    rdList.Item("Jumlah").ToString(),
                                    rdList.Item("Harga").ToString(),
                                    Nothing,
                                    rdList.Item("Satuan").ToString(),
                                    ""
                                )
                                End While
                            End Using
                        End Using
                    Else
                        MessageBox.Show("Data belum di pilih!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End Using
            End Using
            Rd.Close()
        End If

        ' Runs after every selection change. Setting the discount and down-payment boxes raises
        ' their TextChanged handlers when the text actually changes, and clearing the checkbox
        ' raises its handler if it was ticked.
        lblitemreceived.Text = ""
        txtdiskonreceived.Text = "0"
        lbldiskon.Text = "0"
        lblpersen.Text = "0"
        lbluangmuka.Text = "0"
        lblsubtotal.Text = "0"
        Lblrupiahreceived.Text = "0"
        txtdpreceived.Text = "0"
        cbuangmuka.Checked = False
    End Sub

    Private Sub Tabelpenerimaan_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles tabelpenerimaan.CellValueChanged
        ' A negative RowIndex means a header cell, which has no values to compute. Nor has an
        ' empty cell, as a row starts and as a refused entry puts it back.
        If e.ColumnIndex = tabelpenerimaan.Columns("Diterima").Index AndAlso Not e.RowIndex < 0 AndAlso tabelpenerimaan.Rows(e.RowIndex).Cells("Diterima").Value IsNot Nothing Then
            Dim diterima As Integer
            ' An empty or non-integer entry shows an error and puts back the cell's earlier value.
            If Integer.TryParse(tabelpenerimaan.Rows(e.RowIndex).Cells("Diterima").Value.ToString(), diterima) Then
                ' The price times quantity is computed as Long, so it may exceed 2,147,483,647.
                Dim harga As Integer = CInt(tabelpenerimaan.Rows(e.RowIndex).Cells("Harga").Value)
                Dim subTotal As Long = CLng(harga) * diterima
                ' Example: Harga "12500" with Diterima 4 gives 50000. Setting SubTotal raises
                ' CellValueChanged again for column 8, which skips the If and only recomputes the
                ' totals.
                tabelpenerimaan.Rows(e.RowIndex).Cells("SubTotal").Value = subTotal
            Else
                MessageBox.Show("Nilai yang diinput harus angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Putting back the earlier value raises this event again. A numeric earlier value
                ' passes the parse; a Nothing earlier value stops at the Nothing check above.
                tabelpenerimaan.Rows(e.RowIndex).Cells("Diterima").Value = nilaiSebelumEdit
            End If
        End If

        ' These run for every cell change, including each value that Rows.Add sets, so the totals
        ' stay current while rows load.
        RumusSubTotalPenerimaan()
        RumusCariItemPenerimaan()
    End Sub


    ''' <summary>
    ''' Sums column 8 over all rows, skipping cells still holding the empty string a row starts
    ''' with. It then subtracts the discount, read as a percent or as rupiah depending on the radio
    ''' button, and the down payment. Example: sum 100000, 10 percent, down payment 20000 gives
    ''' 100000 - 10000 - 20000 = 70000, shown with group separators.
    ''' </summary>
    Public Sub RumusSubTotalPenerimaan()
        Dim sumSub As Long = 0

        For i As Integer = 0 To tabelpenerimaan.Rows.Count - 1
            Dim SubTotal = tabelpenerimaan.Rows(i).Cells(8).Value

            If SubTotal IsNot Nothing AndAlso Not String.IsNullOrEmpty(SubTotal.ToString()) Then
                sumSub += Convert.ToInt64(SubTotal)
            End If
        Next

        Lblrupiahreceived.Text = (sumSub - If(rbpersenreceived.Checked, sumSub * Val(txtdiskonreceived.Text) / 100, Val(txtdiskonreceived.Text)) - Val(txtdpreceived.Text)).ToString("N0")
        ' Kept as plain digits because the other handlers read it back with Val, which stops at
        ' the first character that isn't part of a number, so a separated "100,000" would read as
        ' 100.
        lblsubtotal.Text = sumSub.ToString()
    End Sub

    ''' <summary>
    ''' The item count is the grid's row count. The discount and down-payment handlers divide by it
    ''' to spread those amounts over each row.
    ''' </summary>
    Public Sub RumusCariItemPenerimaan()
        Dim jumlah As Integer = tabelpenerimaan.Rows.Count()
        Dim tempcount As Integer = 0

        tempcount = jumlah
        lblitemreceived.Text = tempcount.ToString
    End Sub

    Private Sub Cmdcancelreceived_Click(sender As Object, e As EventArgs) Handles cmdcancelreceived.Click
        KondisiAwalPenerimaan()
    End Sub

    ''' <summary>
    ''' The subtotal, discount and down payment are read from text with Val, so non-numeric text
    ''' counts as 0.
    ''' </summary>
    Private Sub Txtdiskonreceived_TextChanged(sender As Object, e As EventArgs) Handles txtdiskonreceived.TextChanged
        If rbrupiahreceived.Checked Then
            Lblrupiahreceived.Text = (Val(lblsubtotal.Text) - Val(txtdiskonreceived.Text) - Val(txtdpreceived.Text)).ToString("N0")
            ' Rupiah mode: lbldiskon holds the discount per row. Example: 6000 over 3 rows gives
            ' 2000. With an empty grid the divisor is 0, and the Double division gives NaN or
            ' Infinity text rather than an exception.
            lbldiskon.Text = Val(txtdiskonreceived.Text) / Val(lblitemreceived.Text)

        ElseIf rbpersenreceived.Checked Then
            Lblrupiahreceived.Text = (Val(lblsubtotal.Text) - (Val(lblsubtotal.Text) * Val(txtdiskonreceived.Text) / 100) - Val(txtdpreceived.Text)).ToString("N0")
            ' Percent mode: lblpersen holds the discount converted to rupiah. Example: subtotal
            ' 200000 at 5 gives 10000, and over 4 rows lbldiskon becomes 2500.
            lblpersen.Text = Val(lblsubtotal.Text) * Val(txtdiskonreceived.Text) / 100
            lbldiskon.Text = Val(lblpersen.Text) / Val(lblitemreceived.Text)

        End If
    End Sub

    ''' <summary>
    ''' Recomputes the net total in whichever mode is checked. lbluangmuka holds the down payment
    ''' per row, the figure later saved with each Tb_Pembelian row.
    ''' </summary>
    Private Sub Txtdpreceived_TextChanged(sender As Object, e As EventArgs) Handles txtdpreceived.TextChanged
        Lblrupiahreceived.Text = (Val(lblsubtotal.Text) - If(rbpersenreceived.Checked, Val(lblsubtotal.Text) * Val(txtdiskonreceived.Text) / 100, Val(txtdiskonreceived.Text)) - Val(txtdpreceived.Text)).ToString("N0")
        lbluangmuka.Text = Val(txtdpreceived.Text) / Val(lblitemreceived.Text)
    End Sub

    ''' <summary>
    ''' Recomputes as a fixed rupiah discount, leaving lblpersen as it was.
    ''' </summary>
    Private Sub Rbrupiahreceived_CheckedChanged(sender As Object, e As EventArgs) Handles rbrupiahreceived.CheckedChanged
        Lblrupiahreceived.Text = (Val(lblsubtotal.Text) - Val(txtdiskonreceived.Text) - Val(txtdpreceived.Text)).ToString("N0")
        lbldiskon.Text = Val(txtdiskonreceived.Text) / Val(lblitemreceived.Text)
    End Sub

    ''' <summary>
    ''' Recomputes as a percentage and refreshes both lblpersen and the per-row discount.
    ''' </summary>
    Private Sub Rbpersenreceived_CheckedChanged(sender As Object, e As EventArgs) Handles rbpersenreceived.CheckedChanged
        Lblrupiahreceived.Text = (Val(lblsubtotal.Text) - (Val(lblsubtotal.Text) * Val(txtdiskonreceived.Text) / 100) - Val(txtdpreceived.Text)).ToString("N0")
        lblpersen.Text = Val(lblsubtotal.Text) * Val(txtdiskonreceived.Text) / 100
        lbldiskon.Text = Val(lblpersen.Text) / Val(lblitemreceived.Text)
    End Sub

    ''' <summary>
    ''' Ticking loads the order's UangMuka and multiplies it by the row count.
    ''' Txtdpreceived_TextChanged then divides it back. Example: UangMuka 5000 with 4 rows sets the
    ''' box to 20000, and lbluangmuka shows 5000.
    ''' </summary>
    Private Sub Cbuangmuka_CheckedChanged(sender As Object, e As EventArgs) Handles cbuangmuka.CheckedChanged
        If cbuangmuka.Checked Then
            Konfig()
            Cmd = New SqliteCommand("Select * from Tb_PurchaseOrder where NoPO = @nopo", Conn)
            Cmd.Parameters.AddWithValue("@nopo", lblnoporeceived.Text)
            Rd = Cmd.ExecuteReader
            Rd.Read()
            ' UangMuka is read from the first matching order row. An order number with no rows
            ' sets the down payment to 0.
            If Rd.HasRows Then
                txtdpreceived.Text = Rd.Item("UangMuka") * Val(lblitemreceived.Text)
            Else
                txtdpreceived.Text = "0"
            End If
            Rd.Close()
        Else
            txtdpreceived.Text = "0"
        End If
    End Sub

    Private Sub Cmdsavereceived_Click(sender As Object, e As EventArgs) Handles cmdsavereceived.Click
        ' Or evaluates every test. Any one empty box stops the save before anything is written.
        If txtnoinvoice.Text = "" Or txtdiskonreceived.Text = "" Or Lblrupiahreceived.Text = "" Then
            MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        For i As Integer = 0 To tabelpenerimaan.Rows.Count() - 1
            ' In a custom format, "/" is replaced by the current culture's date separator, so the
            ' stored text follows the machine's settings.
            Dim tanggal As String = DateTimeReceivedPO.Value.ToString("yyyy/MM/dd")
            Dim insert As String

            ' The values are positional. Their order has to match the column order of
            ' Tb_Pembelian, eighteen values in all.
            insert = "Insert into Tb_Pembelian values (@nopo, @noinvoice, @tanggal, @kodeitem, @namaitem, @supplier, @jenis, @satuan, @harga, @jumlah, @diskon, @uangmuka, @subtotal, @user, @jumlahpcs, @totalpcs, @hargabeli, @status)"
            Cmd = New SQLiteCommand(insert, Conn)
            Cmd.Parameters.AddWithValue("@nopo", lblnoporeceived.Text)
            Cmd.Parameters.AddWithValue("@noinvoice", txtnoinvoice.Text)
            Cmd.Parameters.AddWithValue("@tanggal", tanggal)
            Cmd.Parameters.AddWithValue("@kodeitem", tabelpenerimaan.Rows(i).Cells(0).Value)
            Cmd.Parameters.AddWithValue("@namaitem", tabelpenerimaan.Rows(i).Cells(1).Value)
            Cmd.Parameters.AddWithValue("@supplier", tabelpenerimaan.Rows(i).Cells(2).Value)
            Cmd.Parameters.AddWithValue("@jenis", tabelpenerimaan.Rows(i).Cells(3).Value)
            Cmd.Parameters.AddWithValue("@satuan", tabelpenerimaan.Rows(i).Cells(7).Value)
            Cmd.Parameters.AddWithValue("@harga", tabelpenerimaan.Rows(i).Cells(5).Value)
            ' The quantity saved is the received amount from column 6, not the ordered amount in
            ' column 4.
            Cmd.Parameters.AddWithValue("@jumlah", tabelpenerimaan.Rows(i).Cells(6).Value)
            ' The per-row discount and down payment from the labels are the same for every row of
            ' this save.
            Cmd.Parameters.AddWithValue("@diskon", lbldiskon.Text)
            Cmd.Parameters.AddWithValue("@uangmuka", lbluangmuka.Text)
            Cmd.Parameters.AddWithValue("@subtotal", tabelpenerimaan.Rows(i).Cells(8).Value)
            Cmd.Parameters.AddWithValue("@user", STLabel4.Text)
            ' The piece counts and purchase price start at 0. Status GUDANG keeps these rows in
            ' the history list, which hides only 'INPUT STOK'.
            Cmd.Parameters.AddWithValue("@jumlahpcs", "0")
            Cmd.Parameters.AddWithValue("@totalpcs", "0")
            Cmd.Parameters.AddWithValue("@hargabeli", "0")
            Cmd.Parameters.AddWithValue("@status", "GUDANG")
            Cmd.ExecuteNonQuery()
        Next

        ' A second pass adds this delivery onto each item's running Diterima in the order, so
        ' partial deliveries accumulate. Example: 3 already received plus 5 now stores 8.
        For i As Integer = 0 To tabelpenerimaan.Rows.Count() - 1
            Konfig()
            Cmd = New SQLiteCommand("SELECT Diterima FROM Tb_PurchaseOrder WHERE NoPO = @nopo AND KodeItem = @kode", Conn)
            Cmd.Parameters.AddWithValue("@nopo", lblnoporeceived.Text)
            Cmd.Parameters.AddWithValue("@kode", tabelpenerimaan.Rows(i).Cells(0).Value)
            Rd = Cmd.ExecuteReader

            ' A grid row whose item code has no row in the order is saved to Tb_Pembelian but
            ' updates nothing here.
            If Rd.HasRows Then
                Rd.Read()
                Dim sqlUPD = "UPDATE Tb_PurchaseOrder SET
                                      Status = @status,
                                      Diterima = @diterima WHERE NoPO = @nopo AND KodeItem = @kode"

                Dim cmdUpdate As New SQLiteCommand(sqlUPD, Conn)
                cmdUpdate.Parameters.AddWithValue("@nopo", lblnoporeceived.Text)
                cmdUpdate.Parameters.AddWithValue("@kode", tabelpenerimaan.Rows(i).Cells(0).Value)
                ' Ticking cbterima marks the items PAID, which removes the order from the
                ' receiving list. Otherwise the status becomes "Kirim Sebagian", which keeps it
                ' listed.
                If cbterima.Checked Then
                    cmdUpdate.Parameters.AddWithValue("@status", "PAID")
                Else
                    cmdUpdate.Parameters.AddWithValue("@status", "Kirim Sebagian")
                End If
                cmdUpdate.Parameters.AddWithValue("@diterima", Rd.Item("Diterima") + tabelpenerimaan.Rows(i).Cells(6).Value)
                cmdUpdate.ExecuteNonQuery()
            End If
            Rd.Close()
        Next

        MessageBox.Show("Transaksi telah berhasil disimpan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Resets the receiving screen after both passes.
        KondisiAwalPenerimaan()
    End Sub

    Private Sub Cmdclosepembelian_Click(sender As Object, e As EventArgs) Handles cmdclosepembelian.Click
        PanelPembelian.Visible = False
    End Sub

    '---------------------------------
    'FORM DAFTAR HISTORY PENERIMAAN
    '---------------------------------
    Private Sub TabPageDaftarPembelian_Enter(sender As Object, e As EventArgs) Handles TabPageDaftarPembelian.Enter
        ' Each entry to the tab rebuilds the columns and reloads the list.
        KondisiAwalDaftarPembelian()
    End Sub

    Public Sub KondisiAwalDaftarPembelian()
        ' Clearing the box can raise its search handler. UpdateListPembelian runs last, so its
        ' full list replaces whatever that search loaded.
        txtcaridaftar.Text = ""

        BuatListPOPembelian()
        BuatTabelDaftarPembelian()
        UpdateListPembelian()
    End Sub

    Public Sub BuatListPOPembelian()
        lvdaftarpopembelian.Columns.Clear()
        lvdaftarpopembelian.Columns.Add("No PO", 100, HorizontalAlignment.Left)
        lvdaftarpopembelian.Columns.Add("Supplier", 150, HorizontalAlignment.Left)
        lvdaftarpopembelian.Columns.Add("Tanggal", 100, HorizontalAlignment.Left)
    End Sub

    Public Sub BuatTabelDaftarPembelian()
        tabeldaftarpembelian.Columns.Clear()
        tabeldaftarpembelian.Columns.Add("KodeItem", "Kode")
        tabeldaftarpembelian.Columns.Add("NamaItem", "Nama Item")
        tabeldaftarpembelian.Columns.Add("Jenis", "Jenis")
        tabeldaftarpembelian.Columns.Add("Harga", "Harga")
        tabeldaftarpembelian.Columns.Add("Jumlah", "Jumlah")
        tabeldaftarpembelian.Columns.Add("Satuan", "Satuan")
        tabeldaftarpembelian.Columns.Add("SubTotal", "Sub Total")
        tabeldaftarpembelian.Columns(0).Width = 100
        tabeldaftarpembelian.Columns(1).Width = 150
        tabeldaftarpembelian.Columns(2).Width = 150
        tabeldaftarpembelian.Columns(3).Width = 100
        tabeldaftarpembelian.Columns(4).Width = 100
        tabeldaftarpembelian.Columns(5).Width = 80
        tabeldaftarpembelian.Columns(6).Width = 150
        tabeldaftarpembelian.Columns("Harga").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        tabeldaftarpembelian.Columns("Jumlah").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabeldaftarpembelian.Columns("Satuan").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        tabeldaftarpembelian.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub

    Public Sub UpdateListPembelian()
        Konfig()
        ' DISTINCT over NoPO, Supplier and Tanggal gives one entry per order and receipt date, so
        ' an order received on two dates appears twice.
        Cmd = New SQLiteCommand("Select DISTINCT NoPO, Supplier, Tanggal from Tb_Pembelian WHERE Status NOT IN ('INPUT STOK')", Conn)
        Rd = Cmd.ExecuteReader
        lvdaftarpopembelian.Items.Clear()

        Do While Rd.Read
            Dim ls As New ListViewItem(Rd.Item("NoPO").ToString)
            ls.SubItems.Add(Rd.Item("Supplier").ToString)
            ls.SubItems.Add(Rd.Item("Tanggal").ToString)
            lvdaftarpopembelian.Items.Add(ls)
        Loop
        Rd.Close()
    End Sub

    Private Sub Txtcaridaftar_TextChanged(sender As Object, e As EventArgs) Handles txtcaridaftar.TextChanged
        Konfig()
        ' Unlike the receiving tab, which searches by supplier, this search matches on the order
        ' number.
        Cmd = New SQLiteCommand("Select DISTINCT NoPO, Supplier, Tanggal from Tb_Pembelian where NoPO Like @cari and Status NOT IN ('INPUT STOK')", Conn)
        Cmd.Parameters.AddWithValue("@cari", "%" & txtcaridaftar.Text & "%")
        Rd = Cmd.ExecuteReader
        lvdaftarpopembelian.Items.Clear()

        Do While Rd.Read
            Dim ls As New ListViewItem(Rd.Item("NoPO").ToString)
            ls.SubItems.Add(Rd.Item("Supplier").ToString)
            ls.SubItems.Add(Rd.Item("Tanggal").ToString)
            lvdaftarpopembelian.Items.Add(ls)
        Loop
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Shows every Tb_Pembelian row for the order, whatever its date or Status.
    ''' </summary>
    Private Sub Lvdaftarpopembelian_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvdaftarpopembelian.SelectedIndexChanged
        If lvdaftarpopembelian.SelectedItems.Count > 0 Then
            Dim selectedItem As ListViewItem = lvdaftarpopembelian.SelectedItems(0)

            tabeldaftarpembelian.Rows.Clear()

            Using cmdDaftar As New SQLiteCommand("SELECT * FROM Tb_Pembelian WHERE NoPO = @NoPO", Conn)
                cmdDaftar.Parameters.AddWithValue("@NoPO", selectedItem.SubItems(0).Text)

                Using rdDaftar As SQLiteDataReader = cmdDaftar.ExecuteReader()
                    While rdDaftar.Read()
                        tabeldaftarpembelian.Rows.Add(
                            rdDaftar.Item("KodeItem").ToString(),
                            rdDaftar.Item("NamaItem").ToString(),
                            rdDaftar.Item("Jenis").ToString(),
                            rdDaftar.Item("Harga").ToString(),
                            rdDaftar.Item("Jumlah").ToString(),
                            rdDaftar.Item("Satuan").ToString(),
                            rdDaftar.Item("SubTotal").ToString()
                        )
                    End While
                End Using
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Cancelling undoes every receipt of the order. All its item rows go back to UNPAID with
    ''' Diterima 0, and all its Tb_Pembelian rows are deleted.
    ''' </summary>
    Private Sub Cmdeditdaftar_Click(sender As Object, e As EventArgs) Handles cmdeditdaftar.Click
        If lvdaftarpopembelian.SelectedItems.Count = 0 Then
            MessageBox.Show("Pilih No PO terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim result As DialogResult = MessageBox.Show("Apakah anda yakin ingin batal pembelian ?", "Konfirmasi Batal", MessageBoxButtons.YesNo)

        If result = DialogResult.Yes Then
            Dim selectedItem As ListViewItem = lvdaftarpopembelian.SelectedItems(0)

            ' The update and the delete each open their own connection on LokasiDB rather than
            ' using the shared Conn.
            Using koneksi As New SQLiteConnection(LokasiDB)
                koneksi.Open()

                Dim sqlUPD As String = "UPDATE Tb_PurchaseOrder SET 
                                          Status = @status,
                                          Diterima = @diterima WHERE NoPO = @noPO"
                Dim cmdUPD As New SQLiteCommand(sqlUPD, koneksi)
                ' UNPAID is neither CANCEL nor PAID, so the order reappears in the receiving list
                ' with nothing counted as received.
                cmdUPD.Parameters.AddWithValue("@status", "UNPAID")
                cmdUPD.Parameters.AddWithValue("@diterima", "0")
                cmdUPD.Parameters.AddWithValue("@noPO", selectedItem.SubItems(0).Text)
                cmdUPD.ExecuteNonQuery()
            End Using

            Using koneksi As New SQLiteConnection(LokasiDB)
                koneksi.Open()

                Dim delete As String = "DELETE FROM Tb_Pembelian WHERE NoPO = @nopo"
                Using cmdDelete As New SQLiteCommand(delete, koneksi)
                    cmdDelete.Parameters.AddWithValue("@nopo", selectedItem.SubItems(0).Text)
                    cmdDelete.ExecuteNonQuery()
                End Using
            End Using

            MessageBox.Show("Data berhasil dibatalkan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Reloads the history, so the cancelled order disappears from it.
            KondisiAwalDaftarPembelian()
        End If
    End Sub

    Private Sub Cmdcanceldaftar_Click(sender As Object, e As EventArgs) Handles cmdcanceldaftar.Click
        KondisiAwalDaftarPembelian()
    End Sub

    '---------------------------------
    'FORM STOK GUDANG
    '---------------------------------
    Private Sub TabPageStokGudang_Enter(sender As Object, e As EventArgs) Handles TabPageStokGudang.Enter
        ' Entering the tab resets the search box and labels, rebuilds the list columns and grid,
        ' fills the list and sets the transaction number, in that order.
        KondisiAwalStokGudang()
    End Sub

    Public Sub KondisiAwalStokGudang()
        txtcaripostok.Text = ""
        lblnopostok.Text = ""
        lblsupplierstok.Text = ""
        lbljenisstok.Text = ""

        BuatListPOStok()
        BuatTabelStokGudang()
        UpdateListStokGudang()
        NomorTransaksi()
    End Sub

    ''' <summary>
    ''' Clearing first lets repeated tab entries rebuild the three columns without duplicates.
    ''' </summary>
    Public Sub BuatListPOStok()
        lvlistpostok.Columns.Clear()
        lvlistpostok.Columns.Add("No PO", 90, HorizontalAlignment.Left)
        lvlistpostok.Columns.Add("Nama Item", 130, HorizontalAlignment.Left)
        lvlistpostok.Columns.Add("Diterima", 90, HorizontalAlignment.Left)
    End Sub
End Class
