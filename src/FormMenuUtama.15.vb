Imports System.Data.SQLite
Partial Public Class FormMenuUtama
    Inherits System.Windows.Forms.Form

#Region "--Pengaturan Pengguna--"
    ''' <summary>
    ''' Shows only the user panel by hiding the other five settings panels, then resets its fields,
    ''' so each visit starts in the add state whatever was typed before.
    ''' </summary>
    Private Sub Cmdpenguser_Click(sender As Object, e As EventArgs) Handles cmdpenguser.Click
        PanelProfil.Visible = False
        PanelUmum.Visible = False
        PanelPengguna.Visible = True
        PanelPassword.Visible = False
        PanelAkses.Visible = False
        PanelRestore.Visible = False
        KondisiAwalPengaturanPengguna()
    End Sub

    ''' <summary>
    ''' The ID box is locked because NomorOtomatisPengguna fills it. The caption is set to Tambah
    ''' because Cmdsimpanuser_Click reads the caption as its mode.
    ''' </summary>
    Sub KondisiAwalPengaturanPengguna()
        txtuserid.Enabled = False
        txtuserid.Text = ""
        txtusername.Text = ""
        txtpassword.Text = ""
        cbshow.Checked = False
        ' Unchecking cbshow raises Cbshow_CheckedChanged only when the box was checked, so the
        ' mask is also set here for the case where it was already unchecked.
        txtpassword.PasswordChar = "*"
        MunculLevel(cmblevel)
        cmdsimpanuser.Text = "Tambah"
    End Sub

    ''' <summary>
    ''' Fills a level list with the three levels the login loads rights for.
    ''' </summary>
    Sub MunculLevel(cmb As ComboBox)
        ' Clearing first stops repeated panel visits from adding the three levels again each time.
        cmb.Items.Clear()
        cmb.Items.Add("Administrator")
        cmb.Items.Add("Gudang")
        cmb.Items.Add("Kasir")
    End Sub

    Public Sub NomorOtomatisPengguna()
        Dim NewKode As String
        Dim Hitung As Long
        Dim UrutanKode As String
        Konfig()
        ' Gets the row with the largest UserId through the shared Conn, Cmd and Rd used after
        ' Konfig. The maximum is taken on text, which matches numeric order only while every ID is
        ' USR plus exactly three digits.
        Cmd = New SQLiteCommand("Select * from Tb_Pengguna where UserId In (Select max (UserId) from Tb_Pengguna)", Conn)
        Rd = Cmd.ExecuteReader
        Rd.Read()
        ' On an empty table the subquery gives NULL and the IN matches nothing, so Read returns
        ' False and numbering starts at USR001.
        If Not Rd.HasRows Then
            UrutanKode = "USR" + "001"
        Else
            ' Same numbering as NomorOtomatisSatuan: "USR001" becomes "USR002".
            Hitung = Microsoft.VisualBasic.Right(Rd.GetString(0), 3) + 1
            ' Column 0 of the Select * row is taken as the ID. With Option Strict off, its
            ' three-character text converts to a number. Padding with 000 and keeping the last
            ' three digits turns 42 into 042, so USR041 is followed by USR042.
            UrutanKode = "USR" + Microsoft.VisualBasic.Right("000" & Hitung, 3)
        End If
        NewKode = UrutanKode
        txtuserid.Text = NewKode
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Each user gets a salt of its own in Security, and the password is hashed with it, as the
    ''' login reads them.
    ''' </summary>
    Private Sub Cmdsimpanuser_Click(sender As Object, e As EventArgs) Handles cmdsimpanuser.Click
        ' The caption is the mode. The first click turns it into Simpan and proposes an ID; the
        ' second validates and inserts, then the reset turns it back to Tambah.
        If cmdsimpanuser.Text = "Tambah" Then
            cmdsimpanuser.Text = "Simpan"
            txtusername.Focus()
            ' The ID is chosen when Tambah is pressed, not at save, from the largest ID stored at
            ' that moment.
            Call NomorOtomatisPengguna()
        ElseIf cmdsimpanuser.Text = "Simpan" Then
            ' All four fields must be filled. A missing one shows the message and leaves the form
            ' in Simpan mode, so the user can complete it.
            If txtuserid.Text = "" Or txtusername.Text = "" Or txtpassword.Text = "" Or cmblevel.Text = "" Then
                MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' BCrypt.Net's salt string carries the work factor, and a hash built from it
                ' starts with that salt, so BCrypt.Verify can later check a password from
                ' UserPassword alone, as Txtpasswordlama_KeyPress does.
                Dim security As String = BCrypt.Net.BCrypt.GenerateSalt()
                ' The insert opens its own connection from LokasiDB and disposes it at End Using,
                ' apart from the shared Conn that NomorOtomatisPengguna used.
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()
                    Dim simpandata As String = "INSERT INTO Tb_Pengguna (UserId, Username, UserPassword, Security, UserLevel) VALUES (@userid, @username, @userpassword, @security, @userlevel)"
                    Using command As New SQLiteCommand(simpandata, connection)
                        command.Parameters.AddWithValue("@userid", txtuserid.Text)
                        command.Parameters.AddWithValue("@username", txtusername.Text)
                        command.Parameters.AddWithValue("@userpassword", BCrypt.Net.BCrypt.HashPassword(txtpassword.Text, security))
                        command.Parameters.AddWithValue("@security", security)
                        command.Parameters.AddWithValue("@userlevel", cmblevel.Text)
                        command.ExecuteNonQuery()
                    End Using
                End Using
                MessageBox.Show("Data berhasil ditambahkan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The reset clears the fields and returns the caption to Tambah, so the next user
                ' gets a fresh ID.
                Call KondisiAwalPengaturanPengguna()
            End If
        End If
    End Sub

    Private Sub Cbshow_CheckedChanged(sender As Object, e As EventArgs) Handles cbshow.CheckedChanged
        If cbshow.Checked Then
            ' Assigning an empty string to the Char property gives the null character, which a
            ' TextBox takes as no masking, so the typed password shows.
            txtpassword.PasswordChar = ""
        Else
            txtpassword.PasswordChar = "*"
        End If
    End Sub
#End Region

#Region "--Pengaturan Password--"
    ''' <summary>
    ''' Same panel switch as for users; the reset also locks the new-password fields again.
    ''' </summary>
    Private Sub Cmdpengpassword_Click(sender As Object, e As EventArgs) Handles cmdpengpassword.Click
        PanelProfil.Visible = False
        PanelUmum.Visible = False
        PanelPengguna.Visible = False
        PanelPassword.Visible = True
        PanelAkses.Visible = False
        PanelRestore.Visible = False
        KondisiAwalPengaturanPassword()
    End Sub

    ''' <summary>
    ''' The new password can only be typed and saved after Enter in txtpasswordlama accepts the old
    ''' one.
    ''' </summary>
    Sub KondisiAwalPengaturanPassword()
        txtpasswordlama.Text = ""
        txtpasswordbaru.Text = ""
        txtkonfirmasi.Text = ""
        ' Unchecking raises Cbshowpassword_CheckedChanged only if the box was checked, so the
        ' three masks are also set directly below.
        cbshowpassword.Checked = False
        txtpasswordlama.PasswordChar = "*"
        txtpasswordbaru.PasswordChar = "*"
        txtkonfirmasi.PasswordChar = "*"
        txtpasswordbaru.Enabled = False
        txtkonfirmasi.Enabled = False
        cmdsimpanpassword.Enabled = False
    End Sub

    ''' <summary>
    ''' Enter checks the old password of the logged-in user (UserId in STLabel2).
    ''' </summary>
    Private Sub Txtpasswordlama_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtpasswordlama.KeyPress
        ' Only Enter, character 13, runs the check; every other key is typed into the box as
        ' usual.
        If (e.KeyChar = Chr(13)) Then
            Dim userpassword As String = ""
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                Dim selectQuery As String = "SELECT UserPassword FROM Tb_Pengguna WHERE UserId = @userid"
                Using selectCommand As New SQLiteCommand(selectQuery, connection)
                    selectCommand.Parameters.AddWithValue("@userid", STLabel2.Text)
                    Using reader As SQLiteDataReader = selectCommand.ExecuteReader()
                        If reader.Read() Then
                            userpassword = reader("UserPassword").ToString()
                        End If
                    End Using
                End Using
            End Using
            ' Verify rehashes the typed text with the salt and work factor held at the start of
            ' the stored hash and compares the results, so the Security column is not read here.
            If BCrypt.Net.BCrypt.Verify(txtpasswordlama.Text, userpassword) Then
                ' Unlocking happens only on a match; a wrong password leaves the new fields and
                ' the save button disabled.
                txtpasswordbaru.Enabled = True
                txtkonfirmasi.Enabled = True
                cmdsimpanpassword.Enabled = True
                txtpasswordbaru.Focus()
            Else
                MessageBox.Show("Password lama salah !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The new hash is made with the user's stored salt, and Security stays as it is, because the
    ''' login history is counted by hashing the username with it.
    ''' </summary>
    Private Sub Cmdsimpanpassword_Click(sender As Object, e As EventArgs) Handles cmdsimpanpassword.Click
        ' The checks run in order: both fields filled, then both equal. Nothing is written until
        ' both pass.
        If txtpasswordbaru.Text = "" Or txtkonfirmasi.Text = "" Then
            MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf txtpasswordbaru.Text <> txtkonfirmasi.Text Then
            MessageBox.Show("Konfirmasi password tidak sama !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                Dim security As String = ""
                Dim selectQuery As String = "SELECT Security FROM Tb_Pengguna WHERE UserId = @userid"
                Using selectCommand As New SQLiteCommand(selectQuery, connection)
                    selectCommand.Parameters.AddWithValue("@userid", STLabel2.Text)
                    Using reader As SQLiteDataReader = selectCommand.ExecuteReader()
                        If reader.Read() Then
                            ' This is the salt saved when the user was added, read on the same
                            ' connection that the update below uses.
                            security = reader("Security").ToString()
                        End If
                    End Using
                End Using
                ' The old password is not checked again here. The button is enabled only after
                ' Txtpasswordlama_KeyPress accepts it, and the row is picked by the same STLabel2
                ' ID.
                Dim updatedata As String = "UPDATE Tb_Pengguna SET UserPassword = @userpassword WHERE UserId = @userid"
                Using command As New SQLiteCommand(updatedata, connection)
                    command.Parameters.AddWithValue("@userpassword", BCrypt.Net.BCrypt.HashPassword(txtpasswordbaru.Text, security))
                    command.Parameters.AddWithValue("@userid", STLabel2.Text)
                    command.ExecuteNonQuery()
                End Using
            End Using
            MessageBox.Show("Data berhasil disimpan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The reset relocks the new-password fields, so another change needs the old-password
            ' check again.
            Call KondisiAwalPengaturanPassword()
        End If
    End Sub

    Private Sub Cbshowpassword_CheckedChanged(sender As Object, e As EventArgs) Handles cbshowpassword.CheckedChanged
        ' The one box shows or masks all three password fields together, using the same
        ' empty-string conversion as Cbshow_CheckedChanged.
        If cbshowpassword.Checked Then
            txtpasswordlama.PasswordChar = ""
            txtpasswordbaru.PasswordChar = ""
            txtkonfirmasi.PasswordChar = ""
        Else
            txtpasswordlama.PasswordChar = "*"
            txtpasswordbaru.PasswordChar = "*"
            txtkonfirmasi.PasswordChar = "*"
        End If
    End Sub
#End Region

#Region "--Pengaturan Hak Akses--"
    ''' <summary>
    ''' Switches to the access panel; the reset clears every right box until a level is chosen.
    ''' </summary>
    Private Sub Cmdpengakses_Click(sender As Object, e As EventArgs) Handles cmdpengakses.Click
        PanelProfil.Visible = False
        PanelUmum.Visible = False
        PanelPengguna.Visible = False
        PanelPassword.Visible = False
        PanelAkses.Visible = True
        PanelRestore.Visible = False
        KondisiAwalPengaturanAkses()
    End Sub

    Sub KondisiAwalPengaturanAkses()
        ' Refilling the level list and unticking all twenty boxes means nothing shows as granted
        ' until cmblevelakses picks a level and its row is loaded.
        MunculLevel(cmblevelakses)
        cbdataitem.Checked = False
        cbitembaru.Checked = False
        cbedititem.Checked = False
        cbinputharga.Checked = False
        cbpembelian.Checked = False
        cbkonsinyasi.Checked = False
        cbpenjualan.Checked = False
        cbstockopname.Checked = False
        cblaporan.Checked = False
        cblaporanumum.Checked = False
        cblaporanpembelian.Checked = False
        cblaporanpenjualan.Checked = False
        cblaporanstockopname.Checked = False
        cbpengaturan.Checked = False
        cbprofil.Checked = False
        cbumum.Checked = False
        cbuser.Checked = False
        cbubahpassword.Checked = False
        cbhakakses.Checked = False
        cbrestore.Checked = False
    End Sub

    ''' <summary>
    ''' Each box shows the Tb_HakAkses column that CekHakAkses applies to the same control.
    ''' </summary>
    Private Sub Cmblevelakses_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmblevelakses.SelectedIndexChanged
        ' Konfig is called before the shared Cmd is built on Conn, the same pattern as
        ' NomorOtomatisPengguna.
        Call Konfig()
        Cmd = New SQLiteCommand("SELECT * FROM Tb_HakAkses WHERE Level = @Level", Conn)
        Cmd.Parameters.AddWithValue("@Level", cmblevelakses.Text)
        Rd = Cmd.ExecuteReader()
        ' With no Tb_HakAkses row for the level, Read is False and every box keeps its earlier
        ' state. After switching from another level, that means the other level's rights stay
        ' shown.
        If Rd.Read() Then
            ' A box is ticked only when the stored text is exactly TRUE. Under VB's default binary
            ' compare, true, True, an empty text or NULL all untick it.
            cbdataitem.Checked = Rd("DataItem").ToString() = "TRUE"
            cbitembaru.Checked = Rd("ItemBaru").ToString() = "TRUE"
            cbedititem.Checked = Rd("EditItem").ToString() = "TRUE"
            cbinputharga.Checked = Rd("InputHarga").ToString() = "TRUE"
            cbpembelian.Checked = Rd("Pembelian").ToString() = "TRUE"
            cbkonsinyasi.Checked = Rd("Konsinyasi").ToString() = "TRUE"
            cbpenjualan.Checked = Rd("Penjualan").ToString() = "TRUE"
            cbstockopname.Checked = Rd("StockOpname").ToString() = "TRUE"
            cblaporan.Checked = Rd("Laporan").ToString() = "TRUE"
            cblaporanumum.Checked = Rd("LaporanUmum").ToString() = "TRUE"
            cblaporanpembelian.Checked = Rd("LaporanPembelian").ToString() = "TRUE"
            cblaporanpenjualan.Checked = Rd("LaporanPenjualan").ToString() = "TRUE"
            cblaporanstockopname.Checked = Rd("LaporanStockOpname").ToString() = "TRUE"
            cbpengaturan.Checked = Rd("Pengaturan").ToString() = "TRUE"
            cbprofil.Checked = Rd("Profil").ToString() = "TRUE"
            cbumum.Checked = Rd("Umum").ToString() = "TRUE"
            cbuser.Checked = Rd("User").ToString() = "TRUE"
            cbubahpassword.Checked = Rd("UbahPassword").ToString() = "TRUE"
            cbhakakses.Checked = Rd("HakAkses").ToString() = "TRUE"
            cbrestore.Checked = Rd("Restore").ToString() = "TRUE"
        End If
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Writes the same TRUE or FALSE text that the level loader compares against, so saved rights
    ''' read back as the same ticks.
    ''' </summary>
    Function NilaiAkses(cb As CheckBox) As String
        Return If(cb.Checked, "TRUE", "FALSE")
    End Function

    Private Sub Cmdsimpanakses_Click(sender As Object, e As EventArgs) Handles cmdsimpanakses.Click
        ' Only the level is required; boxes left unticked are saved as FALSE.
        If cmblevelakses.Text = "" Then
            MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Using connection As New SQLiteConnection(LokasiDB)
                connection.Open()
                ' This is an UPDATE only. A level with no row in Tb_HakAkses matches nothing, so
                ' no row is created, and the success message below still appears.
                Dim updatedata As String = "UPDATE Tb_HakAkses SET 
                                      DataItem = @dataitem, ItemBaru = @itembaru, EditItem = @edititem,
                                      InputHarga = @inputharga, Pembelian = @pembelian, Konsinyasi = @konsinyasi,
                                      Penjualan = @penjualan, StockOpname = @stockopname, Laporan = @laporan,
                                      LaporanUmum = @laporanumum, LaporanPembelian = @laporanpembelian,
                                      LaporanPenjualan = @laporanpenjualan, LaporanStockOpname = @laporanstockopname,
                                      Pengaturan = @pengaturan, Profil = @profil, Umum = @umum, User = @user,
                                      UbahPassword = @ubahpassword, HakAkses = @hakakses, Restore = @restore WHERE Level = @level"
                Using command As New SQLiteCommand(updatedata, connection)
                    command.Parameters.AddWithValue("@dataitem", NilaiAkses(cbdataitem))
                    command.Parameters.AddWithValue("@itembaru", NilaiAkses(cbitembaru))
                    command.Parameters.AddWithValue("@edititem", NilaiAkses(cbedititem))
                    command.Parameters.AddWithValue("@inputharga", NilaiAkses(cbinputharga))
                    command.Parameters.AddWithValue("@pembelian", NilaiAkses(cbpembelian))
                    command.Parameters.AddWithValue("@konsinyasi", NilaiAkses(cbkonsinyasi))
                    command.Parameters.AddWithValue("@penjualan", NilaiAkses(cbpenjualan))
                    command.Parameters.AddWithValue("@stockopname", NilaiAkses(cbstockopname))
                    command.Parameters.AddWithValue("@laporan", NilaiAkses(cblaporan))
                    command.Parameters.AddWithValue("@laporanumum", NilaiAkses(cblaporanumum))
                    command.Parameters.AddWithValue("@laporanpembelian", NilaiAkses(cblaporanpembelian))
                    command.Parameters.AddWithValue("@laporanpenjualan", NilaiAkses(cblaporanpenjualan))
                    command.Parameters.AddWithValue("@laporanstockopname", NilaiAkses(cblaporanstockopname))
                    command.Parameters.AddWithValue("@pengaturan", NilaiAkses(cbpengaturan))
                    command.Parameters.AddWithValue("@profil", NilaiAkses(cbprofil))
                    command.Parameters.AddWithValue("@umum", NilaiAkses(cbumum))
                    command.Parameters.AddWithValue("@user", NilaiAkses(cbuser))
                    command.Parameters.AddWithValue("@ubahpassword", NilaiAkses(cbubahpassword))
                    command.Parameters.AddWithValue("@hakakses", NilaiAkses(cbhakakses))
                    command.Parameters.AddWithValue("@restore", NilaiAkses(cbrestore))
                    ' The WHERE key is the combo text, the same value the loader searched by.
                    command.Parameters.AddWithValue("@level", cmblevelakses.Text)
                    command.ExecuteNonQuery()
                End Using
            End Using
            MessageBox.Show("Data berhasil disimpan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The reset unticks every box, so the saved rights show again only when the level is
            ' chosen anew.
            Call KondisiAwalPengaturanAkses()
        End If
    End Sub
#End Region

#Region "--Restore / Backup--"
    ''' <summary>
    ''' Shows only the restore and backup panel and resets it through KondisiAwalPengaturanRestore.
    ''' </summary>
    Private Sub Cmdpengrestore_Click(sender As Object, e As EventArgs) Handles cmdpengrestore.Click
        PanelProfil.Visible = False
        PanelUmum.Visible = False
        PanelPengguna.Visible = False
        PanelPassword.Visible = False
        PanelAkses.Visible = False
        PanelRestore.Visible = True
        KondisiAwalPengaturanRestore()
    End Sub

    ''' <summary>
    ''' Only fills in the path, as Cmdcarirestore_Click does. Nothing is written until backup is
    ''' pressed.
    ''' </summary>
    Private Sub Cmdcaribackup_Click(sender As Object, e As EventArgs) Handles cmdcaribackup.Click
        Dim saveFileDialog As New SaveFileDialog()
        saveFileDialog.Filter = "File Backup POS|*.db"
        saveFileDialog.Title = "Simpan File Backup"
        ' Cancel leaves txtfilebackup with whatever path it held before.
        If saveFileDialog.ShowDialog() = DialogResult.OK Then
            Dim selectedFilePath As String = saveFileDialog.FileName
            txtfilebackup.Text = selectedFilePath
        End If
    End Sub
