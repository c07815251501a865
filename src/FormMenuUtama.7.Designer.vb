Partial Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ListView29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView29.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListView29.HideSelection = False
        Me.ListView29.Location = New System.Drawing.Point(14, 57)
        Me.ListView29.Name = "ListView29"
        Me.ListView29.Size = New System.Drawing.Size(1004, 3)
        Me.ListView29.TabIndex = 183
        Me.ListView29.UseCompatibleStateImageBehavior = False
        '
        'ListView30
        '
        Me.ListView30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView30.BackColor = System.Drawing.Color.Black
        Me.ListView30.HideSelection = False
        Me.ListView30.Location = New System.Drawing.Point(14, 15)
        Me.ListView30.Name = "ListView30"
        Me.ListView30.Size = New System.Drawing.Size(1004, 1)
        Me.ListView30.TabIndex = 181
        Me.ListView30.UseCompatibleStateImageBehavior = False
        '
        'ListView4
        '
        Me.ListView4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView4.BackColor = System.Drawing.Color.Black
        Me.ListView4.HideSelection = False
        Me.ListView4.Location = New System.Drawing.Point(14, 15)
        Me.ListView4.Name = "ListView4"
        Me.ListView4.Size = New System.Drawing.Size(1004, 1)
        Me.ListView4.TabIndex = 181
        Me.ListView4.UseCompatibleStateImageBehavior = False
        '
        'ListView3
        '
        Me.ListView3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView3.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListView3.HideSelection = False
        Me.ListView3.Location = New System.Drawing.Point(14, 57)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(1004, 3)
        Me.ListView3.TabIndex = 183
        Me.ListView3.UseCompatibleStateImageBehavior = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(17, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(341, 32)
        Me.Label7.TabIndex = 182
        Me.Label7.Text = "TRANSAKSI PEMBELIAN"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelPembelian
        '
        Me.PanelPembelian.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelPembelian.Controls.Add(Me.cmdclosepembelian)
        Me.PanelPembelian.Controls.Add(Me.TabPembelian)
        Me.PanelPembelian.Controls.Add(Me.Label7)
        Me.PanelPembelian.Controls.Add(Me.ListView3)
        Me.PanelPembelian.Controls.Add(Me.ListView4)
        Me.PanelPembelian.Location = New System.Drawing.Point(0, 77)
        Me.PanelPembelian.Name = "PanelPembelian"
        Me.PanelPembelian.Size = New System.Drawing.Size(1034, 441)
        Me.PanelPembelian.TabIndex = 9
        '
        'TabPembelian
        '
        Me.TabPembelian.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabPembelian.Controls.Add(Me.TabPagePurchaseOrder)
        Me.TabPembelian.Controls.Add(Me.TabPageReceivedOrder)
        Me.TabPembelian.Controls.Add(Me.TabPageDaftarPembelian)
        Me.TabPembelian.Controls.Add(Me.TabPageStokGudang)
        Me.TabPembelian.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPembelian.ItemSize = New System.Drawing.Size(90, 30)
        Me.TabPembelian.Location = New System.Drawing.Point(17, 68)
        Me.TabPembelian.Name = "TabPembelian"
        Me.TabPembelian.SelectedIndex = 0
        Me.TabPembelian.Size = New System.Drawing.Size(1002, 358)
        Me.TabPembelian.TabIndex = 184
        '
        'TabPagePurchaseOrder
        '
        Me.TabPagePurchaseOrder.Controls.Add(Me.SplitContainer4)
        Me.TabPagePurchaseOrder.Location = New System.Drawing.Point(4, 34)
        Me.TabPagePurchaseOrder.Name = "TabPagePurchaseOrder"
        Me.TabPagePurchaseOrder.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePurchaseOrder.Size = New System.Drawing.Size(994, 320)
        Me.TabPagePurchaseOrder.TabIndex = 0
        Me.TabPagePurchaseOrder.Text = "Pemesanan Barang (PO)"
        Me.TabPagePurchaseOrder.UseVisualStyleBackColor = True
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer4.IsSplitterFixed = True
        Me.SplitContainer4.Location = New System.Drawing.Point(7, 10)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.AutoScroll = True
        Me.SplitContainer4.Panel1.Controls.Add(Me.Label67)
        Me.SplitContainer4.Panel1.Controls.Add(Me.lvitempo)
        Me.SplitContainer4.Panel1.Controls.Add(Me.cmbsupplierpo)
        Me.SplitContainer4.Panel1.Controls.Add(Me.txtcaripo)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Panel3)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Label14)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.AutoScroll = True
        Me.SplitContainer4.Panel2.Controls.Add(Me.cmdeditpo)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lbldppo)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Panel5)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lbljenispo)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label26)
        Me.SplitContainer4.Panel2.Controls.Add(Me.cmbsatuanpo)
        Me.SplitContainer4.Panel2.Controls.Add(Me.txtjumlahpo)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label43)
        Me.SplitContainer4.Panel2.Controls.Add(Me.txthargapo)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label39)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lblbarangpo)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lblkodepo)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label24)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label22)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Panel4)
        Me.SplitContainer4.Panel2.Controls.Add(Me.cmdinsertpo)
        Me.SplitContainer4.Panel2.Controls.Add(Me.cmdcancelpo)
        Me.SplitContainer4.Panel2.Controls.Add(Me.cmdsavepo)
        Me.SplitContainer4.Panel2.Controls.Add(Me.tabelitempo)
        Me.SplitContainer4.Panel2.Controls.Add(Me.Label41)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lblitempo)
        Me.SplitContainer4.Size = New System.Drawing.Size(980, 300)
        Me.SplitContainer4.SplitterDistance = 214
        Me.SplitContainer4.TabIndex = 182
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(9, 145)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(62, 16)
        Me.Label67.TabIndex = 198
        Me.Label67.Text = "Supplier :"
        '
        'lvitempo
        '
        Me.lvitempo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvitempo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvitempo.FullRowSelect = True
        Me.lvitempo.HideSelection = False
        Me.lvitempo.Location = New System.Drawing.Point(3, 202)
        Me.lvitempo.Name = "lvitempo"
        Me.lvitempo.Size = New System.Drawing.Size(204, 91)
        Me.lvitempo.TabIndex = 2
        Me.lvitempo.UseCompatibleStateImageBehavior = False
        Me.lvitempo.View = System.Windows.Forms.View.Details
        '
        'cmbsupplierpo
        '
        Me.cmbsupplierpo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbsupplierpo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbsupplierpo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsupplierpo.FormattingEnabled = True
        Me.cmbsupplierpo.Location = New System.Drawing.Point(77, 142)
        Me.cmbsupplierpo.Name = "cmbsupplierpo"
        Me.cmbsupplierpo.Size = New System.Drawing.Size(130, 24)
        Me.cmbsupplierpo.TabIndex = 197
        '
        'txtcaripo
        '
        Me.txtcaripo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtcaripo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcaripo.Location = New System.Drawing.Point(77, 172)
        Me.txtcaripo.Multiline = True
        Me.txtcaripo.Name = "txtcaripo"
        Me.txtcaripo.Size = New System.Drawing.Size(130, 23)
        Me.txtcaripo.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackgroundImage = My.Resources.Resources.shopping_cart
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel3.Location = New System.Drawing.Point(1, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(206, 133)
        Me.Panel3.TabIndex = 50
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(4, 175)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 16)
        Me.Label14.TabIndex = 124
        Me.Label14.Text = "Cari Item :"
        '
        'lbldppo
        '
        Me.lbldppo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbldppo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldppo.Location = New System.Drawing.Point(402, 265)
        Me.lbldppo.Name = "lbldppo"
        Me.lbldppo.Size = New System.Drawing.Size(81, 22)
        Me.lbldppo.TabIndex = 211
        Me.lbldppo.Text = "LBLDPPO"
        Me.lbldppo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbldppo.Visible = False
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.txtkekuranganpo)
        Me.Panel5.Controls.Add(Me.txtsubtotalpo)
        Me.Panel5.Controls.Add(Me.Label32)
        Me.Panel5.Controls.Add(Me.txtdppo)
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Location = New System.Drawing.Point(508, 202)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(235, 91)
        Me.Panel5.TabIndex = 210
        '
        'txtkekuranganpo
        '
        Me.txtkekuranganpo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtkekuranganpo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtkekuranganpo.Location = New System.Drawing.Point(106, 60)
        Me.txtkekuranganpo.Multiline = True
        Me.txtkekuranganpo.Name = "txtkekuranganpo"
        Me.txtkekuranganpo.Size = New System.Drawing.Size(110, 22)
        Me.txtkekuranganpo.TabIndex = 20
        Me.txtkekuranganpo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtsubtotalpo
        '
        Me.txtsubtotalpo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtsubtotalpo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsubtotalpo.Location = New System.Drawing.Point(106, 4)
        Me.txtsubtotalpo.Multiline = True
        Me.txtsubtotalpo.Name = "txtsubtotalpo"
        Me.txtsubtotalpo.Size = New System.Drawing.Size(110, 22)
        Me.txtsubtotalpo.TabIndex = 18
        Me.txtsubtotalpo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(16, 60)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(84, 22)
        Me.Label32.TabIndex = 209
        Me.Label32.Text = "Kekurangan :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtdppo
        '
        Me.txtdppo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtdppo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdppo.Location = New System.Drawing.Point(106, 32)
        Me.txtdppo.Multiline = True
        Me.txtdppo.Name = "txtdppo"
        Me.txtdppo.Size = New System.Drawing.Size(110, 22)
        Me.txtdppo.TabIndex = 19
        Me.txtdppo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(16, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(84, 22)
        Me.Label28.TabIndex = 208
        Me.Label28.Text = "Sub Total :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(16, 32)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(84, 22)
        Me.Label29.TabIndex = 131
        Me.Label29.Text = "Uang Muka :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbljenispo
        '
        Me.lbljenispo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbljenispo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljenispo.Location = New System.Drawing.Point(402, 238)
        Me.lbljenispo.Name = "lbljenispo"
        Me.lbljenispo.Size = New System.Drawing.Size(81, 22)
        Me.lbljenispo.TabIndex = 207
        Me.lbljenispo.Text = "LBLJenisPO"
        Me.lbljenispo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbljenispo.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(430, 112)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(46, 15)
        Me.Label26.TabIndex = 204
        Me.Label26.Text = "Satuan"
        '
        'cmbsatuanpo
        '
        Me.cmbsatuanpo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbsatuanpo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsatuanpo.FormattingEnabled = True
        Me.cmbsatuanpo.Location = New System.Drawing.Point(429, 128)
        Me.cmbsatuanpo.Name = "cmbsatuanpo"
        Me.cmbsatuanpo.Size = New System.Drawing.Size(64, 23)
        Me.cmbsatuanpo.TabIndex = 15
        '
        'txtjumlahpo
        '
        Me.txtjumlahpo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtjumlahpo.Location = New System.Drawing.Point(370, 128)
        Me.txtjumlahpo.Multiline = True
        Me.txtjumlahpo.Name = "txtjumlahpo"
        Me.txtjumlahpo.Size = New System.Drawing.Size(53, 23)
        Me.txtjumlahpo.TabIndex = 14
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(371, 112)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(48, 15)
        Me.Label43.TabIndex = 203
        Me.Label43.Text = "Jumlah"
        '
        'txthargapo
        '
        Me.txthargapo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthargapo.Location = New System.Drawing.Point(276, 128)
        Me.txthargapo.Multiline = True
        Me.txthargapo.Name = "txthargapo"
        Me.txthargapo.Size = New System.Drawing.Size(88, 23)
        Me.txthargapo.TabIndex = 13
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(276, 112)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(41, 15)
        Me.Label39.TabIndex = 201
        Me.Label39.Text = "Harga"
        '
        'lblbarangpo
        '
        Me.lblbarangpo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblbarangpo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbarangpo.Location = New System.Drawing.Point(116, 129)
        Me.lblbarangpo.Name = "lblbarangpo"
        Me.lblbarangpo.Size = New System.Drawing.Size(153, 22)
        Me.lblbarangpo.TabIndex = 12
        Me.lblbarangpo.Text = "LBLNama"
        Me.lblbarangpo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkodepo
        '
        Me.lblkodepo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblkodepo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkodepo.Location = New System.Drawing.Point(20, 129)
        Me.lblkodepo.Name = "lblkodepo"
        Me.lblkodepo.Size = New System.Drawing.Size(90, 22)
        Me.lblkodepo.TabIndex = 11
        Me.lblkodepo.Text = "LBLKode"
        Me.lblkodepo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(116, 112)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(41, 15)
        Me.Label24.TabIndex = 200
        Me.Label24.Text = "Nama"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(20, 112)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 15)
        Me.Label22.TabIndex = 198
        Me.Label22.Text = "Kode"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.txtsupplierpo)
        Me.Panel4.Controls.Add(Me.txtketeranganpo)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.DateTimeJatuhTempoPO)
        Me.Panel4.Controls.Add(Me.lblnopo)
        Me.Panel4.Controls.Add(Me.lblnohppo)
        Me.Panel4.Controls.Add(Me.Label49)
        Me.Panel4.Controls.Add(Me.Label46)
        Me.Panel4.Controls.Add(Me.cmdsearchpo)
        Me.Panel4.Controls.Add(Me.Label45)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.cmbstatuspo)
        Me.Panel4.Controls.Add(Me.Label44)
        Me.Panel4.Controls.Add(Me.DateTimeKirimPO)
        Me.Panel4.Controls.Add(Me.lblalamatpo)
        Me.Panel4.Controls.Add(Me.Label36)
        Me.Panel4.Location = New System.Drawing.Point(13, 9)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(734, 100)
        Me.Panel4.TabIndex = 193
        '
        'txtsupplierpo
        '
        Me.txtsupplierpo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsupplierpo.Location = New System.Drawing.Point(384, 6)
        Me.txtsupplierpo.Multiline = True
        Me.txtsupplierpo.Name = "txtsupplierpo"
        Me.txtsupplierpo.Size = New System.Drawing.Size(165, 23)
        Me.txtsupplierpo.TabIndex = 6
        '
        'txtketeranganpo
        '
        Me.txtketeranganpo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtketeranganpo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtketeranganpo.Location = New System.Drawing.Point(559, 36)
        Me.txtketeranganpo.Multiline = True
        Me.txtketeranganpo.Name = "txtketeranganpo"
        Me.txtketeranganpo.Size = New System.Drawing.Size(161, 51)
        Me.txtketeranganpo.TabIndex = 10
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(454, 35)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(99, 22)
        Me.Label18.TabIndex = 195
        Me.Label18.Text = "Keterangan :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(484, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(69, 16)
        Me.Label16.TabIndex = 193
        Me.Label16.Text = "Due Date :"
        '
        'DateTimeJatuhTempoPO
        '
        Me.DateTimeJatuhTempoPO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimeJatuhTempoPO.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeJatuhTempoPO.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeJatuhTempoPO.Location = New System.Drawing.Point(559, 6)
        Me.DateTimeJatuhTempoPO.Name = "DateTimeJatuhTempoPO"
        Me.DateTimeJatuhTempoPO.Size = New System.Drawing.Size(121, 21)
        Me.DateTimeJatuhTempoPO.TabIndex = 9
        Me.DateTimeJatuhTempoPO.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'lblnopo
        '
        Me.lblnopo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblnopo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnopo.Location = New System.Drawing.Point(87, 5)
        Me.lblnopo.Name = "lblnopo"
        Me.lblnopo.Size = New System.Drawing.Size(168, 22)
        Me.lblnopo.TabIndex = 3
        Me.lblnopo.Text = "LBLNoPO"
        Me.lblnopo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblnohppo
        '
        Me.lblnohppo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnohppo.Location = New System.Drawing.Point(385, 68)
        Me.lblnohppo.Name = "lblnohppo"
        Me.lblnohppo.Size = New System.Drawing.Size(179, 22)
        Me.lblnohppo.TabIndex = 8
        Me.lblnohppo.Text = "LBLNoHP"
        Me.lblnohppo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(321, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(62, 16)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Supplier :"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(22, 39)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(59, 16)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "Tanggal :"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(27, 8)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(54, 16)
        Me.Label45.TabIndex = 52
        Me.Label45.Text = "No PO :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(28, 67)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 16)
        Me.Label20.TabIndex = 196
        Me.Label20.Text = "Status :"
        '
        'cmbstatuspo
        '
        Me.cmbstatuspo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbstatuspo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbstatuspo.FormattingEnabled = True
        Me.cmbstatuspo.IntegralHeight = False
        Me.cmbstatuspo.Location = New System.Drawing.Point(88, 64)
        Me.cmbstatuspo.Name = "cmbstatuspo"
        Me.cmbstatuspo.Size = New System.Drawing.Size(143, 24)
        Me.cmbstatuspo.TabIndex = 5
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(322, 36)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(61, 22)
        Me.Label44.TabIndex = 185
        Me.Label44.Text = "Alamat :"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateTimeKirimPO
        '
        Me.DateTimeKirimPO.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeKirimPO.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeKirimPO.Location = New System.Drawing.Point(87, 35)
        Me.DateTimeKirimPO.Name = "DateTimeKirimPO"
        Me.DateTimeKirimPO.Size = New System.Drawing.Size(121, 21)
        Me.DateTimeKirimPO.TabIndex = 4
        Me.DateTimeKirimPO.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'lblalamatpo
        '
        Me.lblalamatpo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblalamatpo.Location = New System.Drawing.Point(386, 36)
        Me.lblalamatpo.Name = "lblalamatpo"
        Me.lblalamatpo.Size = New System.Drawing.Size(271, 22)
        Me.lblalamatpo.TabIndex = 7
        Me.lblalamatpo.Text = "LBLAlamat"
        Me.lblalamatpo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(325, 68)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(58, 22)
        Me.Label36.TabIndex = 190
        Me.Label36.Text = "No HP :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabelitempo
        '
        Me.tabelitempo.AllowUserToAddRows = False
        Me.tabelitempo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabelitempo.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.tabelitempo.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.tabelitempo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabelitempo.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.tabelitempo.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelitempo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.tabelitempo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle24.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelitempo.DefaultCellStyle = DataGridViewCellStyle24
        Me.tabelitempo.Location = New System.Drawing.Point(13, 161)
        Me.tabelitempo.Name = "tabelitempo"
        Me.tabelitempo.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tabelitempo.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.tabelitempo.RowHeadersWidth = 50
        Me.tabelitempo.RowTemplate.Height = 35
        Me.tabelitempo.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelitempo.Size = New System.Drawing.Size(734, 35)
        Me.tabelitempo.TabIndex = 8
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(694, 108)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(47, 22)
        Me.Label41.TabIndex = 127
        Me.Label41.Text = "Item"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblitempo
        '
        Me.lblitempo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblitempo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblitempo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblitempo.Location = New System.Drawing.Point(694, 127)
        Me.lblitempo.Name = "lblitempo"
        Me.lblitempo.Size = New System.Drawing.Size(49, 22)
        Me.lblitempo.TabIndex = 17
        Me.lblitempo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPageReceivedOrder
        '
        Me.TabPageReceivedOrder.Controls.Add(Me.SplitContainer2)
        Me.TabPageReceivedOrder.Location = New System.Drawing.Point(4, 34)
        Me.TabPageReceivedOrder.Name = "TabPageReceivedOrder"
        Me.TabPageReceivedOrder.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReceivedOrder.Size = New System.Drawing.Size(994, 320)
        Me.TabPageReceivedOrder.TabIndex = 1
        Me.TabPageReceivedOrder.Text = "Penerimaan Barang"
        Me.TabPageReceivedOrder.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(7, 10)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.lvlistpopenerimaan)
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtcarisupplier)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label10)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.AutoScroll = True
        Me.SplitContainer2.Panel2.Controls.Add(Me.lbluangmuka)
        Me.SplitContainer2.Panel2.Controls.Add(Me.cbuangmuka)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label15)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtdpreceived)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblsubtotal)
        Me.SplitContainer2.Panel2.Controls.Add(Me.cbterima)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblpersen)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label11)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lbldiskon)
        Me.SplitContainer2.Panel2.Controls.Add(Me.rbpersenreceived)
        Me.SplitContainer2.Panel2.Controls.Add(Me.rbrupiahreceived)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label8)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtdiskonreceived)
        Me.SplitContainer2.Panel2.Controls.Add(Me.cmdcancelreceived)
        Me.SplitContainer2.Panel2.Controls.Add(Me.cmdsavereceived)
        Me.SplitContainer2.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.tabelpenerimaan)
        Me.SplitContainer2.Size = New System.Drawing.Size(980, 300)
        Me.SplitContainer2.SplitterDistance = 214
        Me.SplitContainer2.TabIndex = 181
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackgroundImage = My.Resources.Resources.shopping_cart
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel2.Location = New System.Drawing.Point(2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(206, 133)
        Me.Panel2.TabIndex = 125
        '
        'lvlistpopenerimaan
        '
        Me.lvlistpopenerimaan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvlistpopenerimaan.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvlistpopenerimaan.FullRowSelect = True
        Me.lvlistpopenerimaan.HideSelection = False
        Me.lvlistpopenerimaan.Location = New System.Drawing.Point(3, 199)
        Me.lvlistpopenerimaan.Name = "lvlistpopenerimaan"
        Me.lvlistpopenerimaan.Size = New System.Drawing.Size(204, 94)
        Me.lvlistpopenerimaan.TabIndex = 10
        Me.lvlistpopenerimaan.UseCompatibleStateImageBehavior = False
        Me.lvlistpopenerimaan.View = System.Windows.Forms.View.Details
        '
        'txtcarisupplier
        '
        Me.txtcarisupplier.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtcarisupplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcarisupplier.Location = New System.Drawing.Point(3, 161)
        Me.txtcarisupplier.Multiline = True
        Me.txtcarisupplier.Name = "txtcarisupplier"
        Me.txtcarisupplier.Size = New System.Drawing.Size(204, 23)
        Me.txtcarisupplier.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 142)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 16)
        Me.Label10.TabIndex = 124
        Me.Label10.Text = "Cari Supplier"
        '
        'lbluangmuka
        '
        Me.lbluangmuka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbluangmuka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbluangmuka.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbluangmuka.Location = New System.Drawing.Point(308, 250)
        Me.lbluangmuka.Name = "lbluangmuka"
        Me.lbluangmuka.Size = New System.Drawing.Size(85, 22)
        Me.lbluangmuka.TabIndex = 202
        Me.lbluangmuka.Text = "LBLUangMuka"
        Me.lbluangmuka.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbluangmuka.Visible = False
        '
        'cbuangmuka
        '
        Me.cbuangmuka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbuangmuka.AutoSize = True
        Me.cbuangmuka.Location = New System.Drawing.Point(620, 258)
        Me.cbuangmuka.Name = "cbuangmuka"
        Me.cbuangmuka.Size = New System.Drawing.Size(30, 20)
        Me.cbuangmuka.TabIndex = 201
        Me.cbuangmuka.Text = ":"
        Me.cbuangmuka.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbuangmuka.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(277, 232)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(111, 14)
        Me.Label15.TabIndex = 200
        Me.Label15.Text = "* Centang jika SUDAH"
        '
        'txtdpreceived
        '
        Me.txtdpreceived.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtdpreceived.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdpreceived.Location = New System.Drawing.Point(654, 256)
        Me.txtdpreceived.Multiline = True
        Me.txtdpreceived.Name = "txtdpreceived"
        Me.txtdpreceived.Size = New System.Drawing.Size(94, 22)
        Me.txtdpreceived.TabIndex = 182
        Me.txtdpreceived.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblsubtotal
        '
        Me.lblsubtotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblsubtotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblsubtotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsubtotal.Location = New System.Drawing.Point(308, 272)
        Me.lblsubtotal.Name = "lblsubtotal"
        Me.lblsubtotal.Size = New System.Drawing.Size(85, 22)
        Me.lblsubtotal.TabIndex = 191
        Me.lblsubtotal.Text = "LBLSubTotal"
        Me.lblsubtotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblsubtotal.Visible = False
        '
        'cbterima
        '
        Me.cbterima.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbterima.AutoSize = True
        Me.cbterima.Location = New System.Drawing.Point(257, 232)
        Me.cbterima.Name = "cbterima"
        Me.cbterima.Size = New System.Drawing.Size(15, 14)
        Me.cbterima.TabIndex = 199
        Me.cbterima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbterima.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(531, 256)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 22)
        Me.Label3.TabIndex = 183
        Me.Label3.Text = "Uang Muka"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblpersen
        '
        Me.lblpersen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblpersen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblpersen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpersen.Location = New System.Drawing.Point(242, 272)
        Me.lblpersen.Name = "lblpersen"
        Me.lblpersen.Size = New System.Drawing.Size(60, 22)
        Me.lblpersen.TabIndex = 190
        Me.lblpersen.Text = "LBLPersen"
        Me.lblpersen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblpersen.Visible = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 230)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(237, 16)
        Me.Label11.TabIndex = 198
        Me.Label11.Text = "Apakah barang sudah diterima semua ?"
        '
        'lbldiskon
        '
        Me.lbldiskon.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbldiskon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbldiskon.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldiskon.Location = New System.Drawing.Point(242, 250)
        Me.lbldiskon.Name = "lbldiskon"
        Me.lbldiskon.Size = New System.Drawing.Size(60, 22)
        Me.lbldiskon.TabIndex = 189
        Me.lbldiskon.Text = "LBLDiskon"
        Me.lbldiskon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbldiskon.Visible = False
        '
        'rbpersenreceived
        '
        Me.rbpersenreceived.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbpersenreceived.AutoSize = True
        Me.rbpersenreceived.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbpersenreceived.Location = New System.Drawing.Point(601, 230)
        Me.rbpersenreceived.Name = "rbpersenreceived"
        Me.rbpersenreceived.Size = New System.Drawing.Size(49, 20)
        Me.rbpersenreceived.TabIndex = 133
        Me.rbpersenreceived.TabStop = True
        Me.rbpersenreceived.Text = "%  :"
        Me.rbpersenreceived.UseVisualStyleBackColor = True
        '
        'rbrupiahreceived
        '
        Me.rbrupiahreceived.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbrupiahreceived.AutoSize = True
        Me.rbrupiahreceived.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbrupiahreceived.Location = New System.Drawing.Point(558, 230)
        Me.rbrupiahreceived.Name = "rbrupiahreceived"
        Me.rbrupiahreceived.Size = New System.Drawing.Size(41, 20)
        Me.rbrupiahreceived.TabIndex = 132
        Me.rbrupiahreceived.TabStop = True
        Me.rbrupiahreceived.Text = "Rp"
        Me.rbrupiahreceived.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(505, 228)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 22)
        Me.Label8.TabIndex = 131
        Me.Label8.Text = "Diskon"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtdiskonreceived
        '
        Me.txtdiskonreceived.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtdiskonreceived.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdiskonreceived.Location = New System.Drawing.Point(654, 227)
        Me.txtdiskonreceived.Multiline = True
        Me.txtdiskonreceived.Name = "txtdiskonreceived"
        Me.txtdiskonreceived.Size = New System.Drawing.Size(93, 22)
        Me.txtdiskonreceived.TabIndex = 14
        Me.txtdiskonreceived.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.lblbarangditerima)
        Me.GroupBox1.Controls.Add(Me.lblnoporeceived)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.DateTimeReceivedPO)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.lblitemreceived)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtnoinvoice)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Lblrupiahreceived)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(735, 123)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        '
        'lblbarangditerima
        '
        Me.lblbarangditerima.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblbarangditerima.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblbarangditerima.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbarangditerima.Location = New System.Drawing.Point(563, 87)
        Me.lblbarangditerima.Name = "lblbarangditerima"
        Me.lblbarangditerima.Size = New System.Drawing.Size(49, 22)
        Me.lblbarangditerima.TabIndex = 128
        Me.lblbarangditerima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblnoporeceived
        '
        Me.lblnoporeceived.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblnoporeceived.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnoporeceived.Location = New System.Drawing.Point(97, 51)
        Me.lblnoporeceived.Name = "lblnoporeceived"
        Me.lblnoporeceived.Size = New System.Drawing.Size(168, 22)
        Me.lblnoporeceived.TabIndex = 182
        Me.lblnoporeceived.Text = "LBLNoPO"
        Me.lblnoporeceived.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(436, 87)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(121, 22)
        Me.Label47.TabIndex = 129
        Me.Label47.Text = "Barang Diterima :"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateTimeReceivedPO
        '
        Me.DateTimeReceivedPO.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeReceivedPO.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeReceivedPO.Location = New System.Drawing.Point(97, 82)
        Me.DateTimeReceivedPO.Name = "DateTimeReceivedPO"
        Me.DateTimeReceivedPO.Size = New System.Drawing.Size(121, 21)
        Me.DateTimeReceivedPO.TabIndex = 2
        Me.DateTimeReceivedPO.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(37, 54)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(54, 16)
        Me.Label48.TabIndex = 183
        Me.Label48.Text = "No PO :"
        '
        'lblitemreceived
        '
        Me.lblitemreceived.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblitemreceived.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblitemreceived.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblitemreceived.Location = New System.Drawing.Point(671, 87)
        Me.lblitemreceived.Name = "lblitemreceived"
        Me.lblitemreceived.Size = New System.Drawing.Size(49, 22)
        Me.lblitemreceived.TabIndex = 126
        Me.lblitemreceived.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(618, 87)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 22)
        Me.Label17.TabIndex = 127
        Me.Label17.Text = "Item :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(17, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 16)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "No Invoice :"
        '
        'txtnoinvoice
        '
        Me.txtnoinvoice.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnoinvoice.Location = New System.Drawing.Point(97, 20)
        Me.txtnoinvoice.Multiline = True
        Me.txtnoinvoice.Name = "txtnoinvoice"
        Me.txtnoinvoice.Size = New System.Drawing.Size(167, 23)
        Me.txtnoinvoice.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(32, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Tanggal :"
        '
        'Lblrupiahreceived
        '
        Me.Lblrupiahreceived.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lblrupiahreceived.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lblrupiahreceived.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lblrupiahreceived.ForeColor = System.Drawing.Color.Crimson
        Me.Lblrupiahreceived.Location = New System.Drawing.Point(567, 20)
        Me.Lblrupiahreceived.Name = "Lblrupiahreceived"
        Me.Lblrupiahreceived.Size = New System.Drawing.Size(153, 31)
        Me.Lblrupiahreceived.TabIndex = 0
        Me.Lblrupiahreceived.Text = "500,000"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Crimson
        Me.Label9.Location = New System.Drawing.Point(330, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(251, 29)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "TOTAL BAYAR :  Rp. "
        '
        'tabelpenerimaan
        '
        Me.tabelpenerimaan.AllowUserToAddRows = False
        Me.tabelpenerimaan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabelpenerimaan.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.tabelpenerimaan.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.tabelpenerimaan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabelpenerimaan.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.tabelpenerimaan.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelpenerimaan.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.tabelpenerimaan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    End Sub

End Class
