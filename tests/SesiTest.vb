Imports System.Configuration

''' <summary>
''' Covers login and its limit, logout, the view menu, the About box, a refused activation and
''' exiting the program.
''' </summary>
Public Class SesiTest
    <Fact>
    Public Sub LoginAdminMembukaMenuUtama()
        Jalankan(
            Sub()
                Masuk()
                ' The first successful login reports 60 accesses left; each further login lowers
                ' the count by one.
                Assert.Equal("Anda memiliki 60 kali kesempatan akses dari batas maksimum akses.", PesanTerakhir())
                Assert.False(Layar.FormLogin.Visible)
                Assert.True(Layar.FormMenuUtama.Visible)
                Assert.Equal("USR001", Layar.FormMenuUtama.STLabel2.Text)
                Assert.Equal("admin", Layar.FormMenuUtama.STLabel4.Text)
                Assert.Equal("Administrator", Layar.FormMenuUtama.STLabel6.Text)
                Assert.Equal(Today.ToString("yyyy/MM/dd"), Layar.FormMenuUtama.STLabel10.Text)
                Assert.True(Layar.FormMenuUtama.ToolStripDataItem.Enabled)
                ' Waits and pumps messages so the status-bar clock can fill its label.
                Threading.Thread.Sleep(200)
                Application.DoEvents()
                Assert.NotEqual("", Layar.FormMenuUtama.STLabel8.Text)

                ' every login counts against the trial
                Masuk()
                Assert.Equal("Anda memiliki 59 kali kesempatan akses dari batas maksimum akses.", PesanTerakhir())
                Assert.Equal(2L, Nilai("SELECT COUNT(*) FROM Tb_LoginHistory"))
            End Sub)
    End Sub

    <Fact>
    Public Sub LoginKosongAtauSalahDitolak()
        Jalankan(
            Sub()
                Masuk("admin", "")
                ' An empty password is refused before any credential check.
                Assert.Equal("Data belum lengkap, Silahkan isi terlebih dahulu !", PesanTerakhir())
                Masuk("admin", "salah")
                Assert.Equal("Username atau Password Salah!", PesanTerakhir())
                Masuk("tidakada", "admin")
                Assert.Equal("Username atau Password Salah!", PesanTerakhir())
                ' Three refusals give three messages. None of them records a login or shows the
                ' menu.
                Assert.Equal(3, Pesan.Count)
                Assert.False(Layar.FormMenuUtama.Visible)
                Assert.Equal(0L, Nilai("SELECT COUNT(*) FROM Tb_LoginHistory"))
            End Sub)
    End Sub

    <Fact>
    Public Sub LogoutMenguncidanLoginLagi()
        Jalankan(
            Sub()
                Masuk()
                Dim menu = Layar.FormMenuUtama
                menu.LogoutToolStripMenuItem.PerformClick()
                Assert.False(menu.ToolStripDataItem.Enabled)
                Assert.False(menu.LogoutToolStripMenuItem.Enabled)
                ' Logging out disables the menus and clears the user id label.
                Assert.Equal("", menu.STLabel2.Text)

                menu.LoginToolStripMenuItem.PerformClick()
                Assert.True(menu.IsDisposed)
                ' Logging in again disposes the menu and shows a new FormLogin, not the shared
                ' one.
                Assert.Contains(Application.OpenForms.OfType(Of FormLogin)(), Function(f) f.Visible AndAlso f IsNot Layar.FormLogin)
            End Sub)
    End Sub

    <Fact>
    Public Sub ViewToolbarStatusBarDanAbout()
        Jalankan(
            Sub()
                Masuk()
                Dim menu = Layar.FormMenuUtama
                menu.ToolBarToolStripMenuItem.PerformClick()
                ' Each click toggles its bar, so two clicks on the toolbar item bring the toolbar
                ' back.
                menu.StatusBarToolStripMenuItem.PerformClick()
                Assert.False(menu.ToolStrip.Visible)
                Assert.False(menu.StatusStrip.Visible)
                menu.ToolBarToolStripMenuItem.PerformClick()
                Assert.True(menu.ToolStrip.Visible)

                menu.AboutToolStripMenuItem.PerformClick()
                Assert.True(Layar.FormAbout.Visible)
                Assert.Contains("1.0.0.9", Layar.FormAbout.lblversi.Text)
                ' OK closes the About box and removes it from the open forms.
                Layar.FormAbout.cmdok.PerformClick()
                Assert.False(Application.OpenForms.OfType(Of FormAbout)().Any())
            End Sub)
    End Sub

    <Fact>
    Public Sub AktivasiMenolakKunciSalah()
        Jalankan(
            Sub()
                SaatDialog =
                    Sub(f)
                        Dim aktivasi = DirectCast(f, FormAktivasiProgram)
                        aktivasi.txtproductid.Text = "SALAH"
                        aktivasi.txtproductkey.Text = "SALAH"
                        ' A wrong id and key are entered; the form is then closed so the
                        ' activation click returns.
                        aktivasi.cmdproses.PerformClick()
                        aktivasi.Close()
                    End Sub
                Layar.FormLogin.Show()
                Layar.FormLogin.cmdaktivasi.PerformClick()
                Assert.Equal("Produk ID atau Product Key tidak valid. Aktivasi gagal.", PesanTerakhir())
                ' RefreshSection makes the next read come from the config file rather than the
                ' cached section, so the check sees what was written.
                ConfigurationManager.RefreshSection("appSettings")
                Assert.Equal("0", ConfigurationManager.AppSettings("Activation"))
            End Sub)
    End Sub

    ' The two Anak... paths end in End: JalankanAnak runs them in a child process.
    Public Shared Sub AnakMasuk()
        Masuk()
    End Sub

    Public Shared Sub AnakKeluar()
        Masuk()
        Layar.FormMenuUtama.ExitToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub ExitDanLoginKe61MengakhiriProgram()
        ' Prepares the data directly, because this test runs the program only in child processes.
        SiapkanData()
        ' Exiting ends the child with code 0 after its single login has been recorded.
        Assert.Equal(0, JalankanAnak("SesiTest.AnakKeluar"))
        Assert.Equal(1L, Nilai("SELECT COUNT(*) FROM Tb_LoginHistory"))

        ' 60 logins of admin are on record: the 61st is refused and ends the program
        Dim salt = Nilai("SELECT Security FROM Tb_Pengguna WHERE UserId = 'USR001'")
        Dim hash = BCrypt.Net.BCrypt.HashPassword("admin", salt)
        ' 59 rows, hashed with admin's own salt so they count for admin. With the login above, 60
        ' are on record.
        For i = 2 To 60
            Perintah("INSERT INTO Tb_LoginHistory VALUES ('" & hash & "', '', '" & salt & "')")
        Next
        Assert.Equal(0, JalankanAnak("SesiTest.AnakMasuk"))
        ' 61: the refused login is recorded as well.
        Assert.Equal(61L, Nilai("SELECT COUNT(*) FROM Tb_LoginHistory"))
    End Sub
End Class