#End Region

    Private Sub Tabelcustomer_KeyDown(sender As Object, e As KeyEventArgs) Handles tabelcustomer.KeyDown
        ' Only the Delete key acts; other keys reach the grid as usual.
        If e.KeyCode = Keys.Delete Then
            ' Delete removes the ID in txtidcustomer, not necessarily the highlighted row.
            If txtidcustomer.Text = "" Then
                ' An empty txtidcustomer means no customer was picked, so nothing is asked or
                ' deleted.
                MessageBox.Show("Pilih data yang akan dihapus terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim Konfirmasi As DialogResult
            Konfirmasi = MessageBox.Show("Apakah anda yakin ingin hapus customer " + txtidcustomer.Text + " ?", "Konfirmasi Hapus", MessageBoxButtons.YesNo)
            ' Only Yes deletes. The dialog offers Yes and No, and No goes to the reset in the Else
            ' branch.
            If Konfirmasi = System.Windows.Forms.DialogResult.Yes Then
                Using connection As New SQLiteConnection(LokasiDB)
                    connection.Open()
                    Dim deletedata As String = "DELETE FROM Tb_Customer WHERE IdCustomer = @idcustomer"
                    Using command As New SQLiteCommand(deletedata, connection)
                        command.Parameters.AddWithValue("@idcustomer", txtidcustomer.Text)
                        ' The delete matches IdCustomer only and runs on a fresh connection
                        ' disposed at End Using.
                        command.ExecuteNonQuery()
                    End Using
                End Using
                MessageBox.Show("Data berhasil dihapus", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Both answers end in KondisiAwalPengaturanUmum, so the general panel is reset
                ' whether or not a row was removed.
                Call KondisiAwalPengaturanUmum()
            Else
                Call KondisiAwalPengaturanUmum()
                Exit Sub
            End If
        End If
    End Sub

End Class
