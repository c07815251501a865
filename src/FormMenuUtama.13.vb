' Manages four lookup tables in an SQLite database from one form: units (Tb_Satuan), item kinds
' (Tb_JenisItem), suppliers and customers. Each table has the same cycle. An UpdateTabel method
' loads the whole table into a grid. A NomorOtomatis method proposes the next code. A save
' button's caption works as a small state machine that switches between insert and update. A grid
' click loads a row into the text boxes for editing, and the Delete key removes the row whose code
' is in the box. Reads go through the shared Conn, Da, Ds, Cmd and Rd fields after Konfig runs,
' while writes open their own short-lived connection from LokasiDB.
Imports System.Data.SQLite
Partial Public Class FormMenuUtama
    Inherits System.Windows.Forms.Form

#Region "--Pengaturan Umum--"
#Region "--Tabel--"
#Region "--Satuan--"
    ''' <summary>
    ''' Reloads every unit row into tabelsatuan, replacing its DataSource with a new DataSet so rows
    ''' written since the last load become visible.
    ''' </summary>
    Public Sub UpdateTabelSatuan()
        Konfig()
        ' Because of Select *, the grid columns follow the table's column order, which is what the
        ' index-based widths below and the index-based reads in Tabelsatuan_CellClick rely on.
        Da = New SQLiteDataAdapter("Select * from Tb_Satuan", Conn)
        Ds = New DataSet
        Ds.Clear()
        Da.Fill(Ds, "Tb_Satuan")
        tabelsatuan.DataSource = Ds.Tables("Tb_Satuan")
        ' Headers are set by column name, so these lines need the table to keep exactly these
        ' column names.
        tabelsatuan.Columns("KodeSatuan").HeaderText = "Kode"
        tabelsatuan.Columns("Satuan").HeaderText = "Satuan"
        tabelsatuan.Columns("Keterangan").HeaderText = "Keterangan"
        ' Widths are set by position (0 = code, 1 = unit, 2 = description), so they only line up
        ' while the table's column order stays the same.
        tabelsatuan.Columns(0).Width = 80
        tabelsatuan.Columns(1).Width = 100
        tabelsatuan.Columns(2).Width = 180
        tabelsatuan.Columns("Satuan").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub

    ''' <summary>
    ''' Proposes the next unit code from the highest code stored, as "ST" plus a three-digit
    ''' sequence, and writes it into txtkodesatuan; nothing is reserved in the database.
    ''' </summary>
    Public Sub NomorOtomatisSatuan()
        Dim NewKode As String
        Dim Hitung As Long
        Dim UrutanKode As String
        ' Konfig is called first so the shared Conn is ready before the reader below executes on
        ' it.
        Konfig()
        ' The subquery finds the largest KodeSatuan and the outer query fetches that row, so at
        ' most one code matters here; zero-padding keeps same-prefix codes equal in length, so the
        ' max comparison picks the highest sequence.
        Cmd = New SQLiteCommand("Select * from Tb_Satuan where KodeSatuan In (Select max (KodeSatuan) from Tb_Satuan)", Conn)
        Rd = Cmd.ExecuteReader
        ' Read is called before HasRows is checked; HasRows reports whether the query returned
        ' anything at all, so an empty table takes the first branch.
        Rd.Read()
        If Not Rd.HasRows Then
            UrutanKode = "ST" + "001"
        Else
            ' Takes the last three characters of column 0 (the code) and relies on implicit
            ' string-to-number conversion before adding one, e.g. "ST007" gives "007", then 7,
            ' then Hitung = 8.
            Hitung = Microsoft.VisualBasic.Right(Rd.GetString(0), 3) + 1
            ' Prepends "000" and keeps the rightmost three characters, so 8 becomes "0008", then
            ' "008", then "ST008". Past 999 only the last three digits survive: 1000 becomes
            ' "000", giving "ST000".
            UrutanKode = "ST" + Microsoft.VisualBasic.Right("000" & Hitung, 3)
        End If
        NewKode = UrutanKode
        txtkodesatuan.Text = NewKode
        ' The shared reader is closed here so Conn can run the next command; any exception above
        ' would skip this line.
        Rd.Close()
    End Sub

    ''' <summary>
    ''' The button caption is the mode. "Tambah" starts a new entry, "Simpan" inserts it, and
    ''' "Edit", which is set by a grid click, updates the loaded row. Any other caption does
    ''' nothing.
    ''' </summary>
    Private Sub Cmdsimpansatuan_Click(sender As Object, e As EventArgs) Handles cmdsimpansatuan.Click
        If cmdsimpansatuan.Text = "Tambah" Then
            cmdsimpansatuan.Text = "Simpan"
            txtsatuan.Focus()
            ' The generated code is written after the caption switch, so the next click, now
            ' "Simpan", inserts with this code.
            Call NomorOtomatisSatuan()
        ElseIf cmdsimpansatuan.Text = "Simpan" Then
            ' Only the code and unit name are required; the description may be empty and is stored
            ' as an empty string.
            If txtkodesatuan.Text = "" Or txtsatuan.Text = "" Then
                MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' The insert uses a new connection built from LokasiDB rather than the shared
                ' Conn, and both connection and command are disposed when the Using blocks end.
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()
                    Dim simpandata As String = "INSERT INTO Tb_Satuan (KodeSatuan, Satuan, Keterangan) VALUES (@kodesatuan, @satuan, @keterangan)"
                    Using command As New SQLiteCommand(simpandata, connection)
                        command.Parameters.AddWithValue("@kodesatuan", txtkodesatuan.Text)
                        command.Parameters.AddWithValue("@satuan", txtsatuan.Text)
                        command.Parameters.AddWithValue("@keterangan", txtketerangansatuan.Text)
                        command.ExecuteNonQuery()
                    End Using
                End Using
                MessageBox.Show("Data berhasil ditambahkan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Reached only after ExecuteNonQuery returns; if the insert throws, neither the
                ' success message nor this reset runs.
                Call KondisiAwalPengaturanUmum()
            End If
        ElseIf cmdsimpansatuan.Text = "Edit" Then
            If txtkodesatuan.Text = "" Or txtsatuan.Text = "" Then
                MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()
                    ' The code is only the match key in WHERE, not a column being set, so editing
                    ' can change the unit and description but never the code itself.
                    Dim updatedata As String = "UPDATE Tb_Satuan SET 
                                      Satuan = @satuan,
                                      Keterangan = @keterangan WHERE KodeSatuan = @kodesatuan"
                    Using Command As New SQLiteCommand(updatedata, connection)
                    Command.Parameters.AddWithValue("@satuan", txtsatuan.Text)
                    Command.Parameters.AddWithValue("@keterangan", txtketerangansatuan.Text)
                    ' The key comes from whatever is currently in txtkodesatuan; if that text no
                    ' longer matches a stored code, the update changes no rows yet still reports
                    ' success.
                    Command.Parameters.AddWithValue("@kodesatuan", txtkodesatuan.Text)
                    Command.ExecuteNonQuery()
                    End Using
                End Using
                MessageBox.Show("Data Berhasil Diedit", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Call KondisiAwalPengaturanUmum()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the clicked row into the edit boxes and switches the save button into "Edit" mode,
    ''' which the next click of Cmdsimpansatuan_Click uses to run an UPDATE.
    ''' </summary>
    Private Sub Tabelsatuan_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles tabelsatuan.CellClick
        ' CurrentRow is read before On Error Resume Next takes effect, so it is not covered by
        ' that handler.
        Dim Baris = tabelsatuan.CurrentRow.Index
        ' From here on, a failing assignment is skipped. For example, a DBNull description cannot
        ' be converted to String, so txtketerangansatuan keeps its previous text instead of
        ' clearing.
        On Error Resume Next
        ' Cells are read by position 0 to 2, which matches the Select * column order loaded by
        ' UpdateTabelSatuan.
        txtkodesatuan.Text = tabelsatuan.Item(0, Baris).Value
        txtsatuan.Text = tabelsatuan.Item(1, Baris).Value
        txtketerangansatuan.Text = tabelsatuan.Item(2, Baris).Value
        cmdsimpansatuan.Text = "Edit"
    End Sub

    ''' <summary>
    ''' Deletion is keyed on the code in txtkodesatuan, not on the highlighted row. Whatever was
    ''' last loaded by a click, or generated by "Tambah", is what gets deleted.
    ''' </summary>
    Private Sub Tabelsatuan_KeyDown(sender As Object, e As KeyEventArgs) Handles tabelsatuan.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' An empty code box means no row has been selected or generated, so nothing is sent to
            ' the database.
            If txtkodesatuan.Text = "" Then
                MessageBox.Show("Pilih data yang akan dihapus terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim Konfirmasi As DialogResult
            Konfirmasi = MessageBox.Show("Apakah anda yakin ingin hapus satuan " + txtkodesatuan.Text + " ?", "Konfirmasi Hapus", MessageBoxButtons.YesNo)
            ' Only an explicit Yes deletes; any other answer falls through to the Else branch.
            If Konfirmasi = System.Windows.Forms.DialogResult.Yes Then
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()
                    Dim deletedata As String = "DELETE FROM Tb_Satuan WHERE KodeSatuan = @kodesatuan"
                    Using command As New SQLiteCommand(deletedata, connection)
                        command.Parameters.AddWithValue("@kodesatuan", txtkodesatuan.Text)
                        command.ExecuteNonQuery()
                    End Using
                End Using
                MessageBox.Show("Data berhasil dihapus", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Call KondisiAwalPengaturanUmum()
            Else
                ' Declining still resets the section, so the boxes and button mode are cleared
                ' just as after a successful delete.
                Call KondisiAwalPengaturanUmum()
                Exit Sub
            End If
        End If
    End Sub

#End Region

#Region "--Jenis Item--"
    ''' <summary>
    ''' Same loading cycle as UpdateTabelSatuan for Tb_JenisItem, with widths by position 0 = code,
    ''' 1 = kind, 2 = description, so the column order of Select * matters here too.
    ''' </summary>
    Public Sub UpdateTabelJenis()
        Konfig()
        Da = New SQLiteDataAdapter("Select * from Tb_JenisItem", Conn)
        Ds = New DataSet
        Ds.Clear()
        Da.Fill(Ds, "Tb_JenisItem")
        tabeljenisitem.DataSource = Ds.Tables("Tb_JenisItem")
        tabeljenisitem.Columns("KodeJenis").HeaderText = "Kode"
        tabeljenisitem.Columns("Jenis").HeaderText = "Jenis"
        tabeljenisitem.Columns("Keterangan").HeaderText = "Keterangan"
        tabeljenisitem.Columns(0).Width = 80
        tabeljenisitem.Columns(1).Width = 180
        tabeljenisitem.Columns(2).Width = 200
    End Sub

    ''' <summary>
    ''' Proposes the next item-kind code as "J" plus three digits, e.g. highest "J041" gives 41 + 1
    ''' = 42, then "J042". An empty table yields "J001".
    ''' </summary>
    Public Sub NomorOtomatisJenis()
        Dim NewKode As String
        Dim Hitung As Long
        Dim UrutanKode As String
        Konfig()
        Cmd = New SQLiteCommand("Select * from Tb_JenisItem where KodeJenis In (Select max (KodeJenis) from Tb_JenisItem)", Conn)
        Rd = Cmd.ExecuteReader
        Rd.Read()
        If Not Rd.HasRows Then
            UrutanKode = "J" + "001"
        Else
            ' Only the last three characters are parsed, so the one-letter prefix length does not
            ' affect the arithmetic; a code whose tail is not numeric makes the conversion fail
            ' here.
            Hitung = Microsoft.VisualBasic.Right(Rd.GetString(0), 3) + 1
            UrutanKode = "J" + Microsoft.VisualBasic.Right("000" & Hitung, 3)
        End If
        NewKode = UrutanKode
        txtkodejenis.Text = NewKode
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Same caption-driven mode switch as the unit button: "Tambah" generates a code, "Simpan"
    ''' inserts, and "Edit" updates by KodeJenis.
    ''' </summary>
    Private Sub Cmdsimpanjenis_Click(sender As Object, e As EventArgs) Handles cmdsimpanjenis.Click
        If cmdsimpanjenis.Text = "Tambah" Then
            cmdsimpanjenis.Text = "Simpan"
            txtjenis.Focus()
            Call NomorOtomatisJenis()
        ElseIf cmdsimpanjenis.Text = "Simpan" Then
            ' Code and kind name are required before either the insert or the update runs.
            If txtkodejenis.Text = "" Or txtjenis.Text = "" Then
                MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()
                    Dim simpandata As String = "INSERT INTO Tb_JenisItem (KodeJenis, Jenis, Keterangan) VALUES (@kodejenis, @jenis, @keterangan)"
                    Using command As New SQLiteCommand(simpandata, connection)
                        command.Parameters.AddWithValue("@kodejenis", txtkodejenis.Text)
                        command.Parameters.AddWithValue("@jenis", txtjenis.Text)
                        command.Parameters.AddWithValue("@keterangan", txtketeranganjenis.Text)
                        command.ExecuteNonQuery()
                    End Using
                End Using
                MessageBox.Show("Data berhasil ditambahkan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Call KondisiAwalPengaturanUmum()
            End If
        ElseIf cmdsimpanjenis.Text = "Edit" Then
            If txtkodejenis.Text = "" Or txtjenis.Text = "" Then
                MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()
                    ' KodeJenis appears only in WHERE, so the code of an existing item kind cannot
                    ' be changed through this form.
                    Dim updatedata As String = "UPDATE Tb_JenisItem SET 
                                      Jenis = @jenis,
                                      Keterangan = @keterangan WHERE KodeJenis = @kodejenis"
                    Using Command As New SQLiteCommand(updatedata, connection)
                    Command.Parameters.AddWithValue("@jenis", txtjenis.Text)
                    Command.Parameters.AddWithValue("@keterangan", txtketeranganjenis.Text)
                    Command.Parameters.AddWithValue("@kodejenis", txtkodejenis.Text)
                    Command.ExecuteNonQuery()
                    End Using
                End Using
                MessageBox.Show("Data Berhasil Diedit", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Call KondisiAwalPengaturanUmum()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the clicked item-kind row into the boxes by column position and sets the button to
    ''' "Edit"; null cells are skipped by On Error Resume Next and leave the old box text.
    ''' </summary>
    Private Sub Tabeljenisitem_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles tabeljenisitem.CellClick
        Dim Baris = tabeljenisitem.CurrentRow.Index
        On Error Resume Next
        txtkodejenis.Text = tabeljenisitem.Item(0, Baris).Value
        txtjenis.Text = tabeljenisitem.Item(1, Baris).Value
        txtketeranganjenis.Text = tabeljenisitem.Item(2, Baris).Value
        cmdsimpanjenis.Text = "Edit"
    End Sub

    ''' <summary>
    ''' Deletes the item kind whose code sits in txtkodejenis after a Yes/No confirmation; both
    ''' answers end with the section reset.
    ''' </summary>
    Private Sub Tabeljenisitem_KeyDown(sender As Object, e As KeyEventArgs) Handles tabeljenisitem.KeyDown
        If e.KeyCode = Keys.Delete Then
            If txtkodejenis.Text = "" Then
                MessageBox.Show("Pilih data yang akan dihapus terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim Konfirmasi As DialogResult
            Konfirmasi = MessageBox.Show("Apakah anda yakin ingin hapus jenis item " + txtkodejenis.Text + " ?", "Konfirmasi Hapus", MessageBoxButtons.YesNo)
            If Konfirmasi = System.Windows.Forms.DialogResult.Yes Then
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()
                    ' The delete is a plain parameterized statement on KodeJenis; a code with no
                    ' matching row deletes nothing, but the success message is still shown.
                    Dim deletedata As String = "DELETE FROM Tb_JenisItem WHERE KodeJenis = @kodejenis"
                    Using command As New SQLiteCommand(deletedata, connection)
                        command.Parameters.AddWithValue("@kodejenis", txtkodejenis.Text)
                        command.ExecuteNonQuery()
                    End Using
                End Using
                MessageBox.Show("Data berhasil dihapus", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Call KondisiAwalPengaturanUmum()
            Else
                Call KondisiAwalPengaturanUmum()
                Exit Sub
            End If
        End If
    End Sub

#End Region

#Region "--Data Supplier--"
    ''' <summary>
    ''' Loads Tb_Supplier into tabelsupplier with four columns, widths by position 0 = id, 1 = name,
    ''' 2 = address, 3 = phone number.
    ''' </summary>
    Public Sub UpdateTabelSupplier()
        Konfig()
        Da = New SQLiteDataAdapter("Select * from Tb_Supplier", Conn)
        Ds = New DataSet
        Ds.Clear()
        Da.Fill(Ds, "Tb_Supplier")
        tabelsupplier.DataSource = Ds.Tables("Tb_Supplier")
        tabelsupplier.Columns("IdSupplier").HeaderText = "Kode"
        tabelsupplier.Columns("NamaSupplier").HeaderText = "Nama"
        tabelsupplier.Columns("Alamat").HeaderText = "Alamat"
        tabelsupplier.Columns("NoHP").HeaderText = "NoHP"
        tabelsupplier.Columns(0).Width = 80
        tabelsupplier.Columns(1).Width = 180
        tabelsupplier.Columns(2).Width = 200
        tabelsupplier.Columns(3).Width = 100
    End Sub

    ''' <summary>
    ''' Proposes the next supplier id as "ID" plus three digits from the highest IdSupplier, e.g.
    ''' "ID099" gives 99 + 1 = 100, then "ID100".
    ''' </summary>
    Public Sub NomorOtomatisSupplier()
        Dim NewKode As String
        Dim Hitung As Long
        Dim UrutanKode As String
        Konfig()
        ' The sequence is taken only from Tb_Supplier, so supplier and customer ids count
        ' independently and can hold the same value such as "ID001".
        Cmd = New SQLiteCommand("Select * from Tb_Supplier where IdSupplier In (Select max (IdSupplier) from Tb_Supplier)", Conn)
        Rd = Cmd.ExecuteReader
        Rd.Read()
        If Not Rd.HasRows Then
            UrutanKode = "ID" + "001"
        Else
            Hitung = Microsoft.VisualBasic.Right(Rd.GetString(0), 3) + 1
            UrutanKode = "ID" + Microsoft.VisualBasic.Right("000" & Hitung, 3)
        End If
        NewKode = UrutanKode
        txtidsupplier.Text = NewKode
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Same three-mode button as the other sections; only the id and supplier name are checked,
    ''' while address and phone may be empty.
    ''' </summary>
    Private Sub Cmdsimpansupplier_Click(sender As Object, e As EventArgs) Handles cmdsimpansupplier.Click
        If cmdsimpansupplier.Text = "Tambah" Then
            cmdsimpansupplier.Text = "Simpan"
            txtnamasupplier.Focus()
            Call NomorOtomatisSupplier()
        ElseIf cmdsimpansupplier.Text = "Simpan" Then
            If txtidsupplier.Text = "" Or txtnamasupplier.Text = "" Then
                MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()
                    ' The four parameters are bound by name, so the order of the AddWithValue
                    ' calls below does not need to match the column list.
                    Dim simpandata As String = "INSERT INTO Tb_Supplier (IdSupplier, NamaSupplier, Alamat, NoHP) VALUES (@idsupplier, @namasupplier, @alamat, @nohp)"
                    Using command As New SQLiteCommand(simpandata, connection)
                        command.Parameters.AddWithValue("@idsupplier", txtidsupplier.Text)
                        command.Parameters.AddWithValue("@namasupplier", txtnamasupplier.Text)
                        command.Parameters.AddWithValue("@alamat", txtalamatsupplier.Text)
                        command.Parameters.AddWithValue("@nohp", txtnohpsupplier.Text)
                        command.ExecuteNonQuery()
                    End Using
                End Using
                MessageBox.Show("Data berhasil ditambahkan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Call KondisiAwalPengaturanUmum()
            End If
        ElseIf cmdsimpansupplier.Text = "Edit" Then
            If txtidsupplier.Text = "" Or txtnamasupplier.Text = "" Then
                MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()
                    ' IdSupplier is the match key only, so name, address and phone can be edited
                    ' but the id stays fixed.
                    Dim updatedata As String = "UPDATE Tb_Supplier SET 
                                      NamaSupplier = @namasupplier,
                                      Alamat = @alamat,
                                      NoHP = @nohp WHERE IdSupplier = @idsupplier"
                    Using Command As New SQLiteCommand(updatedata, connection)
                    Command.Parameters.AddWithValue("@namasupplier", txtnamasupplier.Text)
                    Command.Parameters.AddWithValue("@alamat", txtalamatsupplier.Text)
                    Command.Parameters.AddWithValue("@nohp", txtnohpsupplier.Text)
                    Command.Parameters.AddWithValue("@idsupplier", txtidsupplier.Text)
                    Command.ExecuteNonQuery()
                    End Using
                End Using
                MessageBox.Show("Data Berhasil Diedit", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Call KondisiAwalPengaturanUmum()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads cells 0 to 3 into id, name, address and phone by position, so it depends on the Select
    ''' * order used by UpdateTabelSupplier.
    ''' </summary>
    Private Sub Tabelsupplier_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles tabelsupplier.CellClick
        Dim Baris = tabelsupplier.CurrentRow.Index
        On Error Resume Next
        txtidsupplier.Text = tabelsupplier.Item(0, Baris).Value
        txtnamasupplier.Text = tabelsupplier.Item(1, Baris).Value
        txtalamatsupplier.Text = tabelsupplier.Item(2, Baris).Value
        txtnohpsupplier.Text = tabelsupplier.Item(3, Baris).Value
        cmdsimpansupplier.Text = "Edit"
    End Sub

    ''' <summary>
    ''' Deletes the supplier whose id is in txtidsupplier after confirmation, not necessarily the
    ''' row currently highlighted in the grid.
    ''' </summary>
    Private Sub Tabelsupplier_KeyDown(sender As Object, e As KeyEventArgs) Handles tabelsupplier.KeyDown
        If e.KeyCode = Keys.Delete Then
            If txtidsupplier.Text = "" Then
                MessageBox.Show("Pilih data yang akan dihapus terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim Konfirmasi As DialogResult
            Konfirmasi = MessageBox.Show("Apakah anda yakin ingin hapus supplier " + txtidsupplier.Text + " ?", "Konfirmasi Hapus", MessageBoxButtons.YesNo)
            If Konfirmasi = System.Windows.Forms.DialogResult.Yes Then
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()
                    Dim deletedata As String = "DELETE FROM Tb_Supplier WHERE IdSupplier = @idsupplier"
                    Using command As New SQLiteCommand(deletedata, connection)
                        command.Parameters.AddWithValue("@idsupplier", txtidsupplier.Text)
                        command.ExecuteNonQuery()
                    End Using
                End Using
                MessageBox.Show("Data berhasil dihapus", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Call KondisiAwalPengaturanUmum()
            Else
                Call KondisiAwalPengaturanUmum()
                Exit Sub
            End If
        End If
    End Sub

#End Region

#Region "--Data Customer--"
    ''' <summary>
    ''' Loads Tb_Customer into tabelcustomer with the same four-column layout and position-based
    ''' widths as the supplier grid.
    ''' </summary>
    Public Sub UpdateTabelCustomer()
        Konfig()
        Da = New SQLiteDataAdapter("Select * from Tb_Customer", Conn)
        Ds = New DataSet
        Ds.Clear()
        Da.Fill(Ds, "Tb_Customer")
        tabelcustomer.DataSource = Ds.Tables("Tb_Customer")
        tabelcustomer.Columns("IdCustomer").HeaderText = "Kode"
        tabelcustomer.Columns("NamaCustomer").HeaderText = "Nama"
        tabelcustomer.Columns("Alamat").HeaderText = "Alamat"
        tabelcustomer.Columns("NoHP").HeaderText = "NoHP"
        tabelcustomer.Columns(0).Width = 80
        tabelcustomer.Columns(1).Width = 180
        tabelcustomer.Columns(2).Width = 200
        tabelcustomer.Columns(3).Width = 100
    End Sub

    ''' <summary>
    ''' Proposes the next customer id as "ID" plus three digits from the highest IdCustomer. An
    ''' empty table gives "ID001", and after "ID999" the three-digit cut wraps to "ID000".
    ''' </summary>
    Public Sub NomorOtomatisCustomer()
        Dim NewKode As String
        Dim Hitung As Long
        Dim UrutanKode As String
        Konfig()
        Cmd = New SQLiteCommand("Select * from Tb_Customer where IdCustomer In (Select max (IdCustomer) from Tb_Customer)", Conn)
        Rd = Cmd.ExecuteReader
        Rd.Read()
        If Not Rd.HasRows Then
            UrutanKode = "ID" + "001"
        Else
            Hitung = Microsoft.VisualBasic.Right(Rd.GetString(0), 3) + 1
            UrutanKode = "ID" + Microsoft.VisualBasic.Right("000" & Hitung, 3)
        End If
        NewKode = UrutanKode
        txtidcustomer.Text = NewKode
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Same caption-driven flow as the supplier button, keyed on IdCustomer; each successful insert
    ''' or update ends with the section reset.
    ''' </summary>
    Private Sub Cmdsimpancustomer_Click(sender As Object, e As EventArgs) Handles cmdsimpancustomer.Click
        If cmdsimpancustomer.Text = "Tambah" Then
            cmdsimpancustomer.Text = "Simpan"
            txtnamacustomer.Focus()
            Call NomorOtomatisCustomer()
        ElseIf cmdsimpancustomer.Text = "Simpan" Then
            If txtidcustomer.Text = "" Or txtnamacustomer.Text = "" Then
                MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()
                    Dim simpandata As String = "INSERT INTO Tb_Customer (IdCustomer, NamaCustomer, Alamat, NoHP) VALUES (@idcustomer, @namacustomer, @alamat, @nohp)"
                    Using command As New SQLiteCommand(simpandata, connection)
                        command.Parameters.AddWithValue("@idcustomer", txtidcustomer.Text)
                        command.Parameters.AddWithValue("@namacustomer", txtnamacustomer.Text)
                        command.Parameters.AddWithValue("@alamat", txtalamatcustomer.Text)
                        command.Parameters.AddWithValue("@nohp", txtnohpcustomer.Text)
                        command.ExecuteNonQuery()
                    End Using
                End Using
                MessageBox.Show("Data berhasil ditambahkan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Call KondisiAwalPengaturanUmum()
            End If
        ElseIf cmdsimpancustomer.Text = "Edit" Then
            If txtidcustomer.Text = "" Or txtnamacustomer.Text = "" Then
                MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()
                    ' IdCustomer appears only in WHERE, so an edit keeps the customer's id and
                    ' rewrites the name, address and phone from the boxes.
                    Dim updatedata As String = "UPDATE Tb_Customer SET 
                                      NamaCustomer = @namacustomer,
                                      Alamat = @alamat,
                                      NoHP = @nohp WHERE IdCustomer = @idcustomer"
                    Using Command As New SQLiteCommand(updatedata, connection)
                    Command.Parameters.AddWithValue("@namacustomer", txtnamacustomer.Text)
                    Command.Parameters.AddWithValue("@alamat", txtalamatcustomer.Text)
                    Command.Parameters.AddWithValue("@nohp", txtnohpcustomer.Text)
                    Command.Parameters.AddWithValue("@idcustomer", txtidcustomer.Text)
                    Command.ExecuteNonQuery()
                    End Using
                End Using
                MessageBox.Show("Data Berhasil Diedit", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Call KondisiAwalPengaturanUmum()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the clicked customer row into the four boxes by position and switches the button to
    ''' "Edit"; a null cell is skipped and leaves that box's previous text.
    ''' </summary>
    Private Sub Tabelcustomer_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles tabelcustomer.CellClick
        Dim Baris = tabelcustomer.CurrentRow.Index
        On Error Resume Next
        txtidcustomer.Text = tabelcustomer.Item(0, Baris).Value
        txtnamacustomer.Text = tabelcustomer.Item(1, Baris).Value
        txtalamatcustomer.Text = tabelcustomer.Item(2, Baris).Value
        txtnohpcustomer.Text = tabelcustomer.Item(3, Baris).Value
        cmdsimpancustomer.Text = "Edit"
    End Sub
#End Region
#End Region
#End Region

End Class
