' Report and settings handlers for the main form. Each print or search button reads its filter
' from a combo box or a pair of date pickers and fills DataTables through parameterized SQLite
' queries on a connection of its own. It binds those tables to a local RDLC report under the
' dataset names that report expects, then shows it in print layout at 100 percent. The menu
' buttons switch panels so that one report panel is visible, then call a KondisiAwal routine. That
' routine resets the date pickers to the span from January 1 of the current year to today, and
' refills combo boxes through the shared Cmd and Conn fields after Konfig. The settings part loads
' and saves the store profile and resets the master-data input groups.
Imports System.Data.SQLite
Imports ZXing
Imports System.Drawing.Imaging
Imports Microsoft.Reporting.WinForms
Imports System.Transactions
Imports BCrypt.Net

Partial Public Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints received goods for one PO number and one day, with the PO's own rows as a second
    ''' dataset so the report can show ordered and received data side by side.
    ''' </summary>
    Private Sub Cmdprintporeceived_Click(sender As Object, e As EventArgs) Handles cmdprintporeceived.Click
        ' An empty selection stops here with an error box, so no query runs and the viewer keeps
        ' whatever it showed before.
        If cmblapnoporeceived.Text = "" Then
            MessageBox.Show("Silahkan pilih No PO terlebih dahulu", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim DT As New DataTable
            Dim DT2 As New DataTable
            Dim nopo As String = cmblapnoporeceived.Text
            ' The query below matches Tanggal by exact equality, so the date is formatted as the
            ' rows are stored (yyyy/MM/dd).
            Dim tanggal As String = DateTimeLapReceived.Value.ToString("yyyy/MM/dd")
            Using conn As New SQLiteConnection(Koneksi.LokasiDB)
                conn.Open()
                ' Only rows whose stored Tanggal string equals the picked day exactly are
                ' returned; a PO received over several days shows only the rows of the selected
                ' day.
                Dim CommandText As String = "Select * from Tb_Pembelian WHERE NoPO = @NoPo and Tanggal = @tanggal"
                Using cmd = New SQLiteCommand(CommandText, conn)
                    cmd.Parameters.AddWithValue("@NoPo", nopo)
                    cmd.Parameters.AddWithValue("@tanggal", tanggal)
                    Using da As New SQLiteDataAdapter(cmd)
                        da.Fill(DT)
                    End Using
                End Using

                ' The PO rows are not filtered by date, so DT2 holds every line of the order even
                ' when DT is empty for the chosen day.
                Dim CommandText2 As String = "Select * from Tb_PurchaseOrder WHERE NoPO = @NoPo"
                Using cmd2 = New SQLiteCommand(CommandText2, conn)
                    cmd2.Parameters.AddWithValue("@NoPo", nopo)
                    Using da2 As New SQLiteDataAdapter(cmd2)
                        da2.Fill(DT2)
                    End Using
                End Using

                With RVPenerimaanBarang.LocalReport
                    ' Clearing first removes the sources bound by an earlier print, so each
                    ' dataset name is bound once and the report only sees the current tables.
                    .DataSources.Clear()
                    .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanPenerimaanBarang.rdlc"
                    ' The dataset names must match those declared inside the rdlc file, or the
                    ' report cannot find its data when it renders.
                    .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_PenerimaanBarang", DT))
                    .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_PurchaseOrder", DT2))
                End With
            End Using

            ' These steps run after the connection is closed; the report renders from the
            ' DataTables already filled, not from the database.
            RVPenerimaanBarang.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            RVPenerimaanBarang.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            RVPenerimaanBarang.ZoomPercent = 100
            RVPenerimaanBarang.RefreshReport()


        End If

    End Sub

    ''' <summary>
    ''' Lists every purchase row for the selected supplier across all dates, since no date filter is
    ''' applied.
    ''' </summary>
    Private Sub Cmdprintmutasipembelian_Click(sender As Object, e As EventArgs) Handles cmdprintmutasipembelian.Click

        If cmblapsupplier.Text = "" Then
            MessageBox.Show("Silahkan pilih supplier terlebih dahulu", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim DT As New DataTable
            Dim supplier As String = cmblapsupplier.Text
            Using conn As New SQLiteConnection(Koneksi.LokasiDB)
                conn.Open()
                ' Supplier is compared by exact text, so the value must match what the purchase
                ' rows store, including case and spacing.
                Dim CommandText As String = "Select * from Tb_Pembelian WHERE Supplier = @supplier"
                Using cmd = New SQLiteCommand(CommandText, conn)
                    cmd.Parameters.AddWithValue("@supplier", supplier)
                    Using da As New SQLiteDataAdapter(cmd)
                        da.Fill(DT)
                    End Using
                End Using

                With RVMutasiPembelian.LocalReport
                    .DataSources.Clear()
                    .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanPembelianBarang.rdlc"
                    .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_Pembelian", DT))
                End With
            End Using

            RVMutasiPembelian.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            RVMutasiPembelian.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            RVMutasiPembelian.ZoomPercent = 100
            RVMutasiPembelian.RefreshReport()

        End If

    End Sub

    ''' <summary>
    ''' Shows only the consignment report panel among the five report panels, then resets its date
    ''' range.
    ''' </summary>
    Private Sub Cmdlapkonsinyasi_Click(sender As Object, e As EventArgs) Handles cmdlapkonsinyasi.Click
        PanelLaporanUmum.Visible = False
        PanelLaporanPembelian.Visible = False
        PanelLaporanKonsinyasi.Visible = True
        PanelLaporanPenjualan.Visible = False
        PanelLaporanStockOpname.Visible = False
        KondisiAwalLaporanKonsinyasi()
    End Sub

    ''' <summary>
    ''' The default range runs from January 1 of the current year up to today.
    ''' </summary>
    Sub KondisiAwalLaporanKonsinyasi()
        DateTimeReturKonAwal.Value = New Date(Today.Year, 1, 1)
        DateTimeReturKonAkhir.Value = Today
    End Sub

    ''' <summary>
    ''' Entering the tab resets the range again, so dates the user picked earlier are lost on each
    ''' visit.
    ''' </summary>
    Private Sub TabPageLapReturKonsinyasi_Enter(sender As Object, e As EventArgs) Handles TabPageLapReturKonsinyasi.Enter
        KondisiAwalLaporanKonsinyasi()
    End Sub

    ''' <summary>
    ''' Lists consignment returns between the two picked dates, both ends included.
    ''' </summary>
    Private Sub Cmdprintreturkonsinyasi_Click(sender As Object, e As EventArgs) Handles cmdprintreturkonsinyasi.Click
        Dim DT As New DataTable
        ' Year-first, zero-padded strings sort in date order, so the text comparison done by
        ' BETWEEN works as a date range. For example, yyyy/01/05 falls between yyyy/01/01 and
        ' yyyy/01/31 because the compare runs character by character.
        Dim tanggalawal As String = DateTimeReturKonAwal.Value.ToString("yyyy/MM/dd")
        Dim tanggalakhir As String = DateTimeReturKonAkhir.Value.ToString("yyyy/MM/dd")

        Using conn As New SQLiteConnection(Koneksi.LokasiDB)
            conn.Open()
            ' BETWEEN is inclusive, so rows dated on the end day are included; a start later than
            ' the end returns no rows.
            Dim CommandText As String = "Select * from Tb_ReturKonsinyasi where Tanggal BETWEEN @StartDate AND @EndDate"
            Using cmd = New SQLiteCommand(CommandText, conn)
                cmd.Parameters.AddWithValue("@StartDate", tanggalawal)
                cmd.Parameters.AddWithValue("@EndDate", tanggalakhir)
                Using da As New SQLiteDataAdapter(cmd)
                    da.Fill(DT)
                End Using
            End Using

            With RVReturKonsinyasi.LocalReport
                .DataSources.Clear()
                .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanReturKonsinyasi.rdlc"
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_ReturKonsinyasi", DT))
            End With
        End Using

        RVReturKonsinyasi.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        RVReturKonsinyasi.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        RVReturKonsinyasi.ZoomPercent = 100
        RVReturKonsinyasi.RefreshReport()

    End Sub

    ''' <summary>
    ''' Same panel switch as the other report menus, but for sales; it also reloads the order and
    ''' customer lists.
    ''' </summary>
    Private Sub Cmdlappenjualan_Click(sender As Object, e As EventArgs) Handles cmdlappenjualan.Click
        PanelLaporanUmum.Visible = False
        PanelLaporanPembelian.Visible = False
        PanelLaporanKonsinyasi.Visible = False
        PanelLaporanPenjualan.Visible = True
        PanelLaporanStockOpname.Visible = False
        KondisiAwalLaporanPenjualan()
    End Sub

    ''' <summary>
    ''' All three sales tabs get the same January-1-to-today default range, and both combo boxes are
    ''' rebuilt every time this runs.
    ''' </summary>
    Sub KondisiAwalLaporanPenjualan()
        DateTimeJualAwal.Value = New Date(Today.Year, 1, 1)
        DateTimeJualAkhir.Value = Today
        DateTimeJualAwalCust.Value = New Date(Today.Year, 1, 1)
        DateTimeJualAkhirCust.Value = Today
        DateTimeJualAwalLaku.Value = New Date(Today.Year, 1, 1)
        DateTimeJualAkhirLaku.Value = Today

        MunculNoOrderPenjualan()
        MunculCustomerPenjualan()
    End Sub

    ''' <summary>
    ''' Fills the order combo with each distinct order number, newest first by the column's sort
    ''' order, using the shared command fields set up by Konfig.
    ''' </summary>
    Sub MunculNoOrderPenjualan()
        Call Konfig()
        ' Clearing first keeps repeated calls from adding the same numbers twice.
        cmbnoorder.Items.Clear()
        Cmd = New SQLiteCommand("Select DISTINCT NoOrder from Tb_Penjualan ORDER BY NoOrder DESC", Conn)
        Rd = Cmd.ExecuteReader
        Do While Rd.Read
            cmbnoorder.Items.Add(Rd("NoOrder"))
        Loop
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Adds the walk-in entry Umum first, then one entry per row of the customer table.
    ''' </summary>
    Sub MunculCustomerPenjualan()
        Call Konfig()
        cmblapcustomer.Items.Clear()
        ' The sales-by-customer query compares this text with the Customer column, so Umum only
        ' finds sales whose Customer value is exactly that word.
        cmblapcustomer.Items.Add("Umum")
        Cmd = New SQLiteCommand("Select * from Tb_Customer", Conn)
        Rd = Cmd.ExecuteReader
        Do While Rd.Read
            cmblapcustomer.Items.Add(Rd("NamaCustomer"))
        Loop
        Rd.Close()
    End Sub

    Private Sub TabPageLapDaftarPenjualan_Enter(sender As Object, e As EventArgs) Handles TabPageLapDaftarPenjualan.Enter
        KondisiAwalLaporanPenjualan()
    End Sub

    ''' <summary>
    ''' Lists non-pending sales in the date range; pending orders are left out so only finished
    ''' sales appear.
    ''' </summary>
    Private Sub Cmdcarilapdaftarjual_Click(sender As Object, e As EventArgs) Handles cmdcarilapdaftarjual.Click
        Dim DT As New DataTable
        Dim tanggalawal As String = DateTimeJualAwal.Value.ToString("yyyy/MM/dd")
        Dim tanggalakhir As String = DateTimeJualAkhir.Value.ToString("yyyy/MM/dd")

        Using conn As New SQLiteConnection(Koneksi.LokasiDB)
            conn.Open()
            ' In SQL a NULL Status makes NOT IN yield unknown, so rows without a status are
            ' excluded as well as PENDING ones.
            Dim CommandText As String = "Select * from Tb_Penjualan where Tanggal BETWEEN @StartDate AND @EndDate AND Status NOT IN ('PENDING')"
            Using cmd = New SQLiteCommand(CommandText, conn)
                cmd.Parameters.AddWithValue("@StartDate", tanggalawal)
                cmd.Parameters.AddWithValue("@EndDate", tanggalakhir)
                Using da As New SQLiteDataAdapter(cmd)
                    da.Fill(DT)
                End Using
            End Using

            With RVPenjualanBarang.LocalReport
                .DataSources.Clear()
                .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanPenjualanBarang.rdlc"
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_Penjualan", DT))
            End With
        End Using

        RVPenjualanBarang.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        RVPenjualanBarang.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        RVPenjualanBarang.ZoomPercent = 100
        RVPenjualanBarang.RefreshReport()
    End Sub

    ''' <summary>
    ''' Requires a chosen order number, then hands the work to TampilStrukBelanja with the report
    ''' tab's own viewer.
    ''' </summary>
    Private Sub Cmdprintstrukbelanja_Click(sender As Object, e As EventArgs) Handles cmdprintstrukbelanja.Click

        If cmbnoorder.Text = "" Then
            MessageBox.Show("Silahkan pilih No Order terlebih dahulu", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            TampilStrukBelanja(RVLapStrukBelanja, cmbnoorder.Text)
        End If
    End Sub

    ''' <summary>
    ''' Shows the receipt of one order in the given viewer: the Struk Belanja report tab and
    ''' FormStrukBelanja after a payment both use it.
    ''' </summary>
    Sub TampilStrukBelanja(RVLapStrukBelanja As Microsoft.Reporting.WinForms.ReportViewer, noorder As String)
        ' DT holds the order's non-pending line rows and DT2 the profile rows for the receipt
        ' header; both use one connection opened here.
        Dim DT As New DataTable
        Dim DT2 As New DataTable
        Using conn As New SQLiteConnection(Koneksi.LokasiDB)
            conn.Open()
            Dim CommandText As String = "Select * from Tb_Penjualan WHERE NoOrder = @noorder AND Status NOT IN ('PENDING')"
            Using cmd = New SQLiteCommand(CommandText, conn)
                cmd.Parameters.AddWithValue("@noorder", noorder)
                Using da As New SQLiteDataAdapter(cmd)
                    da.Fill(DT)
                End Using
            End Using

            Dim CommandText2 As String = "Select * from Tb_Profil"
            Using cmd2 = New SQLiteCommand(CommandText2, conn)
                Using da2 As New SQLiteDataAdapter(cmd2)
                    da2.Fill(DT2)
                End Using
            End Using

            ' The paper height grows with the number of lines so the receipt fits on one page.
            ' PaperSize counts hundredths of an inch, so the width of 230 is 2.3 inches. For 4
            ' lines the height is 15*4+380 = 440, or 4.4 inches; an order with no non-pending
            ' lines still gets 380.
            Dim jmlbaris As Integer
            Dim baris, tinggi, panjang As Integer
            Dim lebar As Double
            jmlbaris = DT.Rows.Count
            baris = 15
            tinggi = 380
            panjang = (baris * jmlbaris) + tinggi
            lebar = 230
            With RVLapStrukBelanja
                ' Margins are zero so the whole page width is used for the receipt layout.
                .SetPageSettings(New System.Drawing.Printing.PageSettings With {.PaperSize = New System.Drawing.Printing.PaperSize("Custom", CInt(lebar), panjang), .Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)})
            End With

            With RVLapStrukBelanja.LocalReport
                .DataSources.Clear()
                .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanStrukBelanja.rdlc"
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_Penjualan", DT))
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_Profil", DT2))
            End With
        End Using

        RVLapStrukBelanja.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        RVLapStrukBelanja.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        RVLapStrukBelanja.ZoomPercent = 100
        RVLapStrukBelanja.RefreshReport()
    End Sub

    ''' <summary>
    ''' Lists one customer's non-pending sales in the range taken from the customer tab's own
    ''' pickers, which are separate from the general sales pickers.
    ''' </summary>
    Private Sub Cmdprintpenjcustomer_Click(sender As Object, e As EventArgs) Handles cmdprintpenjcustomer.Click
        If cmblapcustomer.Text = "" Then
            MessageBox.Show("Silahkan pilih customer terlebih dahulu", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim DT As New DataTable
            Dim tanggalawal As String = DateTimeJualAwalCust.Value.ToString("yyyy/MM/dd")
            Dim tanggalakhir As String = DateTimeJualAkhirCust.Value.ToString("yyyy/MM/dd")
            Dim customer As String = cmblapcustomer.Text
            Using conn As New SQLiteConnection(Koneksi.LokasiDB)
                conn.Open()
                Dim CommandText As String = "Select * from Tb_Penjualan WHERE Customer = @customer AND Tanggal BETWEEN @StartDate AND @EndDate AND Status NOT IN ('PENDING')"
                Using cmd = New SQLiteCommand(CommandText, conn)
                    cmd.Parameters.AddWithValue("@customer", customer)
                    cmd.Parameters.AddWithValue("@StartDate", tanggalawal)
                    cmd.Parameters.AddWithValue("@EndDate", tanggalakhir)
                    Using da As New SQLiteDataAdapter(cmd)
                        da.Fill(DT)
                    End Using
                End Using

                With RVPenjCustomer.LocalReport
                    .DataSources.Clear()
                    .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanPenjualanCustomer.rdlc"
                    .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_Penjualan", DT))
                End With
            End Using

            RVPenjCustomer.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            RVPenjCustomer.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            RVPenjCustomer.ZoomPercent = 100
            RVPenjCustomer.RefreshReport()


        End If
    End Sub

    ''' <summary>
    ''' Loads every non-pending sale in the range, as the general sales list does; it sends no
    ''' ranking query.
    ''' </summary>
    Private Sub Cmdprintpalinglaku_Click(sender As Object, e As EventArgs) Handles cmdprintpalinglaku.Click
        Dim DT As New DataTable
        Dim tanggalawal As String = DateTimeJualAwalLaku.Value.ToString("yyyy/MM/dd")
        Dim tanggalakhir As String = DateTimeJualAkhirLaku.Value.ToString("yyyy/MM/dd")

        Using conn As New SQLiteConnection(Koneksi.LokasiDB)
            conn.Open()
            ' The query matches the general sales list, so any grouping or ordering by quantity
            ' has to be done by this rdlc file.
            Dim CommandText As String = "Select * from Tb_Penjualan where Tanggal BETWEEN @StartDate AND @EndDate AND Status NOT IN ('PENDING')"
            Using cmd = New SQLiteCommand(CommandText, conn)
                cmd.Parameters.AddWithValue("@StartDate", tanggalawal)
                cmd.Parameters.AddWithValue("@EndDate", tanggalakhir)
                Using da As New SQLiteDataAdapter(cmd)
                    da.Fill(DT)
                End Using
            End Using

            With RVPalingLaku.LocalReport
                .DataSources.Clear()
                .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanPenjualanPalingLaku.rdlc"
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_Penjualan", DT))
            End With
        End Using

        RVPalingLaku.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        RVPalingLaku.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        RVPalingLaku.ZoomPercent = 100
        RVPalingLaku.RefreshReport()
    End Sub

    ''' <summary>
    ''' Shows only the stock opname report panel, then clears the selection and defaults to the full
    ''' listing.
    ''' </summary>
    Private Sub Cmdlapso_Click(sender As Object, e As EventArgs) Handles cmdlapso.Click
        PanelLaporanUmum.Visible = False
        PanelLaporanPembelian.Visible = False
        PanelLaporanKonsinyasi.Visible = False
        PanelLaporanPenjualan.Visible = False
        PanelLaporanStockOpname.Visible = True
        KondisiAwalLaporanSO()
    End Sub

    ''' <summary>
    ''' The selection is cleared before the list is reloaded, so the user has to pick a number again
    ''' after each visit.
    ''' </summary>
    Sub KondisiAwalLaporanSO()
        cmbnoso.Text = ""
        rbhasilsosemua.Checked = True
        MunculNoStockOpname()
    End Sub

    ''' <summary>
    ''' Same pattern as the order list: distinct SO numbers in descending order, with the items
    ''' cleared first.
    ''' </summary>
    Sub MunculNoStockOpname()
        Call Konfig()
        cmbnoso.Items.Clear()
        Cmd = New SQLiteCommand("Select DISTINCT NoSO from Tb_StockOpname ORDER BY NoSO DESC", Conn)
        Rd = Cmd.ExecuteReader
        Do While Rd.Read
            cmbnoso.Items.Add(Rd("NoSO"))
        Loop
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Both branches use the same report and dataset name; they differ only in whether rows without
    ''' a difference are kept.
    ''' </summary>
    Private Sub Cmdprinthasilso_Click(sender As Object, e As EventArgs) Handles cmdprinthasilso.Click
        If cmbnoso.Text = "" Then
            MessageBox.Show("Silahkan pilih No SO terlebih dahulu", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' If neither radio button is checked, neither branch runs and the viewer is left
            ' unchanged.
            If rbhasilsosemua.Checked Then
                Dim DT As New DataTable
                Dim noso As String = cmbnoso.Text
                Using conn As New SQLiteConnection(Koneksi.LokasiDB)
                    conn.Open()
                    Dim CommandText As String = "Select * from Tb_StockOpname WHERE NoSO = @noso"
                    Using cmd = New SQLiteCommand(CommandText, conn)
                        cmd.Parameters.AddWithValue("@noso", noso)
                        Using da As New SQLiteDataAdapter(cmd)
                            da.Fill(DT)
                        End Using
                    End Using

                    With RVHasilStockOpname.LocalReport
                        .DataSources.Clear()
                        .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanStockOpname.rdlc"
                        .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_StockOpname", DT))
                    End With
                End Using

                RVHasilStockOpname.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                RVHasilStockOpname.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
                RVHasilStockOpname.ZoomPercent = 100
                RVHasilStockOpname.RefreshReport()
            ElseIf rbhasilsoselisih.Checked Then
                Dim DT As New DataTable
                Dim noso As String = cmbnoso.Text
                Using conn As New SQLiteConnection(Koneksi.LokasiDB)
                    conn.Open()
                    ' Selisih <> 0 keeps only items whose counted and recorded stock differ; rows
                    ' with a NULL Selisih are dropped too, since the comparison is unknown.
                    Dim CommandText As String = "Select * from Tb_StockOpname WHERE NoSO = @noso AND Selisih <> 0"
                    Using cmd = New SQLiteCommand(CommandText, conn)
                        cmd.Parameters.AddWithValue("@noso", noso)
                        Using da As New SQLiteDataAdapter(cmd)
                            da.Fill(DT)
                        End Using
                    End Using

                    With RVHasilStockOpname.LocalReport
                        .DataSources.Clear()
                        .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanStockOpname.rdlc"
                        .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_StockOpname", DT))
                    End With
                End Using

                RVHasilStockOpname.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                RVHasilStockOpname.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
                RVHasilStockOpname.ZoomPercent = 100
                RVHasilStockOpname.RefreshReport()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Hides only the outer report panel; the inner panels keep their visibility for the next time
    ''' it is opened.
    ''' </summary>
    Private Sub Cmdcloselaporan_Click(sender As Object, e As EventArgs) Handles cmdcloselaporan.Click
        PanelLaporan.Visible = False
    End Sub

    ''' <summary>
    ''' Hides the six main work panels and opens settings with all six sub-panels hidden, so nothing
    ''' shows until a settings button is clicked.
    ''' </summary>
    Private Sub ToolStripPengaturan_Click(sender As Object, e As EventArgs) Handles ToolStripPengaturan.Click
        PanelDataItem.Visible = False
        PanelPembelian.Visible = False
        PanelKonsinyasi.Visible = False
        PanelPenjualan.Visible = False
        PanelStockOpname.Visible = False
        PanelLaporan.Visible = False

        PanelPengaturan.Visible = True
        PanelProfil.Visible = False
        PanelUmum.Visible = False
        PanelPengguna.Visible = False
        PanelPassword.Visible = False
        PanelAkses.Visible = False
        PanelRestore.Visible = False
    End Sub

    ''' <summary>
    ''' Each settings button shows its own sub-panel and hides the other five, so only one is
    ''' visible at a time.
    ''' </summary>
    Private Sub Cmdpengprofil_Click(sender As Object, e As EventArgs) Handles cmdpengprofil.Click
        PanelProfil.Visible = True
        PanelUmum.Visible = False
        PanelPengguna.Visible = False
        PanelPassword.Visible = False
        PanelAkses.Visible = False
        PanelRestore.Visible = False
        KondisiAwalPengaturanProfil()
    End Sub

    Sub KondisiAwalPengaturanProfil()
        MunculProfil()
    End Sub

    ''' <summary>
    ''' Copies the profile columns into the text boxes; with several rows the last one read wins,
    ''' and with none the boxes keep their old text.
    ''' </summary>
    Sub MunculProfil()
        Call Konfig()
        Cmd = New SQLiteCommand("Select * from Tb_Profil", Conn)
        Rd = Cmd.ExecuteReader
        Do While Rd.Read
            txtnamaperusahaan.Text = Rd("NamaPerusahaan")
            txtalamat.Text = Rd("Alamat")
            txtnohp.Text = Rd("NoHP")
        Loop
        Rd.Close()
    End Sub

    ''' <summary>
    ''' Writes the three text boxes back to the single profile row keyed by ID001.
    ''' </summary>
    Private Sub Cmdsimpanprofil_Click(sender As Object, e As EventArgs) Handles cmdsimpanprofil.Click
        Using conn As New SQLiteConnection(Koneksi.LokasiDB)
            conn.Open()
            Dim commandtext As String = "UPDATE Tb_Profil SET 
                                      NamaPerusahaan = @namaperusahaan,
                                      Alamat = @alamat,
                                      NoHP = @nohp WHERE IdToko = @idtoko"
            ' When no row has that IdToko, the update changes nothing, yet the success message
            ' below still appears.
            Dim cmd As New SQLiteCommand(commandtext, conn)
            cmd.Parameters.AddWithValue("@namaperusahaan", txtnamaperusahaan.Text)
            cmd.Parameters.AddWithValue("@alamat", txtalamat.Text)
            cmd.Parameters.AddWithValue("@nohp", txtnohp.Text)
            cmd.Parameters.AddWithValue("@idtoko", "ID001")
            cmd.ExecuteNonQuery()
        End Using
        MessageBox.Show("Data berhasil disimpan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Cmdclosepengaturan_Click(sender As Object, e As EventArgs) Handles cmdclosepengaturan.Click
        PanelPengaturan.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the general master-data sub-panel and resets all four of its input groups.
    ''' </summary>
    Private Sub Cmdpengumum_Click(sender As Object, e As EventArgs) Handles cmdpengumum.Click
        PanelProfil.Visible = False
        PanelUmum.Visible = True
        PanelPengguna.Visible = False
        PanelPassword.Visible = False
        PanelAkses.Visible = False
        PanelRestore.Visible = False
        KondisiAwalPengaturanUmum()
    End Sub

    ''' <summary>
    ''' The satuan, jenis, supplier and customer groups get the same reset: the code box disabled,
    ''' all inputs blank, and the save button captioned Tambah. Each group's table is then reloaded.
    ''' </summary>
    Sub KondisiAwalPengaturanUmum()

        txtkodesatuan.Enabled = False
        txtkodesatuan.Text = ""
        txtsatuan.Text = ""
        txtketerangansatuan.Text = ""
        cmdsimpansatuan.Text = "Tambah"

        txtkodejenis.Enabled = False
        txtkodejenis.Text = ""
        txtjenis.Text = ""
        txtketeranganjenis.Text = ""
        cmdsimpanjenis.Text = "Tambah"

        txtidsupplier.Enabled = False
        txtidsupplier.Text = ""
        txtnamasupplier.Text = ""
        txtalamatsupplier.Text = ""
        txtnohpsupplier.Text = ""
        cmdsimpansupplier.Text = "Tambah"

        txtidcustomer.Enabled = False
        txtidcustomer.Text = ""
        txtnamacustomer.Text = ""
        txtalamatcustomer.Text = ""
        txtnohpcustomer.Text = ""
        cmdsimpancustomer.Text = "Tambah"

        UpdateTabelSatuan()
        UpdateTabelJenis()
        UpdateTabelSupplier()
        UpdateTabelCustomer()
    End Sub

    ''' <summary>
    ''' Clears the backup and restore path boxes so no earlier file choice carries over.
    ''' </summary>
    Sub KondisiAwalPengaturanRestore()
        txtfilebackup.Text = ""
        txtfilerestore.Text = ""
    End Sub

End Class
