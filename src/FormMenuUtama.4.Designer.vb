Partial Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabPageLapMutasiPembelian.Text = "Mutasi Pembelian"
        Me.ToolTip1.SetToolTip(Me.TabPageLapMutasiPembelian, "Mutasi Pembelian")
        Me.TabPageLapMutasiPembelian.UseVisualStyleBackColor = True
        Me.cmblapsupplier.DropDownHeight = 115
        Me.cmblapsupplier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmblapsupplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmblapsupplier.FormattingEnabled = True
        Me.cmblapsupplier.IntegralHeight = False
        Me.cmblapsupplier.Location = New System.Drawing.Point(73, 7)
        Me.cmblapsupplier.Name = "cmblapsupplier"
        Me.cmblapsupplier.Size = New System.Drawing.Size(167, 24)
        Me.cmblapsupplier.TabIndex = 26
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(7, 10)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(62, 16)
        Me.Label51.TabIndex = 27
        Me.Label51.Text = "Supplier :"
        Me.cmdprintmutasipembelian.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdprintmutasipembelian.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdprintmutasipembelian.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdprintmutasipembelian.ForeColor = System.Drawing.Color.White
        Me.cmdprintmutasipembelian.Location = New System.Drawing.Point(250, 5)
        Me.cmdprintmutasipembelian.Name = "cmdprintmutasipembelian"
        Me.cmdprintmutasipembelian.Size = New System.Drawing.Size(75, 26)
        Me.cmdprintmutasipembelian.TabIndex = 25
        Me.cmdprintmutasipembelian.Text = "&Print"
        Me.ToolTip1.SetToolTip(Me.cmdprintmutasipembelian, "Save")
        Me.cmdprintmutasipembelian.UseVisualStyleBackColor = True
        Me.RVMutasiPembelian.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RVMutasiPembelian.LocalReport.ReportEmbeddedResource = "POS.LaporanDataBarang.rdlc"
        Me.RVMutasiPembelian.Location = New System.Drawing.Point(3, 36)
        Me.RVMutasiPembelian.Name = "RVMutasiPembelian"
        Me.RVMutasiPembelian.ServerReport.BearerToken = Nothing
        Me.RVMutasiPembelian.Size = New System.Drawing.Size(819, 256)
        Me.RVMutasiPembelian.TabIndex = 24
        Me.cmdprintdaftarpemesanan.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdprintdaftarpemesanan.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdprintdaftarpemesanan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdprintdaftarpemesanan.ForeColor = System.Drawing.Color.White
        Me.cmdprintdaftarpemesanan.Location = New System.Drawing.Point(368, 8)
        Me.cmdprintdaftarpemesanan.Name = "cmdprintdaftarpemesanan"
        Me.cmdprintdaftarpemesanan.Size = New System.Drawing.Size(75, 26)
        Me.cmdprintdaftarpemesanan.TabIndex = 24
        Me.cmdprintdaftarpemesanan.Text = "&Print"
        Me.ToolTip1.SetToolTip(Me.cmdprintdaftarpemesanan, "Save")
        Me.cmdprintdaftarpemesanan.UseVisualStyleBackColor = True
        Me.TabPageLapDaftarPenjualan.Controls.Add(Me.cmdcarilapdaftarjual)
        Me.TabPageLapDaftarPenjualan.Controls.Add(Me.DateTimeJualAkhir)
        Me.TabPageLapDaftarPenjualan.Controls.Add(Me.Label25)
        Me.TabPageLapDaftarPenjualan.Controls.Add(Me.Label27)
        Me.TabPageLapDaftarPenjualan.Controls.Add(Me.DateTimeJualAwal)
        Me.TabPageLapDaftarPenjualan.Controls.Add(Me.RVPenjualanBarang)
        Me.TabPageLapDaftarPenjualan.Location = New System.Drawing.Point(4, 34)
        Me.TabPageLapDaftarPenjualan.Name = "TabPageLapDaftarPenjualan"
        Me.TabPageLapDaftarPenjualan.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageLapDaftarPenjualan.Size = New System.Drawing.Size(825, 297)
        Me.TabPageLapDaftarPenjualan.TabIndex = 0
        Me.TabPageLapDaftarPenjualan.Text = "Daftar Penjualan"
        Me.ToolTip1.SetToolTip(Me.TabPageLapDaftarPenjualan, "Daftar Penjualan")
        Me.TabPageLapDaftarPenjualan.UseVisualStyleBackColor = True
        Me.cmdcarilapdaftarjual.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdcarilapdaftarjual.BackgroundImage = My.Resources.Resources.search
        Me.cmdcarilapdaftarjual.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdcarilapdaftarjual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdcarilapdaftarjual.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcarilapdaftarjual.ForeColor = System.Drawing.SystemColors.Control
        Me.cmdcarilapdaftarjual.Location = New System.Drawing.Point(352, 13)
        Me.cmdcarilapdaftarjual.Name = "cmdcarilapdaftarjual"
        Me.cmdcarilapdaftarjual.Size = New System.Drawing.Size(22, 22)
        Me.cmdcarilapdaftarjual.TabIndex = 229
        Me.ToolTip1.SetToolTip(Me.cmdcarilapdaftarjual, "Print")
        Me.cmdcarilapdaftarjual.UseVisualStyleBackColor = False
        Me.DateTimeJualAkhir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeJualAkhir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeJualAkhir.Location = New System.Drawing.Point(229, 13)
        Me.DateTimeJualAkhir.Name = "DateTimeJualAkhir"
        Me.DateTimeJualAkhir.Size = New System.Drawing.Size(113, 21)
        Me.DateTimeJualAkhir.TabIndex = 228
        Me.DateTimeJualAkhir.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(199, 15)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(25, 16)
        Me.Label25.TabIndex = 227
        Me.Label25.Text = "s/d"
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(15, 15)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(59, 16)
        Me.Label27.TabIndex = 225
        Me.Label27.Text = "Tanggal :"
        Me.DateTimeJualAwal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeJualAwal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeJualAwal.Location = New System.Drawing.Point(80, 13)
        Me.DateTimeJualAwal.Name = "DateTimeJualAwal"
        Me.DateTimeJualAwal.Size = New System.Drawing.Size(113, 21)
        Me.DateTimeJualAwal.TabIndex = 226
        Me.DateTimeJualAwal.Value = New Date(2023, 1, 1, 0, 0, 0, 0)
        Me.RVPenjualanBarang.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RVPenjualanBarang.LocalReport.ReportEmbeddedResource = "POS.LaporanDataBarang.rdlc"
        Me.RVPenjualanBarang.Location = New System.Drawing.Point(3, 44)
        Me.RVPenjualanBarang.Name = "RVPenjualanBarang"
        Me.RVPenjualanBarang.ServerReport.BearerToken = Nothing
        Me.RVPenjualanBarang.Size = New System.Drawing.Size(819, 250)
        Me.RVPenjualanBarang.TabIndex = 2
        Me.cmddaftarpending.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmddaftarpending.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmddaftarpending.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmddaftarpending.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmddaftarpending.ForeColor = System.Drawing.Color.White
        Me.cmddaftarpending.Location = New System.Drawing.Point(241, 291)
        Me.cmddaftarpending.Name = "cmddaftarpending"
        Me.cmddaftarpending.Size = New System.Drawing.Size(108, 38)
        Me.cmddaftarpending.TabIndex = 8
        Me.cmddaftarpending.Text = "Daft.Pending"
        Me.ToolTip1.SetToolTip(Me.cmddaftarpending, "Daftar Pending")
        Me.cmddaftarpending.UseVisualStyleBackColor = True
        Me.cmdprintstrukbelanja.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdprintstrukbelanja.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdprintstrukbelanja.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdprintstrukbelanja.ForeColor = System.Drawing.Color.White
        Me.cmdprintstrukbelanja.Location = New System.Drawing.Point(246, 5)
        Me.cmdprintstrukbelanja.Name = "cmdprintstrukbelanja"
        Me.cmdprintstrukbelanja.Size = New System.Drawing.Size(75, 26)
        Me.cmdprintstrukbelanja.TabIndex = 21
        Me.cmdprintstrukbelanja.Text = "&Print"
        Me.ToolTip1.SetToolTip(Me.cmdprintstrukbelanja, "Save")
        Me.cmdprintstrukbelanja.UseVisualStyleBackColor = True
        Me.cmdpengrestore.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdpengrestore.BackColor = System.Drawing.Color.White
        Me.cmdpengrestore.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdpengrestore.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdpengrestore.ForeColor = System.Drawing.Color.Black
        Me.cmdpengrestore.Location = New System.Drawing.Point(4, 174)
        Me.cmdpengrestore.Name = "cmdpengrestore"
        Me.cmdpengrestore.Size = New System.Drawing.Size(136, 27)
        Me.cmdpengrestore.TabIndex = 14
        Me.cmdpengrestore.Text = "Restore / Backup"
        Me.ToolTip1.SetToolTip(Me.cmdpengrestore, "Restore/Backup")
        Me.cmdpengrestore.UseVisualStyleBackColor = True
        Me.cmdlapso.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdlapso.BackColor = System.Drawing.Color.White
        Me.cmdlapso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdlapso.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdlapso.ForeColor = System.Drawing.Color.Black
        Me.cmdlapso.Location = New System.Drawing.Point(4, 140)
        Me.cmdlapso.Name = "cmdlapso"
        Me.cmdlapso.Size = New System.Drawing.Size(136, 27)
        Me.cmdlapso.TabIndex = 13
        Me.cmdlapso.Text = "Laporan Stock Opname"
        Me.ToolTip1.SetToolTip(Me.cmdlapso, "Laporan Stock Opname")
        Me.cmdlapso.UseVisualStyleBackColor = True
        Me.cmdprinthasilso.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdprinthasilso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdprinthasilso.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdprinthasilso.ForeColor = System.Drawing.Color.White
        Me.cmdprinthasilso.Location = New System.Drawing.Point(407, 6)
        Me.cmdprinthasilso.Name = "cmdprinthasilso"
        Me.cmdprinthasilso.Size = New System.Drawing.Size(75, 26)
        Me.cmdprinthasilso.TabIndex = 21
        Me.cmdprinthasilso.Text = "&Print"
        Me.ToolTip1.SetToolTip(Me.cmdprinthasilso, "Save")
        Me.cmdprinthasilso.UseVisualStyleBackColor = True
        Me.cmdinsertkonsinyasi.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdinsertkonsinyasi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdinsertkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdinsertkonsinyasi.ForeColor = System.Drawing.Color.White
        Me.cmdinsertkonsinyasi.Location = New System.Drawing.Point(508, 122)
        Me.cmdinsertkonsinyasi.Name = "cmdinsertkonsinyasi"
        Me.cmdinsertkonsinyasi.Size = New System.Drawing.Size(74, 29)
        Me.cmdinsertkonsinyasi.TabIndex = 16
        Me.cmdinsertkonsinyasi.Text = "Insert"
        Me.ToolTip1.SetToolTip(Me.cmdinsertkonsinyasi, "Insert")
        Me.cmdinsertkonsinyasi.UseVisualStyleBackColor = True
        Me.cmdpengumum.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdpengumum.BackColor = System.Drawing.Color.White
        Me.cmdpengumum.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdpengumum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdpengumum.ForeColor = System.Drawing.Color.Black
        Me.cmdpengumum.Location = New System.Drawing.Point(4, 38)
        Me.cmdpengumum.Name = "cmdpengumum"
        Me.cmdpengumum.Size = New System.Drawing.Size(136, 27)
        Me.cmdpengumum.TabIndex = 15
        Me.cmdpengumum.Text = "Umum"
        Me.ToolTip1.SetToolTip(Me.cmdpengumum, "Umum")
        Me.cmdpengumum.UseVisualStyleBackColor = True
        Me.TabPageSatuan.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageSatuan.Controls.Add(Me.Label99)
        Me.TabPageSatuan.Controls.Add(Me.txtketerangansatuan)
        Me.TabPageSatuan.Controls.Add(Me.tabelsatuan)
        Me.TabPageSatuan.Controls.Add(Me.cmdsimpansatuan)
        Me.TabPageSatuan.Controls.Add(Me.txtsatuan)
        Me.TabPageSatuan.Controls.Add(Me.ListView23)
        Me.TabPageSatuan.Controls.Add(Me.Label94)
        Me.TabPageSatuan.Controls.Add(Me.Label97)
        Me.TabPageSatuan.Controls.Add(Me.Label98)
        Me.TabPageSatuan.Controls.Add(Me.ListView31)
        Me.TabPageSatuan.Controls.Add(Me.txtkodesatuan)
        Me.TabPageSatuan.Location = New System.Drawing.Point(4, 34)
        Me.TabPageSatuan.Name = "TabPageSatuan"
        Me.TabPageSatuan.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSatuan.Size = New System.Drawing.Size(825, 297)
        Me.TabPageSatuan.TabIndex = 0
        Me.TabPageSatuan.Text = "Satuan"
        Me.ToolTip1.SetToolTip(Me.TabPageSatuan, "Satuan")
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(23, 133)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(81, 16)
        Me.Label99.TabIndex = 210
        Me.Label99.Text = "Keterangan :"
        Me.txtketerangansatuan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtketerangansatuan.Location = New System.Drawing.Point(110, 130)
        Me.txtketerangansatuan.MaxLength = 100
        Me.txtketerangansatuan.Multiline = True
        Me.txtketerangansatuan.Name = "txtketerangansatuan"
        Me.txtketerangansatuan.Size = New System.Drawing.Size(233, 46)
        Me.txtketerangansatuan.TabIndex = 3
        Me.tabelsatuan.AllowUserToAddRows = False
        Me.tabelsatuan.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left)
        Me.tabelsatuan.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.tabelsatuan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabelsatuan.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.tabelsatuan.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle56.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle56.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle56.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelsatuan.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle56
        Me.tabelsatuan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle51.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle51.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelsatuan.DefaultCellStyle = DataGridViewCellStyle51
        Me.tabelsatuan.Location = New System.Drawing.Point(363, 68)
        Me.tabelsatuan.Name = "tabelsatuan"
        Me.tabelsatuan.ReadOnly = True
        Me.tabelsatuan.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle70.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle70.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle70.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle70.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle70.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle70.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tabelsatuan.RowHeadersDefaultCellStyle = DataGridViewCellStyle70
        Me.tabelsatuan.RowHeadersVisible = False
        Me.tabelsatuan.RowHeadersWidth = 50
        Me.tabelsatuan.RowTemplate.Height = 35
        Me.tabelsatuan.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelsatuan.Size = New System.Drawing.Size(317, 219)
        Me.tabelsatuan.TabIndex = 5
        Me.cmdsimpansatuan.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsimpansatuan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsimpansatuan.ForeColor = System.Drawing.Color.Black
        Me.cmdsimpansatuan.Image = My.Resources.Resources.diskette2
        Me.cmdsimpansatuan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsimpansatuan.Location = New System.Drawing.Point(110, 187)
        Me.cmdsimpansatuan.Name = "cmdsimpansatuan"
        Me.cmdsimpansatuan.Size = New System.Drawing.Size(78, 26)
        Me.cmdsimpansatuan.TabIndex = 4
        Me.cmdsimpansatuan.Text = "Tambah"
        Me.cmdsimpansatuan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsimpansatuan, "Save")
        Me.cmdsimpansatuan.UseVisualStyleBackColor = True
        Me.txtsatuan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsatuan.Location = New System.Drawing.Point(110, 99)
        Me.txtsatuan.MaxLength = 15
        Me.txtsatuan.Multiline = True
        Me.txtsatuan.Name = "txtsatuan"
        Me.txtsatuan.Size = New System.Drawing.Size(142, 23)
        Me.txtsatuan.TabIndex = 2
        Me.ListView23.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListView23.HideSelection = False
        Me.ListView23.Location = New System.Drawing.Point(15, 55)
        Me.ListView23.Name = "ListView23"
        Me.ListView23.Size = New System.Drawing.Size(680, 3)
        Me.ListView23.TabIndex = 58
        Me.ListView23.UseCompatibleStateImageBehavior = False
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(48, 102)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(56, 16)
        Me.Label94.TabIndex = 59
        Me.Label94.Text = "Satuan :"
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(59, 70)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(45, 16)
        Me.Label97.TabIndex = 54
        Me.Label97.Text = "Kode :"
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.DimGray
        Me.Label98.Location = New System.Drawing.Point(17, 22)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(126, 32)
        Me.Label98.TabIndex = 57
        Me.Label98.Text = "SATUAN"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ListView31.BackColor = System.Drawing.Color.Black
        Me.ListView31.HideSelection = False
        Me.ListView31.Location = New System.Drawing.Point(15, 17)
        Me.ListView31.Name = "ListView31"
        Me.ListView31.Size = New System.Drawing.Size(680, 1)
        Me.ListView31.TabIndex = 56
        Me.ListView31.UseCompatibleStateImageBehavior = False
        Me.txtkodesatuan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtkodesatuan.Location = New System.Drawing.Point(110, 68)
        Me.txtkodesatuan.MaxLength = 50
        Me.txtkodesatuan.Multiline = True
        Me.txtkodesatuan.Name = "txtkodesatuan"
        Me.txtkodesatuan.Size = New System.Drawing.Size(82, 23)
        Me.txtkodesatuan.TabIndex = 1
        Me.TabPageJenisItem.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageJenisItem.Controls.Add(Me.Label107)
        Me.TabPageJenisItem.Controls.Add(Me.txtketeranganjenis)
        Me.TabPageJenisItem.Controls.Add(Me.tabeljenisitem)
        Me.TabPageJenisItem.Controls.Add(Me.txtjenis)
        Me.TabPageJenisItem.Controls.Add(Me.cmdsimpanjenis)
        Me.TabPageJenisItem.Controls.Add(Me.ListView32)
        Me.TabPageJenisItem.Controls.Add(Me.Label108)
        Me.TabPageJenisItem.Controls.Add(Me.Label111)
        Me.TabPageJenisItem.Controls.Add(Me.Label112)
        Me.TabPageJenisItem.Controls.Add(Me.ListView33)
        Me.TabPageJenisItem.Controls.Add(Me.txtkodejenis)
        Me.TabPageJenisItem.Location = New System.Drawing.Point(4, 34)
        Me.TabPageJenisItem.Name = "TabPageJenisItem"
        Me.TabPageJenisItem.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageJenisItem.Size = New System.Drawing.Size(825, 297)
        Me.TabPageJenisItem.TabIndex = 1
        Me.TabPageJenisItem.Text = "Jenis Item"
        Me.ToolTip1.SetToolTip(Me.TabPageJenisItem, "Jenis Item")
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(23, 133)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(81, 16)
        Me.Label107.TabIndex = 221
        Me.Label107.Text = "Keterangan :"
        Me.txtketeranganjenis.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtketeranganjenis.Location = New System.Drawing.Point(110, 130)
        Me.txtketeranganjenis.MaxLength = 100
        Me.txtketeranganjenis.Multiline = True
        Me.txtketeranganjenis.Name = "txtketeranganjenis"
        Me.txtketeranganjenis.Size = New System.Drawing.Size(233, 46)
        Me.txtketeranganjenis.TabIndex = 3
        Me.tabeljenisitem.AllowUserToAddRows = False
        Me.tabeljenisitem.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left)
        Me.tabeljenisitem.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.tabeljenisitem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabeljenisitem.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.tabeljenisitem.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle52.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabeljenisitem.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle52
        Me.tabeljenisitem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle53.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle53.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle53.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabeljenisitem.DefaultCellStyle = DataGridViewCellStyle53
        Me.tabeljenisitem.Location = New System.Drawing.Point(363, 68)
        Me.tabeljenisitem.Name = "tabeljenisitem"
        Me.tabeljenisitem.ReadOnly = True
        Me.tabeljenisitem.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle71.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle71.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle71.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle71.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle71.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle71.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tabeljenisitem.RowHeadersDefaultCellStyle = DataGridViewCellStyle71
        Me.tabeljenisitem.RowHeadersVisible = False
        Me.tabeljenisitem.RowHeadersWidth = 50
        Me.tabeljenisitem.RowTemplate.Height = 35
        Me.tabeljenisitem.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabeljenisitem.Size = New System.Drawing.Size(317, 219)
        Me.tabeljenisitem.TabIndex = 5
        Me.txtjenis.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtjenis.Location = New System.Drawing.Point(110, 99)
        Me.txtjenis.MaxLength = 15
        Me.txtjenis.Multiline = True
        Me.txtjenis.Name = "txtjenis"
        Me.txtjenis.Size = New System.Drawing.Size(142, 23)
        Me.txtjenis.TabIndex = 2
        Me.cmdsimpanjenis.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsimpanjenis.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsimpanjenis.ForeColor = System.Drawing.Color.Black
        Me.cmdsimpanjenis.Image = My.Resources.Resources.diskette2
        Me.cmdsimpanjenis.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsimpanjenis.Location = New System.Drawing.Point(110, 187)
        Me.cmdsimpanjenis.Name = "cmdsimpanjenis"
        Me.cmdsimpanjenis.Size = New System.Drawing.Size(78, 26)
        Me.cmdsimpanjenis.TabIndex = 4
        Me.cmdsimpanjenis.Text = "Tambah"
        Me.cmdsimpanjenis.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsimpanjenis, "Save")
        Me.cmdsimpanjenis.UseVisualStyleBackColor = True
        Me.ListView32.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListView32.HideSelection = False
        Me.ListView32.Location = New System.Drawing.Point(15, 55)
        Me.ListView32.Name = "ListView32"
        Me.ListView32.Size = New System.Drawing.Size(680, 3)
        Me.ListView32.TabIndex = 217
        Me.ListView32.UseCompatibleStateImageBehavior = False
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(59, 102)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(45, 16)
        Me.Label108.TabIndex = 218
        Me.Label108.Text = "Jenis :"
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(59, 70)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(45, 16)
        Me.Label111.TabIndex = 214
        Me.Label111.Text = "Kode :"
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.DimGray
        Me.Label112.Location = New System.Drawing.Point(17, 22)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(166, 32)
        Me.Label112.TabIndex = 216
        Me.Label112.Text = "JENIS ITEM"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ListView33.BackColor = System.Drawing.Color.Black
        Me.ListView33.HideSelection = False
        Me.ListView33.Location = New System.Drawing.Point(15, 17)
        Me.ListView33.Name = "ListView33"
        Me.ListView33.Size = New System.Drawing.Size(680, 1)
        Me.ListView33.TabIndex = 215
        Me.ListView33.UseCompatibleStateImageBehavior = False
        Me.txtkodejenis.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtkodejenis.Location = New System.Drawing.Point(110, 68)
        Me.txtkodejenis.MaxLength = 50
        Me.txtkodejenis.Multiline = True
        Me.txtkodejenis.Name = "txtkodejenis"
        Me.txtkodejenis.Size = New System.Drawing.Size(82, 23)
        Me.txtkodejenis.TabIndex = 1
        Me.TabPageSupplier.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageSupplier.Controls.Add(Me.txtnohpsupplier)
        Me.TabPageSupplier.Controls.Add(Me.Label120)
        Me.TabPageSupplier.Controls.Add(Me.Label113)
        Me.TabPageSupplier.Controls.Add(Me.txtalamatsupplier)
        Me.TabPageSupplier.Controls.Add(Me.tabelsupplier)
        Me.TabPageSupplier.Controls.Add(Me.txtnamasupplier)
        Me.TabPageSupplier.Controls.Add(Me.cmdsimpansupplier)
        Me.TabPageSupplier.Controls.Add(Me.ListView34)
        Me.TabPageSupplier.Controls.Add(Me.Label114)
        Me.TabPageSupplier.Controls.Add(Me.Label118)
        Me.TabPageSupplier.Controls.Add(Me.Label119)
        Me.TabPageSupplier.Controls.Add(Me.ListView35)
        Me.TabPageSupplier.Controls.Add(Me.txtidsupplier)
        Me.TabPageSupplier.Location = New System.Drawing.Point(4, 34)
        Me.TabPageSupplier.Name = "TabPageSupplier"
        Me.TabPageSupplier.Size = New System.Drawing.Size(825, 297)
        Me.TabPageSupplier.TabIndex = 2
        Me.TabPageSupplier.Text = "Supplier"
        Me.ToolTip1.SetToolTip(Me.TabPageSupplier, "Supplier")
        Me.txtnohpsupplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnohpsupplier.Location = New System.Drawing.Point(109, 185)
        Me.txtnohpsupplier.MaxLength = 20
        Me.txtnohpsupplier.Multiline = True
        Me.txtnohpsupplier.Name = "txtnohpsupplier"
        Me.txtnohpsupplier.Size = New System.Drawing.Size(142, 23)
        Me.txtnohpsupplier.TabIndex = 4
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(51, 188)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(53, 16)
        Me.Label120.TabIndex = 234
        Me.Label120.Text = "No HP :"
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(48, 132)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(56, 16)
        Me.Label113.TabIndex = 232
        Me.Label113.Text = "Alamat :"
        Me.txtalamatsupplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtalamatsupplier.Location = New System.Drawing.Point(110, 130)
        Me.txtalamatsupplier.MaxLength = 200
        Me.txtalamatsupplier.Multiline = True
        Me.txtalamatsupplier.Name = "txtalamatsupplier"
        Me.txtalamatsupplier.Size = New System.Drawing.Size(233, 46)
        Me.txtalamatsupplier.TabIndex = 3
        Me.tabelsupplier.AllowUserToAddRows = False
        Me.tabelsupplier.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left)
        Me.tabelsupplier.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.tabelsupplier.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabelsupplier.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.tabelsupplier.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle57.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelsupplier.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle57
        Me.tabelsupplier.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle58.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle58.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelsupplier.DefaultCellStyle = DataGridViewCellStyle58
        Me.tabelsupplier.Location = New System.Drawing.Point(363, 68)
        Me.tabelsupplier.Name = "tabelsupplier"
        Me.tabelsupplier.ReadOnly = True
        Me.tabelsupplier.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle59.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tabelsupplier.RowHeadersDefaultCellStyle = DataGridViewCellStyle59
        Me.tabelsupplier.RowHeadersVisible = False
        Me.tabelsupplier.RowHeadersWidth = 50
        Me.tabelsupplier.RowTemplate.Height = 35
        Me.tabelsupplier.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelsupplier.Size = New System.Drawing.Size(317, 219)
        Me.tabelsupplier.TabIndex = 6
        Me.txtnamasupplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnamasupplier.Location = New System.Drawing.Point(110, 99)
        Me.txtnamasupplier.MaxLength = 100
        Me.txtnamasupplier.Multiline = True
        Me.txtnamasupplier.Name = "txtnamasupplier"
        Me.txtnamasupplier.Size = New System.Drawing.Size(233, 23)
        Me.txtnamasupplier.TabIndex = 2
        Me.cmdsimpansupplier.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsimpansupplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsimpansupplier.ForeColor = System.Drawing.Color.Black
        Me.cmdsimpansupplier.Image = My.Resources.Resources.diskette2
        Me.cmdsimpansupplier.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsimpansupplier.Location = New System.Drawing.Point(109, 222)
        Me.cmdsimpansupplier.Name = "cmdsimpansupplier"
        Me.cmdsimpansupplier.Size = New System.Drawing.Size(78, 26)
        Me.cmdsimpansupplier.TabIndex = 5
        Me.cmdsimpansupplier.Text = "Tambah"
        Me.cmdsimpansupplier.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsimpansupplier, "Save")
        Me.cmdsimpansupplier.UseVisualStyleBackColor = True
        Me.ListView34.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListView34.HideSelection = False
        Me.ListView34.Location = New System.Drawing.Point(15, 55)
        Me.ListView34.Name = "ListView34"
        Me.ListView34.Size = New System.Drawing.Size(680, 3)
        Me.ListView34.TabIndex = 228
        Me.ListView34.UseCompatibleStateImageBehavior = False
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(55, 102)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(49, 16)
        Me.Label114.TabIndex = 229
        Me.Label114.Text = "Nama :"
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(59, 70)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(45, 16)
        Me.Label118.TabIndex = 225
        Me.Label118.Text = "Kode :"
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.DimGray
        Me.Label119.Location = New System.Drawing.Point(17, 22)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(151, 32)
        Me.Label119.TabIndex = 227
        Me.Label119.Text = "SUPPLIER"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ListView35.BackColor = System.Drawing.Color.Black
        Me.ListView35.HideSelection = False
        Me.ListView35.Location = New System.Drawing.Point(15, 17)
        Me.ListView35.Name = "ListView35"
        Me.ListView35.Size = New System.Drawing.Size(680, 1)
        Me.ListView35.TabIndex = 226
        Me.ListView35.UseCompatibleStateImageBehavior = False
        Me.txtidsupplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidsupplier.Location = New System.Drawing.Point(110, 68)
        Me.txtidsupplier.MaxLength = 50
        Me.txtidsupplier.Multiline = True
        Me.txtidsupplier.Name = "txtidsupplier"
        Me.txtidsupplier.Size = New System.Drawing.Size(82, 23)
        Me.txtidsupplier.TabIndex = 1
        Me.TabPageStrukBelanja.Controls.Add(Me.cmdprintstrukbelanja)
        Me.TabPageStrukBelanja.Controls.Add(Me.cmbnoorder)
        Me.TabPageStrukBelanja.Controls.Add(Me.Label31)
        Me.TabPageStrukBelanja.Controls.Add(Me.RVLapStrukBelanja)
        Me.TabPageStrukBelanja.Location = New System.Drawing.Point(4, 34)
        Me.TabPageStrukBelanja.Name = "TabPageStrukBelanja"
        Me.TabPageStrukBelanja.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageStrukBelanja.Size = New System.Drawing.Size(825, 297)
        Me.TabPageStrukBelanja.TabIndex = 1
        Me.TabPageStrukBelanja.Text = "Struk Belanja"
        Me.ToolTip1.SetToolTip(Me.TabPageStrukBelanja, "Struk Belanja")
        Me.TabPageStrukBelanja.UseVisualStyleBackColor = True
        Me.cmbnoorder.DropDownHeight = 115
        Me.cmbnoorder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbnoorder.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbnoorder.FormattingEnabled = True
        Me.cmbnoorder.IntegralHeight = False
        Me.cmbnoorder.Location = New System.Drawing.Point(80, 7)
        Me.cmbnoorder.Name = "cmbnoorder"
        Me.cmbnoorder.Size = New System.Drawing.Size(160, 24)
        Me.cmbnoorder.TabIndex = 19
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(7, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(67, 16)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "No Order :"
        Me.RVLapStrukBelanja.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RVLapStrukBelanja.LocalReport.ReportEmbeddedResource = "POS.LaporanDataBarang.rdlc"
        Me.RVLapStrukBelanja.Location = New System.Drawing.Point(3, 36)
        Me.RVLapStrukBelanja.Name = "RVLapStrukBelanja"
        Me.RVLapStrukBelanja.ServerReport.BearerToken = Nothing
        Me.RVLapStrukBelanja.Size = New System.Drawing.Size(819, 256)
        Me.RVLapStrukBelanja.TabIndex = 18
        Me.TabPageCustomer.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageCustomer.Controls.Add(Me.txtnohpcustomer)
        Me.TabPageCustomer.Controls.Add(Me.Label121)
        Me.TabPageCustomer.Controls.Add(Me.Label123)
        Me.TabPageCustomer.Controls.Add(Me.txtalamatcustomer)
        Me.TabPageCustomer.Controls.Add(Me.tabelcustomer)
        Me.TabPageCustomer.Controls.Add(Me.txtnamacustomer)
        Me.TabPageCustomer.Controls.Add(Me.cmdsimpancustomer)
        Me.TabPageCustomer.Controls.Add(Me.ListView36)
        Me.TabPageCustomer.Controls.Add(Me.Label152)
        Me.TabPageCustomer.Controls.Add(Me.Label153)
        Me.TabPageCustomer.Controls.Add(Me.Label154)
        Me.TabPageCustomer.Controls.Add(Me.ListView37)
        Me.TabPageCustomer.Controls.Add(Me.txtidcustomer)
        Me.TabPageCustomer.Location = New System.Drawing.Point(4, 34)
        Me.TabPageCustomer.Name = "TabPageCustomer"
        Me.TabPageCustomer.Size = New System.Drawing.Size(825, 297)
        Me.TabPageCustomer.TabIndex = 3
        Me.TabPageCustomer.Text = "Customer"
        Me.ToolTip1.SetToolTip(Me.TabPageCustomer, "Customer")
        Me.txtnohpcustomer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnohpcustomer.Location = New System.Drawing.Point(109, 185)
        Me.txtnohpcustomer.MaxLength = 20
        Me.txtnohpcustomer.Multiline = True
        Me.txtnohpcustomer.Name = "txtnohpcustomer"
        Me.txtnohpcustomer.Size = New System.Drawing.Size(142, 23)
        Me.txtnohpcustomer.TabIndex = 4
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(51, 188)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(53, 16)
        Me.Label121.TabIndex = 247
        Me.Label121.Text = "No HP :"
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(48, 132)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(56, 16)
        Me.Label123.TabIndex = 246
        Me.Label123.Text = "Alamat :"
        Me.txtalamatcustomer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtalamatcustomer.Location = New System.Drawing.Point(110, 130)
        Me.txtalamatcustomer.MaxLength = 200
        Me.txtalamatcustomer.Multiline = True
        Me.txtalamatcustomer.Name = "txtalamatcustomer"
        Me.txtalamatcustomer.Size = New System.Drawing.Size(233, 46)
        Me.txtalamatcustomer.TabIndex = 3
        Me.tabelcustomer.AllowUserToAddRows = False
        Me.tabelcustomer.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left)
        Me.tabelcustomer.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.tabelcustomer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabelcustomer.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.tabelcustomer.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle60.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelcustomer.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle60
        Me.tabelcustomer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle61.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle61.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle61.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle61.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle61.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelcustomer.DefaultCellStyle = DataGridViewCellStyle61
        Me.tabelcustomer.Location = New System.Drawing.Point(363, 68)
        Me.tabelcustomer.Name = "tabelcustomer"
        Me.tabelcustomer.ReadOnly = True
        Me.tabelcustomer.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle72.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle72.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle72.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle72.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle72.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle72.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tabelcustomer.RowHeadersDefaultCellStyle = DataGridViewCellStyle72
        Me.tabelcustomer.RowHeadersVisible = False
        Me.tabelcustomer.RowHeadersWidth = 50
        Me.tabelcustomer.RowTemplate.Height = 35
        Me.tabelcustomer.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelcustomer.Size = New System.Drawing.Size(317, 219)
        Me.tabelcustomer.TabIndex = 6
        Me.txtnamacustomer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnamacustomer.Location = New System.Drawing.Point(110, 99)
        Me.txtnamacustomer.MaxLength = 100
        Me.txtnamacustomer.Multiline = True
        Me.txtnamacustomer.Name = "txtnamacustomer"
        Me.txtnamacustomer.Size = New System.Drawing.Size(233, 23)
        Me.txtnamacustomer.TabIndex = 2
        Me.cmdsimpancustomer.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsimpancustomer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsimpancustomer.ForeColor = System.Drawing.Color.Black
        Me.cmdsimpancustomer.Image = My.Resources.Resources.diskette2
        Me.cmdsimpancustomer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsimpancustomer.Location = New System.Drawing.Point(109, 222)
        Me.cmdsimpancustomer.Name = "cmdsimpancustomer"
        Me.cmdsimpancustomer.Size = New System.Drawing.Size(78, 26)
        Me.cmdsimpancustomer.TabIndex = 5
        Me.cmdsimpancustomer.Text = "Tambah"
        Me.cmdsimpancustomer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsimpancustomer, "Save")
        Me.cmdsimpancustomer.UseVisualStyleBackColor = True
        Me.ListView36.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListView36.HideSelection = False
        Me.ListView36.Location = New System.Drawing.Point(15, 55)
        Me.ListView36.Name = "ListView36"
        Me.ListView36.Size = New System.Drawing.Size(680, 3)
        Me.ListView36.TabIndex = 243
        Me.ListView36.UseCompatibleStateImageBehavior = False
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(55, 102)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(49, 16)
        Me.Label152.TabIndex = 244
        Me.Label152.Text = "Nama :"
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(59, 70)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(45, 16)
        Me.Label153.TabIndex = 240
        Me.Label153.Text = "Kode :"
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.DimGray
        Me.Label154.Location = New System.Drawing.Point(17, 22)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(170, 32)
        Me.Label154.TabIndex = 242
        Me.Label154.Text = "CUSTOMER"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ListView37.BackColor = System.Drawing.Color.Black
        Me.ListView37.HideSelection = False
        Me.ListView37.Location = New System.Drawing.Point(15, 17)
        Me.ListView37.Name = "ListView37"
        Me.ListView37.Size = New System.Drawing.Size(680, 1)
        Me.ListView37.TabIndex = 241
        Me.ListView37.UseCompatibleStateImageBehavior = False
        Me.txtidcustomer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidcustomer.Location = New System.Drawing.Point(110, 68)
        Me.txtidcustomer.MaxLength = 50
        Me.txtidcustomer.Multiline = True
        Me.txtidcustomer.Name = "txtidcustomer"
        Me.txtidcustomer.Size = New System.Drawing.Size(82, 23)
        Me.txtidcustomer.TabIndex = 1
        Me.cmdprintpenjcustomer.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdprintpenjcustomer.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdprintpenjcustomer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdprintpenjcustomer.ForeColor = System.Drawing.Color.White
        Me.cmdprintpenjcustomer.Location = New System.Drawing.Point(606, 6)
        Me.cmdprintpenjcustomer.Name = "cmdprintpenjcustomer"
    End Sub
End Class
