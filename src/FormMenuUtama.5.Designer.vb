Partial Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMenuUtama))
        Me.cmdprintpenjcustomer.Size = New System.Drawing.Size(75, 26)
        Me.cmdprintpenjcustomer.TabIndex = 29
        Me.cmdprintpenjcustomer.Text = "&Print"
        Me.ToolTip1.SetToolTip(Me.cmdprintpenjcustomer, "Save")
        Me.cmdprintpenjcustomer.UseVisualStyleBackColor = True
        '
        'cmdprintpalinglaku
        '
        Me.cmdprintpalinglaku.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdprintpalinglaku.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdprintpalinglaku.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdprintpalinglaku.ForeColor = System.Drawing.Color.White
        Me.cmdprintpalinglaku.Location = New System.Drawing.Point(355, 5)
        Me.cmdprintpalinglaku.Name = "cmdprintpalinglaku"
        Me.cmdprintpalinglaku.Size = New System.Drawing.Size(75, 26)
        Me.cmdprintpalinglaku.TabIndex = 234
        Me.cmdprintpalinglaku.Text = "&Print"
        Me.ToolTip1.SetToolTip(Me.cmdprintpalinglaku, "Save")
        Me.cmdprintpalinglaku.UseVisualStyleBackColor = True
        '
        'cmdinsertreturkonsinyasi
        '
        Me.cmdinsertreturkonsinyasi.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdinsertreturkonsinyasi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdinsertreturkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdinsertreturkonsinyasi.ForeColor = System.Drawing.Color.White
        Me.cmdinsertreturkonsinyasi.Location = New System.Drawing.Point(508, 122)
        Me.cmdinsertreturkonsinyasi.Name = "cmdinsertreturkonsinyasi"
        Me.cmdinsertreturkonsinyasi.Size = New System.Drawing.Size(74, 29)
        Me.cmdinsertreturkonsinyasi.TabIndex = 16
        Me.cmdinsertreturkonsinyasi.Text = "Insert"
        Me.ToolTip1.SetToolTip(Me.cmdinsertreturkonsinyasi, "Insert")
        Me.cmdinsertreturkonsinyasi.UseVisualStyleBackColor = True
        '
        'cmdlapkonsinyasi
        '
        Me.cmdlapkonsinyasi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdlapkonsinyasi.BackColor = System.Drawing.Color.White
        Me.cmdlapkonsinyasi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdlapkonsinyasi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdlapkonsinyasi.ForeColor = System.Drawing.Color.Black
        Me.cmdlapkonsinyasi.Location = New System.Drawing.Point(4, 72)
        Me.cmdlapkonsinyasi.Name = "cmdlapkonsinyasi"
        Me.cmdlapkonsinyasi.Size = New System.Drawing.Size(136, 27)
        Me.cmdlapkonsinyasi.TabIndex = 14
        Me.cmdlapkonsinyasi.Text = "Laporan Konsinyasi"
        Me.ToolTip1.SetToolTip(Me.cmdlapkonsinyasi, "Laporan Penjualan")
        Me.cmdlapkonsinyasi.UseVisualStyleBackColor = True
        '
        'cmdprintreturkonsinyasi
        '
        Me.cmdprintreturkonsinyasi.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdprintreturkonsinyasi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdprintreturkonsinyasi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdprintreturkonsinyasi.ForeColor = System.Drawing.Color.White
        Me.cmdprintreturkonsinyasi.Location = New System.Drawing.Point(355, 5)
        Me.cmdprintreturkonsinyasi.Name = "cmdprintreturkonsinyasi"
        Me.cmdprintreturkonsinyasi.Size = New System.Drawing.Size(75, 26)
        Me.cmdprintreturkonsinyasi.TabIndex = 234
        Me.cmdprintreturkonsinyasi.Text = "&Print"
        Me.ToolTip1.SetToolTip(Me.cmdprintreturkonsinyasi, "Save")
        Me.cmdprintreturkonsinyasi.UseVisualStyleBackColor = True
        '
        'cmddaftarso
        '
        Me.cmddaftarso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmddaftarso.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmddaftarso.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmddaftarso.ForeColor = System.Drawing.Color.Black
        Me.cmddaftarso.Image = My.Resources.Resources.procurement2
        Me.cmddaftarso.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmddaftarso.Location = New System.Drawing.Point(127, 257)
        Me.cmddaftarso.Name = "cmddaftarso"
        Me.cmddaftarso.Size = New System.Drawing.Size(125, 38)
        Me.cmddaftarso.TabIndex = 193
        Me.cmddaftarso.Text = "Daftar SO"
        Me.cmddaftarso.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmddaftarso, "Daftar SO")
        Me.cmddaftarso.UseVisualStyleBackColor = True
        '
        'cmdcancelinputso
        '
        Me.cmdcancelinputso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdcancelinputso.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdcancelinputso.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcancelinputso.ForeColor = System.Drawing.Color.Black
        Me.cmdcancelinputso.Image = My.Resources.Resources.close_1_
        Me.cmdcancelinputso.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcancelinputso.Location = New System.Drawing.Point(264, 255)
        Me.cmdcancelinputso.Name = "cmdcancelinputso"
        Me.cmdcancelinputso.Size = New System.Drawing.Size(89, 39)
        Me.cmdcancelinputso.TabIndex = 9
        Me.cmdcancelinputso.Text = "Batal"
        Me.cmdcancelinputso.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdcancelinputso, "Cancel")
        Me.cmdcancelinputso.UseVisualStyleBackColor = True
        '
        'cmdsimpaninputso
        '
        Me.cmdsimpaninputso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdsimpaninputso.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsimpaninputso.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsimpaninputso.ForeColor = System.Drawing.Color.Black
        Me.cmdsimpaninputso.Image = My.Resources.Resources.diskette3
        Me.cmdsimpaninputso.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsimpaninputso.Location = New System.Drawing.Point(14, 256)
        Me.cmdsimpaninputso.Name = "cmdsimpaninputso"
        Me.cmdsimpaninputso.Size = New System.Drawing.Size(102, 39)
        Me.cmdsimpaninputso.TabIndex = 8
        Me.cmdsimpaninputso.Text = "Simpan"
        Me.cmdsimpaninputso.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsimpaninputso, "Simpan")
        Me.cmdsimpaninputso.UseVisualStyleBackColor = True
        '
        'cmdclosestockopname
        '
        Me.cmdclosestockopname.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdclosestockopname.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdclosestockopname.BackgroundImage = My.Resources.Resources.close
        Me.cmdclosestockopname.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdclosestockopname.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdclosestockopname.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclosestockopname.ForeColor = System.Drawing.SystemColors.Control
        Me.cmdclosestockopname.Location = New System.Drawing.Point(971, 22)
        Me.cmdclosestockopname.Name = "cmdclosestockopname"
        Me.cmdclosestockopname.Size = New System.Drawing.Size(36, 30)
        Me.cmdclosestockopname.TabIndex = 189
        Me.ToolTip1.SetToolTip(Me.cmdclosestockopname, "Close")
        Me.cmdclosestockopname.UseVisualStyleBackColor = True
        '
        'cmdcloselaporan
        '
        Me.cmdcloselaporan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdcloselaporan.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdcloselaporan.BackgroundImage = My.Resources.Resources.close
        Me.cmdcloselaporan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdcloselaporan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdcloselaporan.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcloselaporan.ForeColor = System.Drawing.SystemColors.Control
        Me.cmdcloselaporan.Location = New System.Drawing.Point(971, 22)
        Me.cmdcloselaporan.Name = "cmdcloselaporan"
        Me.cmdcloselaporan.Size = New System.Drawing.Size(36, 30)
        Me.cmdcloselaporan.TabIndex = 189
        Me.ToolTip1.SetToolTip(Me.cmdcloselaporan, "Close")
        Me.cmdcloselaporan.UseVisualStyleBackColor = True
        '
        'cmdclosepengaturan
        '
        Me.cmdclosepengaturan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdclosepengaturan.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdclosepengaturan.BackgroundImage = My.Resources.Resources.close
        Me.cmdclosepengaturan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdclosepengaturan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdclosepengaturan.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclosepengaturan.ForeColor = System.Drawing.SystemColors.Control
        Me.cmdclosepengaturan.Location = New System.Drawing.Point(971, 22)
        Me.cmdclosepengaturan.Name = "cmdclosepengaturan"
        Me.cmdclosepengaturan.Size = New System.Drawing.Size(36, 30)
        Me.cmdclosepengaturan.TabIndex = 189
        Me.ToolTip1.SetToolTip(Me.cmdclosepengaturan, "Close")
        Me.cmdclosepengaturan.UseVisualStyleBackColor = True
        '
        'cmdsimpanprofil
        '
        Me.cmdsimpanprofil.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsimpanprofil.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsimpanprofil.ForeColor = System.Drawing.Color.Black
        Me.cmdsimpanprofil.Image = My.Resources.Resources.diskette2
        Me.cmdsimpanprofil.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsimpanprofil.Location = New System.Drawing.Point(155, 200)
        Me.cmdsimpanprofil.Name = "cmdsimpanprofil"
        Me.cmdsimpanprofil.Size = New System.Drawing.Size(78, 26)
        Me.cmdsimpanprofil.TabIndex = 4
        Me.cmdsimpanprofil.Text = "Simpan"
        Me.cmdsimpanprofil.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsimpanprofil, "Save")
        Me.cmdsimpanprofil.UseVisualStyleBackColor = True
        '
        'cmdsimpanuser
        '
        Me.cmdsimpanuser.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsimpanuser.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsimpanuser.ForeColor = System.Drawing.Color.Black
        Me.cmdsimpanuser.Image = My.Resources.Resources.diskette2
        Me.cmdsimpanuser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsimpanuser.Location = New System.Drawing.Point(107, 155)
        Me.cmdsimpanuser.Name = "cmdsimpanuser"
        Me.cmdsimpanuser.Size = New System.Drawing.Size(78, 26)
        Me.cmdsimpanuser.TabIndex = 5
        Me.cmdsimpanuser.Text = "Tambah"
        Me.cmdsimpanuser.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsimpanuser, "Save")
        Me.cmdsimpanuser.UseVisualStyleBackColor = True
        '
        'cmdsimpanpassword
        '
        Me.cmdsimpanpassword.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsimpanpassword.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsimpanpassword.ForeColor = System.Drawing.Color.Black
        Me.cmdsimpanpassword.Image = My.Resources.Resources.diskette2
        Me.cmdsimpanpassword.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsimpanpassword.Location = New System.Drawing.Point(341, 208)
        Me.cmdsimpanpassword.Name = "cmdsimpanpassword"
        Me.cmdsimpanpassword.Size = New System.Drawing.Size(78, 26)
        Me.cmdsimpanpassword.TabIndex = 4
        Me.cmdsimpanpassword.Text = "Simpan"
        Me.cmdsimpanpassword.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsimpanpassword, "Save")
        Me.cmdsimpanpassword.UseVisualStyleBackColor = True
        '
        'cmdsimpanakses
        '
        Me.cmdsimpanakses.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsimpanakses.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsimpanakses.ForeColor = System.Drawing.Color.Black
        Me.cmdsimpanakses.Image = My.Resources.Resources.diskette2
        Me.cmdsimpanakses.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsimpanakses.Location = New System.Drawing.Point(740, 307)
        Me.cmdsimpanakses.Name = "cmdsimpanakses"
        Me.cmdsimpanakses.Size = New System.Drawing.Size(78, 26)
        Me.cmdsimpanakses.TabIndex = 47
        Me.cmdsimpanakses.Text = "Simpan"
        Me.cmdsimpanakses.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsimpanakses, "Save")
        Me.cmdsimpanakses.UseVisualStyleBackColor = True
        '
        'cmdcleandatabase
        '
        Me.cmdcleandatabase.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdcleandatabase.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdcleandatabase.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcleandatabase.ForeColor = System.Drawing.Color.Black
        Me.cmdcleandatabase.Image = CType(resources.GetObject("cmdcleandatabase.Image"), System.Drawing.Image)
        Me.cmdcleandatabase.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcleandatabase.Location = New System.Drawing.Point(21, 292)
        Me.cmdcleandatabase.Name = "cmdcleandatabase"
        Me.cmdcleandatabase.Size = New System.Drawing.Size(170, 40)
        Me.cmdcleandatabase.TabIndex = 61
        Me.cmdcleandatabase.Text = "Bersihkan Database"
        Me.cmdcleandatabase.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdcleandatabase, "Save")
        Me.cmdcleandatabase.UseVisualStyleBackColor = True
        '
        'cmdcarirestore
        '
        Me.cmdcarirestore.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdcarirestore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcarirestore.ForeColor = System.Drawing.Color.Black
        Me.cmdcarirestore.Image = My.Resources.Resources.search2
        Me.cmdcarirestore.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcarirestore.Location = New System.Drawing.Point(412, 239)
        Me.cmdcarirestore.Name = "cmdcarirestore"
        Me.cmdcarirestore.Size = New System.Drawing.Size(60, 26)
        Me.cmdcarirestore.TabIndex = 60
        Me.cmdcarirestore.Text = "Cari"
        Me.cmdcarirestore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdcarirestore, "Save")
        Me.cmdcarirestore.UseVisualStyleBackColor = True
        '
        'cmdcaribackup
        '
        Me.cmdcaribackup.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdcaribackup.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcaribackup.ForeColor = System.Drawing.Color.Black
        Me.cmdcaribackup.Image = My.Resources.Resources.search2
        Me.cmdcaribackup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcaribackup.Location = New System.Drawing.Point(412, 72)
        Me.cmdcaribackup.Name = "cmdcaribackup"
        Me.cmdcaribackup.Size = New System.Drawing.Size(60, 26)
        Me.cmdcaribackup.TabIndex = 59
        Me.cmdcaribackup.Text = "Cari"
        Me.cmdcaribackup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdcaribackup, "Save")
        Me.cmdcaribackup.UseVisualStyleBackColor = True
        '
        'cmdprosesrestore
        '
        Me.cmdprosesrestore.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdprosesrestore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdprosesrestore.ForeColor = System.Drawing.Color.Black
        Me.cmdprosesrestore.Image = My.Resources.Resources.settings2
        Me.cmdprosesrestore.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdprosesrestore.Location = New System.Drawing.Point(112, 275)
        Me.cmdprosesrestore.Name = "cmdprosesrestore"
        Me.cmdprosesrestore.Size = New System.Drawing.Size(78, 26)
        Me.cmdprosesrestore.TabIndex = 58
        Me.cmdprosesrestore.Text = "Proses"
        Me.cmdprosesrestore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdprosesrestore, "Save")
        Me.cmdprosesrestore.UseVisualStyleBackColor = True
        '
        'cmdprosesbackup
        '
        Me.cmdprosesbackup.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdprosesbackup.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdprosesbackup.ForeColor = System.Drawing.Color.Black
        Me.cmdprosesbackup.Image = My.Resources.Resources.settings2
        Me.cmdprosesbackup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdprosesbackup.Location = New System.Drawing.Point(112, 110)
        Me.cmdprosesbackup.Name = "cmdprosesbackup"
        Me.cmdprosesbackup.Size = New System.Drawing.Size(78, 26)
        Me.cmdprosesbackup.TabIndex = 50
        Me.cmdprosesbackup.Text = "Proses"
        Me.cmdprosesbackup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdprosesbackup, "Save")
        Me.cmdprosesbackup.UseVisualStyleBackColor = True
        '
        'cmdclosepembelian
        '
        Me.cmdclosepembelian.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdclosepembelian.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdclosepembelian.BackgroundImage = My.Resources.Resources.close
        Me.cmdclosepembelian.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdclosepembelian.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdclosepembelian.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclosepembelian.ForeColor = System.Drawing.SystemColors.Control
        Me.cmdclosepembelian.Location = New System.Drawing.Point(971, 22)
        Me.cmdclosepembelian.Name = "cmdclosepembelian"
        Me.cmdclosepembelian.Size = New System.Drawing.Size(36, 30)
        Me.cmdclosepembelian.TabIndex = 189
        Me.ToolTip1.SetToolTip(Me.cmdclosepembelian, "Close")
        Me.cmdclosepembelian.UseVisualStyleBackColor = True
        '
        'cmdeditpo
        '
        Me.cmdeditpo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdeditpo.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdeditpo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdeditpo.ForeColor = System.Drawing.Color.Black
        Me.cmdeditpo.Image = My.Resources.Resources.edit
        Me.cmdeditpo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdeditpo.Location = New System.Drawing.Point(148, 238)
        Me.cmdeditpo.Name = "cmdeditpo"
        Me.cmdeditpo.Size = New System.Drawing.Size(79, 41)
        Me.cmdeditpo.TabIndex = 212
        Me.cmdeditpo.Text = "Edit"
        Me.cmdeditpo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdeditpo, "Edit")
        Me.cmdeditpo.UseVisualStyleBackColor = True
        '
        'cmdsearchpo
        '
        Me.cmdsearchpo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdsearchpo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdsearchpo.BackgroundImage = My.Resources.Resources.search
        Me.cmdsearchpo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdsearchpo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdsearchpo.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsearchpo.ForeColor = System.Drawing.SystemColors.Control
        Me.cmdsearchpo.Location = New System.Drawing.Point(261, 3)
        Me.cmdsearchpo.Name = "cmdsearchpo"
        Me.cmdsearchpo.Size = New System.Drawing.Size(24, 24)
        Me.cmdsearchpo.TabIndex = 191
        Me.ToolTip1.SetToolTip(Me.cmdsearchpo, "Cari")
        Me.cmdsearchpo.UseVisualStyleBackColor = False
        '
        'cmdcancelpo
        '
        Me.cmdcancelpo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdcancelpo.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdcancelpo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcancelpo.ForeColor = System.Drawing.Color.Black
        Me.cmdcancelpo.Image = My.Resources.Resources.close_1_
        Me.cmdcancelpo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcancelpo.Location = New System.Drawing.Point(241, 238)
        Me.cmdcancelpo.Name = "cmdcancelpo"
        Me.cmdcancelpo.Size = New System.Drawing.Size(84, 41)
        Me.cmdcancelpo.TabIndex = 22
        Me.cmdcancelpo.Text = "Batal"
        Me.cmdcancelpo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdcancelpo, "Cancel")
        Me.cmdcancelpo.UseVisualStyleBackColor = True
        '
        'cmdsavepo
        '
        Me.cmdsavepo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdsavepo.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsavepo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsavepo.ForeColor = System.Drawing.Color.Black
        Me.cmdsavepo.Image = My.Resources.Resources.diskette3
        Me.cmdsavepo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsavepo.Location = New System.Drawing.Point(20, 238)
        Me.cmdsavepo.Name = "cmdsavepo"
        Me.cmdsavepo.Size = New System.Drawing.Size(115, 41)
        Me.cmdsavepo.TabIndex = 21
        Me.cmdsavepo.Text = "Simpan"
        Me.cmdsavepo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsavepo, "Save")
        Me.cmdsavepo.UseVisualStyleBackColor = True
        '
        'cmdcancelreceived
        '
        Me.cmdcancelreceived.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdcancelreceived.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdcancelreceived.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcancelreceived.ForeColor = System.Drawing.Color.Black
        Me.cmdcancelreceived.Image = My.Resources.Resources.close_1_
        Me.cmdcancelreceived.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcancelreceived.Location = New System.Drawing.Point(125, 251)
        Me.cmdcancelreceived.Name = "cmdcancelreceived"
        Me.cmdcancelreceived.Size = New System.Drawing.Size(87, 39)
        Me.cmdcancelreceived.TabIndex = 12
        Me.cmdcancelreceived.Text = "Batal"
        Me.cmdcancelreceived.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdcancelreceived, "Cancel")
        Me.cmdcancelreceived.UseVisualStyleBackColor = True
        '
        'cmdsavereceived
        '
        Me.cmdsavereceived.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdsavereceived.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsavereceived.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsavereceived.ForeColor = System.Drawing.Color.Black
        Me.cmdsavereceived.Image = My.Resources.Resources.diskette3
        Me.cmdsavereceived.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsavereceived.Location = New System.Drawing.Point(13, 251)
        Me.cmdsavereceived.Name = "cmdsavereceived"
        Me.cmdsavereceived.Size = New System.Drawing.Size(100, 38)
        Me.cmdsavereceived.TabIndex = 11
        Me.cmdsavereceived.Text = "Simpan"
        Me.cmdsavereceived.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsavereceived, "Save")
        Me.cmdsavereceived.UseVisualStyleBackColor = True
        '
        'cmdcanceldaftar
        '
        Me.cmdcanceldaftar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdcanceldaftar.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdcanceldaftar.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcanceldaftar.ForeColor = System.Drawing.Color.Black
        Me.cmdcanceldaftar.Image = My.Resources.Resources.close_1_
        Me.cmdcanceldaftar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcanceldaftar.Location = New System.Drawing.Point(119, 250)
        Me.cmdcanceldaftar.Name = "cmdcanceldaftar"
        Me.cmdcanceldaftar.Size = New System.Drawing.Size(90, 39)
        Me.cmdcanceldaftar.TabIndex = 12
        Me.cmdcanceldaftar.Text = "Batal"
        Me.cmdcanceldaftar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdcanceldaftar, "Cancel")
        Me.cmdcanceldaftar.UseVisualStyleBackColor = True
        '
        'cmdeditdaftar
        '
        Me.cmdeditdaftar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdeditdaftar.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdeditdaftar.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdeditdaftar.ForeColor = System.Drawing.Color.Black
        Me.cmdeditdaftar.Image = My.Resources.Resources.edit
        Me.cmdeditdaftar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdeditdaftar.Location = New System.Drawing.Point(13, 251)
        Me.cmdeditdaftar.Name = "cmdeditdaftar"
        Me.cmdeditdaftar.Size = New System.Drawing.Size(84, 39)
        Me.cmdeditdaftar.TabIndex = 11
        Me.cmdeditdaftar.Text = "Edit"
        Me.cmdeditdaftar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdeditdaftar, "Edit")
        Me.cmdeditdaftar.UseVisualStyleBackColor = True
        '
        'cmdcancelstokgudang
        '
        Me.cmdcancelstokgudang.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdcancelstokgudang.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdcancelstokgudang.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcancelstokgudang.ForeColor = System.Drawing.Color.Black
        Me.cmdcancelstokgudang.Image = My.Resources.Resources.close_1_
        Me.cmdcancelstokgudang.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcancelstokgudang.Location = New System.Drawing.Point(129, 255)
        Me.cmdcancelstokgudang.Name = "cmdcancelstokgudang"
        Me.cmdcancelstokgudang.Size = New System.Drawing.Size(90, 39)
        Me.cmdcancelstokgudang.TabIndex = 187
        Me.cmdcancelstokgudang.Text = "Batal"
        Me.cmdcancelstokgudang.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdcancelstokgudang, "Cancel")
        Me.cmdcancelstokgudang.UseVisualStyleBackColor = True
        '
        'cmdsavestokgudang
        '
        Me.cmdsavestokgudang.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdsavestokgudang.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsavestokgudang.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsavestokgudang.ForeColor = System.Drawing.Color.Black
        Me.cmdsavestokgudang.Image = My.Resources.Resources.diskette3
        Me.cmdsavestokgudang.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsavestokgudang.Location = New System.Drawing.Point(10, 255)
        Me.cmdsavestokgudang.Name = "cmdsavestokgudang"
        Me.cmdsavestokgudang.Size = New System.Drawing.Size(108, 39)
        Me.cmdsavestokgudang.TabIndex = 186
        Me.cmdsavestokgudang.Text = "Simpan"
        Me.cmdsavestokgudang.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsavestokgudang, "Save")
        Me.cmdsavestokgudang.UseVisualStyleBackColor = True
        '
        'cmdclosekonsinyasi
        '
        Me.cmdclosekonsinyasi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdclosekonsinyasi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdclosekonsinyasi.BackgroundImage = My.Resources.Resources.close
        Me.cmdclosekonsinyasi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdclosekonsinyasi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdclosekonsinyasi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclosekonsinyasi.ForeColor = System.Drawing.SystemColors.Control
        Me.cmdclosekonsinyasi.Location = New System.Drawing.Point(971, 22)
        Me.cmdclosekonsinyasi.Name = "cmdclosekonsinyasi"
        Me.cmdclosekonsinyasi.Size = New System.Drawing.Size(36, 30)
        Me.cmdclosekonsinyasi.TabIndex = 189
        Me.ToolTip1.SetToolTip(Me.cmdclosekonsinyasi, "Close")
        Me.cmdclosekonsinyasi.UseVisualStyleBackColor = True
        '
        'cmdcancelkonsinyasi
        '
        Me.cmdcancelkonsinyasi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdcancelkonsinyasi.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdcancelkonsinyasi.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcancelkonsinyasi.ForeColor = System.Drawing.Color.Black
        Me.cmdcancelkonsinyasi.Image = My.Resources.Resources.close_1_
        Me.cmdcancelkonsinyasi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcancelkonsinyasi.Location = New System.Drawing.Point(137, 238)
        Me.cmdcancelkonsinyasi.Name = "cmdcancelkonsinyasi"
        Me.cmdcancelkonsinyasi.Size = New System.Drawing.Size(94, 41)
        Me.cmdcancelkonsinyasi.TabIndex = 22
        Me.cmdcancelkonsinyasi.Text = "Batal"
        Me.cmdcancelkonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdcancelkonsinyasi, "Cancel")
        Me.cmdcancelkonsinyasi.UseVisualStyleBackColor = True
        '
        'cmdsavekonsinyasi
        '
        Me.cmdsavekonsinyasi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdsavekonsinyasi.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsavekonsinyasi.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsavekonsinyasi.ForeColor = System.Drawing.Color.Black
        Me.cmdsavekonsinyasi.Image = My.Resources.Resources.diskette3
        Me.cmdsavekonsinyasi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsavekonsinyasi.Location = New System.Drawing.Point(20, 238)
        Me.cmdsavekonsinyasi.Name = "cmdsavekonsinyasi"
        Me.cmdsavekonsinyasi.Size = New System.Drawing.Size(104, 41)
        Me.cmdsavekonsinyasi.TabIndex = 21
        Me.cmdsavekonsinyasi.Text = "Simpan"
        Me.cmdsavekonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsavekonsinyasi, "Save")
        Me.cmdsavekonsinyasi.UseVisualStyleBackColor = True
        '
        'cmdcancelreturkonsinyasi
        '
        Me.cmdcancelreturkonsinyasi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdcancelreturkonsinyasi.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdcancelreturkonsinyasi.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcancelreturkonsinyasi.ForeColor = System.Drawing.Color.Black
        Me.cmdcancelreturkonsinyasi.Image = My.Resources.Resources.close_1_
        Me.cmdcancelreturkonsinyasi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcancelreturkonsinyasi.Location = New System.Drawing.Point(137, 238)
        Me.cmdcancelreturkonsinyasi.Name = "cmdcancelreturkonsinyasi"
        Me.cmdcancelreturkonsinyasi.Size = New System.Drawing.Size(94, 41)
        Me.cmdcancelreturkonsinyasi.TabIndex = 22
        Me.cmdcancelreturkonsinyasi.Text = "Batal"
        Me.cmdcancelreturkonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdcancelreturkonsinyasi, "Cancel")
        Me.cmdcancelreturkonsinyasi.UseVisualStyleBackColor = True
        '
        'cmdsavereturkonsinyasi
        '
        Me.cmdsavereturkonsinyasi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdsavereturkonsinyasi.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsavereturkonsinyasi.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsavereturkonsinyasi.ForeColor = System.Drawing.Color.Black
        Me.cmdsavereturkonsinyasi.Image = My.Resources.Resources.diskette3
        Me.cmdsavereturkonsinyasi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsavereturkonsinyasi.Location = New System.Drawing.Point(20, 238)
        Me.cmdsavereturkonsinyasi.Name = "cmdsavereturkonsinyasi"
        Me.cmdsavereturkonsinyasi.Size = New System.Drawing.Size(104, 41)
        Me.cmdsavereturkonsinyasi.TabIndex = 21
        Me.cmdsavereturkonsinyasi.Text = "Simpan"
        Me.cmdsavereturkonsinyasi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsavereturkonsinyasi, "Save")
        Me.cmdsavereturkonsinyasi.UseVisualStyleBackColor = True
        '
        'cmdclosepenjualan
        '
        Me.cmdclosepenjualan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdclosepenjualan.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdclosepenjualan.BackgroundImage = My.Resources.Resources.close
        Me.cmdclosepenjualan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdclosepenjualan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdclosepenjualan.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclosepenjualan.ForeColor = System.Drawing.SystemColors.Control
        Me.cmdclosepenjualan.Location = New System.Drawing.Point(971, 22)
        Me.cmdclosepenjualan.Name = "cmdclosepenjualan"
        Me.cmdclosepenjualan.Size = New System.Drawing.Size(36, 30)
        Me.cmdclosepenjualan.TabIndex = 189
        Me.ToolTip1.SetToolTip(Me.cmdclosepenjualan, "Close")
        Me.cmdclosepenjualan.UseVisualStyleBackColor = True
        '
        'cmdpendingpenjualan
        '
        Me.cmdpendingpenjualan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdpendingpenjualan.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdpendingpenjualan.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdpendingpenjualan.ForeColor = System.Drawing.Color.Black
        Me.cmdpendingpenjualan.Image = My.Resources.Resources.expired2
        Me.cmdpendingpenjualan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdpendingpenjualan.Location = New System.Drawing.Point(127, 291)
        Me.cmdpendingpenjualan.Name = "cmdpendingpenjualan"
        Me.cmdpendingpenjualan.Size = New System.Drawing.Size(108, 39)
        Me.cmdpendingpenjualan.TabIndex = 7
        Me.cmdpendingpenjualan.Text = "Pending"
        Me.cmdpendingpenjualan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdpendingpenjualan, "Pending")
        Me.cmdpendingpenjualan.UseVisualStyleBackColor = True
        '
        'cmdcancelpenjualan
        '
        Me.cmdcancelpenjualan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdcancelpenjualan.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdcancelpenjualan.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcancelpenjualan.ForeColor = System.Drawing.Color.Black
        Me.cmdcancelpenjualan.Image = My.Resources.Resources.close_1_
        Me.cmdcancelpenjualan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcancelpenjualan.Location = New System.Drawing.Point(355, 291)
        Me.cmdcancelpenjualan.Name = "cmdcancelpenjualan"
        Me.cmdcancelpenjualan.Size = New System.Drawing.Size(89, 39)
        Me.cmdcancelpenjualan.TabIndex = 9
        Me.cmdcancelpenjualan.Text = "Batal"
        Me.cmdcancelpenjualan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdcancelpenjualan, "Cancel")
        Me.cmdcancelpenjualan.UseVisualStyleBackColor = True
        '
        'cmdbayarpenjualan
        '
        Me.cmdbayarpenjualan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdbayarpenjualan.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdbayarpenjualan.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdbayarpenjualan.ForeColor = System.Drawing.Color.Black
        Me.cmdbayarpenjualan.Image = My.Resources.Resources.money2
        Me.cmdbayarpenjualan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdbayarpenjualan.Location = New System.Drawing.Point(19, 291)
        Me.cmdbayarpenjualan.Name = "cmdbayarpenjualan"
        Me.cmdbayarpenjualan.Size = New System.Drawing.Size(102, 39)
        Me.cmdbayarpenjualan.TabIndex = 6
        Me.cmdbayarpenjualan.Text = "Bayar"
        Me.cmdbayarpenjualan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdbayarpenjualan, "Bayar")
        Me.cmdbayarpenjualan.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Image = My.Resources.Resources.diskette3
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(13, 251)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(100, 38)
        Me.Button8.TabIndex = 11
        Me.Button8.Text = "Simpan"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button8, "Save")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Image = My.Resources.Resources.close_1_
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(125, 251)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(87, 39)
        Me.Button7.TabIndex = 12
        Me.Button7.Text = "Batal"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button7, "Cancel")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button10.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Image = My.Resources.Resources.edit
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(13, 251)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(84, 39)
        Me.Button10.TabIndex = 11
        Me.Button10.Text = "Edit"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button10, "Save")
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Image = My.Resources.Resources.close_1_
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(119, 250)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(90, 39)
        Me.Button9.TabIndex = 12
        Me.Button9.Text = "Batal"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button9, "Cancel")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Image = My.Resources.Resources.diskette3
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.Location = New System.Drawing.Point(10, 255)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(108, 39)
        Me.Button12.TabIndex = 186
        Me.Button12.Text = "Simpan"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button12, "Save")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.Image = My.Resources.Resources.close_1_
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(129, 255)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(90, 39)
        Me.Button11.TabIndex = 187
        Me.Button11.Text = "Batal"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button11, "Cancel")
        Me.Button11.UseVisualStyleBackColor = True
        '
        'cmdcancelsinkronso
        '
        Me.cmdcancelsinkronso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdcancelsinkronso.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdcancelsinkronso.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcancelsinkronso.ForeColor = System.Drawing.Color.Black
        Me.cmdcancelsinkronso.Image = My.Resources.Resources.close_1_
        Me.cmdcancelsinkronso.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcancelsinkronso.Location = New System.Drawing.Point(131, 256)
        Me.cmdcancelsinkronso.Name = "cmdcancelsinkronso"
        Me.cmdcancelsinkronso.Size = New System.Drawing.Size(89, 39)
        Me.cmdcancelsinkronso.TabIndex = 9
        Me.cmdcancelsinkronso.Text = "Batal"
        Me.cmdcancelsinkronso.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdcancelsinkronso, "Cancel")
        Me.cmdcancelsinkronso.UseVisualStyleBackColor = True
        '
        'cmdsimpansinkronso
        '
        Me.cmdsimpansinkronso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdsimpansinkronso.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsimpansinkronso.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsimpansinkronso.ForeColor = System.Drawing.Color.Black
        Me.cmdsimpansinkronso.Image = My.Resources.Resources.diskette3
        Me.cmdsimpansinkronso.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsimpansinkronso.Location = New System.Drawing.Point(14, 256)
        Me.cmdsimpansinkronso.Name = "cmdsimpansinkronso"
        Me.cmdsimpansinkronso.Size = New System.Drawing.Size(102, 39)
        Me.cmdsimpansinkronso.TabIndex = 8
        Me.cmdsimpansinkronso.Text = "Simpan"
        Me.cmdsimpansinkronso.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsimpansinkronso, "Simpan")
        Me.cmdsimpansinkronso.UseVisualStyleBackColor = True
        '
        'PanelPenjualan
        '
        Me.PanelPenjualan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelPenjualan.Controls.Add(Me.cmdclosepenjualan)
        Me.PanelPenjualan.Controls.Add(Me.SplitContainer3)
        Me.PanelPenjualan.Controls.Add(Me.Label19)
        Me.PanelPenjualan.Controls.Add(Me.ListView5)
        Me.PanelPenjualan.Controls.Add(Me.ListView6)
        Me.PanelPenjualan.Location = New System.Drawing.Point(0, 77)
        Me.PanelPenjualan.Name = "PanelPenjualan"
        Me.PanelPenjualan.Size = New System.Drawing.Size(1034, 441)
        Me.PanelPenjualan.TabIndex = 10
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer3.IsSplitterFixed = True
        Me.SplitContainer3.Location = New System.Drawing.Point(14, 73)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.AutoScroll = True
        Me.SplitContainer3.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.txtbarcodepenjualan)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label57)
        Me.SplitContainer3.Panel1.Controls.Add(Me.lvlistitempenjualan)
        Me.SplitContainer3.Panel1.Controls.Add(Me.txtcaripenjualan)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label13)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.AutoScroll = True
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label37)
        Me.SplitContainer3.Panel2.Controls.Add(Me.txtkembalianpenjualan)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label33)
        Me.SplitContainer3.Panel2.Controls.Add(Me.cmddaftarpending)
        Me.SplitContainer3.Panel2.Controls.Add(Me.txttunaipenjualan)
        Me.SplitContainer3.Panel2.Controls.Add(Me.cmdpendingpenjualan)
        Me.SplitContainer3.Panel2.Controls.Add(Me.lblidtransaksipenjualan)
        Me.SplitContainer3.Panel2.Controls.Add(Me.lblitempenjualan)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label30)
        Me.SplitContainer3.Panel2.Controls.Add(Me.cmdcancelpenjualan)
        Me.SplitContainer3.Panel2.Controls.Add(Me.cmdbayarpenjualan)
        Me.SplitContainer3.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer3.Panel2.Controls.Add(Me.tabelpenjualan)
        Me.SplitContainer3.Size = New System.Drawing.Size(1005, 353)
        Me.SplitContainer3.SplitterDistance = 220
        Me.SplitContainer3.TabIndex = 181
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = My.Resources.Resources.point_of_sale
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel1.Location = New System.Drawing.Point(5, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(206, 133)
        Me.Panel1.TabIndex = 51
        '
        'txtbarcodepenjualan
        '
        Me.txtbarcodepenjualan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtbarcodepenjualan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbarcodepenjualan.Location = New System.Drawing.Point(91, 139)
        Me.txtbarcodepenjualan.Name = "txtbarcodepenjualan"
        Me.txtbarcodepenjualan.Size = New System.Drawing.Size(122, 22)
        Me.txtbarcodepenjualan.TabIndex = 0
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(22, 142)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(63, 16)
        Me.Label57.TabIndex = 125
        Me.Label57.Text = "Barcode :"
        '
        'lvlistitempenjualan
        '
        Me.lvlistitempenjualan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvlistitempenjualan.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvlistitempenjualan.FullRowSelect = True
        Me.lvlistitempenjualan.HideSelection = False
        Me.lvlistitempenjualan.Location = New System.Drawing.Point(3, 200)
        Me.lvlistitempenjualan.Name = "lvlistitempenjualan"
        Me.lvlistitempenjualan.Size = New System.Drawing.Size(210, 146)
        Me.lvlistitempenjualan.TabIndex = 4
        Me.lvlistitempenjualan.UseCompatibleStateImageBehavior = False
        Me.lvlistitempenjualan.View = System.Windows.Forms.View.Details
        '
        'txtcaripenjualan
        '
        Me.txtcaripenjualan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtcaripenjualan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcaripenjualan.Location = New System.Drawing.Point(91, 167)
        Me.txtcaripenjualan.Name = "txtcaripenjualan"
        Me.txtcaripenjualan.Size = New System.Drawing.Size(122, 22)
        Me.txtcaripenjualan.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(18, 170)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 16)
        Me.Label13.TabIndex = 124
        Me.Label13.Text = "Cari Item :"
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(542, 323)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(91, 18)
        Me.Label37.TabIndex = 190
        Me.Label37.Text = "Kembalian :"
        '
        'txtkembalianpenjualan
        '
        Me.txtkembalianpenjualan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtkembalianpenjualan.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtkembalianpenjualan.Location = New System.Drawing.Point(639, 318)
        Me.txtkembalianpenjualan.Name = "txtkembalianpenjualan"
        Me.txtkembalianpenjualan.Size = New System.Drawing.Size(128, 26)
        Me.txtkembalianpenjualan.TabIndex = 5
        Me.txtkembalianpenjualan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(580, 290)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 18)
        Me.Label33.TabIndex = 54
        Me.Label33.Text = "Tunai :"
        '
        'txttunaipenjualan
        '
        Me.txttunaipenjualan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txttunaipenjualan.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttunaipenjualan.Location = New System.Drawing.Point(639, 285)
        Me.txttunaipenjualan.Name = "txttunaipenjualan"
        Me.txttunaipenjualan.Size = New System.Drawing.Size(128, 26)
        Me.txttunaipenjualan.TabIndex = 4
        Me.txttunaipenjualan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblidtransaksipenjualan
        '
        Me.lblidtransaksipenjualan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblidtransaksipenjualan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblidtransaksipenjualan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblidtransaksipenjualan.Location = New System.Drawing.Point(458, 320)
        Me.lblidtransaksipenjualan.Name = "lblidtransaksipenjualan"
        Me.lblidtransaksipenjualan.Size = New System.Drawing.Size(78, 22)
        Me.lblidtransaksipenjualan.TabIndex = 187
        Me.lblidtransaksipenjualan.Text = "LBLId"
        Me.lblidtransaksipenjualan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblidtransaksipenjualan.Visible = False
        '
        'lblitempenjualan
        '
        Me.lblitempenjualan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblitempenjualan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblitempenjualan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblitempenjualan.Location = New System.Drawing.Point(516, 287)
        Me.lblitempenjualan.Name = "lblitempenjualan"
        Me.lblitempenjualan.Size = New System.Drawing.Size(49, 22)
        Me.lblitempenjualan.TabIndex = 126
        Me.lblitempenjualan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    End Sub

End Class
