Partial Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        TableLayoutPanel1.RowStyles.Add(New RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        TableLayoutPanel1.Size = New System.Drawing.Size(144, 345)
        TableLayoutPanel1.TabIndex = 1
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.ForeColor = System.Drawing.Color.DimGray
        Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label42.Location = New System.Drawing.Point(17, 20)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(205, 32)
        Label42.TabIndex = 182
        Label42.Text = "PENGATURAN"
        Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListView9
        '
        ListView9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ListView9.BackColor = System.Drawing.Color.MidnightBlue
        ListView9.HideSelection = False
        ListView9.Location = New System.Drawing.Point(14, 57)
        ListView9.Name = "ListView9"
        ListView9.Size = New System.Drawing.Size(1005, 3)
        ListView9.TabIndex = 183
        ListView9.UseCompatibleStateImageBehavior = False
        '
        'ListView10
        '
        ListView10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ListView10.BackColor = System.Drawing.Color.Black
        ListView10.HideSelection = False
        ListView10.Location = New System.Drawing.Point(14, 15)
        ListView10.Name = "ListView10"
        ListView10.Size = New System.Drawing.Size(1005, 1)
        ListView10.TabIndex = 181
        ListView10.UseCompatibleStateImageBehavior = False
        '
        'PanelProfil
        '
        PanelProfil.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PanelProfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PanelProfil.Controls.Add(cmdsimpanprofil)
        PanelProfil.Controls.Add(txtnohp)
        PanelProfil.Controls.Add(ListView11)
        PanelProfil.Controls.Add(Label73)
        PanelProfil.Controls.Add(Label74)
        PanelProfil.Controls.Add(Label75)
        PanelProfil.Controls.Add(Label76)
        PanelProfil.Controls.Add(txtalamat)
        PanelProfil.Controls.Add(ListView12)
        PanelProfil.Controls.Add(txtnamaperusahaan)
        PanelProfil.Location = New System.Drawing.Point(169, 74)
        PanelProfil.Name = "PanelProfil"
        PanelProfil.Size = New System.Drawing.Size(843, 345)
        PanelProfil.TabIndex = 190
        '
        'txtnohp
        '
        txtnohp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtnohp.Location = New System.Drawing.Point(155, 161)
        txtnohp.MaxLength = 15
        txtnohp.Multiline = True
        txtnohp.Name = "txtnohp"
        txtnohp.Size = New System.Drawing.Size(359, 23)
        txtnohp.TabIndex = 3
        '
        'ListView11
        '
        ListView11.BackColor = System.Drawing.Color.MidnightBlue
        ListView11.HideSelection = False
        ListView11.Location = New System.Drawing.Point(21, 58)
        ListView11.Name = "ListView11"
        ListView11.Size = New System.Drawing.Size(500, 3)
        ListView11.TabIndex = 48
        ListView11.UseCompatibleStateImageBehavior = False
        '
        'Label73
        '
        Label73.AutoSize = True
        Label73.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label73.Location = New System.Drawing.Point(61, 164)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(88, 16)
        Label73.TabIndex = 49
        Label73.Text = "No Telp / HP :"
        '
        'Label74
        '
        Label74.AutoSize = True
        Label74.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label74.Location = New System.Drawing.Point(27, 74)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(122, 16)
        Label74.TabIndex = 44
        Label74.Text = "Nama Perusahaan :"
        '
        'Label75
        '
        Label75.AutoSize = True
        Label75.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label75.ForeColor = System.Drawing.Color.DimGray
        Label75.Location = New System.Drawing.Point(23, 25)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(115, 32)
        Label75.TabIndex = 47
        Label75.Text = "PROFIL"
        Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Label76.AutoSize = True
        Label76.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label76.Location = New System.Drawing.Point(93, 108)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(56, 16)
        Label76.TabIndex = 45
        Label76.Text = "Alamat :"
        '
        'txtalamat
        '
        txtalamat.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtalamat.Location = New System.Drawing.Point(155, 105)
        txtalamat.MaxLength = 100
        txtalamat.Multiline = True
        txtalamat.Name = "txtalamat"
        txtalamat.Size = New System.Drawing.Size(359, 46)
        txtalamat.TabIndex = 2
        '
        'ListView12
        '
        ListView12.BackColor = System.Drawing.Color.Black
        ListView12.HideSelection = False
        ListView12.Location = New System.Drawing.Point(21, 20)
        ListView12.Name = "ListView12"
        ListView12.Size = New System.Drawing.Size(500, 1)
        ListView12.TabIndex = 46
        ListView12.UseCompatibleStateImageBehavior = False
        '
        'txtnamaperusahaan
        '
        txtnamaperusahaan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtnamaperusahaan.Location = New System.Drawing.Point(155, 71)
        txtnamaperusahaan.MaxLength = 50
        txtnamaperusahaan.Multiline = True
        txtnamaperusahaan.Name = "txtnamaperusahaan"
        txtnamaperusahaan.Size = New System.Drawing.Size(359, 23)
        txtnamaperusahaan.TabIndex = 1
        '
        'PanelUmum
        '
        PanelUmum.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PanelUmum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PanelUmum.Controls.Add(TabUmum)
        PanelUmum.Location = New System.Drawing.Point(169, 74)
        PanelUmum.Name = "PanelUmum"
        PanelUmum.Size = New System.Drawing.Size(843, 345)
        PanelUmum.TabIndex = 195
        '
        'TabUmum
        '
        TabUmum.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TabUmum.Controls.Add(TabPageSatuan)
        TabUmum.Controls.Add(TabPageJenisItem)
        TabUmum.Controls.Add(TabPageSupplier)
        TabUmum.Controls.Add(TabPageCustomer)
        TabUmum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabUmum.ItemSize = New System.Drawing.Size(90, 30)
        TabUmum.Location = New System.Drawing.Point(4, 4)
        TabUmum.Name = "TabUmum"
        TabUmum.SelectedIndex = 0
        TabUmum.ShowToolTips = True
        TabUmum.Size = New System.Drawing.Size(833, 335)
        TabUmum.TabIndex = 0
        '
        'PanelPengguna
        '
        PanelPengguna.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PanelPengguna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PanelPengguna.Controls.Add(GroupBox3)
        PanelPengguna.Controls.Add(ListView13)
        PanelPengguna.Controls.Add(ListView14)
        PanelPengguna.Controls.Add(lbljudul)
        PanelPengguna.Location = New System.Drawing.Point(169, 74)
        PanelPengguna.Name = "PanelPengguna"
        PanelPengguna.Size = New System.Drawing.Size(843, 345)
        PanelPengguna.TabIndex = 191
        '
        'GroupBox3
        '
        GroupBox3.Controls.Add(cmdsimpanuser)
        GroupBox3.Controls.Add(cbshow)
        GroupBox3.Controls.Add(cmblevel)
        GroupBox3.Controls.Add(txtpassword)
        GroupBox3.Controls.Add(txtusername)
        GroupBox3.Controls.Add(txtuserid)
        GroupBox3.Controls.Add(Label38)
        GroupBox3.Controls.Add(Label71)
        GroupBox3.Controls.Add(Label72)
        GroupBox3.Controls.Add(Label77)
        GroupBox3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox3.Location = New System.Drawing.Point(25, 74)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(473, 212)
        GroupBox3.TabIndex = 16
        GroupBox3.TabStop = False
        '
        'cbshow
        '
        cbshow.AutoSize = True
        cbshow.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbshow.Location = New System.Drawing.Point(332, 89)
        cbshow.Name = "cbshow"
        cbshow.Size = New System.Drawing.Size(127, 20)
        cbshow.TabIndex = 12
        cbshow.Text = "Show Password"
        cbshow.UseVisualStyleBackColor = True
        '
        'cmblevel
        '
        cmblevel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmblevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmblevel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmblevel.FormattingEnabled = True
        cmblevel.Location = New System.Drawing.Point(108, 119)
        cmblevel.Name = "cmblevel"
        cmblevel.Size = New System.Drawing.Size(218, 24)
        cmblevel.TabIndex = 4
        '
        'txtpassword
        '
        txtpassword.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtpassword.Location = New System.Drawing.Point(108, 86)
        txtpassword.MaxLength = 20
        txtpassword.Name = "txtpassword"
        txtpassword.Size = New System.Drawing.Size(218, 22)
        txtpassword.TabIndex = 3
        '
        'txtusername
        '
        txtusername.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        txtusername.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtusername.Location = New System.Drawing.Point(108, 54)
        txtusername.MaxLength = 20
        txtusername.Name = "txtusername"
        txtusername.Size = New System.Drawing.Size(218, 22)
        txtusername.TabIndex = 2
        '
        'txtuserid
        '
        txtuserid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        txtuserid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtuserid.Location = New System.Drawing.Point(108, 24)
        txtuserid.MaxLength = 8
        txtuserid.Name = "txtuserid"
        txtuserid.Size = New System.Drawing.Size(127, 22)
        txtuserid.TabIndex = 1
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.Location = New System.Drawing.Point(58, 122)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(44, 16)
        Label38.TabIndex = 3
        Label38.Text = "Level :"
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label71.Location = New System.Drawing.Point(30, 88)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(72, 16)
        Label71.TabIndex = 2
        Label71.Text = "Password :"
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label72.Location = New System.Drawing.Point(50, 27)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(52, 16)
        Label72.TabIndex = 0
        Label72.Text = "UserId :"
        '
        'Label77
        '
        Label77.AutoSize = True
        Label77.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label77.Location = New System.Drawing.Point(28, 57)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(74, 16)
        Label77.TabIndex = 1
        Label77.Text = "Username :"
        '
        'ListView13
        '
        ListView13.BackColor = System.Drawing.Color.MidnightBlue
        ListView13.HideSelection = False
        ListView13.Location = New System.Drawing.Point(25, 65)
        ListView13.Name = "ListView13"
        ListView13.Size = New System.Drawing.Size(472, 3)
        ListView13.TabIndex = 15
        ListView13.UseCompatibleStateImageBehavior = False
        '
        'ListView14
        '
        ListView14.BackColor = System.Drawing.Color.Black
        ListView14.HideSelection = False
        ListView14.Location = New System.Drawing.Point(25, 23)
        ListView14.Name = "ListView14"
        ListView14.Size = New System.Drawing.Size(472, 1)
        ListView14.TabIndex = 13
        ListView14.UseCompatibleStateImageBehavior = False
        '
        'lbljudul
        '
        lbljudul.AutoSize = True
        lbljudul.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbljudul.ForeColor = System.Drawing.Color.DimGray
        lbljudul.Location = New System.Drawing.Point(23, 29)
        lbljudul.Name = "lbljudul"
        lbljudul.Size = New System.Drawing.Size(90, 32)
        lbljudul.TabIndex = 14
        lbljudul.Text = "USER"
        lbljudul.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelPassword
        '
        PanelPassword.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PanelPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PanelPassword.Controls.Add(cmdsimpanpassword)
        PanelPassword.Controls.Add(Label78)
        PanelPassword.Controls.Add(Label79)
        PanelPassword.Controls.Add(cbshowpassword)
        PanelPassword.Controls.Add(txtkonfirmasi)
        PanelPassword.Controls.Add(ListView15)
        PanelPassword.Controls.Add(txtpasswordbaru)
        PanelPassword.Controls.Add(Label80)
        PanelPassword.Controls.Add(ListView16)
        PanelPassword.Controls.Add(Label81)
        PanelPassword.Controls.Add(Label82)
        PanelPassword.Controls.Add(txtpasswordlama)
        PanelPassword.Controls.Add(Label83)
        PanelPassword.Location = New System.Drawing.Point(169, 74)
        PanelPassword.Name = "PanelPassword"
        PanelPassword.Size = New System.Drawing.Size(843, 345)
        PanelPassword.TabIndex = 192
        '
        'Label78
        '
        Label78.AutoSize = True
        Label78.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label78.ForeColor = System.Drawing.Color.Red
        Label78.Location = New System.Drawing.Point(165, 81)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(12, 16)
        Label78.TabIndex = 47
        Label78.Text = "*"
        '
        'Label79
        '
        Label79.AutoSize = True
        Label79.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label79.ForeColor = System.Drawing.Color.Red
        Label79.Location = New System.Drawing.Point(425, 80)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(85, 16)
        Label79.TabIndex = 46
        Label79.Text = "* Tekan Enter"
        '
        'cbshowpassword
        '
        cbshowpassword.AutoSize = True
        cbshowpassword.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbshowpassword.Location = New System.Drawing.Point(180, 108)
        cbshowpassword.Name = "cbshowpassword"
        cbshowpassword.Size = New System.Drawing.Size(116, 19)
        cbshowpassword.TabIndex = 40
        cbshowpassword.Text = "Show Password"
        cbshowpassword.UseVisualStyleBackColor = True
        '
        'txtkonfirmasi
        '
        txtkonfirmasi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtkonfirmasi.Location = New System.Drawing.Point(180, 167)
        txtkonfirmasi.Name = "txtkonfirmasi"
        txtkonfirmasi.Size = New System.Drawing.Size(239, 22)
        txtkonfirmasi.TabIndex = 3
        '
        'ListView15
        '
        ListView15.BackColor = System.Drawing.Color.MidnightBlue
        ListView15.HideSelection = False
        ListView15.Location = New System.Drawing.Point(19, 61)
        ListView15.Name = "ListView15"
        ListView15.Size = New System.Drawing.Size(500, 3)
        ListView15.TabIndex = 41
        ListView15.UseCompatibleStateImageBehavior = False
        '
        'txtpasswordbaru
        '
        txtpasswordbaru.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtpasswordbaru.Location = New System.Drawing.Point(180, 135)
        txtpasswordbaru.Name = "txtpasswordbaru"
        txtpasswordbaru.Size = New System.Drawing.Size(239, 22)
        txtpasswordbaru.TabIndex = 2
        '
        'Label80
        '
        Label80.AutoSize = True
        Label80.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label80.ForeColor = System.Drawing.Color.DimGray
        Label80.Location = New System.Drawing.Point(21, 27)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(297, 32)
        Label80.TabIndex = 38
        Label80.Text = "CHANGE PASSWORD"
        Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListView16
        '
        ListView16.BackColor = System.Drawing.Color.Black
        ListView16.HideSelection = False
        ListView16.Location = New System.Drawing.Point(19, 22)
        ListView16.Name = "ListView16"
        ListView16.Size = New System.Drawing.Size(500, 1)
        ListView16.TabIndex = 36
        ListView16.UseCompatibleStateImageBehavior = False
        '
        'Label81
        '
        Label81.AutoSize = True
        Label81.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label81.Location = New System.Drawing.Point(33, 171)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(137, 16)
        Label81.TabIndex = 37
        Label81.Text = "Konfirmasi Password :"
        '
        'Label82
        '
        Label82.AutoSize = True
        Label82.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label82.Location = New System.Drawing.Point(62, 80)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(108, 16)
        Label82.TabIndex = 35
        Label82.Text = "Password Lama :"
        '
        'txtpasswordlama
        '
        txtpasswordlama.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtpasswordlama.Location = New System.Drawing.Point(180, 77)
        txtpasswordlama.Name = "txtpasswordlama"
        txtpasswordlama.Size = New System.Drawing.Size(239, 22)
        txtpasswordlama.TabIndex = 1
        '
        'Label83
        '
        Label83.AutoSize = True
        Label83.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.Location = New System.Drawing.Point(67, 138)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(103, 16)
        Label83.TabIndex = 39
        Label83.Text = "Password Baru :"
        '
        'PanelAkses
        '
        PanelAkses.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PanelAkses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PanelAkses.Controls.Add(cbstockopname)
        PanelAkses.Controls.Add(cbpengaturan)
        PanelAkses.Controls.Add(cblaporan)
        PanelAkses.Controls.Add(cbpenjualan)
        PanelAkses.Controls.Add(cbpembelian)
        PanelAkses.Controls.Add(cbdataitem)
        PanelAkses.Controls.Add(GroupBox4)
        PanelAkses.Controls.Add(cmdsimpanakses)
        PanelAkses.Controls.Add(cmblevelakses)
        PanelAkses.Controls.Add(Label85)
        PanelAkses.Controls.Add(ListView17)
        PanelAkses.Controls.Add(Label84)
        PanelAkses.Controls.Add(ListView18)
        PanelAkses.Location = New System.Drawing.Point(169, 74)
        PanelAkses.Name = "PanelAkses"
        PanelAkses.Size = New System.Drawing.Size(843, 345)
        PanelAkses.TabIndex = 193
        '
        'cbstockopname
        '
        cbstockopname.AutoSize = True
        cbstockopname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbstockopname.Location = New System.Drawing.Point(353, 107)
        cbstockopname.Name = "cbstockopname"
        cbstockopname.Size = New System.Drawing.Size(113, 20)
        cbstockopname.TabIndex = 170
        cbstockopname.Text = "Stock Opname"
        cbstockopname.UseVisualStyleBackColor = True
        '
        'cbpengaturan
        '
        cbpengaturan.AutoSize = True
        cbpengaturan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbpengaturan.Location = New System.Drawing.Point(675, 107)
        cbpengaturan.Name = "cbpengaturan"
        cbpengaturan.Size = New System.Drawing.Size(92, 20)
        cbpengaturan.TabIndex = 169
        cbpengaturan.Text = "Pengaturan"
        cbpengaturan.UseVisualStyleBackColor = True
        '
        'cblaporan
        '
        cblaporan.AutoSize = True
        cblaporan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cblaporan.Location = New System.Drawing.Point(487, 107)
        cblaporan.Name = "cblaporan"
        cblaporan.Size = New System.Drawing.Size(72, 20)
        cblaporan.TabIndex = 168
        cblaporan.Text = "Laporan"
        cblaporan.UseVisualStyleBackColor = True
        '
        'cbpenjualan
        '
        cbpenjualan.AutoSize = True
        cbpenjualan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbpenjualan.Location = New System.Drawing.Point(250, 109)
        cbpenjualan.Name = "cbpenjualan"
        cbpenjualan.Size = New System.Drawing.Size(83, 20)
        cbpenjualan.TabIndex = 167
        cbpenjualan.Text = "Penjualan"
        cbpenjualan.UseVisualStyleBackColor = True
        '
        'cbpembelian
        '
        cbpembelian.AutoSize = True
        cbpembelian.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbpembelian.Location = New System.Drawing.Point(143, 109)
        cbpembelian.Name = "cbpembelian"
        cbpembelian.Size = New System.Drawing.Size(87, 20)
        cbpembelian.TabIndex = 166
        cbpembelian.Text = "Pembelian"
        cbpembelian.UseVisualStyleBackColor = True
        '
        'cbdataitem
        '
        cbdataitem.AutoSize = True
        cbdataitem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbdataitem.Location = New System.Drawing.Point(39, 109)
        cbdataitem.Name = "cbdataitem"
        cbdataitem.Size = New System.Drawing.Size(82, 20)
        cbdataitem.TabIndex = 164
        cbdataitem.Text = "Data Item"
        cbdataitem.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        GroupBox4.Controls.Add(cbumum)
        GroupBox4.Controls.Add(cbkonsinyasi)
        GroupBox4.Controls.Add(cblaporanstockopname)
        GroupBox4.Controls.Add(cbrestore)
        GroupBox4.Controls.Add(cbinputharga)
        GroupBox4.Controls.Add(cbedititem)
        GroupBox4.Controls.Add(cbitembaru)
        GroupBox4.Controls.Add(cblaporanpenjualan)
        GroupBox4.Controls.Add(cblaporanpembelian)
        GroupBox4.Controls.Add(cblaporanumum)
        GroupBox4.Controls.Add(cbhakakses)
        GroupBox4.Controls.Add(cbubahpassword)
        GroupBox4.Controls.Add(cbuser)
        GroupBox4.Controls.Add(cbprofil)
        GroupBox4.Location = New System.Drawing.Point(18, 127)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New System.Drawing.Size(798, 170)
        GroupBox4.TabIndex = 165
        GroupBox4.TabStop = False
        '
        'cbumum
        '
        cbumum.AutoSize = True
        cbumum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbumum.Location = New System.Drawing.Point(657, 39)
        cbumum.Name = "cbumum"
        cbumum.Size = New System.Drawing.Size(64, 20)
        cbumum.TabIndex = 180
        cbumum.Text = "Umum"
        cbumum.UseVisualStyleBackColor = True
        '
        'cbkonsinyasi
        '
        cbkonsinyasi.AutoSize = True
        cbkonsinyasi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbkonsinyasi.Location = New System.Drawing.Point(125, 14)
        cbkonsinyasi.Name = "cbkonsinyasi"
        cbkonsinyasi.Size = New System.Drawing.Size(90, 20)
        cbkonsinyasi.TabIndex = 171
        cbkonsinyasi.Text = "Konsinyasi"
        cbkonsinyasi.UseVisualStyleBackColor = True
        '
        'cblaporanstockopname
        '
        cblaporanstockopname.AutoSize = True
        cblaporanstockopname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cblaporanstockopname.Location = New System.Drawing.Point(469, 91)
        cblaporanstockopname.Name = "cblaporanstockopname"
        cblaporanstockopname.Size = New System.Drawing.Size(163, 20)
        cblaporanstockopname.TabIndex = 179
        cblaporanstockopname.Text = "Laporan Stock Opname"
        cblaporanstockopname.UseVisualStyleBackColor = True
        '
        'cbrestore
        '
        cbrestore.AutoSize = True
        cbrestore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbrestore.Location = New System.Drawing.Point(657, 142)
        cbrestore.Name = "cbrestore"
        cbrestore.Size = New System.Drawing.Size(119, 20)
        cbrestore.TabIndex = 178
        cbrestore.Text = "Restore/Backup"
        cbrestore.UseVisualStyleBackColor = True
        '
        'cbinputharga
        '
        cbinputharga.AutoSize = True
        cbinputharga.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbinputharga.Location = New System.Drawing.Point(21, 65)
        cbinputharga.Name = "cbinputharga"
        cbinputharga.Size = New System.Drawing.Size(92, 20)
        cbinputharga.TabIndex = 177
        cbinputharga.Text = "Input Harga"
        cbinputharga.UseVisualStyleBackColor = True
        '
        'cbedititem
        '
        cbedititem.AutoSize = True
        cbedititem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbedititem.Location = New System.Drawing.Point(21, 39)
        cbedititem.Name = "cbedititem"
        cbedititem.Size = New System.Drawing.Size(78, 20)
        cbedititem.TabIndex = 176
        cbedititem.Text = "Edit Item"
        cbedititem.UseVisualStyleBackColor = True
        '
        'cbitembaru
        '
        cbitembaru.AutoSize = True
        cbitembaru.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbitembaru.Location = New System.Drawing.Point(21, 14)
        cbitembaru.Name = "cbitembaru"
        cbitembaru.Size = New System.Drawing.Size(82, 20)
        cbitembaru.TabIndex = 170
        cbitembaru.Text = "Item Baru"
        cbitembaru.UseVisualStyleBackColor = True
        '
        'cblaporanpenjualan
        '
        cblaporanpenjualan.AutoSize = True
        cblaporanpenjualan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cblaporanpenjualan.Location = New System.Drawing.Point(469, 65)
        cblaporanpenjualan.Name = "cblaporanpenjualan"
        cblaporanpenjualan.Size = New System.Drawing.Size(133, 20)
        cblaporanpenjualan.TabIndex = 175
        cblaporanpenjualan.Text = "Laporan Penjualan"
        cblaporanpenjualan.UseVisualStyleBackColor = True
        '
        'cblaporanpembelian
        '
        cblaporanpembelian.AutoSize = True
        cblaporanpembelian.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cblaporanpembelian.Location = New System.Drawing.Point(469, 39)
        cblaporanpembelian.Name = "cblaporanpembelian"
        cblaporanpembelian.Size = New System.Drawing.Size(137, 20)
        cblaporanpembelian.TabIndex = 174
        cblaporanpembelian.Text = "Laporan Pembelian"
        cblaporanpembelian.UseVisualStyleBackColor = True
        '
        'cblaporanumum
        '
        cblaporanumum.AutoSize = True
        cblaporanumum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cblaporanumum.Location = New System.Drawing.Point(469, 14)
        cblaporanumum.Name = "cblaporanumum"
        cblaporanumum.Size = New System.Drawing.Size(114, 20)
        cblaporanumum.TabIndex = 170
        cblaporanumum.Text = "Laporan Umum"
        cblaporanumum.UseVisualStyleBackColor = True
        '
        'cbhakakses
        '
        cbhakakses.AutoSize = True
        cbhakakses.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbhakakses.Location = New System.Drawing.Point(657, 117)
        cbhakakses.Name = "cbhakakses"
        cbhakakses.Size = New System.Drawing.Size(89, 20)
        cbhakakses.TabIndex = 173
        cbhakakses.Text = "Hak Akses"
        cbhakakses.UseVisualStyleBackColor = True
        '
        'cbubahpassword
        '
        cbubahpassword.AutoSize = True
        cbubahpassword.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbubahpassword.Location = New System.Drawing.Point(657, 91)
        cbubahpassword.Name = "cbubahpassword"
        cbubahpassword.Size = New System.Drawing.Size(117, 20)
        cbubahpassword.TabIndex = 172
        cbubahpassword.Text = "Ubah Password"
        cbubahpassword.UseVisualStyleBackColor = True
        '
        'cbuser
        '
        cbuser.AutoSize = True
        cbuser.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbuser.Location = New System.Drawing.Point(657, 65)
        cbuser.Name = "cbuser"
        cbuser.Size = New System.Drawing.Size(53, 20)
        cbuser.TabIndex = 171
        cbuser.Text = "User"
        cbuser.UseVisualStyleBackColor = True
        '
        'cbprofil
        '
        cbprofil.AutoSize = True
        cbprofil.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbprofil.Location = New System.Drawing.Point(657, 14)
        cbprofil.Name = "cbprofil"
        cbprofil.Size = New System.Drawing.Size(55, 20)
        cbprofil.TabIndex = 170
        cbprofil.Text = "Profil"
        cbprofil.UseVisualStyleBackColor = True
        '
        'cmblevelakses
        '
        cmblevelakses.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmblevelakses.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmblevelakses.FormattingEnabled = True
        cmblevelakses.Location = New System.Drawing.Point(108, 69)
        cmblevelakses.Name = "cmblevelakses"
        cmblevelakses.Size = New System.Drawing.Size(218, 24)
        cmblevelakses.TabIndex = 46
        '
        'Label85
        '
        Label85.AutoSize = True
        Label85.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label85.Location = New System.Drawing.Point(27, 72)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(75, 16)
        Label85.TabIndex = 45
        Label85.Text = "Level User :"
        '
        'ListView17
        '
        ListView17.BackColor = System.Drawing.Color.MidnightBlue
        ListView17.HideSelection = False
        ListView17.Location = New System.Drawing.Point(18, 54)
        ListView17.Name = "ListView17"
        ListView17.Size = New System.Drawing.Size(800, 3)
        ListView17.TabIndex = 44
        ListView17.UseCompatibleStateImageBehavior = False
        '
        'Label84
        '
        Label84.AutoSize = True
        Label84.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label84.ForeColor = System.Drawing.Color.DimGray
        Label84.Location = New System.Drawing.Point(20, 20)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(173, 32)
        Label84.TabIndex = 43
        Label84.Text = "HAK AKSES"
        Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListView18
        '
        ListView18.BackColor = System.Drawing.Color.Black
        ListView18.HideSelection = False
        ListView18.Location = New System.Drawing.Point(18, 15)
        ListView18.Name = "ListView18"
        ListView18.Size = New System.Drawing.Size(800, 1)
        ListView18.TabIndex = 42
        ListView18.UseCompatibleStateImageBehavior = False
        '
        'PanelRestore
        '
        PanelRestore.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PanelRestore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PanelRestore.Controls.Add(cmdcleandatabase)
        PanelRestore.Controls.Add(cmdcarirestore)
        PanelRestore.Controls.Add(cmdcaribackup)
        PanelRestore.Controls.Add(cmdprosesrestore)
        PanelRestore.Controls.Add(txtfilerestore)
        PanelRestore.Controls.Add(ListView21)
        PanelRestore.Controls.Add(Label89)
        PanelRestore.Controls.Add(Label91)
        PanelRestore.Controls.Add(ListView22)
        PanelRestore.Controls.Add(cmdprosesbackup)
        PanelRestore.Controls.Add(txtfilebackup)
        PanelRestore.Controls.Add(ListView19)
        PanelRestore.Controls.Add(Label86)
        PanelRestore.Controls.Add(Label88)
        PanelRestore.Controls.Add(ListView20)
        PanelRestore.Location = New System.Drawing.Point(169, 74)
        PanelRestore.Name = "PanelRestore"
        PanelRestore.Size = New System.Drawing.Size(843, 345)
        PanelRestore.TabIndex = 194
        '
        'txtfilerestore
        '
        txtfilerestore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtfilerestore.Location = New System.Drawing.Point(112, 241)
        txtfilerestore.MaxLength = 15
        txtfilerestore.Name = "txtfilerestore"
        txtfilerestore.Size = New System.Drawing.Size(294, 22)
        txtfilerestore.TabIndex = 52
        '
        'ListView21
        '
        ListView21.BackColor = System.Drawing.Color.MidnightBlue
        ListView21.HideSelection = False
        ListView21.Location = New System.Drawing.Point(22, 223)
        ListView21.Name = "ListView21"
        ListView21.Size = New System.Drawing.Size(500, 3)
        ListView21.TabIndex = 56
        ListView21.UseCompatibleStateImageBehavior = False
        '
        'Label89
        '
        Label89.AutoSize = True
        Label89.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.Location = New System.Drawing.Point(33, 244)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(74, 16)
        Label89.TabIndex = 57
        Label89.Text = "Nama File :"
        '
        'Label91
        '
        Label91.AutoSize = True
        Label91.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label91.ForeColor = System.Drawing.Color.DimGray
        Label91.Location = New System.Drawing.Point(24, 190)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(302, 32)
        Label91.TabIndex = 55
        Label91.Text = "RESTORE DATABASE"
        Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListView22
        '
        ListView22.BackColor = System.Drawing.Color.Black
        ListView22.HideSelection = False
        ListView22.Location = New System.Drawing.Point(22, 185)
        ListView22.Name = "ListView22"
        ListView22.Size = New System.Drawing.Size(500, 1)
        ListView22.TabIndex = 54
        ListView22.UseCompatibleStateImageBehavior = False
        '
        'txtfilebackup
        '
        txtfilebackup.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtfilebackup.Location = New System.Drawing.Point(112, 74)
        txtfilebackup.MaxLength = 15
        txtfilebackup.Name = "txtfilebackup"
        txtfilebackup.Size = New System.Drawing.Size(294, 22)
        txtfilebackup.TabIndex = 39
        '
        'ListView19
        '
        ListView19.BackColor = System.Drawing.Color.MidnightBlue
        ListView19.HideSelection = False
        ListView19.Location = New System.Drawing.Point(21, 58)
        ListView19.Name = "ListView19"
        ListView19.Size = New System.Drawing.Size(500, 3)
        ListView19.TabIndex = 48
        ListView19.UseCompatibleStateImageBehavior = False
        '
        'Label86
        '
        Label86.AutoSize = True
        Label86.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label86.Location = New System.Drawing.Point(32, 77)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(74, 16)
        Label86.TabIndex = 49
        Label86.Text = "Nama File :"
        '
        'Label88
        '
        Label88.AutoSize = True
        Label88.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label88.ForeColor = System.Drawing.Color.DimGray
        Label88.Location = New System.Drawing.Point(23, 25)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(286, 32)
        Label88.TabIndex = 47
        Label88.Text = "BACKUP DATABASE"
        Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListView20
        '
        ListView20.BackColor = System.Drawing.Color.Black
        ListView20.HideSelection = False
        ListView20.Location = New System.Drawing.Point(21, 20)
        ListView20.Name = "ListView20"
        ListView20.Size = New System.Drawing.Size(500, 1)
        ListView20.TabIndex = 46
        ListView20.UseCompatibleStateImageBehavior = False
        '
        'PanelStockOpname
        '
        PanelStockOpname.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PanelStockOpname.Controls.Add(TabStockOpname)
        PanelStockOpname.Controls.Add(cmdclosestockopname)
        PanelStockOpname.Controls.Add(Label101)
        PanelStockOpname.Controls.Add(ListView24)
        PanelStockOpname.Controls.Add(ListView25)
        PanelStockOpname.Location = New System.Drawing.Point(0, 77)
        PanelStockOpname.Name = "PanelStockOpname"
        PanelStockOpname.Size = New System.Drawing.Size(1034, 441)
        PanelStockOpname.TabIndex = 15
        '
        'TabStockOpname
        '
        TabStockOpname.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TabStockOpname.Controls.Add(TabPageFormulirSO)
        TabStockOpname.Controls.Add(TabPageInputSO)
        TabStockOpname.Controls.Add(TabPageSinkronData)
        TabStockOpname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabStockOpname.ItemSize = New System.Drawing.Size(90, 30)
        TabStockOpname.Location = New System.Drawing.Point(14, 68)
        TabStockOpname.Name = "TabStockOpname"
        TabStockOpname.SelectedIndex = 0
        TabStockOpname.Size = New System.Drawing.Size(1008, 358)
        TabStockOpname.TabIndex = 192
        '
        'TabPageFormulirSO
        '
        TabPageFormulirSO.Controls.Add(Me.RVFormulirSO)
        TabPageFormulirSO.Location = New System.Drawing.Point(4, 34)
        TabPageFormulirSO.Name = "TabPageFormulirSO"
        TabPageFormulirSO.Size = New System.Drawing.Size(1000, 320)
        TabPageFormulirSO.TabIndex = 2
        TabPageFormulirSO.Text = "Formulir SO"
        TabPageFormulirSO.UseVisualStyleBackColor = True
        '
        'RVFormulirSO
        '
        Me.RVFormulirSO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RVFormulirSO.LocalReport.ReportEmbeddedResource = "POS.LaporanDataBarang.rdlc"
        Me.RVFormulirSO.Location = New System.Drawing.Point(0, 0)
        Me.RVFormulirSO.Name = "RVFormulirSO"
        Me.RVFormulirSO.ServerReport.BearerToken = Nothing
        Me.RVFormulirSO.Size = New System.Drawing.Size(1000, 320)
        Me.RVFormulirSO.TabIndex = 3
        '
        'TabPageInputSO
        '
        TabPageInputSO.Controls.Add(SplitContainer6)
        TabPageInputSO.Location = New System.Drawing.Point(4, 34)
        TabPageInputSO.Name = "TabPageInputSO"
        TabPageInputSO.Padding = New System.Windows.Forms.Padding(3)
        TabPageInputSO.Size = New System.Drawing.Size(1000, 320)
        TabPageInputSO.TabIndex = 1
        TabPageInputSO.Text = "Input SO"
        TabPageInputSO.UseVisualStyleBackColor = True
        '
        'SplitContainer6
        '
        SplitContainer6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SplitContainer6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        SplitContainer6.IsSplitterFixed = True
        SplitContainer6.Location = New System.Drawing.Point(6, 6)
        SplitContainer6.Name = "SplitContainer6"
        '
        'SplitContainer6.Panel1
        '
        SplitContainer6.Panel1.AutoScroll = True
        SplitContainer6.Panel1.Controls.Add(txtpetugasso)
        SplitContainer6.Panel1.Controls.Add(Label87)
        SplitContainer6.Panel1.Controls.Add(DateTimeInputSO)
        SplitContainer6.Panel1.Controls.Add(txtbarcodeinputso)
        SplitContainer6.Panel1.Controls.Add(Label103)
        SplitContainer6.Panel1.Controls.Add(Label95)
        SplitContainer6.Panel1.Controls.Add(txtnoso)
        SplitContainer6.Panel1.Controls.Add(Label104)
        SplitContainer6.Panel1.Controls.Add(lvlistiteminputso)
        SplitContainer6.Panel1.Controls.Add(txtcariinputso)
        SplitContainer6.Panel1.Controls.Add(Label96)
        '
        'SplitContainer6.Panel2
        '
        SplitContainer6.Panel2.AutoScroll = True
        SplitContainer6.Panel2.Controls.Add(cmddaftarso)
        SplitContainer6.Panel2.Controls.Add(cmdcancelinputso)
        SplitContainer6.Panel2.Controls.Add(cmdsimpaninputso)
        SplitContainer6.Panel2.Controls.Add(tabelinputso)
        SplitContainer6.Size = New System.Drawing.Size(987, 308)
        SplitContainer6.SplitterDistance = 214
        SplitContainer6.TabIndex = 182
        '
        'txtpetugasso
        '
        txtpetugasso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        txtpetugasso.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtpetugasso.Location = New System.Drawing.Point(84, 71)
        txtpetugasso.Name = "txtpetugasso"
        txtpetugasso.Size = New System.Drawing.Size(116, 22)
        txtpetugasso.TabIndex = 3
        '
        'Label87
        '
        Label87.AutoSize = True
        Label87.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label87.Location = New System.Drawing.Point(15, 74)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(63, 16)
        Label87.TabIndex = 127
        Label87.Text = "Petugas :"
        '
        'DateTimeInputSO
        '
        DateTimeInputSO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DateTimeInputSO.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimeInputSO.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        DateTimeInputSO.Location = New System.Drawing.Point(84, 43)
        DateTimeInputSO.Name = "DateTimeInputSO"
        DateTimeInputSO.Size = New System.Drawing.Size(116, 21)
        DateTimeInputSO.TabIndex = 2
        DateTimeInputSO.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        '
        'txtbarcodeinputso
        '
        txtbarcodeinputso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        txtbarcodeinputso.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtbarcodeinputso.Location = New System.Drawing.Point(84, 101)
        txtbarcodeinputso.Name = "txtbarcodeinputso"
        txtbarcodeinputso.Size = New System.Drawing.Size(116, 22)
        txtbarcodeinputso.TabIndex = 4
        '
        'Label103
        '
        Label103.AutoSize = True
        Label103.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label103.Location = New System.Drawing.Point(24, 15)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(54, 16)
        Label103.TabIndex = 52
        Label103.Text = "No SO :"
        '
        'Label95
        '
        Label95.AutoSize = True
        Label95.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label95.Location = New System.Drawing.Point(15, 104)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(63, 16)
        Label95.TabIndex = 125
        Label95.Text = "Barcode :"
        '
        'txtnoso
        '
        txtnoso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        txtnoso.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtnoso.Location = New System.Drawing.Point(84, 14)
        txtnoso.Multiline = True
        txtnoso.Name = "txtnoso"
        txtnoso.Size = New System.Drawing.Size(116, 23)
        txtnoso.TabIndex = 1
        '
        'Label104
        '
        Label104.AutoSize = True
        Label104.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label104.Location = New System.Drawing.Point(19, 44)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(59, 16)
        Label104.TabIndex = 0
        Label104.Text = "Tanggal :"
        '
        'lvlistiteminputso
        '
        lvlistiteminputso.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lvlistiteminputso.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lvlistiteminputso.FullRowSelect = True
        lvlistiteminputso.HideSelection = False
        lvlistiteminputso.Location = New System.Drawing.Point(3, 165)
        lvlistiteminputso.Name = "lvlistiteminputso"
        lvlistiteminputso.Size = New System.Drawing.Size(204, 132)
        lvlistiteminputso.TabIndex = 6
        lvlistiteminputso.UseCompatibleStateImageBehavior = False
        lvlistiteminputso.View = System.Windows.Forms.View.Details
        '
        'txtcariinputso
        '
        txtcariinputso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        txtcariinputso.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtcariinputso.Location = New System.Drawing.Point(84, 130)
        txtcariinputso.Name = "txtcariinputso"
        txtcariinputso.Size = New System.Drawing.Size(116, 22)
        txtcariinputso.TabIndex = 5
        '
        'Label96
        '
        Label96.AutoSize = True
        Label96.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label96.Location = New System.Drawing.Point(11, 133)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(67, 16)
        Label96.TabIndex = 124
        Label96.Text = "Cari Item :"
        '
        'tabelinputso
        '
        tabelinputso.AllowUserToAddRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        tabelinputso.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        tabelinputso.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        tabelinputso.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        tabelinputso.BackgroundColor = System.Drawing.Color.White
        tabelinputso.BorderStyle = System.Windows.Forms.BorderStyle.None
        tabelinputso.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        tabelinputso.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        tabelinputso.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        tabelinputso.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        tabelinputso.DefaultCellStyle = DataGridViewCellStyle15
        tabelinputso.Location = New System.Drawing.Point(6, 10)
        tabelinputso.Name = "tabelinputso"
        tabelinputso.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        tabelinputso.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        tabelinputso.RowHeadersWidth = 50
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        tabelinputso.RowsDefaultCellStyle = DataGridViewCellStyle17
        tabelinputso.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        tabelinputso.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        tabelinputso.RowTemplate.Height = 35
        tabelinputso.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        tabelinputso.Size = New System.Drawing.Size(751, 234)
        tabelinputso.TabIndex = 7
        '
        'TabPageSinkronData
        '
        TabPageSinkronData.Controls.Add(SplitContainer9)
        TabPageSinkronData.Location = New System.Drawing.Point(4, 34)
        TabPageSinkronData.Name = "TabPageSinkronData"
        TabPageSinkronData.Size = New System.Drawing.Size(1000, 320)
        TabPageSinkronData.TabIndex = 3
        TabPageSinkronData.Text = "Sinkron Data"
        TabPageSinkronData.UseVisualStyleBackColor = True
    End Sub

End Class
