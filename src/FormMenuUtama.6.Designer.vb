Partial Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(463, 287)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(47, 22)
        Me.Label30.TabIndex = 127
        Me.Label30.Text = "Item :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label155)
        Me.GroupBox2.Controls.Add(Me.DateTimePenjualan)
        Me.GroupBox2.Controls.Add(Me.cmbcustomerpenjualan)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.txtnoorder)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.lblrupiahpenjualan)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(754, 109)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(14, 80)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(71, 16)
        Me.Label155.TabIndex = 200
        Me.Label155.Text = "Customer :"
        '
        'DateTimePenjualan
        '
        Me.DateTimePenjualan.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePenjualan.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePenjualan.Location = New System.Drawing.Point(91, 50)
        Me.DateTimePenjualan.Name = "DateTimePenjualan"
        Me.DateTimePenjualan.Size = New System.Drawing.Size(121, 21)
        Me.DateTimePenjualan.TabIndex = 3
        Me.DateTimePenjualan.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'cmbcustomerpenjualan
        '
        Me.cmbcustomerpenjualan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbcustomerpenjualan.FormattingEnabled = True
        Me.cmbcustomerpenjualan.Location = New System.Drawing.Point(91, 77)
        Me.cmbcustomerpenjualan.Name = "cmbcustomerpenjualan"
        Me.cmbcustomerpenjualan.Size = New System.Drawing.Size(167, 24)
        Me.cmbcustomerpenjualan.TabIndex = 10
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(18, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(67, 16)
        Me.Label34.TabIndex = 52
        Me.Label34.Text = "No Order :"
        '
        'txtnoorder
        '
        Me.txtnoorder.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnoorder.Location = New System.Drawing.Point(91, 20)
        Me.txtnoorder.Multiline = True
        Me.txtnoorder.Name = "txtnoorder"
        Me.txtnoorder.Size = New System.Drawing.Size(167, 23)
        Me.txtnoorder.TabIndex = 2
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(26, 52)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(59, 16)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Tanggal :"
        '
        'lblrupiahpenjualan
        '
        Me.lblrupiahpenjualan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblrupiahpenjualan.BackColor = System.Drawing.Color.White
        Me.lblrupiahpenjualan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblrupiahpenjualan.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrupiahpenjualan.ForeColor = System.Drawing.Color.Crimson
        Me.lblrupiahpenjualan.Location = New System.Drawing.Point(274, 20)
        Me.lblrupiahpenjualan.Name = "lblrupiahpenjualan"
        Me.lblrupiahpenjualan.Size = New System.Drawing.Size(464, 81)
        Me.lblrupiahpenjualan.TabIndex = 0
        Me.lblrupiahpenjualan.Text = "500,000"
        Me.lblrupiahpenjualan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabelpenjualan
        '
        Me.tabelpenjualan.AllowUserToAddRows = False
        DataGridViewCellStyle78.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle78.ForeColor = System.Drawing.Color.Black
        Me.tabelpenjualan.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle78
        Me.tabelpenjualan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabelpenjualan.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.tabelpenjualan.BackgroundColor = System.Drawing.Color.White
        Me.tabelpenjualan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabelpenjualan.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.tabelpenjualan.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle79.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle79.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle79.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle79.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle79.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle79.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelpenjualan.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle79
        Me.tabelpenjualan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle80.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle80.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle80.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle80.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle80.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle80.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle80.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelpenjualan.DefaultCellStyle = DataGridViewCellStyle80
        Me.tabelpenjualan.Location = New System.Drawing.Point(13, 127)
        Me.tabelpenjualan.Name = "tabelpenjualan"
        Me.tabelpenjualan.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle81.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle81.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle81.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle81.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle81.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tabelpenjualan.RowHeadersDefaultCellStyle = DataGridViewCellStyle81
        Me.tabelpenjualan.RowHeadersWidth = 50
        DataGridViewCellStyle82.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle82.ForeColor = System.Drawing.Color.Black
        Me.tabelpenjualan.RowsDefaultCellStyle = DataGridViewCellStyle82
        Me.tabelpenjualan.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.tabelpenjualan.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.tabelpenjualan.RowTemplate.Height = 35
        Me.tabelpenjualan.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelpenjualan.Size = New System.Drawing.Size(754, 152)
        Me.tabelpenjualan.TabIndex = 12
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(17, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(348, 32)
        Me.Label19.TabIndex = 182
        Me.Label19.Text = "TRANSAKSI PENJUALAN"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListView5
        '
        Me.ListView5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView5.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListView5.HideSelection = False
        Me.ListView5.Location = New System.Drawing.Point(14, 57)
        Me.ListView5.Name = "ListView5"
        Me.ListView5.Size = New System.Drawing.Size(1005, 3)
        Me.ListView5.TabIndex = 183
        Me.ListView5.UseCompatibleStateImageBehavior = False
        '
        'ListView6
        '
        Me.ListView6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView6.BackColor = System.Drawing.Color.Black
        Me.ListView6.HideSelection = False
        Me.ListView6.Location = New System.Drawing.Point(14, 15)
        Me.ListView6.Name = "ListView6"
        Me.ListView6.Size = New System.Drawing.Size(1005, 1)
        Me.ListView6.TabIndex = 181
        Me.ListView6.UseCompatibleStateImageBehavior = False
        '
        'PanelKonsinyasi
        '
        Me.PanelKonsinyasi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelKonsinyasi.Controls.Add(Me.cmdclosekonsinyasi)
        Me.PanelKonsinyasi.Controls.Add(Me.TabKonsinyasi)
        Me.PanelKonsinyasi.Controls.Add(Me.Label151)
        Me.PanelKonsinyasi.Controls.Add(Me.ListView29)
        Me.PanelKonsinyasi.Controls.Add(Me.ListView30)
        Me.PanelKonsinyasi.Location = New System.Drawing.Point(0, 77)
        Me.PanelKonsinyasi.Name = "PanelKonsinyasi"
        Me.PanelKonsinyasi.Size = New System.Drawing.Size(1034, 441)
        Me.PanelKonsinyasi.TabIndex = 16
        '
        'TabKonsinyasi
        '
        Me.TabKonsinyasi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabKonsinyasi.Controls.Add(Me.TabPageKonsinyasiMasuk)
        Me.TabKonsinyasi.Controls.Add(Me.TabPageReturKonsinyasi)
        Me.TabKonsinyasi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabKonsinyasi.ItemSize = New System.Drawing.Size(90, 30)
        Me.TabKonsinyasi.Location = New System.Drawing.Point(17, 68)
        Me.TabKonsinyasi.Name = "TabKonsinyasi"
        Me.TabKonsinyasi.SelectedIndex = 0
        Me.TabKonsinyasi.Size = New System.Drawing.Size(1002, 358)
        Me.TabKonsinyasi.TabIndex = 184
        '
        'TabPageKonsinyasiMasuk
        '
        Me.TabPageKonsinyasiMasuk.Controls.Add(Me.SplitContainer7)
        Me.TabPageKonsinyasiMasuk.Location = New System.Drawing.Point(4, 34)
        Me.TabPageKonsinyasiMasuk.Name = "TabPageKonsinyasiMasuk"
        Me.TabPageKonsinyasiMasuk.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageKonsinyasiMasuk.Size = New System.Drawing.Size(994, 320)
        Me.TabPageKonsinyasiMasuk.TabIndex = 0
        Me.TabPageKonsinyasiMasuk.Text = "Konsinyasi Masuk"
        Me.TabPageKonsinyasiMasuk.UseVisualStyleBackColor = True
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer7.IsSplitterFixed = True
        Me.SplitContainer7.Location = New System.Drawing.Point(7, 10)
        Me.SplitContainer7.Name = "SplitContainer7"
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.AutoScroll = True
        Me.SplitContainer7.Panel1.Controls.Add(Me.Label90)
        Me.SplitContainer7.Panel1.Controls.Add(Me.lvitemkonsinyasi)
        Me.SplitContainer7.Panel1.Controls.Add(Me.cmbsupplierkonsinyasi)
        Me.SplitContainer7.Panel1.Controls.Add(Me.txtcarikonsinyasi)
        Me.SplitContainer7.Panel1.Controls.Add(Me.Panel7)
        Me.SplitContainer7.Panel1.Controls.Add(Me.Label93)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.AutoScroll = True
        Me.SplitContainer7.Panel2.Controls.Add(Me.lblidtransaksikonsinyasi)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lbljeniskonsinyasi)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label102)
        Me.SplitContainer7.Panel2.Controls.Add(Me.cmbsatuankonsinyasi)
        Me.SplitContainer7.Panel2.Controls.Add(Me.txtjumlahkonsinyasi)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label105)
        Me.SplitContainer7.Panel2.Controls.Add(Me.txthargakonsinyasi)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label106)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lblbarangkonsinyasi)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lblkodekonsinyasi)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label109)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label110)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Panel9)
        Me.SplitContainer7.Panel2.Controls.Add(Me.cmdinsertkonsinyasi)
        Me.SplitContainer7.Panel2.Controls.Add(Me.cmdcancelkonsinyasi)
        Me.SplitContainer7.Panel2.Controls.Add(Me.cmdsavekonsinyasi)
        Me.SplitContainer7.Panel2.Controls.Add(Me.tabelitemkonsinyasi)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label122)
        Me.SplitContainer7.Panel2.Controls.Add(Me.lblitemkonsinyasi)
        Me.SplitContainer7.Size = New System.Drawing.Size(980, 300)
        Me.SplitContainer7.SplitterDistance = 214
        Me.SplitContainer7.TabIndex = 182
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(9, 145)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(62, 16)
        Me.Label90.TabIndex = 198
        Me.Label90.Text = "Supplier :"
        '
        'lvitemkonsinyasi
        '
        Me.lvitemkonsinyasi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvitemkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvitemkonsinyasi.FullRowSelect = True
        Me.lvitemkonsinyasi.HideSelection = False
        Me.lvitemkonsinyasi.Location = New System.Drawing.Point(3, 202)
        Me.lvitemkonsinyasi.Name = "lvitemkonsinyasi"
        Me.lvitemkonsinyasi.Size = New System.Drawing.Size(204, 91)
        Me.lvitemkonsinyasi.TabIndex = 2
        Me.lvitemkonsinyasi.UseCompatibleStateImageBehavior = False
        Me.lvitemkonsinyasi.View = System.Windows.Forms.View.Details
        '
        'cmbsupplierkonsinyasi
        '
        Me.cmbsupplierkonsinyasi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbsupplierkonsinyasi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbsupplierkonsinyasi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsupplierkonsinyasi.FormattingEnabled = True
        Me.cmbsupplierkonsinyasi.Location = New System.Drawing.Point(77, 142)
        Me.cmbsupplierkonsinyasi.Name = "cmbsupplierkonsinyasi"
        Me.cmbsupplierkonsinyasi.Size = New System.Drawing.Size(130, 24)
        Me.cmbsupplierkonsinyasi.TabIndex = 197
        '
        'txtcarikonsinyasi
        '
        Me.txtcarikonsinyasi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtcarikonsinyasi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcarikonsinyasi.Location = New System.Drawing.Point(77, 172)
        Me.txtcarikonsinyasi.Multiline = True
        Me.txtcarikonsinyasi.Name = "txtcarikonsinyasi"
        Me.txtcarikonsinyasi.Size = New System.Drawing.Size(130, 23)
        Me.txtcarikonsinyasi.TabIndex = 1
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackgroundImage = My.Resources.Resources.procurement
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel7.Location = New System.Drawing.Point(1, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(206, 133)
        Me.Panel7.TabIndex = 50
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(4, 175)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(67, 16)
        Me.Label93.TabIndex = 124
        Me.Label93.Text = "Cari Item :"
        '
        'lblidtransaksikonsinyasi
        '
        Me.lblidtransaksikonsinyasi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblidtransaksikonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblidtransaksikonsinyasi.Location = New System.Drawing.Point(360, 238)
        Me.lblidtransaksikonsinyasi.Name = "lblidtransaksikonsinyasi"
        Me.lblidtransaksikonsinyasi.Size = New System.Drawing.Size(81, 22)
        Me.lblidtransaksikonsinyasi.TabIndex = 208
        Me.lblidtransaksikonsinyasi.Text = "LBLIdTransaksi"
        Me.lblidtransaksikonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblidtransaksikonsinyasi.Visible = False
        '
        'lbljeniskonsinyasi
        '
        Me.lbljeniskonsinyasi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbljeniskonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljeniskonsinyasi.Location = New System.Drawing.Point(260, 238)
        Me.lbljeniskonsinyasi.Name = "lbljeniskonsinyasi"
        Me.lbljeniskonsinyasi.Size = New System.Drawing.Size(81, 22)
        Me.lbljeniskonsinyasi.TabIndex = 207
        Me.lbljeniskonsinyasi.Text = "LBLJenisKonsinyasi"
        Me.lbljeniskonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbljeniskonsinyasi.Visible = False
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(430, 112)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(46, 15)
        Me.Label102.TabIndex = 204
        Me.Label102.Text = "Satuan"
        '
        'cmbsatuankonsinyasi
        '
        Me.cmbsatuankonsinyasi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbsatuankonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsatuankonsinyasi.FormattingEnabled = True
        Me.cmbsatuankonsinyasi.Location = New System.Drawing.Point(429, 128)
        Me.cmbsatuankonsinyasi.Name = "cmbsatuankonsinyasi"
        Me.cmbsatuankonsinyasi.Size = New System.Drawing.Size(64, 23)
        Me.cmbsatuankonsinyasi.TabIndex = 15
        '
        'txtjumlahkonsinyasi
        '
        Me.txtjumlahkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtjumlahkonsinyasi.Location = New System.Drawing.Point(370, 128)
        Me.txtjumlahkonsinyasi.Multiline = True
        Me.txtjumlahkonsinyasi.Name = "txtjumlahkonsinyasi"
        Me.txtjumlahkonsinyasi.Size = New System.Drawing.Size(53, 23)
        Me.txtjumlahkonsinyasi.TabIndex = 14
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(371, 112)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(48, 15)
        Me.Label105.TabIndex = 203
        Me.Label105.Text = "Jumlah"
        '
        'txthargakonsinyasi
        '
        Me.txthargakonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthargakonsinyasi.Location = New System.Drawing.Point(276, 128)
        Me.txthargakonsinyasi.Multiline = True
        Me.txthargakonsinyasi.Name = "txthargakonsinyasi"
        Me.txthargakonsinyasi.Size = New System.Drawing.Size(88, 23)
        Me.txthargakonsinyasi.TabIndex = 13
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(276, 112)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(41, 15)
        Me.Label106.TabIndex = 201
        Me.Label106.Text = "Harga"
        '
        'lblbarangkonsinyasi
        '
        Me.lblbarangkonsinyasi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblbarangkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbarangkonsinyasi.Location = New System.Drawing.Point(116, 129)
        Me.lblbarangkonsinyasi.Name = "lblbarangkonsinyasi"
        Me.lblbarangkonsinyasi.Size = New System.Drawing.Size(153, 22)
        Me.lblbarangkonsinyasi.TabIndex = 12
        Me.lblbarangkonsinyasi.Text = "LBLBarang"
        Me.lblbarangkonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkodekonsinyasi
        '
        Me.lblkodekonsinyasi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblkodekonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkodekonsinyasi.Location = New System.Drawing.Point(20, 129)
        Me.lblkodekonsinyasi.Name = "lblkodekonsinyasi"
        Me.lblkodekonsinyasi.Size = New System.Drawing.Size(90, 22)
        Me.lblkodekonsinyasi.TabIndex = 11
        Me.lblkodekonsinyasi.Text = "LBLKode"
        Me.lblkodekonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(116, 112)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(41, 15)
        Me.Label109.TabIndex = 200
        Me.Label109.Text = "Nama"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(20, 112)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(36, 15)
        Me.Label110.TabIndex = 198
        Me.Label110.Text = "Kode"
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.lblrupiahkonsinyasi)
        Me.Panel9.Controls.Add(Me.txtsupplierkonsinyasi)
        Me.Panel9.Controls.Add(Me.lblnokm)
        Me.Panel9.Controls.Add(Me.Label115)
        Me.Panel9.Controls.Add(Me.Label116)
        Me.Panel9.Controls.Add(Me.Label117)
        Me.Panel9.Controls.Add(Me.DateTimeKonsinyasiMasuk)
        Me.Panel9.Location = New System.Drawing.Point(13, 9)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(734, 100)
        Me.Panel9.TabIndex = 193
        '
        'lblrupiahkonsinyasi
        '
        Me.lblrupiahkonsinyasi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblrupiahkonsinyasi.BackColor = System.Drawing.Color.White
        Me.lblrupiahkonsinyasi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblrupiahkonsinyasi.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrupiahkonsinyasi.ForeColor = System.Drawing.Color.Crimson
        Me.lblrupiahkonsinyasi.Location = New System.Drawing.Point(347, 31)
        Me.lblrupiahkonsinyasi.Name = "lblrupiahkonsinyasi"
        Me.lblrupiahkonsinyasi.Size = New System.Drawing.Size(375, 58)
        Me.lblrupiahkonsinyasi.TabIndex = 192
        Me.lblrupiahkonsinyasi.Text = "500,000"
        Me.lblrupiahkonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtsupplierkonsinyasi
        '
        Me.txtsupplierkonsinyasi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsupplierkonsinyasi.Location = New System.Drawing.Point(87, 66)
        Me.txtsupplierkonsinyasi.Multiline = True
        Me.txtsupplierkonsinyasi.Name = "txtsupplierkonsinyasi"
        Me.txtsupplierkonsinyasi.Size = New System.Drawing.Size(165, 23)
        Me.txtsupplierkonsinyasi.TabIndex = 6
        '
        'lblnokm
        '
        Me.lblnokm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblnokm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnokm.Location = New System.Drawing.Point(87, 5)
        Me.lblnokm.Name = "lblnokm"
        Me.lblnokm.Size = New System.Drawing.Size(168, 22)
        Me.lblnokm.TabIndex = 3
        Me.lblnokm.Text = "LBLNoKM"
        Me.lblnokm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(14, 69)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(62, 16)
        Me.Label115.TabIndex = 0
        Me.Label115.Text = "Supplier :"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(22, 39)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(59, 16)
        Me.Label116.TabIndex = 0
        Me.Label116.Text = "Tanggal :"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(26, 7)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(55, 16)
        Me.Label117.TabIndex = 52
        Me.Label117.Text = "No KM :"
        '
        'DateTimeKonsinyasiMasuk
        '
        Me.DateTimeKonsinyasiMasuk.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeKonsinyasiMasuk.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeKonsinyasiMasuk.Location = New System.Drawing.Point(87, 35)
        Me.DateTimeKonsinyasiMasuk.Name = "DateTimeKonsinyasiMasuk"
        Me.DateTimeKonsinyasiMasuk.Size = New System.Drawing.Size(121, 21)
        Me.DateTimeKonsinyasiMasuk.TabIndex = 4
        Me.DateTimeKonsinyasiMasuk.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'tabelitemkonsinyasi
        '
        Me.tabelitemkonsinyasi.AllowUserToAddRows = False
        Me.tabelitemkonsinyasi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabelitemkonsinyasi.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.tabelitemkonsinyasi.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.tabelitemkonsinyasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabelitemkonsinyasi.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.tabelitemkonsinyasi.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle83.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle83.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle83.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle83.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle83.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle83.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle83.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelitemkonsinyasi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle83
        Me.tabelitemkonsinyasi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle84.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle84.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle84.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle84.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle84.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle84.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle84.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelitemkonsinyasi.DefaultCellStyle = DataGridViewCellStyle84
        Me.tabelitemkonsinyasi.Location = New System.Drawing.Point(13, 161)
        Me.tabelitemkonsinyasi.Name = "tabelitemkonsinyasi"
        Me.tabelitemkonsinyasi.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle85.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle85.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle85.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle85.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle85.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle85.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tabelitemkonsinyasi.RowHeadersDefaultCellStyle = DataGridViewCellStyle85
        Me.tabelitemkonsinyasi.RowHeadersWidth = 50
        Me.tabelitemkonsinyasi.RowTemplate.Height = 35
        Me.tabelitemkonsinyasi.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelitemkonsinyasi.Size = New System.Drawing.Size(734, 69)
        Me.tabelitemkonsinyasi.TabIndex = 8
        '
        'Label122
        '
        Me.Label122.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label122.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(694, 108)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(47, 22)
        Me.Label122.TabIndex = 127
        Me.Label122.Text = "Item"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblitemkonsinyasi
        '
        Me.lblitemkonsinyasi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblitemkonsinyasi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblitemkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblitemkonsinyasi.Location = New System.Drawing.Point(694, 127)
        Me.lblitemkonsinyasi.Name = "lblitemkonsinyasi"
        Me.lblitemkonsinyasi.Size = New System.Drawing.Size(49, 22)
        Me.lblitemkonsinyasi.TabIndex = 17
        Me.lblitemkonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPageReturKonsinyasi
        '
        Me.TabPageReturKonsinyasi.Controls.Add(Me.SplitContainer8)
        Me.TabPageReturKonsinyasi.Location = New System.Drawing.Point(4, 34)
        Me.TabPageReturKonsinyasi.Name = "TabPageReturKonsinyasi"
        Me.TabPageReturKonsinyasi.Size = New System.Drawing.Size(994, 320)
        Me.TabPageReturKonsinyasi.TabIndex = 1
        Me.TabPageReturKonsinyasi.Text = "Retur Konsinyasi"
        Me.TabPageReturKonsinyasi.UseVisualStyleBackColor = True
        '
        'SplitContainer8
        '
        Me.SplitContainer8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer8.IsSplitterFixed = True
        Me.SplitContainer8.Location = New System.Drawing.Point(7, 10)
        Me.SplitContainer8.Name = "SplitContainer8"
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.AutoScroll = True
        Me.SplitContainer8.Panel1.Controls.Add(Me.Label161)
        Me.SplitContainer8.Panel1.Controls.Add(Me.lvitemreturkonsinyasi)
        Me.SplitContainer8.Panel1.Controls.Add(Me.cmbsupplierreturkonsinyasi)
        Me.SplitContainer8.Panel1.Controls.Add(Me.txtcarireturkonsinyasi)
        Me.SplitContainer8.Panel1.Controls.Add(Me.Panel6)
        Me.SplitContainer8.Panel1.Controls.Add(Me.Label162)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.AutoScroll = True
        Me.SplitContainer8.Panel2.Controls.Add(Me.lblidtransaksireturkonsinyasi)
        Me.SplitContainer8.Panel2.Controls.Add(Me.lbljenisreturkonsinyasi)
        Me.SplitContainer8.Panel2.Controls.Add(Me.Label165)
        Me.SplitContainer8.Panel2.Controls.Add(Me.cmbsatuanreturkonsinyasi)
        Me.SplitContainer8.Panel2.Controls.Add(Me.txtjumlahreturkonsinyasi)
        Me.SplitContainer8.Panel2.Controls.Add(Me.Label166)
        Me.SplitContainer8.Panel2.Controls.Add(Me.txthargareturkonsinyasi)
        Me.SplitContainer8.Panel2.Controls.Add(Me.Label167)
        Me.SplitContainer8.Panel2.Controls.Add(Me.lblbarangreturkonsinyasi)
        Me.SplitContainer8.Panel2.Controls.Add(Me.lblkodereturkonsinyasi)
        Me.SplitContainer8.Panel2.Controls.Add(Me.Label170)
        Me.SplitContainer8.Panel2.Controls.Add(Me.Label171)
        Me.SplitContainer8.Panel2.Controls.Add(Me.Panel8)
        Me.SplitContainer8.Panel2.Controls.Add(Me.cmdinsertreturkonsinyasi)
        Me.SplitContainer8.Panel2.Controls.Add(Me.cmdcancelreturkonsinyasi)
        Me.SplitContainer8.Panel2.Controls.Add(Me.cmdsavereturkonsinyasi)
        Me.SplitContainer8.Panel2.Controls.Add(Me.tabelitemreturkonsinyasi)
        Me.SplitContainer8.Panel2.Controls.Add(Me.Label177)
        Me.SplitContainer8.Panel2.Controls.Add(Me.lblitemreturkonsinyasi)
        Me.SplitContainer8.Size = New System.Drawing.Size(980, 300)
        Me.SplitContainer8.SplitterDistance = 214
        Me.SplitContainer8.TabIndex = 183
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(9, 145)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(62, 16)
        Me.Label161.TabIndex = 198
        Me.Label161.Text = "Supplier :"
        '
        'lvitemreturkonsinyasi
        '
        Me.lvitemreturkonsinyasi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvitemreturkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvitemreturkonsinyasi.FullRowSelect = True
        Me.lvitemreturkonsinyasi.HideSelection = False
        Me.lvitemreturkonsinyasi.Location = New System.Drawing.Point(3, 202)
        Me.lvitemreturkonsinyasi.Name = "lvitemreturkonsinyasi"
        Me.lvitemreturkonsinyasi.Size = New System.Drawing.Size(204, 91)
        Me.lvitemreturkonsinyasi.TabIndex = 2
        Me.lvitemreturkonsinyasi.UseCompatibleStateImageBehavior = False
        Me.lvitemreturkonsinyasi.View = System.Windows.Forms.View.Details
        '
        'cmbsupplierreturkonsinyasi
        '
        Me.cmbsupplierreturkonsinyasi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbsupplierreturkonsinyasi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbsupplierreturkonsinyasi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsupplierreturkonsinyasi.FormattingEnabled = True
        Me.cmbsupplierreturkonsinyasi.Location = New System.Drawing.Point(77, 142)
        Me.cmbsupplierreturkonsinyasi.Name = "cmbsupplierreturkonsinyasi"
        Me.cmbsupplierreturkonsinyasi.Size = New System.Drawing.Size(130, 24)
        Me.cmbsupplierreturkonsinyasi.TabIndex = 197
        '
        'txtcarireturkonsinyasi
        '
        Me.txtcarireturkonsinyasi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtcarireturkonsinyasi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcarireturkonsinyasi.Location = New System.Drawing.Point(77, 172)
        Me.txtcarireturkonsinyasi.Multiline = True
        Me.txtcarireturkonsinyasi.Name = "txtcarireturkonsinyasi"
        Me.txtcarireturkonsinyasi.Size = New System.Drawing.Size(130, 23)
        Me.txtcarireturkonsinyasi.TabIndex = 1
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackgroundImage = My.Resources.Resources.procurement
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel6.Location = New System.Drawing.Point(1, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(206, 133)
        Me.Panel6.TabIndex = 50
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(4, 175)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(67, 16)
        Me.Label162.TabIndex = 124
        Me.Label162.Text = "Cari Item :"
        '
        'lblidtransaksireturkonsinyasi
        '
        Me.lblidtransaksireturkonsinyasi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblidtransaksireturkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblidtransaksireturkonsinyasi.Location = New System.Drawing.Point(360, 238)
        Me.lblidtransaksireturkonsinyasi.Name = "lblidtransaksireturkonsinyasi"
        Me.lblidtransaksireturkonsinyasi.Size = New System.Drawing.Size(81, 22)
        Me.lblidtransaksireturkonsinyasi.TabIndex = 208
        Me.lblidtransaksireturkonsinyasi.Text = "LBLIdTransaksi"
        Me.lblidtransaksireturkonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblidtransaksireturkonsinyasi.Visible = False
        '
        'lbljenisreturkonsinyasi
        '
        Me.lbljenisreturkonsinyasi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbljenisreturkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljenisreturkonsinyasi.Location = New System.Drawing.Point(260, 238)
        Me.lbljenisreturkonsinyasi.Name = "lbljenisreturkonsinyasi"
        Me.lbljenisreturkonsinyasi.Size = New System.Drawing.Size(81, 22)
        Me.lbljenisreturkonsinyasi.TabIndex = 207
        Me.lbljenisreturkonsinyasi.Text = "LBLJenisReturKonsinyasi"
        Me.lbljenisreturkonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbljenisreturkonsinyasi.Visible = False
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(430, 112)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(46, 15)
        Me.Label165.TabIndex = 204
        Me.Label165.Text = "Satuan"
        '
        'cmbsatuanreturkonsinyasi
        '
        Me.cmbsatuanreturkonsinyasi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbsatuanreturkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsatuanreturkonsinyasi.FormattingEnabled = True
        Me.cmbsatuanreturkonsinyasi.Location = New System.Drawing.Point(429, 128)
        Me.cmbsatuanreturkonsinyasi.Name = "cmbsatuanreturkonsinyasi"
        Me.cmbsatuanreturkonsinyasi.Size = New System.Drawing.Size(64, 23)
        Me.cmbsatuanreturkonsinyasi.TabIndex = 15
        '
        'txtjumlahreturkonsinyasi
        '
        Me.txtjumlahreturkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtjumlahreturkonsinyasi.Location = New System.Drawing.Point(370, 128)
        Me.txtjumlahreturkonsinyasi.Multiline = True
        Me.txtjumlahreturkonsinyasi.Name = "txtjumlahreturkonsinyasi"
        Me.txtjumlahreturkonsinyasi.Size = New System.Drawing.Size(53, 23)
        Me.txtjumlahreturkonsinyasi.TabIndex = 14
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(371, 112)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(48, 15)
        Me.Label166.TabIndex = 203
        Me.Label166.Text = "Jumlah"
        '
        'txthargareturkonsinyasi
        '
        Me.txthargareturkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthargareturkonsinyasi.Location = New System.Drawing.Point(276, 128)
        Me.txthargareturkonsinyasi.Multiline = True
        Me.txthargareturkonsinyasi.Name = "txthargareturkonsinyasi"
        Me.txthargareturkonsinyasi.Size = New System.Drawing.Size(88, 23)
        Me.txthargareturkonsinyasi.TabIndex = 13
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(276, 112)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(41, 15)
        Me.Label167.TabIndex = 201
        Me.Label167.Text = "Harga"
        '
        'lblbarangreturkonsinyasi
        '
        Me.lblbarangreturkonsinyasi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblbarangreturkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbarangreturkonsinyasi.Location = New System.Drawing.Point(116, 129)
        Me.lblbarangreturkonsinyasi.Name = "lblbarangreturkonsinyasi"
        Me.lblbarangreturkonsinyasi.Size = New System.Drawing.Size(153, 22)
        Me.lblbarangreturkonsinyasi.TabIndex = 12
        Me.lblbarangreturkonsinyasi.Text = "LBLBarang"
        Me.lblbarangreturkonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblkodereturkonsinyasi
        '
        Me.lblkodereturkonsinyasi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblkodereturkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkodereturkonsinyasi.Location = New System.Drawing.Point(20, 129)
        Me.lblkodereturkonsinyasi.Name = "lblkodereturkonsinyasi"
        Me.lblkodereturkonsinyasi.Size = New System.Drawing.Size(90, 22)
        Me.lblkodereturkonsinyasi.TabIndex = 11
        Me.lblkodereturkonsinyasi.Text = "LBLKode"
        Me.lblkodereturkonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(116, 112)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(41, 15)
        Me.Label170.TabIndex = 200
        Me.Label170.Text = "Nama"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(20, 112)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(36, 15)
        Me.Label171.TabIndex = 198
        Me.Label171.Text = "Kode"
        '
        'Panel8
        '
        Me.Panel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.lblrupiahreturkonsinyasi)
        Me.Panel8.Controls.Add(Me.txtsupplierreturkonsinyasi)
        Me.Panel8.Controls.Add(Me.lblnork)
        Me.Panel8.Controls.Add(Me.Label174)
        Me.Panel8.Controls.Add(Me.Label175)
        Me.Panel8.Controls.Add(Me.Label176)
        Me.Panel8.Controls.Add(Me.DateTimeReturKonsinyasi)
        Me.Panel8.Location = New System.Drawing.Point(13, 9)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(734, 100)
        Me.Panel8.TabIndex = 193
        '
        'lblrupiahreturkonsinyasi
        '
        Me.lblrupiahreturkonsinyasi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblrupiahreturkonsinyasi.BackColor = System.Drawing.Color.White
        Me.lblrupiahreturkonsinyasi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblrupiahreturkonsinyasi.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrupiahreturkonsinyasi.ForeColor = System.Drawing.Color.Crimson
        Me.lblrupiahreturkonsinyasi.Location = New System.Drawing.Point(347, 31)
        Me.lblrupiahreturkonsinyasi.Name = "lblrupiahreturkonsinyasi"
        Me.lblrupiahreturkonsinyasi.Size = New System.Drawing.Size(375, 58)
        Me.lblrupiahreturkonsinyasi.TabIndex = 192
        Me.lblrupiahreturkonsinyasi.Text = "500,000"
        Me.lblrupiahreturkonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtsupplierreturkonsinyasi
        '
        Me.txtsupplierreturkonsinyasi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsupplierreturkonsinyasi.Location = New System.Drawing.Point(87, 66)
        Me.txtsupplierreturkonsinyasi.Multiline = True
        Me.txtsupplierreturkonsinyasi.Name = "txtsupplierreturkonsinyasi"
        Me.txtsupplierreturkonsinyasi.Size = New System.Drawing.Size(165, 23)
        Me.txtsupplierreturkonsinyasi.TabIndex = 6
        '
        'lblnork
        '
        Me.lblnork.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblnork.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnork.Location = New System.Drawing.Point(87, 5)
        Me.lblnork.Name = "lblnork"
        Me.lblnork.Size = New System.Drawing.Size(168, 22)
        Me.lblnork.TabIndex = 3
        Me.lblnork.Text = "LBLNoRK"
        Me.lblnork.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(14, 69)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(62, 16)
        Me.Label174.TabIndex = 0
        Me.Label174.Text = "Supplier :"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(22, 39)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(59, 16)
        Me.Label175.TabIndex = 0
        Me.Label175.Text = "Tanggal :"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(26, 7)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(53, 16)
        Me.Label176.TabIndex = 52
        Me.Label176.Text = "No RK :"
        '
        'DateTimeReturKonsinyasi
        '
        Me.DateTimeReturKonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeReturKonsinyasi.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeReturKonsinyasi.Location = New System.Drawing.Point(87, 35)
        Me.DateTimeReturKonsinyasi.Name = "DateTimeReturKonsinyasi"
        Me.DateTimeReturKonsinyasi.Size = New System.Drawing.Size(121, 21)
        Me.DateTimeReturKonsinyasi.TabIndex = 4
        Me.DateTimeReturKonsinyasi.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'tabelitemreturkonsinyasi
        '
        Me.tabelitemreturkonsinyasi.AllowUserToAddRows = False
        Me.tabelitemreturkonsinyasi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabelitemreturkonsinyasi.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.tabelitemreturkonsinyasi.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.tabelitemreturkonsinyasi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabelitemreturkonsinyasi.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.tabelitemreturkonsinyasi.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle86.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle86.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle86.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle86.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle86.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle86.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle86.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelitemreturkonsinyasi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle86
        Me.tabelitemreturkonsinyasi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle87.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle87.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle87.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle87.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle87.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle87.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle87.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelitemreturkonsinyasi.DefaultCellStyle = DataGridViewCellStyle87
        Me.tabelitemreturkonsinyasi.Location = New System.Drawing.Point(13, 161)
        Me.tabelitemreturkonsinyasi.Name = "tabelitemreturkonsinyasi"
        Me.tabelitemreturkonsinyasi.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle88.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle88.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle88.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle88.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle88.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle88.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tabelitemreturkonsinyasi.RowHeadersDefaultCellStyle = DataGridViewCellStyle88
        Me.tabelitemreturkonsinyasi.RowHeadersWidth = 50
        Me.tabelitemreturkonsinyasi.RowTemplate.Height = 35
        Me.tabelitemreturkonsinyasi.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelitemreturkonsinyasi.Size = New System.Drawing.Size(734, 69)
        Me.tabelitemreturkonsinyasi.TabIndex = 8
        '
        'Label177
        '
        Me.Label177.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label177.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(694, 108)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(47, 22)
        Me.Label177.TabIndex = 127
        Me.Label177.Text = "Item"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblitemreturkonsinyasi
        '
        Me.lblitemreturkonsinyasi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblitemreturkonsinyasi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblitemreturkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblitemreturkonsinyasi.Location = New System.Drawing.Point(694, 127)
        Me.lblitemreturkonsinyasi.Name = "lblitemreturkonsinyasi"
        Me.lblitemreturkonsinyasi.Size = New System.Drawing.Size(49, 22)
        Me.lblitemreturkonsinyasi.TabIndex = 17
        Me.lblitemreturkonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.DimGray
        Me.Label151.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label151.Location = New System.Drawing.Point(17, 20)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(350, 32)
        Me.Label151.TabIndex = 182
        Me.Label151.Text = "TRANSAKSI KONSINYASI"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub
End Class
