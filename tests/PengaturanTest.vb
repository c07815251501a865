Imports System.Data.SQLite
Imports System.IO
Imports System.Reflection

''' <summary>
''' Drives the settings panels of the main menu (users, password, access rights, profile, general
''' lists, backup and restore) through their controls, then checks both the form state and the rows
''' left in the database.
''' </summary>
Public Class PengaturanTest
    ''' <summary>
    ''' Shared incomplete-data message; every empty-field check below compares it with
    ''' PesanTerakhir, so it must match the program's text exactly.
    ''' </summary>
    Private Const Lengkap As String = "Data belum lengkap, Silahkan isi terlebih dahulu !"
    ''' <summary>
    ''' Full path, because the test compares it with the path shown in txtfilebackup after the
    ''' dialog and also splices it into the ATTACH statement.
    ''' </summary>
    Private Shared ReadOnly Backup As String = Path.GetFullPath("backup-uji.db")
    ''' <summary>
    ''' Sums the row counts of the same twelve tables BuatBackup fills with one row each. It reads
    ''' 12 after a full restore and 0 after cleaning.
    ''' </summary>
    Private Const JumlahData As String = "SELECT (SELECT COUNT(*) FROM Tb_Customer) + (SELECT COUNT(*) FROM Tb_JenisItem) + (SELECT COUNT(*) FROM Tb_KonsinyasiMasuk) + (SELECT COUNT(*) FROM Tb_ListItem) + (SELECT COUNT(*) FROM Tb_MutasiItem) + (SELECT COUNT(*) FROM Tb_Pembelian) + (SELECT COUNT(*) FROM Tb_Penjualan) + (SELECT COUNT(*) FROM Tb_PurchaseOrder) + (SELECT COUNT(*) FROM Tb_ReturKonsinyasi) + (SELECT COUNT(*) FROM Tb_Satuan) + (SELECT COUNT(*) FROM Tb_StockOpname) + (SELECT COUNT(*) FROM Tb_Supplier)"

    Private Shared Sub Buka(tombol As Button)
        ' The settings item is clicked first because Button.PerformClick raises Click only when
        ' the button can be selected, which needs its panel shown.
        Layar.FormMenuUtama.ToolStripPengaturan.PerformClick()
        tombol.PerformClick()
    End Sub

    ''' <summary>
    ''' Raises a key or cell event through the control's own On... method: there is no public way to
    ''' press a key or click a cell on these controls here.
    ''' </summary>
    Private Shared Sub Angkat(kontrol As Control, peristiwa As String, e As EventArgs)
        ' GetMethod looks up by name alone, so the On... name must exist on the control's type
        ' with a single overload. A wrong name returns Nothing and the Invoke then fails.
        kontrol.GetType().GetMethod(peristiwa, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kontrol, {e})
    End Sub

    ''' <summary>
    ''' Answers a file dialog. Under Mono it is a form of its own, and closing it any other way reads
    ''' as Cancel, so the name is typed into its file name box and its Open/Save button pressed
    ''' (a dialog that stays open, e.g. on a missing file, is then closed).
    ''' </summary>
    Private Shared Function PilihFile(nama As String) As Action(Of Form)
        Return Sub(f)
                   ' The form passed in is the dialog's own window; its private owner field leads
                   ' back to the FileDialog object that holds the controls.
                   Dim dialog = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                   ' The fields are looked up on FileDialog, not on the runtime subclass, because
                   ' private fields of a base class are not returned by GetField on a derived
                   ' type.
                   Dim bagian = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
                   DirectCast(bagian("fileNameComboBox"), ComboBox).Text = nama
                   DirectCast(bagian("openSaveButton"), Button).PerformClick()
                   If f.Visible Then f.Close()
               End Sub
    End Function

    ''' <summary>A second user with admin's password ("admin") and salt.</summary>
    Private Shared Sub TambahPengguna(username As String, level As String)
        ' Copies USR001's stored hash and salt, so the new user logs in with "admin". The id is
        ' fixed at USR002, so each test calls this once. Username and level are spliced into the
        ' SQL text and must not contain a single quote.
        Perintah("INSERT INTO Tb_Pengguna SELECT 'USR002', '" & username & "', UserPassword, Security, '" & level & "' FROM Tb_Pengguna WHERE UserId = 'USR001'")
    End Sub

    ''' <summary>
    ''' Adds a Kasir user through the user panel, then logs in as that user and checks what the
    ''' Kasir level may see.
    ''' </summary>
    <Fact>
    Public Sub TambahPenggunaKasirLaluMasukDenganHakKasir()
        Jalankan(
            Sub()
                Masuk()
                Dim menu = Layar.FormMenuUtama
                Buka(menu.cmdpenguser)
                Assert.True(menu.PanelPengguna.Visible)
                Assert.False(menu.txtuserid.Enabled)
                Assert.Equal({"Administrator", "Gudang", "Kasir"}, menu.cmblevel.Items.Cast(Of String)())
                ' The first press only switches to add mode and fills the next id. The seeded
                ' admin is USR001, so this gives USR002. The press at the end saves.
                menu.cmdsimpanuser.PerformClick()
                Assert.Equal("USR002", menu.txtuserid.Text)
                menu.txtusername.Text = "kasir"
                menu.txtpassword.Text = "rahasia"
                Assert.Equal("*"c, menu.txtpassword.PasswordChar)
                menu.cbshow.Checked = True
                ' Checking cbshow turns masking off: PasswordChar goes from '*' to ChrW(0).
                Assert.Equal(ChrW(0), menu.txtpassword.PasswordChar)
                menu.cmblevel.SelectedItem = "Kasir"
                menu.cmdsimpanuser.PerformClick()
                Assert.Equal("Data berhasil ditambahkan", PesanTerakhir())
                ' After a save the button is back in its "Tambah" state, ready for the next add.
                Assert.Equal("Tambah", menu.cmdsimpanuser.Text)

                ' the login finds the password and counts the history with the new user's salt
                Masuk("kasir", "rahasia")
                ' 60 and not 59: the admin login made earlier in this test does not count against
                ' kasir.
                Assert.Equal("Anda memiliki 60 kali kesempatan akses dari batas maksimum akses.", PesanTerakhir())
                Assert.Equal("Kasir", menu.STLabel6.Text)
                Assert.False(menu.ToolStripDataItem.Visible)
                Assert.True(menu.ToolStripPenjualan.Visible)
                Assert.False(menu.cmdpengrestore.Enabled)
            End Sub)
    End Sub

    ''' <summary>
    ''' The old password must be confirmed with Enter before a new one can be saved; afterwards only
    ''' the new password logs in.
    ''' </summary>
    <Fact>
    Public Sub UbahPasswordSetelahPasswordLamaDiterima()
        Jalankan(
            Sub()
                Masuk()
                Dim menu = Layar.FormMenuUtama
                Buka(menu.cmdpengpassword)
                Assert.False(menu.cmdsimpanpassword.Enabled)
                menu.txtpasswordlama.Text = "salah"
                ' Char 13 is Enter; the check runs on the key press. A wrong password leaves the
                ' new-password box disabled.
                Angkat(menu.txtpasswordlama, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                Assert.Equal("Password lama salah !", PesanTerakhir())
                Assert.False(menu.txtpasswordbaru.Enabled)

                menu.txtpasswordlama.Text = "admin"
                Angkat(menu.txtpasswordlama, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                ' The correct old password enables Save; the new and confirm boxes must then
                ' match.
                Assert.True(menu.cmdsimpanpassword.Enabled)
                menu.txtpasswordbaru.Text = "baru"
                menu.txtkonfirmasi.Text = "lain"
                menu.cmdsimpanpassword.PerformClick()
                Assert.Equal("Konfirmasi password tidak sama !", PesanTerakhir())
                menu.cbshowpassword.Checked = True
                Assert.Equal(ChrW(0), menu.txtkonfirmasi.PasswordChar)
                menu.txtkonfirmasi.Text = "baru"
                menu.cmdsimpanpassword.PerformClick()
                Assert.Equal("Data berhasil disimpan", PesanTerakhir())
                ' Save is disabled again after a successful change, so a further change needs the
                ' old password confirmed anew.
                Assert.False(menu.cmdsimpanpassword.Enabled)
                Assert.Equal("$2a$11$.goV5FZ2opb11Mk87uWdPu", Nilai("SELECT Security FROM Tb_Pengguna WHERE UserId = 'USR001'"))

                Masuk("admin", "admin")
                ' The old password no longer logs in after the change.
                Assert.Equal("Username atau Password Salah!", PesanTerakhir())
                ' the earlier login is still counted
                Masuk("admin", "baru")
                ' Only the login made at the start of this test is on record; the refused one adds
                ' nothing, so this login leaves 59.
                Assert.Equal("Anda memiliki 59 kali kesempatan akses dari batas maksimum akses.", PesanTerakhir())
            End Sub)
    End Sub

    ''' <summary>
    ''' Changes the Gudang access rights and checks the saved row. It then checks that reselecting
    ''' the level reloads the saved flags and that a Gudang login follows them.
    ''' </summary>
    <Fact>
    Public Sub HakAksesGudangDisimpanDanDipakaiSaatLogin()
        Jalankan(
            Sub()
                ' Added before logging in so the Gudang user exists for the login with password
                ' "admin" at the end.
                TambahPengguna("gudang", "Gudang")
                Masuk()
                Dim menu = Layar.FormMenuUtama
                Buka(menu.cmdpengakses)
                ' Selecting a level loads its flags into the check boxes: Gudang comes with
                ' DataItem on and Penjualan off.
                menu.cmblevelakses.SelectedItem = "Gudang"
                Assert.True(menu.cbdataitem.Checked)
                Assert.False(menu.cbpenjualan.Checked)
                menu.cbdataitem.Checked = False
                menu.cbrestore.Checked = True
                menu.cmdsimpanakses.PerformClick()
                Assert.Equal("Data berhasil disimpan", PesanTerakhir())
                ' The boxes are cleared after saving: Pembelian is TRUE in the saved row yet its
                ' box reads unchecked here.
                Assert.False(menu.cbpembelian.Checked)
                ' The twenty flags are in column order. DataItem FALSE (first) and Restore TRUE
                ' (last) are the two boxes changed above; Penjualan stays FALSE as it was loaded.
                Assert.Equal("Gudang FALSE TRUE TRUE FALSE TRUE TRUE FALSE TRUE TRUE TRUE TRUE FALSE TRUE TRUE FALSE FALSE FALSE TRUE FALSE TRUE",
                             Nilai("SELECT Level||' '||DataItem||' '||ItemBaru||' '||EditItem||' '||InputHarga||' '||Pembelian||' '||Konsinyasi||' '||Penjualan||' '||StockOpname||' '||Laporan||' '||LaporanUmum||' '||LaporanPembelian||' '||LaporanPenjualan||' '||LaporanStockOpname||' '||Pengaturan||' '||Profil||' '||Umum||' '||User||' '||UbahPassword||' '||HakAkses||' '||Restore FROM Tb_HakAkses WHERE Level = 'Gudang'"))
                ' Reselecting the level reads the flags back from the table, showing the saved
                ' values rather than the cleared boxes.
                menu.cmblevelakses.SelectedItem = "Gudang"
                Assert.False(menu.cbdataitem.Checked)
                Assert.True(menu.cbpembelian.Checked)

                Masuk("gudang", "admin")
                Assert.Equal("Gudang", menu.STLabel6.Text)
                Assert.False(menu.ToolStripDataItem.Visible)
                Assert.True(menu.ToolStripPembelian.Visible)
            End Sub)
    End Sub

    ''' <summary>Fills one row into each table that Bersihkan Database empties, then backs up.</summary>
    Private Shared Sub BuatBackup()
        ' A file left from an earlier run is removed first, so the checks that follow read only
        ' this run's backup.
        If File.Exists(Backup) Then File.Delete(Backup)
        Jalankan(
            Sub()
                For Each tabel In {"Tb_Customer", "Tb_JenisItem", "Tb_KonsinyasiMasuk", "Tb_ListItem", "Tb_MutasiItem", "Tb_Pembelian", "Tb_Penjualan", "Tb_PurchaseOrder", "Tb_ReturKonsinyasi", "Tb_Satuan", "Tb_StockOpname", "Tb_Supplier"}
                    Perintah("INSERT INTO " & tabel & " SELECT 'X1'" & String.Concat(Enumerable.Repeat(", 1", Nilai("SELECT COUNT(*) FROM pragma_table_info('" & tabel & "')") - 1)))
                Next
                Masuk()
                Dim menu = Layar.FormMenuUtama
                Buka(menu.cmdpengrestore)
                ' The dialog handler must be set before the click that opens the dialog; it
                ' answers with the backup path.
                SaatDialog = PilihFile(Backup)
                menu.cmdcaribackup.PerformClick()
                Assert.Equal(Backup, menu.txtfilebackup.Text)
                menu.cmdprosesbackup.PerformClick()
                Assert.Equal("Backup database berhasil disimpan.", PesanTerakhir())
                ' A finished backup clears the path box.
                Assert.Equal("", menu.txtfilebackup.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Makes a backup, then attaches it to the live database and compares every table of the live
    ''' file with its copy.
    ''' </summary>
    <Fact>
    Public Sub BackupMenyimpanSemuaTabelDenganBarisnya()
        BuatBackup()
        Using conn As New SQLiteConnection("Data Source=" & FileDB & ";Version=3;")
            conn.Open()
            Dim tabel As New List(Of String)
            ' The unqualified sqlite_master lists the live database's tables, so each of them must
            ' also exist in the attached copy b.
            Using cmd As New SQLiteCommand("ATTACH DATABASE '" & Backup & "' AS b; SELECT name FROM sqlite_master WHERE type = 'table'", conn)
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        tabel.Add(rd.GetString(0))
                    End While
                End Using
            End Using
            ' The live database holds sixteen tables.
            Assert.Equal(16, tabel.Count)
            For Each t In tabel
                ' The first column counts rows in the copy. The second counts live rows missing
                ' from it (EXCEPT), which must be 0 so that every live row was copied. The table
                ' name is passed as the message so a failure names it.
                Using cmd As New SQLiteCommand("SELECT (SELECT COUNT(*) FROM b." & t & "), (SELECT COUNT(*) FROM (SELECT * FROM " & t & " EXCEPT SELECT * FROM b." & t & "))", conn)
                    Using rd = cmd.ExecuteReader()
                        rd.Read()
                        Assert.True(rd.GetInt64(0) > 0, t)
                        Assert.Equal(0L, rd.GetInt64(1))
                    End Using
                End Using
            Next
        End Using
    End Sub

    ' The two Anak... paths end in End: JalankanAnak runs them in a child process.
    Public Shared Sub AnakBersihkan()
        ' USR001's stored password is overwritten by the caller, so the login uses pemilik, an
        ' Administrator that carries admin's copied password.
        Masuk("pemilik", "admin")
        Buka(Layar.FormMenuUtama.cmdpengrestore)
        ' Cleaning runs from the restore panel; per the note above, it ends the process.
        Layar.FormMenuUtama.cmdcleandatabase.PerformClick()
    End Sub

    Public Shared Sub AnakRestore()
        ' Admin can log in again here because cleaning put back a USR001 that verifies "admin".
        Masuk()
        Dim menu = Layar.FormMenuUtama
        Buka(menu.cmdpengrestore)
        ' Set before the browse click so the restore dialog is answered with the backup file.
        SaatDialog = PilihFile(Backup)
        menu.cmdcarirestore.PerformClick()
        menu.cmdprosesrestore.PerformClick()
    End Sub

    ''' <summary>
    ''' Cleans and restores in child processes and inspects the database from this process after
    ''' each step.
    ''' </summary>
    <Fact>
    Public Sub BersihkanLaluRestoreMengembalikanData()
        BuatBackup()
        ' Adds pemilik and spoils admin's stored password. The checks after cleaning show it
        ' removes the extra user and restores a USR001 whose password is "admin".
        TambahPengguna("pemilik", "Administrator")
        Perintah("UPDATE Tb_Pengguna SET UserPassword = 'lupa' WHERE UserId = 'USR001'")
        ' The child must exit with code 0.
        Assert.Equal(0, JalankanAnak("PengaturanTest.AnakBersihkan"))
        Assert.Equal(0L, Nilai(JumlahData))
        Assert.Equal("USR001", Nilai("SELECT group_concat(UserId) FROM Tb_Pengguna"))
        Assert.True(BCrypt.Net.BCrypt.Verify("admin", Nilai("SELECT UserPassword FROM Tb_Pengguna")))
        ' Cleaning keeps the single profile row.
        Assert.Equal(1L, Nilai("SELECT COUNT(*) FROM Tb_Profil"))

        ' The profile is changed so that the restore can be seen bringing back the backed-up name.
        Perintah("UPDATE Tb_Profil SET NamaPerusahaan = 'Lain'")
        Assert.Equal(0, JalankanAnak("PengaturanTest.AnakRestore"))
        ' 12: one row in each table filled by BuatBackup.
        Assert.Equal(12L, Nilai(JumlahData))
        Assert.Equal("Nama Toko", Nilai("SELECT NamaPerusahaan FROM Tb_Profil"))
        ' One user: the backup was taken before pemilik was added.
        Assert.Equal(1L, Nilai("SELECT COUNT(*) FROM Tb_Pengguna"))
    End Sub

    <Fact>
    Public Sub DeletePadaTabelCustomerMenghapusCustomer()
        Jalankan(
            Sub()
                Perintah("INSERT INTO Tb_Customer VALUES ('ID001', 'Budi', '', ''), ('ID002', 'Sari', '', '')")
                Masuk()
                Dim menu = Layar.FormMenuUtama
                Buka(menu.cmdpengumum)
                menu.TabUmum.SelectedTab = menu.TabPageCustomer
                ' Delete before any row is clicked is refused.
                Angkat(menu.tabelcustomer, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                Assert.Equal("Pilih data yang akan dihapus terlebih dahulu !", PesanTerakhir())

                menu.tabelcustomer.CurrentCell = menu.tabelcustomer.Rows(1).Cells(0)
                ' Setting CurrentCell alone does not pick the row; the CellClick on row 1 (ID002)
                ' does. After the delete, ID001 is the only row left, in the grid and in the
                ' table, and the id box is emptied.
                Angkat(menu.tabelcustomer, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
                Angkat(menu.tabelcustomer, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                Assert.Equal("Data berhasil dihapus", PesanTerakhir())
                Assert.Equal("ID001", Nilai("SELECT group_concat(IdCustomer) FROM Tb_Customer"))
                Assert.Equal(1, menu.tabelcustomer.Rows.Count)
                Assert.Equal("", menu.txtidcustomer.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SimpanDenganIsianKosongDitolak()
        Jalankan(
            Sub()
                Masuk()
                Dim menu = Layar.FormMenuUtama
                Buka(menu.cmdpenguser)
                ' The first press enters add mode; the second tries to save with every field
                ' empty.
                menu.cmdsimpanuser.PerformClick()
                menu.cmdsimpanuser.PerformClick()
                Assert.Equal(Lengkap, PesanTerakhir())
                menu.txtusername.Text = "baru"
                menu.cmdsimpanuser.PerformClick()
                Assert.Equal(Lengkap, PesanTerakhir())
                ' With a name and a password filled, the save is still refused, and no row is
                ' added.
                menu.txtpassword.Text = "baru"
                menu.cmdsimpanuser.PerformClick()
                Assert.Equal(Lengkap, PesanTerakhir())
                Assert.Equal(1L, Nilai("SELECT COUNT(*) FROM Tb_Pengguna"))

                Buka(menu.cmdpengpassword)
                menu.txtpasswordlama.Text = "admin"
                Angkat(menu.txtpasswordlama, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                ' Once the old password is accepted, a save with the new-password boxes empty is
                ' refused.
                menu.cmdsimpanpassword.PerformClick()
                Assert.Equal(Lengkap, PesanTerakhir())

                Buka(menu.cmdpengakses)
                ' Saving access rights with no level chosen is refused.
                menu.cmdsimpanakses.PerformClick()
                Assert.Equal(Lengkap, PesanTerakhir())
            End Sub)
    End Sub

    <Fact>
    Public Sub ProfilDisimpanDanTampilLagi()
        Jalankan(
            Sub()
                Masuk()
                Dim menu = Layar.FormMenuUtama
                Buka(menu.cmdpengprofil)
                Assert.True(menu.PanelProfil.Visible)
                ' These are the seeded profile values shown when the panel first opens.
                Assert.Equal({"Nama Toko", "Alamat Toko", "-"}, {menu.txtnamaperusahaan.Text, menu.txtalamat.Text, menu.txtnohp.Text})
                menu.txtnamaperusahaan.Text = "Toko Maju"
                menu.txtalamat.Text = "Jl. Merdeka 1"
                menu.txtnohp.Text = "0812"
                menu.cmdsimpanprofil.PerformClick()
                Assert.Equal("Data berhasil disimpan", PesanTerakhir())
                Assert.Equal("Toko Maju|Jl. Merdeka 1|0812", Nilai("SELECT NamaPerusahaan||'|'||Alamat||'|'||NoHP FROM Tb_Profil WHERE IdToko = 'ID001'"))

                Buka(menu.cmdpengumum)
                ' Clearing a profile box and then reopening the panel shows the values are read
                ' back from the table, not kept in the box.
                menu.txtnamaperusahaan.Text = ""
                Buka(menu.cmdpengprofil)
                Assert.Equal({"Toko Maju", "Jl. Merdeka 1", "0812"}, {menu.txtnamaperusahaan.Text, menu.txtalamat.Text, menu.txtnohp.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub UmumMenambahDanMengeditSatuanJenisSupplierCustomer()
        Jalankan(
            Sub()
                Masuk()
                Dim menu = Layar.FormMenuUtama
                Buka(menu.cmdpengumum)
                Assert.True(menu.PanelUmum.Visible)
                ' Each tuple holds a tab, its save button, its name box, a query fragment and the
                ' expected result. The codes are numbered per table with their own prefixes: ST
                ' for units, J for types, ID for suppliers and customers.
                For Each halaman In {(menu.TabPageSatuan, menu.cmdsimpansatuan, menu.txtsatuan, "KodeSatuan||':'||Satuan AS x FROM Tb_Satuan", "ST001:A,ST002:B"),
                                 (menu.TabPageJenisItem, menu.cmdsimpanjenis, menu.txtjenis, "KodeJenis||':'||Jenis AS x FROM Tb_JenisItem", "J001:A,J002:B"),
                                 (menu.TabPageSupplier, menu.cmdsimpansupplier, menu.txtnamasupplier, "IdSupplier||':'||NamaSupplier AS x FROM Tb_Supplier", "ID001:A,ID002:B"),
                                 (menu.TabPageCustomer, menu.cmdsimpancustomer, menu.txtnamacustomer, "IdCustomer||':'||NamaCustomer AS x FROM Tb_Customer", "ID001:A,ID002:B")}
                    menu.TabUmum.SelectedTab = halaman.Item1
                    For Each nama In {"A", "B"}
                        ' The first press switches the button to "Simpan"; the second saves the
                        ' typed name and sets it back to "Tambah".
                        halaman.Item2.PerformClick()
                        Assert.Equal("Simpan", halaman.Item2.Text)
                        halaman.Item3.Text = nama
                        halaman.Item2.PerformClick()
                        Assert.Equal("Data berhasil ditambahkan", PesanTerakhir())
                        Assert.Equal("Tambah", halaman.Item2.Text)
                    Next
                    ' group_concat over the ordered inner select gives, for units,
                    ' "ST001:A,ST002:B".
                    Assert.Equal(halaman.Item5, Nilai("SELECT group_concat(x) FROM (SELECT " & halaman.Item4 & " ORDER BY x)"))
                Next

                ' an edit through the grid's CellClick
                menu.TabUmum.SelectedTab = menu.TabPageSupplier
                menu.tabelsupplier.CurrentCell = menu.tabelsupplier.Rows(1).Cells(0)
                ' The CellClick on row 1 loads ID002 into the boxes and switches the button to
                ' Edit mode.
                Angkat(menu.tabelsupplier, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
                Assert.Equal("ID002", menu.txtidsupplier.Text)
                Assert.Equal("Edit", menu.cmdsimpansupplier.Text)
                menu.txtnamasupplier.Text = "Sumber Rejeki"
                menu.txtalamatsupplier.Text = "Pasar Baru"
                menu.cmdsimpansupplier.PerformClick()
                Assert.Equal("Data Berhasil Diedit", PesanTerakhir())
                Assert.Equal("Sumber Rejeki|Pasar Baru", Nilai("SELECT NamaSupplier||'|'||Alamat FROM Tb_Supplier WHERE IdSupplier = 'ID002'"))
                ' The edit touches only ID002; ID001 keeps its name.
                Assert.Equal("A", Nilai("SELECT NamaSupplier FROM Tb_Supplier WHERE IdSupplier = 'ID001'"))

                ' a save with an empty name is refused
                menu.TabUmum.SelectedTab = menu.TabPageSatuan
                menu.cmdsimpansatuan.PerformClick()
                ' The first press enters add mode; the second tries to save with an empty name,
                ' and the count stays at the two units added above.
                menu.cmdsimpansatuan.PerformClick()
                Assert.Equal(Lengkap, PesanTerakhir())
                Assert.Equal(2L, Nilai("SELECT COUNT(*) FROM Tb_Satuan"))
            End Sub)
    End Sub
End Class
