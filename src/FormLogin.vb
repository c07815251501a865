' Implements a login window for a SQLite-backed application. The login button checks the password
' with BCrypt against Tb_Pengguna and records the login in Tb_LoginHistory under a BCrypt hash of
' the username. Unless the app setting "Activation" is "1", it counts earlier logins against a
' fixed limit. On success it hides this form and shows FormMenuUtama with the user's id, name and
' level in its status labels. Terbuka then resets the menus to a common state, and CekHakAkses
' shows, hides, enables or disables each menu control from that level's row in Tb_HakAkses.
Imports System.Configuration
Imports System.Data.SQLite
Imports System.Drawing.Drawing2D

Public Class FormLogin
    ''' <summary>
    ''' Gives the form rounded corners by clipping its Region to a path of four quarter-circle arcs
    ''' joined by straight edges. The path is built from Width and Height at the moment of the call,
    ''' so a later resize is not followed unless this runs again.
    ''' </summary>
    Public Sub DesainLogin()
        Dim Desain As New GraphicsPath
        With Desain
            .StartFigure()
            ' Each corner arc is drawn in a 40 by 40 box, so its radius is 20. For a 400 by 300
            ' form, the top-right arc sits in the box at x 360 to 400 and the bottom-left arc at y
            ' 260 to 300.
            .AddArc(New Rectangle(0, 0, 40, 40), 180, 90)
            .AddLine(40, 0, Me.Width - 40, 0)
            .AddArc(New Rectangle(Me.Width - 40, 0, 40, 40), -90, 90)
            .AddLine(Me.Width, 40, Me.Width, Me.Height - 40)
            .AddArc(New Rectangle(Me.Width - 40, Me.Height - 40, 40, 40), 0, 90)
            .AddLine(Me.Width - 40, Me.Height, 40, Me.Height)
            .AddArc(New Rectangle(0, Me.Height - 40, 40, 40), 90, 90)
            .CloseFigure()
        End With
        ' Anything outside the closed path is neither painted nor clickable.
        Me.Region = New Region(Desain)
    End Sub
    ''' <summary>
    ''' Sets FormMenuUtama to its logged-in state: login off, logout on, every feature panel
    ''' collapsed and every main toolstrip button enabled. It only sets Enabled on those buttons, so
    ''' whether each one is visible is left for CekHakAkses to decide.
    ''' </summary>
    Public Sub Terbuka()
        FormMenuUtama.LoginToolStripMenuItem.Enabled = False
        FormMenuUtama.LogoutToolStripMenuItem.Enabled = True
        FormMenuUtama.PanelDataItem.Visible = False
        FormMenuUtama.PanelPembelian.Visible = False
        FormMenuUtama.PanelKonsinyasi.Visible = False
        FormMenuUtama.PanelPenjualan.Visible = False
        FormMenuUtama.PanelStockOpname.Visible = False
        FormMenuUtama.PanelLaporan.Visible = False
        FormMenuUtama.PanelPengaturan.Visible = False

        FormMenuUtama.ToolStripDataItem.Enabled = True
        FormMenuUtama.ToolStripPembelian.Enabled = True
        FormMenuUtama.ToolStripKonsinyasi.Enabled = True
        FormMenuUtama.ToolStripPenjualan.Enabled = True
        FormMenuUtama.ToolStripStockOpname.Enabled = True
        FormMenuUtama.ToolStripLaporan.Enabled = True
        FormMenuUtama.ToolStripPengaturan.Enabled = True

    End Sub
    ''' <summary>
    ''' Each time the form loads, it reshapes the window, clears both text boxes and masks the
    ''' password with asterisks.
    ''' </summary>
    Private Sub FormLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call DesainLogin()
        txtusername.Text = ""
        txtpassword.Text = ""
        txtpassword.PasswordChar = "*"
    End Sub
    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub Cmdcancel_Click(sender As Object, e As EventArgs) Handles cmdcancel.Click
        End
    End Sub
    Private Sub Txtpassword_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtpassword.KeyPress
        ' Chr(13) is the Enter key, so pressing Enter in the password box acts as a click on the
        ' login button.
        If (e.KeyChar = Chr(13)) Then
            cmdlogin.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Reads the permission row whose Level equals the level text already placed in
    ''' FormMenuUtama.STLabel6. It turns each "TRUE"/"FALSE" column into Visible or Enabled on the
    ''' matching menu control. It uses the shared Cmd, Rd and Conn, and calls Konfig before it
    ''' touches Conn.
    ''' </summary>
    Public Sub CekHakAkses()
        Call Konfig()
        Cmd = New SQLiteCommand("SELECT * FROM Tb_HakAkses WHERE Level = @Level", Conn)
        ' The level comes from the status label, not from a parameter, so STLabel6 must be filled
        ' before this method runs.
        Cmd.Parameters.AddWithValue("@Level", FormMenuUtama.STLabel6.Text)
        Rd = Cmd.ExecuteReader()
        ' If no row matches the level, the loop body never runs and every control keeps the state
        ' Terbuka or the designer left it in.
        While Rd.Read

            ''Untuk Item
            If Rd.Item("DataItem") = "TRUE" Then
                FormMenuUtama.ToolStripDataItem.Visible = True
            Else
                ' A value that is neither "TRUE" nor "FALSE" leaves the control as it was. The
                ' same two-test pattern repeats for every column below.
                If Rd.Item("DataItem") = "FALSE" Then
                    FormMenuUtama.ToolStripDataItem.Visible = False
                End If
            End If

            If Rd.Item("ItemBaru") = "TRUE" Then
                FormMenuUtama.cmdadditem.Visible = True
            Else
                If Rd.Item("ItemBaru") = "FALSE" Then
                    FormMenuUtama.cmdadditem.Visible = False
                End If
            End If

            If Rd.Item("EditItem") = "TRUE" Then
                FormMenuUtama.cmdedititem.Visible = True
            Else
                If Rd.Item("EditItem") = "FALSE" Then
                    FormMenuUtama.cmdedititem.Visible = False
                End If
            End If

            If Rd.Item("InputHarga") = "TRUE" Then
                FormMenuUtama.cmdaddharga.Visible = True
            Else
                If Rd.Item("InputHarga") = "FALSE" Then
                    FormMenuUtama.cmdaddharga.Visible = False
                End If
            End If

            ''Untuk Pembelian
            If Rd.Item("Pembelian") = "TRUE" Then
                FormMenuUtama.ToolStripPembelian.Visible = True
            Else
                If Rd.Item("Pembelian") = "FALSE" Then
                    FormMenuUtama.ToolStripPembelian.Visible = False
                End If
            End If

            ''Untuk Konsinyasi
            If Rd.Item("Konsinyasi") = "TRUE" Then
                FormMenuUtama.ToolStripKonsinyasi.Visible = True
            Else
                If Rd.Item("Konsinyasi") = "FALSE" Then
                    FormMenuUtama.ToolStripKonsinyasi.Visible = False
                End If
            End If

            ''Untuk Penjualan
            If Rd.Item("Penjualan") = "TRUE" Then
                FormMenuUtama.ToolStripPenjualan.Visible = True
            Else
                If Rd.Item("Penjualan") = "FALSE" Then
                    FormMenuUtama.ToolStripPenjualan.Visible = False
                End If
            End If

            ''Untuk SO
            If Rd.Item("StockOpname") = "TRUE" Then
                FormMenuUtama.ToolStripStockOpname.Visible = True
            Else
                If Rd.Item("StockOpname") = "FALSE" Then
                    FormMenuUtama.ToolStripStockOpname.Visible = False
                End If
            End If

            ''Untuk Laporan
            If Rd.Item("Laporan") = "TRUE" Then
                FormMenuUtama.ToolStripLaporan.Visible = True
            Else
                If Rd.Item("Laporan") = "FALSE" Then
                    FormMenuUtama.ToolStripLaporan.Visible = False
                End If
            End If

            ' Report sub-permissions act on two controls at once: the button's Enabled and its
            ' panel's Visible.
            If Rd.Item("LaporanUmum") = "TRUE" Then
                FormMenuUtama.cmdlapumum.Enabled = True
                FormMenuUtama.PanelLaporanUmum.Visible = True
            Else
                If Rd.Item("LaporanUmum") = "FALSE" Then
                    FormMenuUtama.cmdlapumum.Enabled = False
                    FormMenuUtama.PanelLaporanUmum.Visible = False
                End If
            End If

            If Rd.Item("LaporanPembelian") = "TRUE" Then
                FormMenuUtama.cmdlappembelian.Enabled = True
                FormMenuUtama.PanelLaporanPembelian.Visible = True
            Else
                If Rd.Item("LaporanPembelian") = "FALSE" Then
                    FormMenuUtama.cmdlappembelian.Enabled = False
                    FormMenuUtama.PanelLaporanPembelian.Visible = False
                End If
            End If

            If Rd.Item("LaporanPenjualan") = "TRUE" Then
                FormMenuUtama.cmdlappenjualan.Enabled = True
                FormMenuUtama.PanelLaporanPenjualan.Visible = True
            Else
                If Rd.Item("LaporanPenjualan") = "FALSE" Then
                    FormMenuUtama.cmdlappenjualan.Enabled = False
                    FormMenuUtama.PanelLaporanPenjualan.Visible = False
                End If
            End If

            If Rd.Item("LaporanStockOpname") = "TRUE" Then
                FormMenuUtama.cmdlapso.Enabled = True
                FormMenuUtama.PanelLaporanStockOpname.Visible = True
            Else
                If Rd.Item("LaporanStockOpname") = "FALSE" Then
                    FormMenuUtama.cmdlapso.Enabled = False
                    FormMenuUtama.PanelLaporanStockOpname.Visible = False
                End If
            End If

            ''Untuk Pengaturan
            If Rd.Item("Pengaturan") = "TRUE" Then
                FormMenuUtama.ToolStripPengaturan.Visible = True
            Else
                If Rd.Item("Pengaturan") = "FALSE" Then
                    FormMenuUtama.ToolStripPengaturan.Visible = False
                End If
            End If

            ''Untuk Profil
            If Rd.Item("Profil") = "TRUE" Then
                FormMenuUtama.cmdpengprofil.Enabled = True
            Else
                If Rd.Item("Profil") = "FALSE" Then
                    FormMenuUtama.cmdpengprofil.Enabled = False
                End If
            End If

            ''Untuk Umum
            If Rd.Item("Umum") = "TRUE" Then
                FormMenuUtama.cmdpengumum.Enabled = True
            Else
                If Rd.Item("Umum") = "FALSE" Then
                    FormMenuUtama.cmdpengumum.Enabled = False
                End If
            End If

            ''Untuk User
            If Rd.Item("User") = "TRUE" Then
                FormMenuUtama.cmdpenguser.Enabled = True
            Else
                If Rd.Item("User") = "FALSE" Then
                    FormMenuUtama.cmdpenguser.Enabled = False
                End If
            End If

            ''Untuk Ubah Password
            If Rd.Item("UbahPassword") = "TRUE" Then
                FormMenuUtama.cmdpengpassword.Enabled = True
            Else
                If Rd.Item("UbahPassword") = "FALSE" Then
                    FormMenuUtama.cmdpengpassword.Enabled = False
                End If
            End If

            ''Untuk Hak Akses
            If Rd.Item("HakAkses") = "TRUE" Then
                FormMenuUtama.cmdpengakses.Enabled = True
            Else
                If Rd.Item("HakAkses") = "FALSE" Then
                    FormMenuUtama.cmdpengakses.Enabled = False
                End If
            End If

            ''Untuk Restore
            If Rd.Item("Restore") = "TRUE" Then
                FormMenuUtama.cmdpengrestore.Enabled = True
            Else
                If Rd.Item("Restore") = "FALSE" Then
                    FormMenuUtama.cmdpengrestore.Enabled = False
                End If
            End If

            ' Only the first matching row is applied. Any further rows for the same level are
            ' ignored.
            Exit While
        End While
        ' Closes the shared reader so the next use of Rd or Conn is not blocked by an open reader.
        Rd.Close()
    End Sub
    ''' <summary>
    ''' Any exception anywhere in this login path shows its own message and returns to the login form.
    ''' </summary>
    Private Sub Cmdlogin_Click(sender As Object, e As EventArgs) Handles cmdlogin.Click
        ' Cek apakah input kosong
        If txtusername.Text = "" Or txtpassword.Text = "" Then
            ' Both fields must be non-empty before the database is touched. Otherwise the user is
            ' warned and the handler returns.
            MessageBox.Show("Data belum lengkap, Silahkan isi terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        Try
            ' Konfig is called before Conn is used for the user lookup.
            Call Konfig() ' Buka koneksi ke database

            ' Query untuk mengambil data pengguna berdasarkan username
            Using CmdLogin As New SQLiteCommand("SELECT * FROM Tb_Pengguna WHERE Username = @Username", Conn)
                ' The username typed in the box is the key. The command is parameterized, so the
                ' typed text is not spliced into the SQL.
                CmdLogin.Parameters.AddWithValue("@Username", txtusername.Text)

                ' Eksekusi query dan baca hasilnya
                Using RdLogin As SQLiteDataReader = CmdLogin.ExecuteReader()
                    ' No row and a wrong password both end in the same message, so the user cannot
                    ' tell which of the two failed.
                    If RdLogin.Read Then
                        ' Ambil salt dari database
                        Dim SaltFromDB As String = RdLogin("Security").ToString()

                        ' Hash password yang diinput pengguna menggunakan Bcrypt.NET-Next
                        Dim HashedPassword As String = BCrypt.Net.BCrypt.HashPassword(txtpassword.Text, SaltFromDB)

                        ' Verifikasi password menggunakan Bcrypt
                        If BCrypt.Net.BCrypt.Verify(txtpassword.Text, RdLogin("UserPassword").ToString()) Then
                            ' Hash username dengan salt yang sama
                            Dim UsernameHash As String = BCrypt.Net.BCrypt.HashPassword(txtusername.Text, SaltFromDB)

                            ' Masukkan data login ke Tb_LoginHistory
                            Dim InsertLoginHistoryQuery As String = "Insert into Tb_LoginHistory (Username, LoginTime, Security) values (@username, @logintime, @security)"
                            Using InsertLoginHistoryCmd As New SQLiteCommand(InsertLoginHistoryQuery, Conn)
                                ' Stores the salted BCrypt hash of the username, not the plain
                                ' name. BCrypt with the same salt string gives the same hash each
                                ' time, so HitungJumlahAkses can rebuild it and count these rows.
                                InsertLoginHistoryCmd.Parameters.AddWithValue("@username", UsernameHash)
                                ' Local time is stored as text, day first, for example 05/03/2024
                                ' 14:07:09.
                                InsertLoginHistoryCmd.Parameters.AddWithValue("@logintime", DateTime.Now.ToString("dd/MM/yyyy HH:mm:ss"))
                                InsertLoginHistoryCmd.Parameters.AddWithValue("@security", SaltFromDB)
                                ' The insert runs before the limit check, so the count below
                                ' already includes the current login.
                                InsertLoginHistoryCmd.ExecuteNonQuery()
                            End Using

                            ' Menampilkan atau memberi tahu tentang kesempatan akses 
                            Dim batasAkses As Integer = 61
                            Dim isActivated As Boolean = False
                            Dim activation As String = ConfigurationManager.AppSettings.Get("Activation")
                            ' Only the exact setting value "1" counts as activated. A missing key
                            ' or any other value falls through to the limit check.
                            If activation IsNot Nothing AndAlso activation = "1" Then
                                isActivated = True
                            End If

                            Dim kesempatanAkses As Integer
                            If isActivated Then
                                ' Jika sudah aktivasi
                                kesempatanAkses = -1 ' Tanpa batasan
                            Else
                                ' Belum aktivasi, periksa jumlah login history
                                Dim jumlahAkses As Integer = HitungJumlahAkses(RdLogin("Username").ToString())
                                ' kesempatanAkses is only shown to the user in the unactivated
                                ' case. The -1 set for activated copies is never displayed.
                                kesempatanAkses = batasAkses - jumlahAkses
                                If jumlahAkses >= batasAkses Then
                                    ' After this message, End closes the application rather than
                                    ' returning to the login form.
                                    MessageBox.Show("Anda telah mencapai batas maksimum akses. Silakan lakukan Aktivasi.", "Peringatan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                    End
                                Else
                                    MessageBox.Show($"Anda memiliki {kesempatanAkses} kali kesempatan akses dari batas maksimum akses.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                End If
                            End If
                            ' Menyembunyikan form saat ini
                            Me.Hide()
                            ' The main menu is shown first and then filled in, while the reader
                            ' row is still current.
                            FormMenuUtama.Show()

                            ' Sesuaikan tampilan menu berdasarkan level pengguna
                            FormMenuUtama.STLabel2.Text = RdLogin("UserId").ToString()
                            FormMenuUtama.STLabel4.Text = RdLogin("Username").ToString()
                            ' The level must be written here, before CekHakAkses runs, because
                            ' that method reads its query parameter from this label.
                            FormMenuUtama.STLabel6.Text = RdLogin("UserLevel").ToString()

                            ' Terbuka runs first so CekHakAkses can override its defaults. Calling
                            ' them in the other order would let Terbuka undo nothing but re-enable
                            ' the toolstrips.
                            Terbuka() ' Sembunyikan menu login dan tampilkan menu utama

                            ' Cek hak akses berdasarkan level pengguna
                            If FormMenuUtama.STLabel6.Text = "Administrator" Then
                                ' Only the three named levels get a permission lookup. Any other
                                ' level keeps the state Terbuka set.
                                CekHakAkses()
                            ElseIf FormMenuUtama.STLabel6.Text = "Gudang" Then
                                CekHakAkses()
                            ElseIf FormMenuUtama.STLabel6.Text = "Kasir" Then
                                CekHakAkses()
                            End If

                            ' TutupKonfig is reached only on a successful login. The failure
                            ' branches and the catch block do not call it.
                            Call TutupKonfig() ' Tutup koneksi database

                        Else
                            ' Jika password tidak cocok
                            MessageBox.Show("Username atau Password Salah!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    Else
                        ' Jika username tidak ditemukan di database
                        MessageBox.Show("Username atau Password Salah!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End Using
            End Using
        Catch ex As Exception
            ' Tampilkan pesan jika terjadi kesalahan saat login
            If Not Me.Visible Then
                ' If the failure came after Me.Hide, the main menu is hidden again and the login
                ' form returns, so the user is not left on a half-filled menu.
                FormMenuUtama.Hide()
                Me.Show()
            End If
            MessageBox.Show("Terjadi kesalahan saat login: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts this user's rows in Tb_LoginHistory. It reads the user's salt from Tb_Pengguna,
    ''' rebuilds the same BCrypt username hash used by the insert, and runs COUNT(*) on it. It
    ''' handles its own errors: on any exception it shows a message and returns the starting value
    ''' 0, so the caller treats the user as having the full number of remaining logins.
    ''' </summary>
    Private Function HitungJumlahAkses(username As String) As Integer
        Dim jumlahAkses As Integer = 0
        Try
            ' Konfig is called again here before Conn is used for the salt lookup.
            Call Konfig()
            Dim SaltFromDB As String = ""
            Dim queryGetSalt As String = "SELECT Security FROM Tb_Pengguna WHERE Username = @username"
            Using cmdGetSalt As New SQLiteCommand(queryGetSalt, Conn)
                cmdGetSalt.Parameters.AddWithValue("@username", username)
                Using rdSalt As SQLiteDataReader = cmdGetSalt.ExecuteReader()
                    If rdSalt.Read Then
                        SaltFromDB = rdSalt("Security").ToString()
                    End If
                End Using
            End Using

            ' The stored hash matches only when the salt here is the same one that was used for
            ' the insert.
            Dim usernameHash As String = BCrypt.Net.BCrypt.HashPassword(username, SaltFromDB)

            Using cmdCountAkses As New SQLiteCommand("SELECT COUNT(*) FROM Tb_LoginHistory WHERE Username = @Username", Conn)
                cmdCountAkses.Parameters.AddWithValue("@Username", usernameHash)
                ' ExecuteScalar returns the single COUNT value, and CInt converts it to an
                ' Integer.
                jumlahAkses = CInt(cmdCountAkses.ExecuteScalar())
            End Using
            ' TutupKonfig is reached only when the queries succeed. A failure skips it and goes
            ' straight to the message.
            Call TutupKonfig()
        Catch ex As Exception
            MessageBox.Show("Gagal menghitung jumlah akses dari database.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return jumlahAkses
    End Function
    Private Sub Cmdaktivasi_Click(sender As Object, e As EventArgs) Handles cmdaktivasi.Click
        ' ShowDialog opens the activation form modally, so the login form waits until it is
        ' closed.
        FormAktivasiProgram.ShowDialog()
    End Sub
End Class
