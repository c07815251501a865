Partial Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle191 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle192 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle71.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle71.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle71.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle71.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle71.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle71.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle71.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelpenerimaan.DefaultCellStyle = DataGridViewCellStyle71
        Me.tabelpenerimaan.Location = New System.Drawing.Point(13, 142)
        Me.tabelpenerimaan.Name = "tabelpenerimaan"
        Me.tabelpenerimaan.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle72.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle72.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle72.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle72.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle72.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle72.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tabelpenerimaan.RowHeadersDefaultCellStyle = DataGridViewCellStyle72
        Me.tabelpenerimaan.RowHeadersVisible = False
        Me.tabelpenerimaan.RowHeadersWidth = 50
        Me.tabelpenerimaan.RowTemplate.Height = 35
        Me.tabelpenerimaan.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelpenerimaan.Size = New System.Drawing.Size(734, 79)
        Me.tabelpenerimaan.TabIndex = 8
        '
        'TabPageDaftarPembelian
        '
        Me.TabPageDaftarPembelian.Controls.Add(Me.SplitContainer1)
        Me.TabPageDaftarPembelian.Location = New System.Drawing.Point(4, 34)
        Me.TabPageDaftarPembelian.Name = "TabPageDaftarPembelian"
        Me.TabPageDaftarPembelian.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDaftarPembelian.Size = New System.Drawing.Size(994, 320)
        Me.TabPageDaftarPembelian.TabIndex = 3
        Me.TabPageDaftarPembelian.Text = "Daftar Pembelian"
        Me.TabPageDaftarPembelian.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(7, 10)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.lvdaftarpopembelian)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtcaridaftar)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label68)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.cmdcanceldaftar)
        Me.SplitContainer1.Panel2.Controls.Add(Me.cmdeditdaftar)
        Me.SplitContainer1.Panel2.Controls.Add(Me.tabeldaftarpembelian)
        Me.SplitContainer1.Size = New System.Drawing.Size(980, 300)
        Me.SplitContainer1.SplitterDistance = 214
        Me.SplitContainer1.TabIndex = 182
        '
        'lvdaftarpopembelian
        '
        Me.lvdaftarpopembelian.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvdaftarpopembelian.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvdaftarpopembelian.FullRowSelect = True
        Me.lvdaftarpopembelian.HideSelection = False
        Me.lvdaftarpopembelian.Location = New System.Drawing.Point(3, 55)
        Me.lvdaftarpopembelian.Name = "lvdaftarpopembelian"
        Me.lvdaftarpopembelian.Size = New System.Drawing.Size(204, 238)
        Me.lvdaftarpopembelian.TabIndex = 10
        Me.lvdaftarpopembelian.UseCompatibleStateImageBehavior = False
        Me.lvdaftarpopembelian.View = System.Windows.Forms.View.Details
        '
        'txtcaridaftar
        '
        Me.txtcaridaftar.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right)
        Me.txtcaridaftar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcaridaftar.Location = New System.Drawing.Point(3, 26)
        Me.txtcaridaftar.Multiline = True
        Me.txtcaridaftar.Name = "txtcaridaftar"
        Me.txtcaridaftar.Size = New System.Drawing.Size(204, 23)
        Me.txtcaridaftar.TabIndex = 9
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(5, 7)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(128, 16)
        Me.Label68.TabIndex = 124
        Me.Label68.Text = "Cari berdasarkan PO"
        '
        'tabeldaftarpembelian
        '
        Me.tabeldaftarpembelian.AllowUserToAddRows = False
        Me.tabeldaftarpembelian.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabeldaftarpembelian.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.tabeldaftarpembelian.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.tabeldaftarpembelian.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabeldaftarpembelian.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.tabeldaftarpembelian.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle83.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle83.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle83.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle83.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle83.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle83.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle83.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabeldaftarpembelian.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle83
        Me.tabeldaftarpembelian.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle84.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle84.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle84.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle84.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle84.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle84.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle84.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabeldaftarpembelian.DefaultCellStyle = DataGridViewCellStyle84
        Me.tabeldaftarpembelian.Location = New System.Drawing.Point(13, 11)
        Me.tabeldaftarpembelian.Name = "tabeldaftarpembelian"
        Me.tabeldaftarpembelian.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle85.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle85.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle85.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle85.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle85.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle85.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tabeldaftarpembelian.RowHeadersDefaultCellStyle = DataGridViewCellStyle85
        Me.tabeldaftarpembelian.RowHeadersVisible = False
        Me.tabeldaftarpembelian.RowHeadersWidth = 50
        Me.tabeldaftarpembelian.RowTemplate.Height = 35
        Me.tabeldaftarpembelian.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabeldaftarpembelian.Size = New System.Drawing.Size(734, 230)
        Me.tabeldaftarpembelian.TabIndex = 8
        '
        'TabPageStokGudang
        '
        Me.TabPageStokGudang.Controls.Add(Me.SplitContainer5)
        Me.TabPageStokGudang.Location = New System.Drawing.Point(4, 34)
        Me.TabPageStokGudang.Name = "TabPageStokGudang"
        Me.TabPageStokGudang.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageStokGudang.Size = New System.Drawing.Size(994, 320)
        Me.TabPageStokGudang.TabIndex = 2
        Me.TabPageStokGudang.Text = "Stok Gudang"
        Me.TabPageStokGudang.UseVisualStyleBackColor = True
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SplitContainer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer5.IsSplitterFixed = True
        Me.SplitContainer5.Location = New System.Drawing.Point(6, 6)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.AutoScroll = True
        Me.SplitContainer5.Panel1.Controls.Add(Me.txtcaripostok)
        Me.SplitContainer5.Panel1.Controls.Add(Me.lvlistpostok)
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label53)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.AutoScroll = True
        Me.SplitContainer5.Panel2.Controls.Add(Me.txtidtransaksistok)
        Me.SplitContainer5.Panel2.Controls.Add(Me.lbljenisstok)
        Me.SplitContainer5.Panel2.Controls.Add(Me.lblsupplierstok)
        Me.SplitContainer5.Panel2.Controls.Add(Me.lblnopostok)
        Me.SplitContainer5.Panel2.Controls.Add(Me.Label56)
        Me.SplitContainer5.Panel2.Controls.Add(Me.cmdcancelstokgudang)
        Me.SplitContainer5.Panel2.Controls.Add(Me.cmdsavestokgudang)
        Me.SplitContainer5.Panel2.Controls.Add(Me.Label52)
        Me.SplitContainer5.Panel2.Controls.Add(Me.Label55)
        Me.SplitContainer5.Panel2.Controls.Add(Me.tabelstokgudang)
        Me.SplitContainer5.Size = New System.Drawing.Size(983, 308)
        Me.SplitContainer5.SplitterDistance = 228
        Me.SplitContainer5.TabIndex = 181
        '
        'txtcaripostok
        '
        Me.txtcaripostok.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right)
        Me.txtcaripostok.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcaripostok.Location = New System.Drawing.Point(3, 29)
        Me.txtcaripostok.Multiline = True
        Me.txtcaripostok.Name = "txtcaripostok"
        Me.txtcaripostok.Size = New System.Drawing.Size(218, 23)
        Me.txtcaripostok.TabIndex = 157
        '
        'lvlistpostok
        '
        Me.lvlistpostok.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvlistpostok.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvlistpostok.FullRowSelect = True
        Me.lvlistpostok.HideSelection = False
        Me.lvlistpostok.Location = New System.Drawing.Point(3, 56)
        Me.lvlistpostok.Name = "lvlistpostok"
        Me.lvlistpostok.Size = New System.Drawing.Size(218, 245)
        Me.lvlistpostok.TabIndex = 156
        Me.lvlistpostok.UseCompatibleStateImageBehavior = False
        Me.lvlistpostok.View = System.Windows.Forms.View.Details
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(7, 9)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(128, 16)
        Me.Label53.TabIndex = 155
        Me.Label53.Text = "Cari berdasarkan PO"
        '
        'txtidtransaksistok
        '
        Me.txtidtransaksistok.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidtransaksistok.Location = New System.Drawing.Point(335, 254)
        Me.txtidtransaksistok.MaxLength = 15
        Me.txtidtransaksistok.Name = "txtidtransaksistok"
        Me.txtidtransaksistok.Size = New System.Drawing.Size(100, 22)
        Me.txtidtransaksistok.TabIndex = 192
        Me.txtidtransaksistok.Visible = False
        '
        'lbljenisstok
        '
        Me.lbljenisstok.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbljenisstok.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljenisstok.Location = New System.Drawing.Point(238, 275)
        Me.lbljenisstok.Name = "lbljenisstok"
        Me.lbljenisstok.Size = New System.Drawing.Size(86, 22)
        Me.lbljenisstok.TabIndex = 191
        Me.lbljenisstok.Text = "LBLJenis"
        Me.lbljenisstok.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbljenisstok.Visible = False
        '
        'lblsupplierstok
        '
        Me.lblsupplierstok.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsupplierstok.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsupplierstok.Location = New System.Drawing.Point(238, 255)
        Me.lblsupplierstok.Name = "lblsupplierstok"
        Me.lblsupplierstok.Size = New System.Drawing.Size(91, 22)
        Me.lblsupplierstok.TabIndex = 190
        Me.lblsupplierstok.Text = "LBLSupplier"
        Me.lblsupplierstok.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblsupplierstok.Visible = False
        '
        'lblnopostok
        '
        Me.lblnopostok.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblnopostok.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnopostok.Location = New System.Drawing.Point(74, 9)
        Me.lblnopostok.Name = "lblnopostok"
        Me.lblnopostok.Size = New System.Drawing.Size(168, 22)
        Me.lblnopostok.TabIndex = 188
        Me.lblnopostok.Text = "LBLNoPO"
        Me.lblnopostok.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(14, 12)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(54, 16)
        Me.Label56.TabIndex = 189
        Me.Label56.Text = "No PO :"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(96, 33)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(518, 16)
        Me.Label52.TabIndex = 185
        Me.Label52.Text = "Silahkan ubah jumlah item dalam satuan Pcs dan simpan untuk menambah Stok Masuk"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(13, 33)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(81, 16)
        Me.Label55.TabIndex = 184
        Me.Label55.Text = "Keterangan :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabelstokgudang
        '
        Me.tabelstokgudang.AllowUserToAddRows = False
        Me.tabelstokgudang.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabelstokgudang.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.tabelstokgudang.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.tabelstokgudang.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabelstokgudang.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.tabelstokgudang.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle86.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle86.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle86.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle86.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle86.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle86.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle86.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelstokgudang.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle86
        Me.tabelstokgudang.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle191.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle191.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle191.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle191.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle191.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle191.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle191.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle191.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelstokgudang.DefaultCellStyle = DataGridViewCellStyle191
        Me.tabelstokgudang.Location = New System.Drawing.Point(3, 56)
        Me.tabelstokgudang.Name = "tabelstokgudang"
        Me.tabelstokgudang.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle192.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle192.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle192.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle192.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle192.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle192.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle192.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tabelstokgudang.RowHeadersDefaultCellStyle = DataGridViewCellStyle192
        Me.tabelstokgudang.RowHeadersVisible = False
        Me.tabelstokgudang.RowHeadersWidth = 50
        Me.tabelstokgudang.RowTemplate.Height = 35
        Me.tabelstokgudang.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelstokgudang.Size = New System.Drawing.Size(741, 193)
        Me.tabelstokgudang.TabIndex = 59
        '
        'PanelLaporan
        '
        Me.PanelLaporan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelLaporan.Controls.Add(Me.cmdcloselaporan)
        Me.PanelLaporan.Controls.Add(Me.KolomLaporan)
        Me.PanelLaporan.Controls.Add(Me.Label21)
        Me.PanelLaporan.Controls.Add(Me.ListView7)
        Me.PanelLaporan.Controls.Add(Me.ListView8)
        Me.PanelLaporan.Controls.Add(Me.PanelLaporanUmum)
        Me.PanelLaporan.Controls.Add(Me.PanelLaporanPembelian)
        Me.PanelLaporan.Controls.Add(Me.PanelLaporanKonsinyasi)
        Me.PanelLaporan.Controls.Add(Me.PanelLaporanPenjualan)
        Me.PanelLaporan.Controls.Add(Me.PanelLaporanStockOpname)
        Me.PanelLaporan.Location = New System.Drawing.Point(0, 77)
        Me.PanelLaporan.Name = "PanelLaporan"
        Me.PanelLaporan.Size = New System.Drawing.Size(1034, 441)
        Me.PanelLaporan.TabIndex = 11
        '
        'KolomLaporan
        '
        Me.KolomLaporan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KolomLaporan.BackColor = System.Drawing.Color.White
        Me.KolomLaporan.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.KolomLaporan.ColumnCount = 1
        Me.KolomLaporan.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.KolomLaporan.Controls.Add(Me.cmdlapumum, 0, 0)
        Me.KolomLaporan.Controls.Add(Me.cmdlappembelian, 0, 1)
        Me.KolomLaporan.Controls.Add(Me.cmdlapso, 0, 4)
        Me.KolomLaporan.Controls.Add(Me.cmdlappenjualan, 0, 3)
        Me.KolomLaporan.Controls.Add(Me.cmdlapkonsinyasi, 0, 2)
        Me.KolomLaporan.Location = New System.Drawing.Point(23, 74)
        Me.KolomLaporan.Name = "KolomLaporan"
        Me.KolomLaporan.RowCount = 6
        Me.KolomLaporan.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.KolomLaporan.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.KolomLaporan.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.KolomLaporan.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.KolomLaporan.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.KolomLaporan.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.KolomLaporan.Size = New System.Drawing.Size(144, 345)
        Me.KolomLaporan.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(17, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(293, 32)
        Me.Label21.TabIndex = 182
        Me.Label21.Text = "LAPORAN KONTROL"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListView7
        '
        Me.ListView7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView7.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListView7.HideSelection = False
        Me.ListView7.Location = New System.Drawing.Point(14, 57)
        Me.ListView7.Name = "ListView7"
        Me.ListView7.Size = New System.Drawing.Size(1005, 3)
        Me.ListView7.TabIndex = 183
        Me.ListView7.UseCompatibleStateImageBehavior = False
        '
        'ListView8
        '
        Me.ListView8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView8.BackColor = System.Drawing.Color.Black
        Me.ListView8.HideSelection = False
        Me.ListView8.Location = New System.Drawing.Point(14, 15)
        Me.ListView8.Name = "ListView8"
        Me.ListView8.Size = New System.Drawing.Size(1005, 1)
        Me.ListView8.TabIndex = 181
        Me.ListView8.UseCompatibleStateImageBehavior = False
        '
        'PanelLaporanUmum
        '
        Me.PanelLaporanUmum.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelLaporanUmum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelLaporanUmum.Controls.Add(Me.TabLaporanUmum)
        Me.PanelLaporanUmum.Location = New System.Drawing.Point(169, 74)
        Me.PanelLaporanUmum.Name = "PanelLaporanUmum"
        Me.PanelLaporanUmum.Size = New System.Drawing.Size(843, 345)
        Me.PanelLaporanUmum.TabIndex = 190
        '
        'TabLaporanUmum
        '
        Me.TabLaporanUmum.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabLaporanUmum.Controls.Add(Me.TabPageLapDaftarItem)
        Me.TabLaporanUmum.Controls.Add(Me.TabPageLapMutasiItem)
        Me.TabLaporanUmum.Controls.Add(Me.TabPageLapSupplier)
        Me.TabLaporanUmum.Controls.Add(Me.TabPageLapCustomer)
        Me.TabLaporanUmum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabLaporanUmum.ItemSize = New System.Drawing.Size(90, 30)
        Me.TabLaporanUmum.Location = New System.Drawing.Point(4, 4)
        Me.TabLaporanUmum.Name = "TabLaporanUmum"
        Me.TabLaporanUmum.SelectedIndex = 0
        Me.TabLaporanUmum.ShowToolTips = True
        Me.TabLaporanUmum.Size = New System.Drawing.Size(833, 335)
        Me.TabLaporanUmum.TabIndex = 0
        '
        'TabPageLapCustomer
        '
        Me.TabPageLapCustomer.Controls.Add(Me.RVCustomer)
        Me.TabPageLapCustomer.Location = New System.Drawing.Point(4, 34)
        Me.TabPageLapCustomer.Name = "TabPageLapCustomer"
        Me.TabPageLapCustomer.Size = New System.Drawing.Size(825, 297)
        Me.TabPageLapCustomer.TabIndex = 3
        Me.TabPageLapCustomer.Text = "Customer"
        Me.TabPageLapCustomer.UseVisualStyleBackColor = True
        '
        'RVCustomer
        '
        Me.RVCustomer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RVCustomer.LocalReport.ReportEmbeddedResource = "POS.LaporanDataBarang.rdlc"
        Me.RVCustomer.Location = New System.Drawing.Point(0, 0)
        Me.RVCustomer.Name = "RVCustomer"
        Me.RVCustomer.ServerReport.BearerToken = Nothing
        Me.RVCustomer.Size = New System.Drawing.Size(825, 297)
        Me.RVCustomer.TabIndex = 4
        '
        'PanelLaporanPembelian
        '
        Me.PanelLaporanPembelian.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelLaporanPembelian.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelLaporanPembelian.Controls.Add(Me.TabLaporanPembelian)
        Me.PanelLaporanPembelian.Location = New System.Drawing.Point(169, 74)
        Me.PanelLaporanPembelian.Name = "PanelLaporanPembelian"
        Me.PanelLaporanPembelian.Size = New System.Drawing.Size(843, 345)
        Me.PanelLaporanPembelian.TabIndex = 191
        '
        'TabLaporanPembelian
        '
        Me.TabLaporanPembelian.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabLaporanPembelian.Controls.Add(Me.TabPageLapPemesananBarang)
        Me.TabLaporanPembelian.Controls.Add(Me.TabPageLapDaftarPemesanan)
        Me.TabLaporanPembelian.Controls.Add(Me.TabPageLapPenerimaanBarang)
        Me.TabLaporanPembelian.Controls.Add(Me.TabPageLapMutasiPembelian)
        Me.TabLaporanPembelian.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabLaporanPembelian.ItemSize = New System.Drawing.Size(90, 30)
        Me.TabLaporanPembelian.Location = New System.Drawing.Point(4, 4)
        Me.TabLaporanPembelian.Name = "TabLaporanPembelian"
        Me.TabLaporanPembelian.SelectedIndex = 0
        Me.TabLaporanPembelian.ShowToolTips = True
        Me.TabLaporanPembelian.Size = New System.Drawing.Size(833, 335)
        Me.TabLaporanPembelian.TabIndex = 0
        '
        'TabPageLapDaftarPemesanan
        '
        Me.TabPageLapDaftarPemesanan.Controls.Add(Me.DateTimeLapDaftarAkhir)
        Me.TabPageLapDaftarPemesanan.Controls.Add(Me.Label70)
        Me.TabPageLapDaftarPemesanan.Controls.Add(Me.Label69)
        Me.TabPageLapDaftarPemesanan.Controls.Add(Me.DateTimeLapDaftarAwal)
        Me.TabPageLapDaftarPemesanan.Controls.Add(Me.cmdprintdaftarpemesanan)
        Me.TabPageLapDaftarPemesanan.Controls.Add(Me.RVDaftarPemesanan)
        Me.TabPageLapDaftarPemesanan.Location = New System.Drawing.Point(4, 34)
        Me.TabPageLapDaftarPemesanan.Name = "TabPageLapDaftarPemesanan"
        Me.TabPageLapDaftarPemesanan.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageLapDaftarPemesanan.Size = New System.Drawing.Size(825, 297)
        Me.TabPageLapDaftarPemesanan.TabIndex = 3
        Me.TabPageLapDaftarPemesanan.Text = "Daftar Pemesanan"
        Me.TabPageLapDaftarPemesanan.UseVisualStyleBackColor = True
        '
        'DateTimeLapDaftarAkhir
        '
        Me.DateTimeLapDaftarAkhir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeLapDaftarAkhir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeLapDaftarAkhir.Location = New System.Drawing.Point(235, 10)
        Me.DateTimeLapDaftarAkhir.Name = "DateTimeLapDaftarAkhir"
        Me.DateTimeLapDaftarAkhir.Size = New System.Drawing.Size(121, 21)
        Me.DateTimeLapDaftarAkhir.TabIndex = 28
        Me.DateTimeLapDaftarAkhir.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(204, 13)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(25, 16)
        Me.Label70.TabIndex = 27
        Me.Label70.Text = "s/d"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(10, 13)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(59, 16)
        Me.Label69.TabIndex = 25
        Me.Label69.Text = "Tanggal :"
        '
        'DateTimeLapDaftarAwal
        '
        Me.DateTimeLapDaftarAwal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeLapDaftarAwal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeLapDaftarAwal.Location = New System.Drawing.Point(75, 10)
        Me.DateTimeLapDaftarAwal.Name = "DateTimeLapDaftarAwal"
        Me.DateTimeLapDaftarAwal.Size = New System.Drawing.Size(121, 21)
        Me.DateTimeLapDaftarAwal.TabIndex = 26
        Me.DateTimeLapDaftarAwal.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'RVDaftarPemesanan
        '
        Me.RVDaftarPemesanan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RVDaftarPemesanan.LocalReport.ReportEmbeddedResource = "POS.LaporanDataBarang.rdlc"
        Me.RVDaftarPemesanan.Location = New System.Drawing.Point(3, 40)
        Me.RVDaftarPemesanan.Name = "RVDaftarPemesanan"
        Me.RVDaftarPemesanan.ServerReport.BearerToken = Nothing
        Me.RVDaftarPemesanan.Size = New System.Drawing.Size(819, 254)
        Me.RVDaftarPemesanan.TabIndex = 19
        '
        'PanelLaporanKonsinyasi
        '
        Me.PanelLaporanKonsinyasi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelLaporanKonsinyasi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelLaporanKonsinyasi.Controls.Add(Me.TabLaporanKonsinyasi)
        Me.PanelLaporanKonsinyasi.Location = New System.Drawing.Point(169, 74)
        Me.PanelLaporanKonsinyasi.Name = "PanelLaporanKonsinyasi"
        Me.PanelLaporanKonsinyasi.Size = New System.Drawing.Size(843, 345)
        Me.PanelLaporanKonsinyasi.TabIndex = 193
        '
        'TabLaporanKonsinyasi
        '
        Me.TabLaporanKonsinyasi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabLaporanKonsinyasi.Controls.Add(Me.TabPageLapReturKonsinyasi)
        Me.TabLaporanKonsinyasi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabLaporanKonsinyasi.ItemSize = New System.Drawing.Size(90, 30)
        Me.TabLaporanKonsinyasi.Location = New System.Drawing.Point(5, 4)
        Me.TabLaporanKonsinyasi.Name = "TabLaporanKonsinyasi"
        Me.TabLaporanKonsinyasi.SelectedIndex = 0
        Me.TabLaporanKonsinyasi.ShowToolTips = True
        Me.TabLaporanKonsinyasi.Size = New System.Drawing.Size(833, 335)
        Me.TabLaporanKonsinyasi.TabIndex = 0
        '
        'TabPageLapReturKonsinyasi
        '
        Me.TabPageLapReturKonsinyasi.Controls.Add(Me.DateTimeReturKonAkhir)
        Me.TabPageLapReturKonsinyasi.Controls.Add(Me.Label178)
        Me.TabPageLapReturKonsinyasi.Controls.Add(Me.Label179)
        Me.TabPageLapReturKonsinyasi.Controls.Add(Me.DateTimeReturKonAwal)
        Me.TabPageLapReturKonsinyasi.Controls.Add(Me.cmdprintreturkonsinyasi)
        Me.TabPageLapReturKonsinyasi.Controls.Add(Me.RVReturKonsinyasi)
        Me.TabPageLapReturKonsinyasi.Location = New System.Drawing.Point(4, 34)
        Me.TabPageLapReturKonsinyasi.Name = "TabPageLapReturKonsinyasi"
        Me.TabPageLapReturKonsinyasi.Size = New System.Drawing.Size(825, 297)
        Me.TabPageLapReturKonsinyasi.TabIndex = 3
        Me.TabPageLapReturKonsinyasi.Text = "Retur Konsinyasi"
        Me.TabPageLapReturKonsinyasi.UseVisualStyleBackColor = True
        '
        'DateTimeReturKonAkhir
        '
        Me.DateTimeReturKonAkhir.CustomFormat = ""
        Me.DateTimeReturKonAkhir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeReturKonAkhir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeReturKonAkhir.Location = New System.Drawing.Point(227, 8)
        Me.DateTimeReturKonAkhir.Name = "DateTimeReturKonAkhir"
        Me.DateTimeReturKonAkhir.Size = New System.Drawing.Size(113, 21)
        Me.DateTimeReturKonAkhir.TabIndex = 238
        Me.DateTimeReturKonAkhir.Value = New Date(2024, 1, 1, 0, 0, 0, 0)
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(197, 10)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(25, 16)
        Me.Label178.TabIndex = 237
        Me.Label178.Text = "s/d"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(13, 10)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(59, 16)
        Me.Label179.TabIndex = 235
        Me.Label179.Text = "Tanggal :"
        '
        'DateTimeReturKonAwal
        '
        Me.DateTimeReturKonAwal.CustomFormat = ""
        Me.DateTimeReturKonAwal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeReturKonAwal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeReturKonAwal.Location = New System.Drawing.Point(78, 8)
        Me.DateTimeReturKonAwal.Name = "DateTimeReturKonAwal"
        Me.DateTimeReturKonAwal.Size = New System.Drawing.Size(113, 21)
        Me.DateTimeReturKonAwal.TabIndex = 236
        Me.DateTimeReturKonAwal.Value = New Date(2024, 1, 1, 0, 0, 0, 0)
        '
        'RVReturKonsinyasi
        '
        Me.RVReturKonsinyasi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RVReturKonsinyasi.LocalReport.ReportEmbeddedResource = "POS.LaporanDataBarang.rdlc"
        Me.RVReturKonsinyasi.Location = New System.Drawing.Point(3, 35)
        Me.RVReturKonsinyasi.Name = "RVReturKonsinyasi"
        Me.RVReturKonsinyasi.ServerReport.BearerToken = Nothing
        Me.RVReturKonsinyasi.Size = New System.Drawing.Size(819, 256)
        Me.RVReturKonsinyasi.TabIndex = 233
        '
        'PanelLaporanPenjualan
        '
        Me.PanelLaporanPenjualan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelLaporanPenjualan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelLaporanPenjualan.Controls.Add(Me.TabLaporanPenjualan)
        Me.PanelLaporanPenjualan.Location = New System.Drawing.Point(169, 74)
        Me.PanelLaporanPenjualan.Name = "PanelLaporanPenjualan"
        Me.PanelLaporanPenjualan.Size = New System.Drawing.Size(843, 345)
        Me.PanelLaporanPenjualan.TabIndex = 191
        '
        'TabLaporanPenjualan
        '
        Me.TabLaporanPenjualan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabLaporanPenjualan.Controls.Add(Me.TabPageLapDaftarPenjualan)
        Me.TabLaporanPenjualan.Controls.Add(Me.TabPageStrukBelanja)
        Me.TabLaporanPenjualan.Controls.Add(Me.TabPagePenjualanCustomer)
        Me.TabLaporanPenjualan.Controls.Add(Me.TabPageItemLaku)
        Me.TabLaporanPenjualan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabLaporanPenjualan.ItemSize = New System.Drawing.Size(90, 30)
        Me.TabLaporanPenjualan.Location = New System.Drawing.Point(5, 4)
        Me.TabLaporanPenjualan.Name = "TabLaporanPenjualan"
        Me.TabLaporanPenjualan.SelectedIndex = 0
        Me.TabLaporanPenjualan.ShowToolTips = True
        Me.TabLaporanPenjualan.Size = New System.Drawing.Size(833, 335)
        Me.TabLaporanPenjualan.TabIndex = 0
        '
        'TabPagePenjualanCustomer
        '
        Me.TabPagePenjualanCustomer.Controls.Add(Me.DateTimeJualAkhirCust)
        Me.TabPagePenjualanCustomer.Controls.Add(Me.Label157)
        Me.TabPagePenjualanCustomer.Controls.Add(Me.Label158)
        Me.TabPagePenjualanCustomer.Controls.Add(Me.DateTimeJualAwalCust)
        Me.TabPagePenjualanCustomer.Controls.Add(Me.cmblapcustomer)
        Me.TabPagePenjualanCustomer.Controls.Add(Me.Label156)
        Me.TabPagePenjualanCustomer.Controls.Add(Me.cmdprintpenjcustomer)
        Me.TabPagePenjualanCustomer.Controls.Add(Me.RVPenjCustomer)
        Me.TabPagePenjualanCustomer.Location = New System.Drawing.Point(4, 34)
        Me.TabPagePenjualanCustomer.Name = "TabPagePenjualanCustomer"
        Me.TabPagePenjualanCustomer.Size = New System.Drawing.Size(825, 297)
        Me.TabPagePenjualanCustomer.TabIndex = 2
        Me.TabPagePenjualanCustomer.Text = "Penj. per Customer"
        Me.TabPagePenjualanCustomer.UseVisualStyleBackColor = True
        '
        'DateTimeJualAkhirCust
        '
        Me.DateTimeJualAkhirCust.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeJualAkhirCust.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeJualAkhirCust.Location = New System.Drawing.Point(478, 9)
        Me.DateTimeJualAkhirCust.Name = "DateTimeJualAkhirCust"
        Me.DateTimeJualAkhirCust.Size = New System.Drawing.Size(113, 21)
        Me.DateTimeJualAkhirCust.TabIndex = 232
        Me.DateTimeJualAkhirCust.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(448, 11)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(25, 16)
        Me.Label157.TabIndex = 231
        Me.Label157.Text = "s/d"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(264, 11)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(59, 16)
        Me.Label158.TabIndex = 229
        Me.Label158.Text = "Tanggal :"
        '
        'DateTimeJualAwalCust
        '
        Me.DateTimeJualAwalCust.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeJualAwalCust.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeJualAwalCust.Location = New System.Drawing.Point(329, 9)
        Me.DateTimeJualAwalCust.Name = "DateTimeJualAwalCust"
        Me.DateTimeJualAwalCust.Size = New System.Drawing.Size(113, 21)
        Me.DateTimeJualAwalCust.TabIndex = 230
        Me.DateTimeJualAwalCust.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'cmblapcustomer
        '
        Me.cmblapcustomer.DropDownHeight = 115
        Me.cmblapcustomer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmblapcustomer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmblapcustomer.FormattingEnabled = True
        Me.cmblapcustomer.IntegralHeight = False
        Me.cmblapcustomer.Location = New System.Drawing.Point(84, 7)
        Me.cmblapcustomer.Name = "cmblapcustomer"
        Me.cmblapcustomer.Size = New System.Drawing.Size(167, 24)
        Me.cmblapcustomer.TabIndex = 30
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(7, 10)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(71, 16)
        Me.Label156.TabIndex = 31
        Me.Label156.Text = "Customer :"
        '
        'RVPenjCustomer
        '
        Me.RVPenjCustomer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RVPenjCustomer.LocalReport.ReportEmbeddedResource = "POS.LaporanDataBarang.rdlc"
        Me.RVPenjCustomer.Location = New System.Drawing.Point(3, 36)
        Me.RVPenjCustomer.Name = "RVPenjCustomer"
        Me.RVPenjCustomer.ServerReport.BearerToken = Nothing
        Me.RVPenjCustomer.Size = New System.Drawing.Size(819, 256)
        Me.RVPenjCustomer.TabIndex = 28
        '
        'TabPageItemLaku
        '
        Me.TabPageItemLaku.Controls.Add(Me.DateTimeJualAkhirLaku)
        Me.TabPageItemLaku.Controls.Add(Me.Label159)
        Me.TabPageItemLaku.Controls.Add(Me.Label160)
        Me.TabPageItemLaku.Controls.Add(Me.DateTimeJualAwalLaku)
        Me.TabPageItemLaku.Controls.Add(Me.cmdprintpalinglaku)
        Me.TabPageItemLaku.Controls.Add(Me.RVPalingLaku)
        Me.TabPageItemLaku.Location = New System.Drawing.Point(4, 34)
        Me.TabPageItemLaku.Name = "TabPageItemLaku"
        Me.TabPageItemLaku.Size = New System.Drawing.Size(825, 297)
        Me.TabPageItemLaku.TabIndex = 3
        Me.TabPageItemLaku.Text = "Paling Laku"
        Me.TabPageItemLaku.UseVisualStyleBackColor = True
        '
        'DateTimeJualAkhirLaku
        '
        Me.DateTimeJualAkhirLaku.CustomFormat = ""
        Me.DateTimeJualAkhirLaku.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeJualAkhirLaku.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeJualAkhirLaku.Location = New System.Drawing.Point(227, 8)
        Me.DateTimeJualAkhirLaku.Name = "DateTimeJualAkhirLaku"
        Me.DateTimeJualAkhirLaku.Size = New System.Drawing.Size(113, 21)
        Me.DateTimeJualAkhirLaku.TabIndex = 238
        Me.DateTimeJualAkhirLaku.Value = New Date(2024, 1, 1, 0, 0, 0, 0)
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(197, 10)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(25, 16)
        Me.Label159.TabIndex = 237
        Me.Label159.Text = "s/d"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(13, 10)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(59, 16)
        Me.Label160.TabIndex = 235
        Me.Label160.Text = "Tanggal :"
        '
        'DateTimeJualAwalLaku
        '
        Me.DateTimeJualAwalLaku.CustomFormat = ""
        Me.DateTimeJualAwalLaku.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeJualAwalLaku.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeJualAwalLaku.Location = New System.Drawing.Point(78, 8)
        Me.DateTimeJualAwalLaku.Name = "DateTimeJualAwalLaku"
        Me.DateTimeJualAwalLaku.Size = New System.Drawing.Size(113, 21)
        Me.DateTimeJualAwalLaku.TabIndex = 236
        Me.DateTimeJualAwalLaku.Value = New Date(2024, 1, 1, 0, 0, 0, 0)
        '
        'RVPalingLaku
        '
        Me.RVPalingLaku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RVPalingLaku.LocalReport.ReportEmbeddedResource = "POS.LaporanDataBarang.rdlc"
        Me.RVPalingLaku.Location = New System.Drawing.Point(3, 35)
        Me.RVPalingLaku.Name = "RVPalingLaku"
        Me.RVPalingLaku.ServerReport.BearerToken = Nothing
        Me.RVPalingLaku.Size = New System.Drawing.Size(819, 256)
        Me.RVPalingLaku.TabIndex = 233
        '
        'PanelLaporanStockOpname
        '
        Me.PanelLaporanStockOpname.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelLaporanStockOpname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelLaporanStockOpname.Controls.Add(Me.TabLaporanStockOpname)
        Me.PanelLaporanStockOpname.Location = New System.Drawing.Point(169, 74)
        Me.PanelLaporanStockOpname.Name = "PanelLaporanStockOpname"
        Me.PanelLaporanStockOpname.Size = New System.Drawing.Size(843, 345)
        Me.PanelLaporanStockOpname.TabIndex = 192
        '
        'TabLaporanStockOpname
        '
        Me.TabLaporanStockOpname.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabLaporanStockOpname.Controls.Add(Me.TabPageLapHasilSO)
        Me.TabLaporanStockOpname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabLaporanStockOpname.ItemSize = New System.Drawing.Size(90, 30)
        Me.TabLaporanStockOpname.Location = New System.Drawing.Point(5, 4)
        Me.TabLaporanStockOpname.Name = "TabLaporanStockOpname"
        Me.TabLaporanStockOpname.SelectedIndex = 0
        Me.TabLaporanStockOpname.ShowToolTips = True
        Me.TabLaporanStockOpname.Size = New System.Drawing.Size(833, 335)
        Me.TabLaporanStockOpname.TabIndex = 0
        '
        'TabPageLapHasilSO
        '
        Me.TabPageLapHasilSO.Controls.Add(Me.rbhasilsosemua)
        Me.TabPageLapHasilSO.Controls.Add(Me.rbhasilsoselisih)
        Me.TabPageLapHasilSO.Controls.Add(Me.cmdprinthasilso)
        Me.TabPageLapHasilSO.Controls.Add(Me.cmbnoso)
        Me.TabPageLapHasilSO.Controls.Add(Me.Label92)
        Me.TabPageLapHasilSO.Controls.Add(Me.RVHasilStockOpname)
        Me.TabPageLapHasilSO.Location = New System.Drawing.Point(4, 34)
        Me.TabPageLapHasilSO.Name = "TabPageLapHasilSO"
        Me.TabPageLapHasilSO.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageLapHasilSO.Size = New System.Drawing.Size(825, 297)
        Me.TabPageLapHasilSO.TabIndex = 1
        Me.TabPageLapHasilSO.Text = "Hasil Stock Opname"
        Me.TabPageLapHasilSO.UseVisualStyleBackColor = True
        '
        'rbhasilsosemua
        '
        Me.rbhasilsosemua.AutoSize = True
        Me.rbhasilsosemua.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbhasilsosemua.Location = New System.Drawing.Point(258, 10)
        Me.rbhasilsosemua.Name = "rbhasilsosemua"
        Me.rbhasilsosemua.Size = New System.Drawing.Size(66, 20)
        Me.rbhasilsosemua.TabIndex = 1
        Me.rbhasilsosemua.TabStop = True
        Me.rbhasilsosemua.Text = "Semua"
        Me.rbhasilsosemua.UseVisualStyleBackColor = True
        '
        'rbhasilsoselisih
        '
        Me.rbhasilsoselisih.AutoSize = True
        Me.rbhasilsoselisih.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbhasilsoselisih.Location = New System.Drawing.Point(332, 10)
        Me.rbhasilsoselisih.Name = "rbhasilsoselisih"
        Me.rbhasilsoselisih.Size = New System.Drawing.Size(64, 20)
        Me.rbhasilsoselisih.TabIndex = 2
        Me.rbhasilsoselisih.TabStop = True
        Me.rbhasilsoselisih.Text = "Selisih"
        Me.rbhasilsoselisih.UseVisualStyleBackColor = True
        '
        'cmbnoso
        '
        Me.cmbnoso.DropDownHeight = 115
        Me.cmbnoso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbnoso.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbnoso.FormattingEnabled = True
        Me.cmbnoso.IntegralHeight = False
        Me.cmbnoso.Location = New System.Drawing.Point(66, 7)
        Me.cmbnoso.Name = "cmbnoso"
        Me.cmbnoso.Size = New System.Drawing.Size(174, 24)
        Me.cmbnoso.TabIndex = 19
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(7, 10)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(54, 16)
        Me.Label92.TabIndex = 20
        Me.Label92.Text = "No SO :"
        '
        'RVHasilStockOpname
        '
        Me.RVHasilStockOpname.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RVHasilStockOpname.LocalReport.ReportEmbeddedResource = "POS.LaporanDataBarang.rdlc"
        Me.RVHasilStockOpname.Location = New System.Drawing.Point(3, 36)
        Me.RVHasilStockOpname.Name = "RVHasilStockOpname"
        Me.RVHasilStockOpname.ServerReport.BearerToken = Nothing
        Me.RVHasilStockOpname.Size = New System.Drawing.Size(819, 256)
        Me.RVHasilStockOpname.TabIndex = 18
        '
        'PanelPengaturan
        '
        Me.PanelPengaturan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelPengaturan.Controls.Add(Me.cmdclosepengaturan)
        Me.PanelPengaturan.Controls.Add(Me.Label100)
        Me.PanelPengaturan.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelPengaturan.Controls.Add(Me.Label42)
        Me.PanelPengaturan.Controls.Add(Me.ListView9)
        Me.PanelPengaturan.Controls.Add(Me.ListView10)
        Me.PanelPengaturan.Controls.Add(Me.PanelProfil)
        Me.PanelPengaturan.Controls.Add(Me.PanelUmum)
        Me.PanelPengaturan.Controls.Add(Me.PanelPengguna)
        Me.PanelPengaturan.Controls.Add(Me.PanelPassword)
        Me.PanelPengaturan.Controls.Add(Me.PanelAkses)
        Me.PanelPengaturan.Controls.Add(Me.PanelRestore)
        Me.PanelPengaturan.Location = New System.Drawing.Point(0, 77)
        Me.PanelPengaturan.Name = "PanelPengaturan"
        Me.PanelPengaturan.Size = New System.Drawing.Size(1034, 441)
        Me.PanelPengaturan.TabIndex = 13
        '
        'Label100
        '
        Me.Label100.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(30, 420)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(130, 16)
        Me.Label100.TabIndex = 209
        Me.Label100.Text = "[Delete] : Hapus Item"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.cmdpengprofil, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cmdpengrestore, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.cmdpengakses, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.cmdpengpassword, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cmdpenguser, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cmdpengumum, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(23, 74)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
    End Sub

End Class
