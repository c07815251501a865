' Part of the main menu form that covers two areas: committing a stock-opname sync and producing
' reports. The sync handler walks the rows of the tabelsinkronso grid three times. It writes a
' movement record, adjusts item stock and marks the opname line SINKRON, using the shared Conn,
' Cmd and Rd together with Konfig. Report handlers open their own local SQLite connection on
' LokasiDB and fill DataTables. They bind those tables to a ReportViewer's local report under the
' dataset names the .rdlc files expect, then set print layout at 100% zoom and refresh. Panel
' handlers toggle visibility and call the KondisiAwal methods, which reset date pickers and refill
' the purchase combo boxes.
Imports System.Data.SQLite

Partial Public Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Needs a chosen difference type and a Yes confirmation. PLUS and MINUS run the same three
    ''' passes and differ only in how the movement row records the grid quantity. Any other
    ''' non-empty text writes nothing but still shows the success message and resets the screen.
    ''' </summary>
    Private Sub Cmdsimpansinkronso_Click(sender As Object, e As EventArgs) Handles cmdsimpansinkronso.Click

        ' An empty selection stops here with an error, before any confirmation is asked.
        If cmbselisih.Text = "" Then
            MessageBox.Show("Silahkan pilih selisih terlebih dahulu !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else

            If MessageBox.Show("Apakah anda yakin ingin sinkron data SO ?", "Konfirmasi Simpan", MessageBoxButtons.YesNo) = vbYes Then

                If cmbselisih.Text = "PLUS" Then

                    ' Pass 1 adds one Tb_MutasiItem row per grid row. Grid columns 0 to 4 are read
                    ' as item code, name, supplier, type and the difference quantity.
                    For i As Integer = 0 To tabelsinkronso.Rows.Count - 1

                        'Save Mutasi
                        Dim tanggal As String
                        tanggal = STLabel10.Text
                        ' The insert has no column list, so Tb_MutasiItem must have exactly these
                        ' ten columns in this order. The unit is fixed to Pcs and the opening
                        ' stock to 0.
                        Dim SimpanMutasi As String = "Insert into Tb_MutasiItem values (@tanggal, @kodeitem, @namaitem, @supplier, @jenis, @satuan, @stokawal, @stokmasuk, @stokkeluar, @idtransaksi)"
                        Cmd = New SQLiteCommand(SimpanMutasi, Conn)
                        With Cmd
                            .Parameters.AddWithValue("@tanggal", tanggal)
                            .Parameters.AddWithValue("@kodeitem", tabelsinkronso.Rows(i).Cells(0).Value)
                            .Parameters.AddWithValue("@namaitem", tabelsinkronso.Rows(i).Cells(1).Value)
                            .Parameters.AddWithValue("@supplier", tabelsinkronso.Rows(i).Cells(2).Value)
                            .Parameters.AddWithValue("@jenis", tabelsinkronso.Rows(i).Cells(3).Value)
                            .Parameters.AddWithValue("@satuan", "Pcs")
                            .Parameters.AddWithValue("@stokawal", "0")
                            ' A surplus is recorded as stock in, with stock out 0. For example, a
                            ' cell value of 5 records masuk 5 and keluar 0.
                            .Parameters.AddWithValue("@stokmasuk", tabelsinkronso.Rows(i).Cells(4).Value)
                            .Parameters.AddWithValue("@stokkeluar", "0")
                            ' Every row in the batch gets the same transaction id, read from
                            ' lblidtransaksisinkron.
                            .Parameters.AddWithValue("@idtransaksi", lblidtransaksisinkron.Text)
                            .ExecuteNonQuery()
                        End With
                    Next

                    'Update Stock Item
                    For i As Integer = 0 To tabelsinkronso.Rows.Count - 1

                        ' Konfig is called at the start of every row, before the shared Cmd and Rd
                        ' are reused for the lookup.
                        Konfig()

                        ' Pass 2 reads the item's current stock by code. Codes not found in
                        ' Tb_ListItem leave the item table unchanged.
                        Cmd = New SQLiteCommand("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = @kode ", Conn)
                        With Cmd
                            .Parameters.AddWithValue("@kode", tabelsinkronso.Rows(i).Cells(0).Value)
                            Rd = .ExecuteReader
                        End With

                        ' HasRows guards Read, so the update runs only when the item exists.
                        If Rd.HasRows Then
                            Rd.Read()

                            Dim updatestock As String = "UPDATE Tb_ListItem SET
                                      StokItem = @stokitem WHERE KodeItem = @kode"
                            Dim updatestockitem As New SQLiteCommand(updatestock, Conn)
                            ' The new stock is the stored value plus the grid quantity. For
                            ' example, StokItem 10 with a difference of 5 gives 15.
                            updatestockitem.Parameters.AddWithValue("@stokitem", Rd.Item("StokItem") + tabelsinkronso.Rows(i).Cells(4).Value)
                            updatestockitem.Parameters.AddWithValue("@kode", tabelsinkronso.Rows(i).Cells(0).Value)
                            updatestockitem.ExecuteNonQuery()
                        End If
                        ' The reader is closed on every iteration, whether or not a row was found,
                        ' before the next row reassigns Rd.
                        Rd.Close()

                    Next

                    'Update Status SO
                    For i As Integer = 0 To tabelsinkronso.Rows.Count - 1
                        Konfig()
                        ' Pass 3 looks up the opname line by the NoSO in txtnosinkron plus the
                        ' item code. Only lines that are found are switched to SINKRON.
                        Cmd = New SQLiteCommand("SELECT * FROM Tb_StockOpname WHERE NoSO = @noso AND KodeItem = @kode", Conn)
                        With Cmd
                            .Parameters.AddWithValue("@noso", txtnosinkron.Text)
                            .Parameters.AddWithValue("@kode", tabelsinkronso.Rows(i).Cells(0).Value)
                            Rd = .ExecuteReader
                        End With
                        If Rd.HasRows Then
                            Rd.Read()

                            Dim str As String
                            str = "UPDATE Tb_StockOpname SET
                                                Status = @status WHERE NoSO = @noso AND KodeItem = @kode"
                            Dim update As New SQLiteCommand(str, Conn)
                            update.Parameters.AddWithValue("@status", "SINKRON")
                            update.Parameters.AddWithValue("@noso", txtnosinkron.Text)
                            update.Parameters.AddWithValue("@kode", tabelsinkronso.Rows(i).Cells(0).Value)
                            update.ExecuteNonQuery()
                        End If
                        Rd.Close()

                    Next

                ElseIf cmbselisih.Text = "MINUS" Then

                    ' The MINUS branch runs the same three passes; only the stock in and stock out
                    ' values of the movement row differ.
                    For i As Integer = 0 To tabelsinkronso.Rows.Count - 1

                        'Save Mutasi
                        Dim tanggal As String
                        tanggal = STLabel10.Text
                        Dim SimpanMutasi As String = "Insert into Tb_MutasiItem values (@tanggal, @kodeitem, @namaitem, @supplier, @jenis, @satuan, @stokawal, @stokmasuk, @stokkeluar, @idtransaksi)"
                        Cmd = New SQLiteCommand(SimpanMutasi, Conn)
                        With Cmd
                            .Parameters.AddWithValue("@tanggal", tanggal)
                            .Parameters.AddWithValue("@kodeitem", tabelsinkronso.Rows(i).Cells(0).Value)
                            .Parameters.AddWithValue("@namaitem", tabelsinkronso.Rows(i).Cells(1).Value)
                            .Parameters.AddWithValue("@supplier", tabelsinkronso.Rows(i).Cells(2).Value)
                            .Parameters.AddWithValue("@jenis", tabelsinkronso.Rows(i).Cells(3).Value)
                            .Parameters.AddWithValue("@satuan", "Pcs")
                            .Parameters.AddWithValue("@stokawal", "0")
                            .Parameters.AddWithValue("@stokmasuk", "0")
                            ' Stock out is the negated grid value, with stock in 0. A cell holding
                            ' -3 therefore records keluar 3.
                            .Parameters.AddWithValue("@stokkeluar", -(tabelsinkronso.Rows(i).Cells(4).Value))
                            .Parameters.AddWithValue("@idtransaksi", lblidtransaksisinkron.Text)
                            .ExecuteNonQuery()
                        End With
                    Next

                    'Update Stock Item

                    For i As Integer = 0 To tabelsinkronso.Rows.Count - 1

                        Konfig()

                        Cmd = New SQLiteCommand("SELECT StokItem FROM Tb_ListItem WHERE KodeItem = @kode ", Conn)
                        With Cmd
                            .Parameters.AddWithValue("@kode", tabelsinkronso.Rows(i).Cells(0).Value)
                            Rd = .ExecuteReader
                        End With

                        If Rd.HasRows Then
                            Rd.Read()

                            Dim updatestock As String = "UPDATE Tb_ListItem SET
                                      StokItem = @stokitem WHERE KodeItem = @kode"
                            Dim updatestockitem As New SQLiteCommand(updatestock, Conn)
                            ' The cell value is added unchanged, as in the PLUS branch. With -3, a
                            ' stock of 10 becomes 7.
                            updatestockitem.Parameters.AddWithValue("@stokitem", Rd.Item("StokItem") + tabelsinkronso.Rows(i).Cells(4).Value)
                            updatestockitem.Parameters.AddWithValue("@kode", tabelsinkronso.Rows(i).Cells(0).Value)
                            updatestockitem.ExecuteNonQuery()
                        End If
                        Rd.Close()

                    Next

                    'Update Status SO
                    For i As Integer = 0 To tabelsinkronso.Rows.Count - 1
                        Konfig()
                        Cmd = New SQLiteCommand("SELECT * FROM Tb_StockOpname WHERE NoSO = @noso AND KodeItem = @kode", Conn)
                        With Cmd
                            .Parameters.AddWithValue("@noso", txtnosinkron.Text)
                            .Parameters.AddWithValue("@kode", tabelsinkronso.Rows(i).Cells(0).Value)
                            Rd = .ExecuteReader
                        End With
                        If Rd.HasRows Then
                            Rd.Read()

                            Dim str As String
                            str = "UPDATE Tb_StockOpname SET
                                                Status = @status WHERE NoSO = @noso AND KodeItem = @kode"
                            Dim update As New SQLiteCommand(str, Conn)
                            update.Parameters.AddWithValue("@status", "SINKRON")
                            update.Parameters.AddWithValue("@noso", txtnosinkron.Text)
                            update.Parameters.AddWithValue("@kode", tabelsinkronso.Rows(i).Cells(0).Value)
                            update.ExecuteNonQuery()
                        End If
                        Rd.Close()

                    Next

                End If

                ' Shown after whichever branch ran; KondisiAwalStockOpname then resets the opname
                ' screen.
                MessageBox.Show("Data Stock Opname telah berhasil di Sinkronkan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)

                KondisiAwalStockOpname()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Resets the screen through KondisiAwalStockOpname without running any of the sync passes.
    ''' </summary>
    Private Sub Cmdcancelsinkronso_Click(sender As Object, e As EventArgs) Handles cmdcancelsinkronso.Click
        KondisiAwalStockOpname()
    End Sub

    ''' <summary>
    ''' Only hides the panel; KondisiAwalStockOpname is not called here.
    ''' </summary>
    Private Sub Cmdclosestockopname_Click(sender As Object, e As EventArgs) Handles cmdclosestockopname.Click
        PanelStockOpname.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the report area with every report sub-panel hidden, so a category button must be
    ''' clicked before a report appears. It also resets the mutation date range.
    ''' </summary>
    Private Sub ToolStripLaporan_Click(sender As Object, e As EventArgs) Handles ToolStripLaporan.Click
        PanelDataItem.Visible = False
        PanelPembelian.Visible = False
        PanelKonsinyasi.Visible = False
        PanelPenjualan.Visible = False
        PanelStockOpname.Visible = False
        PanelLaporan.Visible = True
        PanelPengaturan.Visible = False
        PanelLaporanUmum.Visible = False
        PanelLaporanPembelian.Visible = False
        PanelLaporanKonsinyasi.Visible = False
        PanelLaporanPenjualan.Visible = False
        PanelLaporanStockOpname.Visible = False

        KondisiAwalLaporan()

    End Sub

    ''' <summary>
    ''' The default mutation range runs from 1 January of the current year to today.
    ''' </summary>
    Sub KondisiAwalLaporan()

        'Laporan Mutasi Item

        DateTimeLapMutasiAwal.Value = New Date(Today.Year, 1, 1)
        DateTimeLapMutasiAkhir.Value = Today

    End Sub

    ''' <summary>
    ''' Shows the general report panel and resets its date range each time, replacing any range the
    ''' user had picked.
    ''' </summary>
    Private Sub Cmdlapumum_Click(sender As Object, e As EventArgs) Handles cmdlapumum.Click

        PanelLaporanUmum.Visible = True
        PanelLaporanPembelian.Visible = False
        PanelLaporanKonsinyasi.Visible = False
        PanelLaporanPenjualan.Visible = False
        PanelLaporanStockOpname.Visible = False

        KondisiAwalLaporan()

    End Sub

    'Daftar Item

    Private Sub TabPageLapDaftarItem_Enter(sender As Object, e As EventArgs) Handles TabPageLapDaftarItem.Enter

        ' Runs on every entry into the tab, so the item list is queried again and the report
        ' rebuilt each time.
        Dim dsitem As New DataTable

        ' This Conn is a new local variable that shadows the shared one and is closed when the
        ' Using block ends.
        Using Conn = New SQLiteConnection(LokasiDB)

            Conn.Open()

            'Daftar Item
            Dim query As String = "Select * from Tb_ListItem"
            Using cmd = New SQLiteCommand(query, Conn)
                Using adapter = New SQLiteDataAdapter(cmd)
                    adapter.Fill(dsitem)
                End Using
            End Using

            With RVDaftarItem.LocalReport
                ' Clearing first stops repeated entries from stacking duplicate data sources. The
                ' name DataSet_DaftarItem must match the dataset defined in the .rdlc.
                .DataSources.Clear()

                ' This is an absolute path, so the report only loads when the file exists at this
                ' install location.
                .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanDaftarItem.rdlc"
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_DaftarItem", dsitem))

            End With


        End Using

        ' Print layout at 100% zoom, the viewer setup every report here uses; RefreshReport then
        ' renders the bound data.
        RVDaftarItem.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        RVDaftarItem.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        RVDaftarItem.ZoomPercent = 100

        RVDaftarItem.RefreshReport()


    End Sub

    Private Sub Cmdsearchlapmutasi_Click(sender As Object, e As EventArgs) Handles cmdsearchlapmutasi.Click
        LaporanMutasiItem()
    End Sub

    ''' <summary>
    ''' Builds the mutation report from the movements inside the picked range, plus the full item
    ''' list as a second dataset.
    ''' </summary>
    Sub LaporanMutasiItem()
        Dim dsitem As New DataTable
        Dim dsmutasiitem As New DataTable

        ' The range is passed as text, so BETWEEN compares strings and matches only if Tanggal is
        ' stored in the same year-month-day form. In a custom format the '/' becomes the current
        ' culture's date separator. Both ends are inclusive, and a start later than the end yields
        ' no rows.
        Dim batasawal As String = DateTimeLapMutasiAwal.Value.ToString("yyyy/MM/dd")
        Dim batasakhir As String = DateTimeLapMutasiAkhir.Value.ToString("yyyy/MM/dd")

        ' A local connection again, separate from the shared Conn used by the sync and combo
        ' fillers.
        Using Conn = New SQLiteConnection(LokasiDB)
            Conn.Open()

            'Daftar Mutasi Item
            Dim query As String = "Select * from Tb_MutasiItem where Tanggal BETWEEN @StartDate AND @EndDate"
            Using cmd = New SQLiteCommand(query, Conn)
                cmd.Parameters.AddWithValue("@StartDate", batasawal)
                cmd.Parameters.AddWithValue("@EndDate", batasakhir)
                Using adapter = New SQLiteDataAdapter(cmd)
                    adapter.Fill(dsmutasiitem)
                End Using
            End Using

            'Daftar Item
            Dim query2 As String = "Select * from Tb_ListItem"
            Using cmd = New SQLiteCommand(query2, Conn)
                Using adapter = New SQLiteDataAdapter(cmd)
                    adapter.Fill(dsitem)
                End Using
            End Using

            With RVMutasiItem.LocalReport
                .DataSources.Clear()

                .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanMutasiItem.rdlc"
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_MutasiItem", dsmutasiitem))
                ' Both tables are bound, and their names must match the two datasets in
                ' LaporanMutasiItem.rdlc.
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_DaftarItem", dsitem))

            End With


        End Using

        RVMutasiItem.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        RVMutasiItem.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        RVMutasiItem.ZoomPercent = 100

        RVMutasiItem.RefreshReport()

    End Sub

    ''' <summary>
    ''' Supplier report: the whole Tb_Supplier table, queried again and rebound on every tab entry.
    ''' </summary>
    Private Sub TabPageLapSupplier_Enter(sender As Object, e As EventArgs) Handles TabPageLapSupplier.Enter

        Dim dssupplier As New DataTable

        Using Conn = New SQLiteConnection(LokasiDB)

            Conn.Open()

            Dim query As String = "Select * from Tb_Supplier"
            Using cmd = New SQLiteCommand(query, Conn)
                Using adapter = New SQLiteDataAdapter(cmd)
                    adapter.Fill(dssupplier)
                End Using
            End Using

            With RVSupplier.LocalReport
                .DataSources.Clear()

                .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanDaftarSupplier.rdlc"
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_Supplier", dssupplier))

            End With


        End Using

        RVSupplier.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        RVSupplier.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        RVSupplier.ZoomPercent = 100

        RVSupplier.RefreshReport()

    End Sub

    ''' <summary>
    ''' Customer report: the whole Tb_Customer table, queried again and rebound on every tab entry.
    ''' </summary>
    Private Sub TabPageLapCustomer_Enter(sender As Object, e As EventArgs) Handles TabPageLapCustomer.Enter

        Dim dscustomer As New DataTable

        Using Conn = New SQLiteConnection(LokasiDB)

            Conn.Open()

            Dim query As String = "Select * from Tb_Customer"
            Using cmd = New SQLiteCommand(query, Conn)
                Using adapter = New SQLiteDataAdapter(cmd)
                    adapter.Fill(dscustomer)
                End Using
            End Using

            With RVCustomer.LocalReport
                .DataSources.Clear()

                .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanDaftarCustomer.rdlc"
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_Customer", dscustomer))

            End With


        End Using

        RVCustomer.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        RVCustomer.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        RVCustomer.ZoomPercent = 100

        RVCustomer.RefreshReport()

    End Sub

    ''' <summary>
    ''' Shows the purchase report panel and resets its dates and combo boxes.
    ''' </summary>
    Private Sub Cmdlappembelian_Click(sender As Object, e As EventArgs) Handles cmdlappembelian.Click

        PanelLaporanUmum.Visible = False
        PanelLaporanPembelian.Visible = True
        PanelLaporanKonsinyasi.Visible = False
        PanelLaporanPenjualan.Visible = False
        PanelLaporanStockOpname.Visible = False

        KondisiAwalLaporanPembelian()

    End Sub

    ''' <summary>
    ''' The received date defaults to today and the list range to 1 January through today; all three
    ''' combo boxes are then refilled from the database.
    ''' </summary>
    Sub KondisiAwalLaporanPembelian()

        DateTimeLapReceived.Value = Today
        DateTimeLapDaftarAwal.Value = New Date(Today.Year, 1, 1)
        DateTimeLapDaftarAkhir.Value = Today
        MunculNoPO()
        MunculNoPOReceived()
        MunculSupplierPembelian()

    End Sub

    ''' <summary>
    ''' Each purchase tab runs the reset again on entry, so dates and combo selections made on
    ''' another tab are cleared when switching tabs.
    ''' </summary>
    Private Sub TabPageLapPemesananBarang_Enter(sender As Object, e As EventArgs) Handles TabPageLapPemesananBarang.Enter
        KondisiAwalLaporanPembelian()
    End Sub

    Private Sub TabPageLapDaftarPemesanan_Enter(sender As Object, e As EventArgs) Handles TabPageLapDaftarPemesanan.Enter
        KondisiAwalLaporanPembelian()
    End Sub

    Private Sub TabPageLapMutasiPembelian_Enter(sender As Object, e As EventArgs) Handles TabPageLapMutasiPembelian.Enter
        KondisiAwalLaporanPembelian()
    End Sub

    Private Sub TabPageLapPenerimaanBarang_Enter(sender As Object, e As EventArgs) Handles TabPageLapPenerimaanBarang.Enter
        KondisiAwalLaporanPembelian()
    End Sub

    ''' <summary>
    ''' Fills the PO combo using the shared Cmd and Rd. Items are cleared first so a refill does not
    ''' duplicate entries.
    ''' </summary>
    Sub MunculNoPO()
        Konfig()

        cmblapnopo.Items.Clear()
        ' DISTINCT lists each NoPO once even when several rows share it. DESC orders the numbers
        ' by descending value of the stored column.
        Cmd = New SQLiteCommand("Select DISTINCT NoPO from Tb_PurchaseOrder ORDER BY NoPO DESC", Conn)
        Rd = Cmd.ExecuteReader

        Do While Rd.Read
            cmblapnopo.Items.Add(Rd.Item("NoPO"))
        Loop
        Rd.Close()
    End Sub

    Sub MunculNoPOReceived()
        Konfig()

        cmblapnoporeceived.Items.Clear()
        ' Same pattern as MunculNoPO, but lists only the numbers present in Tb_Pembelian.
        Cmd = New SQLiteCommand("Select DISTINCT NoPO from Tb_Pembelian ORDER BY NoPO DESC", Conn)
        Rd = Cmd.ExecuteReader

        Do While Rd.Read
            cmblapnoporeceived.Items.Add(Rd.Item("NoPO"))
        Loop
        Rd.Close()
    End Sub

    Sub MunculSupplierPembelian()
        Konfig()

        cmblapsupplier.Items.Clear()
        ' There is no DISTINCT here: every supplier row adds its NamaSupplier, so a name stored
        ' twice appears twice.
        Cmd = New SQLiteCommand("Select * from Tb_Supplier", Conn)
        Rd = Cmd.ExecuteReader

        Do While Rd.Read
            cmblapsupplier.Items.Add(Rd.Item("NamaSupplier"))
        Loop
        Rd.Close()
    End Sub

    Private Sub Cmdprintpo_Click(sender As Object, e As EventArgs) Handles cmdprintpo.Click

        ' Only emptiness is checked; typed text that matches no PO produces an empty report.
        If cmblapnopo.Text = "" Then
            MessageBox.Show("Silahkan pilih No PO terlebih dahulu", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else

            ' dspenjualan holds the rows of the chosen PO, and the profile table is bound as a
            ' second dataset.
            Dim dspenjualan As New DataTable
            Dim dsprofil As New DataTable

            Dim nopo As String = cmblapnopo.Text

            ' Both queries share this one local connection, which closes after the data sources
            ' are bound.
            Using Conn = New SQLiteConnection(LokasiDB)
                Conn.Open()

                'Purchase Order
                Dim query As String = "Select * from Tb_PurchaseOrder WHERE NoPO = @NoPo"
                Using cmd = New SQLiteCommand(query, Conn)
                    cmd.Parameters.AddWithValue("@NoPo", nopo)
                    Using adapter = New SQLiteDataAdapter(cmd)
                        adapter.Fill(dspenjualan)
                    End Using
                End Using

                'Profil
                Dim query2 As String = "Select * from Tb_Profil"
                Using cmd = New SQLiteCommand(query2, Conn)
                    Using adapter = New SQLiteDataAdapter(cmd)
                        adapter.Fill(dsprofil)
                    End Using
                End Using

                With RVPemesananBarang.LocalReport
                    .DataSources.Clear()

                    .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanPurchaseOrder.rdlc"
                    .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_PurchaseOrder", dspenjualan))
                    .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_Profil", dsprofil))

                End With
            End Using

            RVPemesananBarang.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            RVPemesananBarang.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            RVPemesananBarang.ZoomPercent = 100

            RVPemesananBarang.RefreshReport()
        End If

    End Sub

    ''' <summary>
    ''' There is no input check here: the range from the two pickers is always used, formatted as
    ''' text the same way as in the mutation report.
    ''' </summary>
    Private Sub Cmdprintdaftarpemesanan_Click(sender As Object, e As EventArgs) Handles cmdprintdaftarpemesanan.Click

        Dim dspenjualan As New DataTable

        Dim batasawal As String = DateTimeLapDaftarAwal.Value.ToString("yyyy/MM/dd")
        Dim batasakhir As String = DateTimeLapDaftarAkhir.Value.ToString("yyyy/MM/dd")

        Using Conn = New SQLiteConnection(LokasiDB)
            Conn.Open()

            'Daftar Pemesanan
            Dim query As String = "Select * from Tb_PurchaseOrder where Tanggal BETWEEN @StartDate AND @EndDate"
            Using cmd = New SQLiteCommand(query, Conn)
                cmd.Parameters.AddWithValue("@StartDate", batasawal)
                cmd.Parameters.AddWithValue("@EndDate", batasakhir)
                Using adapter = New SQLiteDataAdapter(cmd)
                    adapter.Fill(dspenjualan)
                End Using
            End Using

            With RVDaftarPemesanan.LocalReport
                .DataSources.Clear()

                .ReportPath = "C:\Program Files\Pos Ralnofen\report\LaporanDaftarPemesanan.rdlc"
                ' The name DataSet_PurchaseOrder must match the dataset in
                ' LaporanDaftarPemesanan.rdlc.
                .DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet_PurchaseOrder", dspenjualan))

            End With
        End Using

        RVDaftarPemesanan.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        RVDaftarPemesanan.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        RVDaftarPemesanan.ZoomPercent = 100

        RVDaftarPemesanan.RefreshReport()
    End Sub


End Class
