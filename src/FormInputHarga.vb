' Edits the barcode and prices of an existing item in Tb_ListItem. The barcode check and the name
' search are read-only lookups that fill a label and the purchase-price grid, using the shared
' Konfig, Conn, Cmd, Rd, Da and Ds objects. The save handler opens its own connection from
' LokasiDB instead. It writes only when all four inputs are filled and both prices parse as
' integers.
Imports System.Data.SQLite

Public Class FormInputHarga

    ''' <summary>
    ''' Clears every input and label. It runs on load, so the form always opens blank.
    ''' </summary>
    Sub KondisiAwal()
        txtnamaitem.Text = ""
        lblsupplier.Text = ""
        lbljenis.Text = ""
        txtbarcode.Text = ""
        txthargapokok.Text = ""
        txthargajual.Text = ""
        lblketerangan.Text = ""
    End Sub

    Private Sub FormInputHarga_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        KondisiAwal()
    End Sub


    Private Sub Cmdcekbarcode_Click_1(sender As Object, e As EventArgs) Handles cmdcekbarcode.Click
        Konfig()
        ' This is an exact match on Barcode. Only the first matching row's NamaItem is reported,
        ' even if several items share the barcode.
        Cmd = New SQLiteCommand("SELECT * FROM Tb_ListItem WHERE Barcode = @barcode", Conn)
        Cmd.Parameters.AddWithValue("@barcode", txtbarcode.Text)
        Rd = Cmd.ExecuteReader()
        If Rd.HasRows Then
            Rd.Read()
            lblketerangan.Text = "*Barcode sudah digunakan oleh " & Rd("NamaItem").ToString()
        Else
            lblketerangan.Text = "*Barcode belum digunakan"
        End If
        Rd.Close()
    End Sub

    Private Sub Txtnamaitem_TextChanged(sender As Object, e As EventArgs) Handles txtnamaitem.TextChanged
        Konfig()
        ' Wrapping the text in % makes this a substring search, so typing "sab" matches "Sabun",
        ' since SQLite LIKE ignores ASCII case by default. An empty box becomes "%%" and matches
        ' every row. The query runs again on every keystroke.
        Cmd = New SQLiteCommand("Select * from Tb_Pembelian where NamaItem Like @namaitem", Conn)
        Cmd.Parameters.AddWithValue("@namaitem", "%" & txtnamaitem.Text & "%")
        Rd = Cmd.ExecuteReader()
        Rd.Read()
        ' This probe counts GUDANG rows too, while the fill below excludes them, so the grid can
        ' end up empty. When nothing matches at all, the grid is cleared.
        If Rd.HasRows Then
            Konfig()
            Da = New SQLiteDataAdapter("Select Tanggal, NamaItem, HargaBeli from Tb_Pembelian where NamaItem Like @namaitem AND Status NOT IN ('GUDANG')", Conn)
            Da.SelectCommand.Parameters.AddWithValue("@namaitem", "%" & txtnamaitem.Text & "%")
            Ds = New DataSet
            Da.Fill(Ds, "DataDitemukan")
            tabelhargabeli.DataSource = Ds.Tables("DataDitemukan")
            tabelhargabeli.ReadOnly = True
            ' Widths are set by column position and headers by column name, so both rely on the
            ' SELECT order Tanggal, NamaItem, HargaBeli.
            If tabelhargabeli.Columns.Count > 0 Then
                tabelhargabeli.Columns(0).Width = 90
                tabelhargabeli.Columns(1).Width = 170
                tabelhargabeli.Columns(2).Width = 90
                tabelhargabeli.Columns("Tanggal").HeaderText = "Tanggal"
                tabelhargabeli.Columns("NamaItem").HeaderText = "Nama Item"
                tabelhargabeli.Columns("HargaBeli").HeaderText = "Harga Beli"
            End If
        Else
            tabelhargabeli.DataSource = Nothing
        End If
        Rd.Close()
    End Sub


    Private Sub Cmdsimpanharga_Click(sender As Object, e As EventArgs) Handles cmdsimpanharga.Click
        ' Or evaluates all four tests. Any empty field stops the save before the database is
        ' touched.
        If txtnamaitem.Text = "" Or txtbarcode.Text = "" Or txthargapokok.Text = "" Or txthargajual.Text = "" Then
            MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            Using Conn As New SQLiteConnection(LokasiDB)
                Conn.Open()
                Dim query As String = "UPDATE Tb_ListItem SET                                       
                                      Barcode = @barcode,
                                      HargaPokok = @hargapokok,
                                      HargaJual = @hargajual WHERE NamaItem = @namaitem"

                Dim Cmd As New SQLiteCommand(query, Conn)

                ' Menambahkan parameter
                Cmd.Parameters.AddWithValue("@namaitem", txtnamaitem.Text)
                Cmd.Parameters.AddWithValue("@barcode", txtbarcode.Text)

                ' Membuat dan menambahkan parameter harga pokok dan harga jual dengan nilai numerik murni
                Dim hargapokok As Integer
                ' TryParse with default styles accepts "12500" but rejects "12.500" or "12,500",
                ' so prices must be typed without separators. Exit Sub inside Using still disposes
                ' the connection, and nothing has been written at that point.
                If Integer.TryParse(txthargapokok.Text, hargapokok) Then
                    Cmd.Parameters.AddWithValue("@hargapokok", hargapokok)
                Else
                    MessageBox.Show("Harga pokok harus berupa angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                Dim hargajual As Integer
                If Integer.TryParse(txthargajual.Text, hargajual) Then
                    Cmd.Parameters.AddWithValue("@hargajual", hargajual)
                Else
                    MessageBox.Show("Harga jual harus berupa angka!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                ' ExecuteNonQuery returns the number of updated rows. Zero means no row has
                ' exactly this NamaItem. If several rows share the name, all of them are updated.
                If Cmd.ExecuteNonQuery() = 0 Then
                    MessageBox.Show("Nama item tidak ditemukan!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                ' Tidak perlu menutup koneksi secara manual karena menggunakan 'Using'
            End Using

            MessageBox.Show("Data berhasil ditambahkan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' The form closes and the main menu's KondisiAwalItem is called only after a
            ' successful update.
            Me.Close()
            FormMenuUtama.KondisiAwalItem()
        End If
    End Sub
End Class
