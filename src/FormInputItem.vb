' Adds a new item or edits an existing one in a SQLite database from a single form. On load,
' KondisiAwal clears the inputs, sets the defaults, proposes the next item code and transaction
' ID, and fills the three drop-down lists, each step querying through the shared Konfig, Conn, Cmd
' and Rd members. Saving in Simpan mode writes one opening-stock row to Tb_MutasiItem and one row
' to Tb_ListItem, both under the same KodeItem. Edit mode updates the descriptive columns of both
' tables for that code. Either path closes the form and then has FormMenuUtama refresh through
' KondisiAwalItem.
Imports System.Data.SQLite

Public Class FormInputItem

    ''' <summary>
    ''' Resets the form to Simpan mode. The item code box is disabled, so the code comes only from
    ''' NomorOtomatis. The helpers below all reuse the shared Cmd and Rd, so each one closes its
    ''' reader before the next helper starts.
    ''' </summary>
    Sub KondisiAwal()
        txtkodeitem.Text = ""
        txtnamaitem.Text = ""
        cmbsatuan.Text = ""
        cmbsupplier.Text = ""
        cmbjenis.Text = ""
        txtrak.Text = ""
        txtstokawal.Text = "0"
        txtidtransaksi.Text = ""
        lblinput.Text = "INPUT DATA ITEM"
        cmdsimpan.Text = "Simpan"
        rbbarang.Checked = True
        rbjasa.Checked = False
        rbmasihdijual.Checked = True
        rbtidakdijual.Checked = False
        txtkodeitem.Enabled = False
        cmbsatuan.Enabled = True
        txtstokawal.Enabled = True
        cbkonsinyasimasuk.Checked = False
        NomorOtomatis()
        NomorTransaksi()
        MunculSatuan()
        MunculSupplier()
        MunculJenisItem()
    End Sub

    ''' <summary>
    ''' Refills the list with every NamaSupplier in Tb_Supplier. Clearing it first keeps entries
    ''' from doubling when KondisiAwal runs again; the next two methods do the same for
    ''' Tb_JenisItem.Jenis and Tb_Satuan.Satuan.
    ''' </summary>
    Sub MunculSupplier()
        Call Konfig()
        cmbsupplier.Items.Clear()
        Cmd = New SQLiteCommand("Select * from Tb_Supplier", Conn)
        Rd = Cmd.ExecuteReader
        Do While Rd.Read
            cmbsupplier.Items.Add(Rd.Item("NamaSupplier"))
        Loop
        Rd.Close()
    End Sub

    Sub MunculJenisItem()
        Call Konfig()
        cmbjenis.Items.Clear()
        Cmd = New SQLiteCommand("Select * from Tb_JenisItem", Conn)
        Rd = Cmd.ExecuteReader
        Do While Rd.Read
            cmbjenis.Items.Add(Rd.Item("Jenis"))
        Loop
        Rd.Close()
    End Sub

    Sub MunculSatuan()
        Call Konfig()
        cmbsatuan.Items.Clear()
        Cmd = New SQLiteCommand("Select * from Tb_Satuan", Conn)
        Rd = Cmd.ExecuteReader
        Do While Rd.Read
            cmbsatuan.Items.Add(Rd.Item("Satuan"))
        Loop
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Proposes the next item code as ID, then the two-digit current year, then a four-digit
    ''' counter. The counter comes from the row holding the greatest KodeItem, which is compared as
    ''' text.
    ''' </summary>
    Sub NomorOtomatis()
        Call Konfig()
        Cmd = New SQLiteCommand("Select * from Tb_ListItem where KodeItem In (Select max (KodeItem) from Tb_ListItem)", Conn)
        Rd = Cmd.ExecuteReader
        ' Reads at most one row. On an empty table HasRows is False, and the counter starts at
        ' 0001.
        Rd.Read()
        Dim Nomor As String
        If Not Rd.HasRows Then
            Nomor = "ID" + Format(Now, "yy") + "0001"
        Else
            ' Adds 1 to the last six characters of column 0 and keeps the last four digits. A top
            ' code ending 990007 becomes 990008, so the suffix is 0008. The year part always comes
            ' from Now, not from the stored code.
            Nomor = "ID" + Format(Now, "yy") + Microsoft.VisualBasic.Right("0000" & CLng(Microsoft.VisualBasic.Right(Rd.GetString(0), 6) + 1), 4)
        End If
        txtkodeitem.Text = Nomor
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Proposes the next mutation ID as T plus a five-digit counter, taken from the row with the
    ''' greatest IdTransaksi. With no rows it starts at T00001.
    ''' </summary>
    Sub NomorTransaksi()
        Call Konfig()
        Cmd = New SQLiteCommand("Select * from Tb_MutasiItem where IdTransaksi In (Select max (IdTransaksi) from Tb_MutasiItem)", Conn)
        Rd = Cmd.ExecuteReader
        Rd.Read()
        Dim Nomor As String
        If Not Rd.HasRows Then
            Nomor = "T00001"
        Else
            ' Uses column 9 of that row. For T00041 it keeps 00041, adds 1 and pads back to
            ' T00042. Past 99999, Right drops the leading digits, so 100000 gives T00000.
            Nomor = "T" + Microsoft.VisualBasic.Right("00000" & CLng(Microsoft.VisualBasic.Right(Rd.GetString(9), 5) + 1), 5)
        End If
        txtidtransaksi.Text = Nomor
        Rd.Close()
    End Sub


    ''' <summary>
    ''' Each time the form opens, it starts from the reset state.
    ''' </summary>
    Private Sub FormInputItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call KondisiAwal()
    End Sub

    ''' <summary>
    ''' Branches on the button caption. Simpan inserts a new item and Edit updates an existing one;
    ''' KondisiAwal only ever sets Simpan, and any other caption does nothing.
    ''' </summary>
    Private Sub Cmdsimpan_Click(sender As Object, e As EventArgs) Handles cmdsimpan.Click
        If cmdsimpan.Text = "Simpan" Then
            ' Only code, name, cmbsatuan and cmbjenis are required here. Shelf, supplier and
            ' opening stock may be left blank.
            If txtkodeitem.Text = "" Or txtnamaitem.Text = "" Or cmbsatuan.Text = "" Or cmbjenis.Text = "" Then
                MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' Opens its own connection from LokasiDB instead of using the shared Conn. The
                ' Using block closes it even on an early exit.
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()

                    Dim sqlQuery As String = "Insert into Tb_MutasiItem (Tanggal, KodeItem, NamaItem, Supplier, Jenis, Satuan, StokAwal, StokMasuk, StokKeluar, IdTransaksi) values (@tanggal, @kodeitem, @namaitem, @supplier, @jenis, @satuan, @stokawal, @stokmasuk, @stokkeluar, @idtransaksi)"
                    Using command As New SQLiteCommand(sqlQuery, connection)
                        ' The stored date is whatever text the main form's STLabel10 shows.
                        command.Parameters.AddWithValue("@tanggal", FormMenuUtama.STLabel10.Text)
                        command.Parameters.AddWithValue("@kodeitem", txtkodeitem.Text)
                        command.Parameters.AddWithValue("@namaitem", txtnamaitem.Text)
                        command.Parameters.AddWithValue("@supplier", cmbsupplier.Text)
                        command.Parameters.AddWithValue("@jenis", cmbjenis.Text)
                        command.Parameters.AddWithValue("@satuan", cmbsatuan.Text)
                        Dim stokAwal As Integer
                        ' Opening stock is checked before either insert runs, so a value such as
                        ' 12a writes nothing. Exit Sub leaves both Using blocks, which dispose the
                        ' command and the connection.
                        If Integer.TryParse(txtstokawal.Text, stokAwal) Then
                            command.Parameters.AddWithValue("@stokawal", stokAwal)
                        Else
                            MessageBox.Show("Stok awal harus berupa angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                        ' A new item has no inbound or outbound movement yet, so its mutation row
                        ' carries only the opening stock.
                        command.Parameters.AddWithValue("@stokmasuk", "0")
                        command.Parameters.AddWithValue("@stokkeluar", "0")
                        ' Uses the ID that NomorTransaksi filled in when the form was reset.
                        command.Parameters.AddWithValue("@idtransaksi", txtidtransaksi.Text)
                        command.ExecuteNonQuery()
                    End Using

                    ' Turns the radio buttons and checkbox into the text labels stored in
                    ' Tb_ListItem. If neither button in a pair is checked, the label stays empty.
                    Dim Tipeitem As String = ""
                    If rbbarang.Checked = True Then
                        Tipeitem = "Barang"
                    ElseIf rbjasa.Checked = True Then
                        Tipeitem = "Jasa"
                    End If
                    Dim Statusitem As String = ""
                    If rbmasihdijual.Checked = True Then
                        Statusitem = "Masih dijual"
                    ElseIf rbtidakdijual.Checked = True Then
                        Statusitem = "Tidak dijual"
                    End If
                    Dim Kategoriitem As String = ""
                    If cbkonsinyasimasuk.Checked = "TRUE" Then
                        Kategoriitem = "Konsinyasi"
                    ElseIf cbkonsinyasimasuk.Checked = "FALSE" Then
                        Kategoriitem = "Pembelian"
                    End If

                    ' The list row shares KodeItem with the mutation row just written. Barcode
                    ' starts empty, both prices start at zero, and the currency is fixed to RP.
                    Dim sqlQuery2 As String = "Insert into Tb_ListItem (KodeItem, Barcode, NamaItem, StokItem, Satuan, Rak, Jenis, HargaPokok, HargaJual, TipeItem, MataUang, Supplier, StatusItem, KategoriItem) values (@kodeitem, @barcode, @namaitem, @stokitem, @satuan, @rak, @jenis, @hargapokok, @hargajual, @tipeitem, @matauang, @supplier, @statusitem, @kategoriitem)"
                    Using command As New SQLiteCommand(sqlQuery2, connection)
                        command.Parameters.AddWithValue("@kodeitem", txtkodeitem.Text)
                        command.Parameters.AddWithValue("@barcode", "")
                        command.Parameters.AddWithValue("@namaitem", txtnamaitem.Text)
                        ' StokItem receives the raw text, which has already parsed as an Integer
                        ' above.
                        command.Parameters.AddWithValue("@stokitem", txtstokawal.Text)
                        command.Parameters.AddWithValue("@satuan", cmbsatuan.Text)
                        command.Parameters.AddWithValue("@rak", txtrak.Text)
                        command.Parameters.AddWithValue("@jenis", cmbjenis.Text)
                        command.Parameters.AddWithValue("@hargapokok", "0")
                        command.Parameters.AddWithValue("@hargajual", "0")
                        command.Parameters.AddWithValue("@tipeitem", Tipeitem)
                        command.Parameters.AddWithValue("@matauang", "RP")
                        command.Parameters.AddWithValue("@supplier", cmbsupplier.Text)
                        command.Parameters.AddWithValue("@statusitem", Statusitem)
                        command.Parameters.AddWithValue("@kategoriitem", Kategoriitem)
                        command.ExecuteNonQuery()
                    End Using
                End Using
                MessageBox.Show("Data Berhasil Ditambahkan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The form closes first, and only then is the main form's item view refreshed.
                Me.Close()
                FormMenuUtama.KondisiAwalItem()
            End If
        ElseIf cmdsimpan.Text = "Edit" Then
            ' Edit mode does not require cmbsatuan. Neither update touches Satuan or the stock
            ' columns, so those keep their first saved values.
            If txtkodeitem.Text = "" Or txtnamaitem.Text = "" Or cmbjenis.Text = "" Then
                MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()
                    ' Updates every mutation row with this KodeItem, so earlier history rows also
                    ' get the new name, supplier and type.
                    Dim sqlQuery3 As String = "UPDATE Tb_MutasiItem SET 
                                      NamaItem = @namaitem,
                                      Supplier = @supplier,
                                      Jenis = @jenis WHERE KodeItem = @kodeitem"
                    Using command As New SQLiteCommand(sqlQuery3, connection)
                    command.Parameters.AddWithValue("@namaitem", txtnamaitem.Text)
                    command.Parameters.AddWithValue("@supplier", cmbsupplier.Text)
                    command.Parameters.AddWithValue("@jenis", cmbjenis.Text)
                    command.Parameters.AddWithValue("@kodeitem", txtkodeitem.Text)
                    command.ExecuteNonQuery()
                    End Using
                End Using

                ' A second connection is opened for the list update, because the first has already
                ' closed at this point.
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()
                    ' Derives type, status and category again with the same mapping as in Simpan
                    ' mode, so an edit can change all three.
                    Dim Tipeitem As String = ""
                    If rbbarang.Checked = True Then
                        Tipeitem = "Barang"
                    ElseIf rbjasa.Checked = True Then
                        Tipeitem = "Jasa"
                    End If
                    Dim Statusitem As String = ""
                    If rbmasihdijual.Checked = True Then
                        Statusitem = "Masih dijual"
                    ElseIf rbtidakdijual.Checked = True Then
                        Statusitem = "Tidak dijual"
                    End If
                    Dim Kategoriitem As String = ""
                    If cbkonsinyasimasuk.Checked = "TRUE" Then
                        Kategoriitem = "Konsinyasi"
                    ElseIf cbkonsinyasimasuk.Checked = "FALSE" Then
                        Kategoriitem = "Pembelian"
                    End If
                    ' Replaces the list row's name, shelf, supplier, type and the three derived
                    ' labels. StokItem, prices, barcode and currency stay as they were.
                    Dim sqlQuery4 As String = "UPDATE Tb_ListItem SET 
                                          NamaItem = @namaitem,
                                          Rak = @rak,
                                          Supplier = @supplier,
                                          Jenis = @jenis, 
                                          TipeItem = @tipe,
                                          StatusItem = @statusitem,
                                          KategoriItem = @kategoriitem WHERE KodeItem = @kodeitem"
                    Using cmd2 As New SQLiteCommand(sqlQuery4, connection)
                    cmd2.Parameters.AddWithValue("@namaitem", txtnamaitem.Text)
                    cmd2.Parameters.AddWithValue("@rak", txtrak.Text)
                    cmd2.Parameters.AddWithValue("@supplier", cmbsupplier.Text)
                    cmd2.Parameters.AddWithValue("@jenis", cmbjenis.Text)
                    cmd2.Parameters.AddWithValue("@tipe", Tipeitem)
                    cmd2.Parameters.AddWithValue("@statusitem", Statusitem)
                    cmd2.Parameters.AddWithValue("@kategoriitem", Kategoriitem)
                    cmd2.Parameters.AddWithValue("@kodeitem", txtkodeitem.Text)
                    cmd2.ExecuteNonQuery()
                    End Using
                End Using

                ' The form closes only after both updates have run, and the main form is refreshed
                ' after that, the same order as in Simpan mode.
                MessageBox.Show("Data Berhasil Diedit", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
                FormMenuUtama.KondisiAwalItem()
            End If

        End If
    End Sub
End Class
