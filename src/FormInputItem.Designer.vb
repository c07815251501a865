<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInputItem
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormInputItem))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdsimpan = New System.Windows.Forms.Button()
        Me.txtidtransaksi = New System.Windows.Forms.TextBox()
        Me.cbkonsinyasimasuk = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rbbarang = New System.Windows.Forms.RadioButton()
        Me.rbjasa = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtrak = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.rbtidakdijual = New System.Windows.Forms.RadioButton()
        Me.rbmasihdijual = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmbsatuan = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtnamaitem = New System.Windows.Forms.TextBox()
        Me.lblinput = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.cmbjenis = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbsupplier = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtstokawal = New System.Windows.Forms.TextBox()
        Me.txtkodeitem = New System.Windows.Forms.TextBox()
        Me.lblstokawal = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblsupplier = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdsimpan
        '
        Me.cmdsimpan.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsimpan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsimpan.ForeColor = System.Drawing.Color.Black
        Me.cmdsimpan.Image = Global.POS.My.Resources.Resources.diskette2
        Me.cmdsimpan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsimpan.Location = New System.Drawing.Point(119, 364)
        Me.cmdsimpan.Name = "cmdsimpan"
        Me.cmdsimpan.Size = New System.Drawing.Size(78, 26)
        Me.cmdsimpan.TabIndex = 191
        Me.cmdsimpan.Text = "Simpan"
        Me.cmdsimpan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdsimpan, "Save")
        Me.cmdsimpan.UseVisualStyleBackColor = True
        '
        'txtidtransaksi
        '
        Me.txtidtransaksi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidtransaksi.Location = New System.Drawing.Point(12, 391)
        Me.txtidtransaksi.MaxLength = 15
        Me.txtidtransaksi.Name = "txtidtransaksi"
        Me.txtidtransaksi.Size = New System.Drawing.Size(80, 22)
        Me.txtidtransaksi.TabIndex = 163
        Me.txtidtransaksi.Visible = False
        '
        'cbkonsinyasimasuk
        '
        Me.cbkonsinyasimasuk.AutoSize = True
        Me.cbkonsinyasimasuk.Location = New System.Drawing.Point(225, 340)
        Me.cbkonsinyasimasuk.Name = "cbkonsinyasimasuk"
        Me.cbkonsinyasimasuk.Size = New System.Drawing.Size(111, 17)
        Me.cbkonsinyasimasuk.TabIndex = 200
        Me.cbkonsinyasimasuk.Text = "Konsinyasi Masuk"
        Me.cbkonsinyasimasuk.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.rbbarang)
        Me.Panel1.Controls.Add(Me.rbjasa)
        Me.Panel1.Location = New System.Drawing.Point(119, 76)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(107, 54)
        Me.Panel1.TabIndex = 208
        '
        'rbbarang
        '
        Me.rbbarang.AutoSize = True
        Me.rbbarang.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbbarang.Location = New System.Drawing.Point(3, 3)
        Me.rbbarang.Name = "rbbarang"
        Me.rbbarang.Size = New System.Drawing.Size(71, 20)
        Me.rbbarang.TabIndex = 1
        Me.rbbarang.TabStop = True
        Me.rbbarang.Text = "Barang"
        Me.rbbarang.UseVisualStyleBackColor = True
        '
        'rbjasa
        '
        Me.rbjasa.AutoSize = True
        Me.rbjasa.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbjasa.Location = New System.Drawing.Point(3, 29)
        Me.rbjasa.Name = "rbjasa"
        Me.rbjasa.Size = New System.Drawing.Size(54, 20)
        Me.rbjasa.TabIndex = 2
        Me.rbjasa.TabStop = True
        Me.rbjasa.Text = "Jasa"
        Me.rbjasa.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(203, 251)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(121, 26)
        Me.Label14.TabIndex = 206
        Me.Label14.Text = "Posisi penempatan item" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "didalam Rak / Etalase"
        '
        'txtrak
        '
        Me.txtrak.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrak.Location = New System.Drawing.Point(119, 252)
        Me.txtrak.MaxLength = 50
        Me.txtrak.Name = "txtrak"
        Me.txtrak.Size = New System.Drawing.Size(78, 22)
        Me.txtrak.TabIndex = 184
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(75, 255)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 16)
        Me.Label13.TabIndex = 207
        Me.Label13.Text = "Rak :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(228, 190)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(132, 26)
        Me.Label10.TabIndex = 204
        Me.Label10.Text = "Satuan tidak dapat diubah" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "setelah data tersimpan"
        '
        'rbtidakdijual
        '
        Me.rbtidakdijual.AutoSize = True
        Me.rbtidakdijual.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtidakdijual.Location = New System.Drawing.Point(219, 280)
        Me.rbtidakdijual.Name = "rbtidakdijual"
        Me.rbtidakdijual.Size = New System.Drawing.Size(90, 20)
        Me.rbtidakdijual.TabIndex = 186
        Me.rbtidakdijual.TabStop = True
        Me.rbtidakdijual.Text = "Tidak dijual"
        Me.rbtidakdijual.UseVisualStyleBackColor = True
        '
        'rbmasihdijual
        '
        Me.rbmasihdijual.AutoSize = True
        Me.rbmasihdijual.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbmasihdijual.Location = New System.Drawing.Point(119, 280)
        Me.rbmasihdijual.Name = "rbmasihdijual"
        Me.rbmasihdijual.Size = New System.Drawing.Size(94, 20)
        Me.rbmasihdijual.TabIndex = 185
        Me.rbmasihdijual.TabStop = True
        Me.rbmasihdijual.Text = "Masih dijual"
        Me.rbmasihdijual.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(31, 282)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 16)
        Me.Label11.TabIndex = 203
        Me.Label11.Text = "Status Item :"
        '
        'cmbsatuan
        '
        Me.cmbsatuan.DropDownHeight = 115
        Me.cmbsatuan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbsatuan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsatuan.FormattingEnabled = True
        Me.cmbsatuan.IntegralHeight = False
        Me.cmbsatuan.Location = New System.Drawing.Point(119, 192)
        Me.cmbsatuan.Name = "cmbsatuan"
        Me.cmbsatuan.Size = New System.Drawing.Size(100, 24)
        Me.cmbsatuan.TabIndex = 182
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(30, 195)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 16)
        Me.Label9.TabIndex = 202
        Me.Label9.Text = "Satuan Jual :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(45, 79)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 16)
        Me.Label8.TabIndex = 201
        Me.Label8.Text = "Tipe Item :"
        '
        'txtnamaitem
        '
        Me.txtnamaitem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnamaitem.Location = New System.Drawing.Point(119, 164)
        Me.txtnamaitem.MaxLength = 50
        Me.txtnamaitem.Name = "txtnamaitem"
        Me.txtnamaitem.Size = New System.Drawing.Size(214, 22)
        Me.txtnamaitem.TabIndex = 181
        '
        'lblinput
        '
        Me.lblinput.AutoSize = True
        Me.lblinput.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinput.ForeColor = System.Drawing.Color.DimGray
        Me.lblinput.Location = New System.Drawing.Point(36, 31)
        Me.lblinput.Name = "lblinput"
        Me.lblinput.Size = New System.Drawing.Size(219, 29)
        Me.lblinput.TabIndex = 197
        Me.lblinput.Text = "INPUT DATA ITEM"
        Me.lblinput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.Black
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(26, 24)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(343, 1)
        Me.ListView1.TabIndex = 195
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'ListView2
        '
        Me.ListView2.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(26, 66)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(343, 3)
        Me.ListView2.TabIndex = 196
        Me.ListView2.UseCompatibleStateImageBehavior = False
        '
        'cmbjenis
        '
        Me.cmbjenis.DropDownHeight = 115
        Me.cmbjenis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbjenis.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbjenis.FormattingEnabled = True
        Me.cmbjenis.IntegralHeight = False
        Me.cmbjenis.Location = New System.Drawing.Point(119, 222)
        Me.cmbjenis.Name = "cmbjenis"
        Me.cmbjenis.Size = New System.Drawing.Size(193, 24)
        Me.cmbjenis.TabIndex = 183
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(68, 139)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 16)
        Me.Label1.TabIndex = 187
        Me.Label1.Text = "Kode :"
        '
        'cmbsupplier
        '
        Me.cmbsupplier.DropDownHeight = 115
        Me.cmbsupplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsupplier.FormattingEnabled = True
        Me.cmbsupplier.IntegralHeight = False
        Me.cmbsupplier.Location = New System.Drawing.Point(119, 306)
        Me.cmbsupplier.Name = "cmbsupplier"
        Me.cmbsupplier.Size = New System.Drawing.Size(214, 24)
        Me.cmbsupplier.TabIndex = 188
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(35, 167)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 16)
        Me.Label2.TabIndex = 190
        Me.Label2.Text = "Nama Item :"
        '
        'txtstokawal
        '
        Me.txtstokawal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtstokawal.Location = New System.Drawing.Point(119, 336)
        Me.txtstokawal.MaxLength = 50
        Me.txtstokawal.Name = "txtstokawal"
        Me.txtstokawal.Size = New System.Drawing.Size(78, 22)
        Me.txtstokawal.TabIndex = 189
        '
        'txtkodeitem
        '
        Me.txtkodeitem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtkodeitem.Location = New System.Drawing.Point(119, 136)
        Me.txtkodeitem.MaxLength = 15
        Me.txtkodeitem.Name = "txtkodeitem"
        Me.txtkodeitem.Size = New System.Drawing.Size(100, 22)
        Me.txtkodeitem.TabIndex = 180
        '
        'lblstokawal
        '
        Me.lblstokawal.AutoSize = True
        Me.lblstokawal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstokawal.Location = New System.Drawing.Point(40, 339)
        Me.lblstokawal.Name = "lblstokawal"
        Me.lblstokawal.Size = New System.Drawing.Size(73, 16)
        Me.lblstokawal.TabIndex = 194
        Me.lblstokawal.Text = "Stok Awal :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(68, 225)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 16)
        Me.Label3.TabIndex = 192
        Me.Label3.Text = "Jenis :"
        '
        'lblsupplier
        '
        Me.lblsupplier.AutoSize = True
        Me.lblsupplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsupplier.Location = New System.Drawing.Point(51, 309)
        Me.lblsupplier.Name = "lblsupplier"
        Me.lblsupplier.Size = New System.Drawing.Size(62, 16)
        Me.lblsupplier.TabIndex = 193
        Me.lblsupplier.Text = "Supplier :"
        '
        'FormInputItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(397, 415)
        Me.Controls.Add(Me.cbkonsinyasimasuk)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtrak)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.rbtidakdijual)
        Me.Controls.Add(Me.rbmasihdijual)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmbsatuan)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtnamaitem)
        Me.Controls.Add(Me.lblinput)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.cmdsimpan)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.cmbjenis)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbsupplier)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtstokawal)
        Me.Controls.Add(Me.txtkodeitem)
        Me.Controls.Add(Me.lblstokawal)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblsupplier)
        Me.Controls.Add(Me.txtidtransaksi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormInputItem"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Data Item"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtidtransaksi As System.Windows.Forms.TextBox
    Friend WithEvents cbkonsinyasimasuk As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rbbarang As System.Windows.Forms.RadioButton
    Friend WithEvents rbjasa As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtrak As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents rbtidakdijual As System.Windows.Forms.RadioButton
    Friend WithEvents rbmasihdijual As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbsatuan As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtnamaitem As System.Windows.Forms.TextBox
    Friend WithEvents lblinput As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents cmdsimpan As System.Windows.Forms.Button
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents cmbjenis As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbsupplier As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtstokawal As System.Windows.Forms.TextBox
    Friend WithEvents txtkodeitem As System.Windows.Forms.TextBox
    Friend WithEvents lblstokawal As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblsupplier As System.Windows.Forms.Label
End Class
