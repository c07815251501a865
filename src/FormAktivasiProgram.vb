' Activates the program through this form. On load it reads the Activation app setting into a
' flag. When the trimmed product ID and key match the expected strings and the flag is not yet
' set, it sets the flag, writes Activation = 1 to the executable's config file and reloads that
' section.
Imports System.Configuration

Public Class FormAktivasiProgram

    ''' <summary>
    ''' True once Activation reads "1" at load or after a successful match in this session, so a
    ''' repeat match only reports earlier activation.
    ''' </summary>
    Dim sudahDiaktifkan As Boolean = False

    Sub KondisiAwal()
        txtproductid.Text = ""
        txtproductkey.Text = ""
    End Sub

    Private Sub FormAktivasiProgram_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        KondisiAwal()

        Dim activationStatus As String = ConfigurationManager.AppSettings.Get("Activation")
        ' A missing Activation key gives Nothing, which leaves the flag False.
        If activationStatus IsNot Nothing AndAlso activationStatus = "1" Then
            sudahDiaktifkan = True
        End If

    End Sub

    Private Sub Cmdproses_Click(sender As Object, e As EventArgs) Handles cmdproses.Click
        ' Logika untuk cek Produk ID dan Produk Key
        Try

            ' Both inputs are trimmed first, so surrounding spaces still match.
            If txtproductid.Text.Trim = "PRODUCT-ID-PLACEHOLDER" AndAlso txtproductkey.Text.Trim = "PRODUCT-KEY-PLACEHOLDER" Then
                ' Jika Produk ID dan Produk Key benar, ubah nilai Activation ke 1
                If Not sudahDiaktifkan Then
                    sudahDiaktifkan = True
                    ' Simpan status aktivasi pada file konfigurasi
                    SaveActivationStatus()

                    MessageBox.Show("Aktivasi berhasil. Akses penuh sekarang tersedia.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("Aplikasi sudah diaktifkan sebelumnya.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("Produk ID atau Product Key tidak valid. Aktivasi gagal.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            ' Any exception, including a failed config write from SaveActivationStatus, ends here.
            MessageBox.Show("Gagal melakukan aktivasi. Jalankan menggunakan Run as Administrator.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SaveActivationStatus()
        Dim configFile = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        ' Requires the Activation key to already exist in appSettings; otherwise the indexer
        ' yields Nothing and this line throws into the caller's Catch.
        configFile.AppSettings.Settings("Activation").Value = "1"
        configFile.Save(ConfigurationSaveMode.Modified)
        ' Clears the cached appSettings so later AppSettings reads return the saved "1".
        System.Configuration.ConfigurationManager.RefreshSection("appSettings")
    End Sub


End Class
