Partial Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.STLabel6.Size = New System.Drawing.Size(0, 17)
        Me.STLabel7.Name = "STLabel7"
        Me.STLabel7.Size = New System.Drawing.Size(38, 17)
        Me.STLabel7.Text = "JAM : "
        Me.STLabel8.Name = "STLabel8"
        Me.STLabel8.Size = New System.Drawing.Size(0, 17)
        Me.STLabel9.Name = "STLabel9"
        Me.STLabel9.Size = New System.Drawing.Size(70, 17)
        Me.STLabel9.Text = "TANGGAL : "
        Me.STLabel10.Name = "STLabel10"
        Me.STLabel10.Size = New System.Drawing.Size(0, 17)
        Me.STProgressBar.Name = "STProgressBar"
        Me.STProgressBar.Size = New System.Drawing.Size(100, 16)
        Me.STProgressBar.Visible = False
        Me.Timer1.Enabled = True
        '
        'PanelDataItem
        '
        Me.PanelDataItem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelDataItem.Controls.Add(Me.Label59)
        Me.PanelDataItem.Controls.Add(Me.TabDataItem)
        Me.PanelDataItem.Controls.Add(Me.cmdcloseitem)
        Me.PanelDataItem.Controls.Add(Me.Label5)
        Me.PanelDataItem.Controls.Add(Me.ListView2)
        Me.PanelDataItem.Controls.Add(Me.txttanggal)
        Me.PanelDataItem.Controls.Add(Me.ListView1)
        Me.PanelDataItem.Controls.Add(Me.txtkodeitem)
        Me.PanelDataItem.Controls.Add(Me.txtidtransaksi)
        Me.PanelDataItem.Location = New System.Drawing.Point(0, 77)
        Me.PanelDataItem.Name = "PanelDataItem"
        Me.PanelDataItem.Size = New System.Drawing.Size(1034, 441)
        Me.PanelDataItem.TabIndex = 8
        '
        'Label59
        '
        Me.Label59.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(25, 423)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(130, 16)
        Me.Label59.TabIndex = 207
        Me.Label59.Text = "[Delete] : Hapus Item"
        '
        'TabDataItem
        '
        Me.TabDataItem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabDataItem.Controls.Add(Me.TabPageDaftarItem)
        Me.TabDataItem.Controls.Add(Me.TabPageMutasiItem)
        Me.TabDataItem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabDataItem.ItemSize = New System.Drawing.Size(90, 30)
        Me.TabDataItem.Location = New System.Drawing.Point(14, 68)
        Me.TabDataItem.Name = "TabDataItem"
        Me.TabDataItem.SelectedIndex = 0
        Me.TabDataItem.Size = New System.Drawing.Size(1008, 358)
        Me.TabDataItem.TabIndex = 191
        '
        'TabPageDaftarItem
        '
        Me.TabPageDaftarItem.Controls.Add(Me.cmdprintbarcode)
        Me.TabPageDaftarItem.Controls.Add(Me.cmdaddharga)
        Me.TabPageDaftarItem.Controls.Add(Me.cmdrefreshitem)
        Me.TabPageDaftarItem.Controls.Add(Me.rbsemua)
        Me.TabPageDaftarItem.Controls.Add(Me.rbjasa)
        Me.TabPageDaftarItem.Controls.Add(Me.rbbarang)
        Me.TabPageDaftarItem.Controls.Add(Me.Label58)
        Me.TabPageDaftarItem.Controls.Add(Me.cmdedititem)
        Me.TabPageDaftarItem.Controls.Add(Me.cmdadditem)
        Me.TabPageDaftarItem.Controls.Add(Me.Label54)
        Me.TabPageDaftarItem.Controls.Add(Me.txtcaridataitem)
        Me.TabPageDaftarItem.Controls.Add(Me.tabeldaftaritem)
        Me.TabPageDaftarItem.Controls.Add(Me.lbljumlahitem)
        Me.TabPageDaftarItem.Controls.Add(Me.Label2)
        Me.TabPageDaftarItem.Location = New System.Drawing.Point(4, 34)
        Me.TabPageDaftarItem.Name = "TabPageDaftarItem"
        Me.TabPageDaftarItem.Size = New System.Drawing.Size(1000, 320)
        Me.TabPageDaftarItem.TabIndex = 2
        Me.TabPageDaftarItem.Text = "Daftar Item"
        Me.TabPageDaftarItem.UseVisualStyleBackColor = True
        '
        'cmdprintbarcode
        '
        Me.cmdprintbarcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdprintbarcode.BackColor = System.Drawing.SystemColors.Window
        Me.cmdprintbarcode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdprintbarcode.ForeColor = System.Drawing.Color.Black
        Me.cmdprintbarcode.Image = My.Resources.Resources.barcode2
        Me.cmdprintbarcode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdprintbarcode.Location = New System.Drawing.Point(349, 277)
        Me.cmdprintbarcode.Name = "cmdprintbarcode"
        Me.cmdprintbarcode.Size = New System.Drawing.Size(132, 36)
        Me.cmdprintbarcode.TabIndex = 211
        Me.cmdprintbarcode.Text = "Cetak Barcode"
        Me.cmdprintbarcode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdprintbarcode, "Cetak Barcode")
        Me.cmdprintbarcode.UseVisualStyleBackColor = True
        '
        'cmdaddharga
        '
        Me.cmdaddharga.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdaddharga.BackColor = System.Drawing.SystemColors.Window
        Me.cmdaddharga.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdaddharga.ForeColor = System.Drawing.Color.Black
        Me.cmdaddharga.Image = My.Resources.Resources.rupiah2
        Me.cmdaddharga.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdaddharga.Location = New System.Drawing.Point(227, 277)
        Me.cmdaddharga.Name = "cmdaddharga"
        Me.cmdaddharga.Size = New System.Drawing.Size(116, 36)
        Me.cmdaddharga.TabIndex = 205
        Me.cmdaddharga.Text = "Input Harga"
        Me.cmdaddharga.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdaddharga, "Input Harga")
        Me.cmdaddharga.UseVisualStyleBackColor = True
        '
        'cmdrefreshitem
        '
        Me.cmdrefreshitem.BackColor = System.Drawing.Color.Transparent
        Me.cmdrefreshitem.BackgroundImage = My.Resources.Resources.refresh
        Me.cmdrefreshitem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdrefreshitem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdrefreshitem.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdrefreshitem.ForeColor = System.Drawing.SystemColors.Control
        Me.cmdrefreshitem.Location = New System.Drawing.Point(371, 9)
        Me.cmdrefreshitem.Name = "cmdrefreshitem"
        Me.cmdrefreshitem.Size = New System.Drawing.Size(25, 25)
        Me.cmdrefreshitem.TabIndex = 210
        Me.ToolTip1.SetToolTip(Me.cmdrefreshitem, "Refresh")
        Me.cmdrefreshitem.UseVisualStyleBackColor = False
        '
        'rbsemua
        '
        Me.rbsemua.AutoSize = True
        Me.rbsemua.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbsemua.Location = New System.Drawing.Point(286, 38)
        Me.rbsemua.Name = "rbsemua"
        Me.rbsemua.Size = New System.Drawing.Size(66, 20)
        Me.rbsemua.TabIndex = 209
        Me.rbsemua.TabStop = True
        Me.rbsemua.Text = "Semua"
        Me.rbsemua.UseVisualStyleBackColor = True
        '
        'rbjasa
        '
        Me.rbjasa.AutoSize = True
        Me.rbjasa.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbjasa.Location = New System.Drawing.Point(198, 38)
        Me.rbjasa.Name = "rbjasa"
        Me.rbjasa.Size = New System.Drawing.Size(52, 20)
        Me.rbjasa.TabIndex = 208
        Me.rbjasa.TabStop = True
        Me.rbjasa.Text = "Jasa"
        Me.rbjasa.UseVisualStyleBackColor = True
        '
        'rbbarang
        '
        Me.rbbarang.AutoSize = True
        Me.rbbarang.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbbarang.Location = New System.Drawing.Point(98, 38)
        Me.rbbarang.Name = "rbbarang"
        Me.rbbarang.Size = New System.Drawing.Size(66, 20)
        Me.rbbarang.TabIndex = 207
        Me.rbbarang.TabStop = True
        Me.rbbarang.Text = "Barang"
        Me.rbbarang.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(24, 40)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(68, 16)
        Me.Label58.TabIndex = 206
        Me.Label58.Text = "Tipe Item :"
        '
        'cmdedititem
        '
        Me.cmdedititem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdedititem.BackColor = System.Drawing.SystemColors.Window
        Me.cmdedititem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdedititem.ForeColor = System.Drawing.Color.Black
        Me.cmdedititem.Image = My.Resources.Resources.edit
        Me.cmdedititem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdedititem.Location = New System.Drawing.Point(119, 277)
        Me.cmdedititem.Name = "cmdedititem"
        Me.cmdedititem.Size = New System.Drawing.Size(102, 36)
        Me.cmdedititem.TabIndex = 204
        Me.cmdedititem.Text = "Edit Item"
        Me.cmdedititem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdedititem, "Edit Item")
        Me.cmdedititem.UseVisualStyleBackColor = True
        '
        'cmdadditem
        '
        Me.cmdadditem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdadditem.BackColor = System.Drawing.SystemColors.Window
        Me.cmdadditem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdadditem.ForeColor = System.Drawing.Color.Black
        Me.cmdadditem.Image = My.Resources.Resources.add_files
        Me.cmdadditem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdadditem.Location = New System.Drawing.Point(9, 277)
        Me.cmdadditem.Name = "cmdadditem"
        Me.cmdadditem.Size = New System.Drawing.Size(104, 36)
        Me.cmdadditem.TabIndex = 203
        Me.cmdadditem.Text = "Item Baru"
        Me.cmdadditem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdadditem, "Item Baru")
        Me.cmdadditem.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(25, 12)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(67, 16)
        Me.Label54.TabIndex = 202
        Me.Label54.Text = "Cari Item :"
        '
        'txtcaridataitem
        '
        Me.txtcaridataitem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcaridataitem.Location = New System.Drawing.Point(98, 9)
        Me.txtcaridataitem.Name = "txtcaridataitem"
        Me.txtcaridataitem.Size = New System.Drawing.Size(267, 22)
        Me.txtcaridataitem.TabIndex = 201
        '
        'tabeldaftaritem
        '
        Me.tabeldaftaritem.AllowUserToAddRows = False
        Me.tabeldaftaritem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabeldaftaritem.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.tabeldaftaritem.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.tabeldaftaritem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabeldaftaritem.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.tabeldaftaritem.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabeldaftaritem.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.tabeldaftaritem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle36.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabeldaftaritem.DefaultCellStyle = DataGridViewCellStyle36
        Me.tabeldaftaritem.Location = New System.Drawing.Point(3, 67)
        Me.tabeldaftaritem.Name = "tabeldaftaritem"
        Me.tabeldaftaritem.ReadOnly = True
        Me.tabeldaftaritem.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tabeldaftaritem.RowHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.tabeldaftaritem.RowHeadersVisible = False
        Me.tabeldaftaritem.RowHeadersWidth = 50
        Me.tabeldaftaritem.RowTemplate.Height = 35
        Me.tabeldaftaritem.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabeldaftaritem.Size = New System.Drawing.Size(994, 203)
        Me.tabeldaftaritem.TabIndex = 196
        '
        'lbljumlahitem
        '
        Me.lbljumlahitem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbljumlahitem.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbljumlahitem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljumlahitem.Location = New System.Drawing.Point(926, 32)
        Me.lbljumlahitem.Name = "lbljumlahitem"
        Me.lbljumlahitem.Size = New System.Drawing.Size(53, 26)
        Me.lbljumlahitem.TabIndex = 194
        Me.lbljumlahitem.Text = "LBLJml"
        Me.lbljumlahitem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(842, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 16)
        Me.Label2.TabIndex = 195
        Me.Label2.Text = "Daftar Item :"
        '
        'TabPageMutasiItem
        '
        Me.TabPageMutasiItem.Controls.Add(Me.lblstokakhir)
        Me.TabPageMutasiItem.Controls.Add(Me.lblstokkeluar)
        Me.TabPageMutasiItem.Controls.Add(Me.lblstokmasuk)
        Me.TabPageMutasiItem.Controls.Add(Me.Label65)
        Me.TabPageMutasiItem.Controls.Add(Me.Label64)
        Me.TabPageMutasiItem.Controls.Add(Me.Label63)
        Me.TabPageMutasiItem.Controls.Add(Me.lblstokawal)
        Me.TabPageMutasiItem.Controls.Add(Me.Label62)
        Me.TabPageMutasiItem.Controls.Add(Me.DateTimeAkhir)
        Me.TabPageMutasiItem.Controls.Add(Me.Label61)
        Me.TabPageMutasiItem.Controls.Add(Me.Label60)
        Me.TabPageMutasiItem.Controls.Add(Me.DateTimeAwal)
        Me.TabPageMutasiItem.Controls.Add(Me.Label4)
        Me.TabPageMutasiItem.Controls.Add(Me.txtcarimutasiitem)
        Me.TabPageMutasiItem.Controls.Add(Me.tabelmutasiitem)
        Me.TabPageMutasiItem.Controls.Add(Me.cmdrefreshmutasiitem)
        Me.TabPageMutasiItem.Location = New System.Drawing.Point(4, 34)
        Me.TabPageMutasiItem.Name = "TabPageMutasiItem"
        Me.TabPageMutasiItem.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMutasiItem.Size = New System.Drawing.Size(1000, 320)
        Me.TabPageMutasiItem.TabIndex = 1
        Me.TabPageMutasiItem.Text = "Mutasi Item"
        Me.TabPageMutasiItem.UseVisualStyleBackColor = True
        '
        'lblstokakhir
        '
        Me.lblstokakhir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblstokakhir.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblstokakhir.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstokakhir.Location = New System.Drawing.Point(864, 35)
        Me.lblstokakhir.Name = "lblstokakhir"
        Me.lblstokakhir.Size = New System.Drawing.Size(66, 26)
        Me.lblstokakhir.TabIndex = 227
        Me.lblstokakhir.Text = "lblstokakhir"
        Me.lblstokakhir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblstokkeluar
        '
        Me.lblstokkeluar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblstokkeluar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblstokkeluar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstokkeluar.Location = New System.Drawing.Point(772, 35)
        Me.lblstokkeluar.Name = "lblstokkeluar"
        Me.lblstokkeluar.Size = New System.Drawing.Size(66, 26)
        Me.lblstokkeluar.TabIndex = 226
        Me.lblstokkeluar.Text = "lblstokkeluar"
        Me.lblstokkeluar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblstokmasuk
        '
        Me.lblstokmasuk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblstokmasuk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblstokmasuk.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstokmasuk.Location = New System.Drawing.Point(680, 35)
        Me.lblstokmasuk.Name = "lblstokmasuk"
        Me.lblstokmasuk.Size = New System.Drawing.Size(66, 26)
        Me.lblstokmasuk.TabIndex = 225
        Me.lblstokmasuk.Text = "lblstokmasuk"
        Me.lblstokmasuk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(862, 16)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(67, 16)
        Me.Label65.TabIndex = 224
        Me.Label65.Text = "Stok Akhir"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(767, 16)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(75, 16)
        Me.Label64.TabIndex = 223
        Me.Label64.Text = "Stok Keluar"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(675, 16)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(77, 16)
        Me.Label63.TabIndex = 222
        Me.Label63.Text = "Stok Masuk"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblstokawal
        '
        Me.lblstokawal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblstokawal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblstokawal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstokawal.Location = New System.Drawing.Point(591, 35)
        Me.lblstokawal.Name = "lblstokawal"
        Me.lblstokawal.Size = New System.Drawing.Size(66, 26)
        Me.lblstokawal.TabIndex = 220
        Me.lblstokawal.Text = "lblstokawal"
        Me.lblstokawal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(592, 16)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(65, 16)
        Me.Label62.TabIndex = 221
        Me.Label62.Text = "Stok Awal"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimeAkhir
        '
        Me.DateTimeAkhir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeAkhir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeAkhir.Location = New System.Drawing.Point(247, 40)
        Me.DateTimeAkhir.Name = "DateTimeAkhir"
        Me.DateTimeAkhir.Size = New System.Drawing.Size(113, 21)
        Me.DateTimeAkhir.TabIndex = 219
        Me.DateTimeAkhir.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(217, 42)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(25, 16)
        Me.Label61.TabIndex = 218
        Me.Label61.Text = "s/d"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(33, 40)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(59, 16)
        Me.Label60.TabIndex = 208
        Me.Label60.Text = "Tanggal :"
        '
        'DateTimeAwal
        '
        Me.DateTimeAwal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeAwal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeAwal.Location = New System.Drawing.Point(98, 40)
        Me.DateTimeAwal.Name = "DateTimeAwal"
        Me.DateTimeAwal.Size = New System.Drawing.Size(113, 21)
        Me.DateTimeAwal.TabIndex = 209
        Me.DateTimeAwal.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(25, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 16)
        Me.Label4.TabIndex = 212
        Me.Label4.Text = "Cari Item :"
        '
        'txtcarimutasiitem
        '
        Me.txtcarimutasiitem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcarimutasiitem.Location = New System.Drawing.Point(98, 9)
        Me.txtcarimutasiitem.Name = "txtcarimutasiitem"
        Me.txtcarimutasiitem.Size = New System.Drawing.Size(267, 22)
        Me.txtcarimutasiitem.TabIndex = 211
        '
        'tabelmutasiitem
        '
        Me.tabelmutasiitem.AllowUserToAddRows = False
        Me.tabelmutasiitem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabelmutasiitem.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.tabelmutasiitem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabelmutasiitem.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.tabelmutasiitem.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelmutasiitem.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle38
        Me.tabelmutasiitem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle39.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelmutasiitem.DefaultCellStyle = DataGridViewCellStyle39
        Me.tabelmutasiitem.Location = New System.Drawing.Point(3, 72)
        Me.tabelmutasiitem.Name = "tabelmutasiitem"
        Me.tabelmutasiitem.ReadOnly = True
        Me.tabelmutasiitem.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tabelmutasiitem.RowHeadersDefaultCellStyle = DataGridViewCellStyle40
        Me.tabelmutasiitem.RowHeadersVisible = False
        Me.tabelmutasiitem.RowHeadersWidth = 50
        Me.tabelmutasiitem.RowTemplate.Height = 35
        Me.tabelmutasiitem.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelmutasiitem.Size = New System.Drawing.Size(991, 241)
        Me.tabelmutasiitem.TabIndex = 60
        '
        'cmdrefreshmutasiitem
        '
        Me.cmdrefreshmutasiitem.BackColor = System.Drawing.Color.Transparent
        Me.cmdrefreshmutasiitem.BackgroundImage = My.Resources.Resources.refresh
        Me.cmdrefreshmutasiitem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdrefreshmutasiitem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdrefreshmutasiitem.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdrefreshmutasiitem.ForeColor = System.Drawing.SystemColors.Control
        Me.cmdrefreshmutasiitem.Location = New System.Drawing.Point(371, 9)
        Me.cmdrefreshmutasiitem.Name = "cmdrefreshmutasiitem"
        Me.cmdrefreshmutasiitem.Size = New System.Drawing.Size(25, 25)
        Me.cmdrefreshmutasiitem.TabIndex = 217
        Me.ToolTip1.SetToolTip(Me.cmdrefreshmutasiitem, "Refresh")
        Me.cmdrefreshmutasiitem.UseVisualStyleBackColor = False
        '
        'cmdcloseitem
        '
        Me.cmdcloseitem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdcloseitem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdcloseitem.BackgroundImage = My.Resources.Resources.close
        Me.cmdcloseitem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdcloseitem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdcloseitem.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcloseitem.ForeColor = System.Drawing.SystemColors.Control
        Me.cmdcloseitem.Location = New System.Drawing.Point(971, 22)
        Me.cmdcloseitem.Name = "cmdcloseitem"
        Me.cmdcloseitem.Size = New System.Drawing.Size(36, 30)
        Me.cmdcloseitem.TabIndex = 188
        Me.ToolTip1.SetToolTip(Me.cmdcloseitem, "Close")
        Me.cmdcloseitem.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(17, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(158, 32)
        Me.Label5.TabIndex = 182
        Me.Label5.Text = "DATA ITEM"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListView2
        '
        Me.ListView2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView2.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(14, 57)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(1005, 3)
        Me.ListView2.TabIndex = 183
        Me.ListView2.UseCompatibleStateImageBehavior = False
        '
        'txttanggal
        '
        Me.txttanggal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txttanggal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttanggal.Location = New System.Drawing.Point(707, 25)
        Me.txttanggal.Multiline = True
        Me.txttanggal.Name = "txttanggal"
        Me.txttanggal.Size = New System.Drawing.Size(85, 23)
        Me.txttanggal.TabIndex = 189
        Me.txttanggal.Visible = False
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.BackColor = System.Drawing.Color.Black
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(14, 15)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1005, 1)
        Me.ListView1.TabIndex = 181
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'txtkodeitem
        '
        Me.txtkodeitem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtkodeitem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtkodeitem.Location = New System.Drawing.Point(609, 25)
        Me.txtkodeitem.Multiline = True
        Me.txtkodeitem.Name = "txtkodeitem"
        Me.txtkodeitem.Size = New System.Drawing.Size(92, 23)
        Me.txtkodeitem.TabIndex = 190
        Me.txtkodeitem.Visible = False
        '
        'txtidtransaksi
        '
        Me.txtidtransaksi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtidtransaksi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidtransaksi.Location = New System.Drawing.Point(798, 25)
        Me.txtidtransaksi.Multiline = True
        Me.txtidtransaksi.Name = "txtidtransaksi"
        Me.txtidtransaksi.Size = New System.Drawing.Size(93, 23)
        Me.txtidtransaksi.TabIndex = 188
        Me.txtidtransaksi.Visible = False
        '
        'cmdinsertpo
        '
        Me.cmdinsertpo.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdinsertpo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdinsertpo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdinsertpo.ForeColor = System.Drawing.Color.White
        Me.cmdinsertpo.Location = New System.Drawing.Point(508, 122)
        Me.cmdinsertpo.Name = "cmdinsertpo"
        Me.cmdinsertpo.Size = New System.Drawing.Size(74, 29)
        Me.cmdinsertpo.TabIndex = 16
        Me.cmdinsertpo.Text = "Insert"
        Me.ToolTip1.SetToolTip(Me.cmdinsertpo, "Insert")
        Me.cmdinsertpo.UseVisualStyleBackColor = True
        '
        'TabPageLapSupplier
        '
        Me.TabPageLapSupplier.Controls.Add(Me.RVSupplier)
        Me.TabPageLapSupplier.Location = New System.Drawing.Point(4, 34)
        Me.TabPageLapSupplier.Name = "TabPageLapSupplier"
        Me.TabPageLapSupplier.Size = New System.Drawing.Size(825, 297)
        Me.TabPageLapSupplier.TabIndex = 2
        Me.TabPageLapSupplier.Text = "Supplier"
        Me.ToolTip1.SetToolTip(Me.TabPageLapSupplier, "Supplier")
        Me.TabPageLapSupplier.UseVisualStyleBackColor = True
        '
        'RVSupplier
        '
        Me.RVSupplier.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RVSupplier.LocalReport.ReportEmbeddedResource = "POS.LaporanDataBarang.rdlc"
        Me.RVSupplier.Location = New System.Drawing.Point(0, 0)
        Me.RVSupplier.Name = "RVSupplier"
        Me.RVSupplier.ServerReport.BearerToken = Nothing
        Me.RVSupplier.Size = New System.Drawing.Size(825, 297)
        Me.RVSupplier.TabIndex = 3
        '
        'TabPageLapMutasiItem
        '
        Me.TabPageLapMutasiItem.Controls.Add(Me.cmdsearchlapmutasi)
        Me.TabPageLapMutasiItem.Controls.Add(Me.DateTimeLapMutasiAkhir)
        Me.TabPageLapMutasiItem.Controls.Add(Me.Label1)
        Me.TabPageLapMutasiItem.Controls.Add(Me.Label66)
        Me.TabPageLapMutasiItem.Controls.Add(Me.DateTimeLapMutasiAwal)
        Me.TabPageLapMutasiItem.Controls.Add(Me.RVMutasiItem)
        Me.TabPageLapMutasiItem.Location = New System.Drawing.Point(4, 34)
        Me.TabPageLapMutasiItem.Name = "TabPageLapMutasiItem"
        Me.TabPageLapMutasiItem.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageLapMutasiItem.Size = New System.Drawing.Size(825, 297)
        Me.TabPageLapMutasiItem.TabIndex = 1
        Me.TabPageLapMutasiItem.Text = "Mutasi Item"
        Me.ToolTip1.SetToolTip(Me.TabPageLapMutasiItem, "Mutasi Item")
        Me.TabPageLapMutasiItem.UseVisualStyleBackColor = True
        '
        'cmdsearchlapmutasi
        '
        Me.cmdsearchlapmutasi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdsearchlapmutasi.BackgroundImage = My.Resources.Resources.search
        Me.cmdsearchlapmutasi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdsearchlapmutasi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdsearchlapmutasi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsearchlapmutasi.ForeColor = System.Drawing.SystemColors.Control
        Me.cmdsearchlapmutasi.Location = New System.Drawing.Point(352, 12)
        Me.cmdsearchlapmutasi.Name = "cmdsearchlapmutasi"
        Me.cmdsearchlapmutasi.Size = New System.Drawing.Size(22, 22)
        Me.cmdsearchlapmutasi.TabIndex = 224
        Me.ToolTip1.SetToolTip(Me.cmdsearchlapmutasi, "Print")
        Me.cmdsearchlapmutasi.UseVisualStyleBackColor = False
        '
        'DateTimeLapMutasiAkhir
        '
        Me.DateTimeLapMutasiAkhir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeLapMutasiAkhir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeLapMutasiAkhir.Location = New System.Drawing.Point(229, 12)
        Me.DateTimeLapMutasiAkhir.Name = "DateTimeLapMutasiAkhir"
        Me.DateTimeLapMutasiAkhir.Size = New System.Drawing.Size(113, 21)
        Me.DateTimeLapMutasiAkhir.TabIndex = 223
        Me.DateTimeLapMutasiAkhir.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(199, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 16)
        Me.Label1.TabIndex = 222
        Me.Label1.Text = "s/d"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(15, 14)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(59, 16)
        Me.Label66.TabIndex = 220
        Me.Label66.Text = "Tanggal :"
        '
        'DateTimeLapMutasiAwal
        '
        Me.DateTimeLapMutasiAwal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeLapMutasiAwal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeLapMutasiAwal.Location = New System.Drawing.Point(80, 12)
        Me.DateTimeLapMutasiAwal.Name = "DateTimeLapMutasiAwal"
        Me.DateTimeLapMutasiAwal.Size = New System.Drawing.Size(113, 21)
        Me.DateTimeLapMutasiAwal.TabIndex = 221
        Me.DateTimeLapMutasiAwal.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'RVMutasiItem
        '
        Me.RVMutasiItem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RVMutasiItem.LocalReport.ReportEmbeddedResource = "POS.LaporanDataBarang.rdlc"
        Me.RVMutasiItem.Location = New System.Drawing.Point(3, 47)
        Me.RVMutasiItem.Name = "RVMutasiItem"
        Me.RVMutasiItem.ServerReport.BearerToken = Nothing
        Me.RVMutasiItem.Size = New System.Drawing.Size(819, 247)
        Me.RVMutasiItem.TabIndex = 1
        '
        'TabPageLapDaftarItem
        '
        Me.TabPageLapDaftarItem.Controls.Add(Me.RVDaftarItem)
        Me.TabPageLapDaftarItem.Location = New System.Drawing.Point(4, 34)
        Me.TabPageLapDaftarItem.Name = "TabPageLapDaftarItem"
        Me.TabPageLapDaftarItem.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageLapDaftarItem.Size = New System.Drawing.Size(825, 297)
        Me.TabPageLapDaftarItem.TabIndex = 0
        Me.TabPageLapDaftarItem.Text = "Daftar Item"
        Me.ToolTip1.SetToolTip(Me.TabPageLapDaftarItem, "Daftar Item")
        Me.TabPageLapDaftarItem.UseVisualStyleBackColor = True
        '
        'RVDaftarItem
        '
        Me.RVDaftarItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RVDaftarItem.LocalReport.ReportEmbeddedResource = "POS.LaporanDataBarang.rdlc"
        Me.RVDaftarItem.Location = New System.Drawing.Point(3, 3)
        Me.RVDaftarItem.Name = "RVDaftarItem"
        Me.RVDaftarItem.ServerReport.BearerToken = Nothing
        Me.RVDaftarItem.Size = New System.Drawing.Size(819, 291)
        Me.RVDaftarItem.TabIndex = 2
        '
        'cmdlappembelian
        '
        Me.cmdlappembelian.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdlappembelian.BackColor = System.Drawing.Color.White
        Me.cmdlappembelian.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdlappembelian.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdlappembelian.ForeColor = System.Drawing.Color.Black
        Me.cmdlappembelian.Location = New System.Drawing.Point(4, 38)
        Me.cmdlappembelian.Name = "cmdlappembelian"
        Me.cmdlappembelian.Size = New System.Drawing.Size(136, 27)
        Me.cmdlappembelian.TabIndex = 2
        Me.cmdlappembelian.Text = "Laporan Pembelian"
        Me.ToolTip1.SetToolTip(Me.cmdlappembelian, "Laporan Pembelian")
        Me.cmdlappembelian.UseVisualStyleBackColor = True
        '
        'cmdlapumum
        '
        Me.cmdlapumum.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdlapumum.BackColor = System.Drawing.Color.White
        Me.cmdlapumum.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdlapumum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdlapumum.ForeColor = System.Drawing.Color.Black
        Me.cmdlapumum.Location = New System.Drawing.Point(4, 4)
        Me.cmdlapumum.Name = "cmdlapumum"
        Me.cmdlapumum.Size = New System.Drawing.Size(136, 27)
        Me.cmdlapumum.TabIndex = 1
        Me.cmdlapumum.Text = "Laporan Umum"
        Me.ToolTip1.SetToolTip(Me.cmdlapumum, "Laporan Umum")
        Me.cmdlapumum.UseVisualStyleBackColor = True
        '
        'cmdlappenjualan
        '
        Me.cmdlappenjualan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdlappenjualan.BackColor = System.Drawing.Color.White
        Me.cmdlappenjualan.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdlappenjualan.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdlappenjualan.ForeColor = System.Drawing.Color.Black
        Me.cmdlappenjualan.Location = New System.Drawing.Point(4, 106)
        Me.cmdlappenjualan.Name = "cmdlappenjualan"
        Me.cmdlappenjualan.Size = New System.Drawing.Size(136, 27)
        Me.cmdlappenjualan.TabIndex = 12
        Me.cmdlappenjualan.Text = "Laporan Penjualan"
        Me.ToolTip1.SetToolTip(Me.cmdlappenjualan, "Laporan Penjualan")
        Me.cmdlappenjualan.UseVisualStyleBackColor = True
        '
        'TabPageLapPemesananBarang
        '
        Me.TabPageLapPemesananBarang.Controls.Add(Me.cmdprintpo)
        Me.TabPageLapPemesananBarang.Controls.Add(Me.cmblapnopo)
        Me.TabPageLapPemesananBarang.Controls.Add(Me.Label40)
        Me.TabPageLapPemesananBarang.Controls.Add(Me.RVPemesananBarang)
        Me.TabPageLapPemesananBarang.Location = New System.Drawing.Point(4, 34)
        Me.TabPageLapPemesananBarang.Name = "TabPageLapPemesananBarang"
        Me.TabPageLapPemesananBarang.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageLapPemesananBarang.Size = New System.Drawing.Size(825, 297)
        Me.TabPageLapPemesananBarang.TabIndex = 0
        Me.TabPageLapPemesananBarang.Text = "Pemesanan Barang (PO)"
        Me.ToolTip1.SetToolTip(Me.TabPageLapPemesananBarang, "Pemesanan Barang")
        Me.TabPageLapPemesananBarang.UseVisualStyleBackColor = True
        '
        'cmdprintpo
        '
        Me.cmdprintpo.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdprintpo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdprintpo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdprintpo.ForeColor = System.Drawing.Color.White
        Me.cmdprintpo.Location = New System.Drawing.Point(246, 7)
        Me.cmdprintpo.Name = "cmdprintpo"
        Me.cmdprintpo.Size = New System.Drawing.Size(75, 26)
        Me.cmdprintpo.TabIndex = 17
        Me.cmdprintpo.Text = "&Print"
        Me.ToolTip1.SetToolTip(Me.cmdprintpo, "Save")
        Me.cmdprintpo.UseVisualStyleBackColor = True
        '
        'cmblapnopo
        '
        Me.cmblapnopo.DropDownHeight = 115
        Me.cmblapnopo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmblapnopo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmblapnopo.FormattingEnabled = True
        Me.cmblapnopo.IntegralHeight = False
        Me.cmblapnopo.Location = New System.Drawing.Point(67, 9)
        Me.cmblapnopo.Name = "cmblapnopo"
        Me.cmblapnopo.Size = New System.Drawing.Size(173, 24)
        Me.cmblapnopo.TabIndex = 15
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(7, 12)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(54, 16)
        Me.Label40.TabIndex = 16
        Me.Label40.Text = "No PO :"
        '
        'RVPemesananBarang
        '
        Me.RVPemesananBarang.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RVPemesananBarang.LocalReport.ReportEmbeddedResource = "POS.LaporanDataBarang.rdlc"
        Me.RVPemesananBarang.Location = New System.Drawing.Point(3, 38)
        Me.RVPemesananBarang.Name = "RVPemesananBarang"
        Me.RVPemesananBarang.ServerReport.BearerToken = Nothing
        Me.RVPemesananBarang.Size = New System.Drawing.Size(819, 256)
        Me.RVPemesananBarang.TabIndex = 2
        '
        'cmdpengpassword
        '
        Me.cmdpengpassword.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdpengpassword.BackColor = System.Drawing.Color.White
        Me.cmdpengpassword.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdpengpassword.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdpengpassword.ForeColor = System.Drawing.Color.Black
        Me.cmdpengpassword.Location = New System.Drawing.Point(4, 106)
        Me.cmdpengpassword.Name = "cmdpengpassword"
        Me.cmdpengpassword.Size = New System.Drawing.Size(136, 27)
        Me.cmdpengpassword.TabIndex = 12
        Me.cmdpengpassword.Text = "Change Password"
        Me.ToolTip1.SetToolTip(Me.cmdpengpassword, "Change Password")
        Me.cmdpengpassword.UseVisualStyleBackColor = True
        '
        'cmdpengprofil
        '
        Me.cmdpengprofil.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdpengprofil.BackColor = System.Drawing.Color.White
        Me.cmdpengprofil.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdpengprofil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdpengprofil.ForeColor = System.Drawing.Color.Black
        Me.cmdpengprofil.Location = New System.Drawing.Point(4, 4)
        Me.cmdpengprofil.Name = "cmdpengprofil"
        Me.cmdpengprofil.Size = New System.Drawing.Size(136, 27)
        Me.cmdpengprofil.TabIndex = 1
        Me.cmdpengprofil.Text = "Profil"
        Me.ToolTip1.SetToolTip(Me.cmdpengprofil, "Profil")
        Me.cmdpengprofil.UseVisualStyleBackColor = True
        '
        'cmdpenguser
        '
        Me.cmdpenguser.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdpenguser.BackColor = System.Drawing.Color.White
        Me.cmdpenguser.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdpenguser.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdpenguser.ForeColor = System.Drawing.Color.Black
        Me.cmdpenguser.Location = New System.Drawing.Point(4, 72)
        Me.cmdpenguser.Name = "cmdpenguser"
        Me.cmdpenguser.Size = New System.Drawing.Size(136, 27)
        Me.cmdpenguser.TabIndex = 2
        Me.cmdpenguser.Text = "Pengguna"
        Me.ToolTip1.SetToolTip(Me.cmdpenguser, "Pengguna")
        Me.cmdpenguser.UseVisualStyleBackColor = True
        '
        'cmdpengakses
        '
        Me.cmdpengakses.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdpengakses.BackColor = System.Drawing.Color.White
        Me.cmdpengakses.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdpengakses.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdpengakses.ForeColor = System.Drawing.Color.Black
        Me.cmdpengakses.Location = New System.Drawing.Point(4, 140)
        Me.cmdpengakses.Name = "cmdpengakses"
        Me.cmdpengakses.Size = New System.Drawing.Size(136, 27)
        Me.cmdpengakses.TabIndex = 13
        Me.cmdpengakses.Text = "Hak Akses"
        Me.ToolTip1.SetToolTip(Me.cmdpengakses, "Hak Akses")
        Me.cmdpengakses.UseVisualStyleBackColor = True
        '
        'TabPageLapPenerimaanBarang
        '
        Me.TabPageLapPenerimaanBarang.Controls.Add(Me.Label50)
        Me.TabPageLapPenerimaanBarang.Controls.Add(Me.DateTimeLapReceived)
        Me.TabPageLapPenerimaanBarang.Controls.Add(Me.cmdprintporeceived)
        Me.TabPageLapPenerimaanBarang.Controls.Add(Me.cmblapnoporeceived)
        Me.TabPageLapPenerimaanBarang.Controls.Add(Me.Label23)
        Me.TabPageLapPenerimaanBarang.Controls.Add(Me.RVPenerimaanBarang)
        Me.TabPageLapPenerimaanBarang.Location = New System.Drawing.Point(4, 34)
        Me.TabPageLapPenerimaanBarang.Name = "TabPageLapPenerimaanBarang"
        Me.TabPageLapPenerimaanBarang.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageLapPenerimaanBarang.Size = New System.Drawing.Size(825, 297)
        Me.TabPageLapPenerimaanBarang.TabIndex = 1
        Me.TabPageLapPenerimaanBarang.Text = "Penerimaan Barang"
        Me.ToolTip1.SetToolTip(Me.TabPageLapPenerimaanBarang, "Penerimaan Barang")
        Me.TabPageLapPenerimaanBarang.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(253, 10)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(59, 16)
        Me.Label50.TabIndex = 22
        Me.Label50.Text = "Tanggal :"
        '
        'DateTimeLapReceived
        '
        Me.DateTimeLapReceived.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeLapReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeLapReceived.Location = New System.Drawing.Point(318, 7)
        Me.DateTimeLapReceived.Name = "DateTimeLapReceived"
        Me.DateTimeLapReceived.Size = New System.Drawing.Size(121, 21)
        Me.DateTimeLapReceived.TabIndex = 23
        Me.DateTimeLapReceived.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'cmdprintporeceived
        '
        Me.cmdprintporeceived.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdprintporeceived.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdprintporeceived.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdprintporeceived.ForeColor = System.Drawing.Color.White
        Me.cmdprintporeceived.Location = New System.Drawing.Point(451, 5)
        Me.cmdprintporeceived.Name = "cmdprintporeceived"
        Me.cmdprintporeceived.Size = New System.Drawing.Size(75, 26)
        Me.cmdprintporeceived.TabIndex = 21
        Me.cmdprintporeceived.Text = "&Print"
        Me.ToolTip1.SetToolTip(Me.cmdprintporeceived, "Save")
        Me.cmdprintporeceived.UseVisualStyleBackColor = True
        '
        'cmblapnoporeceived
        '
        Me.cmblapnoporeceived.DropDownHeight = 115
        Me.cmblapnoporeceived.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmblapnoporeceived.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmblapnoporeceived.FormattingEnabled = True
        Me.cmblapnoporeceived.IntegralHeight = False
        Me.cmblapnoporeceived.Location = New System.Drawing.Point(67, 7)
        Me.cmblapnoporeceived.Name = "cmblapnoporeceived"
        Me.cmblapnoporeceived.Size = New System.Drawing.Size(173, 24)
        Me.cmblapnoporeceived.TabIndex = 19
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(7, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 16)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "No PO :"
        '
        'RVPenerimaanBarang
        '
        Me.RVPenerimaanBarang.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RVPenerimaanBarang.LocalReport.ReportEmbeddedResource = "POS.LaporanDataBarang.rdlc"
        Me.RVPenerimaanBarang.Location = New System.Drawing.Point(3, 36)
        Me.RVPenerimaanBarang.Name = "RVPenerimaanBarang"
        Me.RVPenerimaanBarang.ServerReport.BearerToken = Nothing
        Me.RVPenerimaanBarang.Size = New System.Drawing.Size(819, 256)
        Me.RVPenerimaanBarang.TabIndex = 18
        '
        'TabPageLapMutasiPembelian
        '
        Me.TabPageLapMutasiPembelian.Controls.Add(Me.cmblapsupplier)
        Me.TabPageLapMutasiPembelian.Controls.Add(Me.Label51)
        Me.TabPageLapMutasiPembelian.Controls.Add(Me.cmdprintmutasipembelian)
        Me.TabPageLapMutasiPembelian.Controls.Add(Me.RVMutasiPembelian)
        Me.TabPageLapMutasiPembelian.Location = New System.Drawing.Point(4, 34)
        Me.TabPageLapMutasiPembelian.Name = "TabPageLapMutasiPembelian"
        Me.TabPageLapMutasiPembelian.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageLapMutasiPembelian.Size = New System.Drawing.Size(825, 297)
        Me.TabPageLapMutasiPembelian.TabIndex = 2
    End Sub

End Class
