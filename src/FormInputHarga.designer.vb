<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInputHarga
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormInputHarga))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.txthargapokok = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdcekbarcode = New System.Windows.Forms.Button()
        Me.lblketerangan = New System.Windows.Forms.Label()
        Me.txthargajual = New System.Windows.Forms.TextBox()
        Me.txtnamaitem = New System.Windows.Forms.TextBox()
        Me.cmdsimpanharga = New System.Windows.Forms.Button()
        Me.lbljenis = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblsupplier = New System.Windows.Forms.Label()
        Me.txtbarcode = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblinput = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.panelharga = New System.Windows.Forms.Panel()
        Me.tabelhargabeli = New System.Windows.Forms.DataGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.ListView4 = New System.Windows.Forms.ListView()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.panelharga.SuspendLayout()
        CType(Me.tabelhargabeli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(12, 13)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.txthargapokok)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cmdcekbarcode)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblketerangan)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txthargajual)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtnamaitem)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cmdsimpanharga)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbljenis)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label12)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblsupplier)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtbarcode)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label9)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblinput)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListView2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label4)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel2.Controls.Add(Me.panelharga)
        Me.SplitContainer1.Size = New System.Drawing.Size(760, 355)
        Me.SplitContainer1.SplitterDistance = 370
        Me.SplitContainer1.SplitterWidth = 10
        Me.SplitContainer1.TabIndex = 163
        '
        'txthargapokok
        '
        Me.txthargapokok.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthargapokok.Location = New System.Drawing.Point(122, 240)
        Me.txthargapokok.MaxLength = 15
        Me.txthargapokok.Name = "txthargapokok"
        Me.txthargapokok.Size = New System.Drawing.Size(217, 26)
        Me.txthargapokok.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 243)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 18)
        Me.Label1.TabIndex = 175
        Me.Label1.Text = "Harga Pokok"
        '
        'cmdcekbarcode
        '
        Me.cmdcekbarcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdcekbarcode.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdcekbarcode.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdcekbarcode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcekbarcode.ForeColor = System.Drawing.Color.White
        Me.cmdcekbarcode.Location = New System.Drawing.Point(296, 188)
        Me.cmdcekbarcode.Name = "cmdcekbarcode"
        Me.cmdcekbarcode.Size = New System.Drawing.Size(43, 26)
        Me.cmdcekbarcode.TabIndex = 173
        Me.cmdcekbarcode.Text = "Cek"
        Me.cmdcekbarcode.UseVisualStyleBackColor = True
        '
        'lblketerangan
        '
        Me.lblketerangan.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblketerangan.ForeColor = System.Drawing.Color.Red
        Me.lblketerangan.Location = New System.Drawing.Point(19, 215)
        Me.lblketerangan.Name = "lblketerangan"
        Me.lblketerangan.Size = New System.Drawing.Size(320, 22)
        Me.lblketerangan.TabIndex = 172
        Me.lblketerangan.Text = "LBLketerangan"
        Me.lblketerangan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txthargajual
        '
        Me.txthargajual.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthargajual.Location = New System.Drawing.Point(122, 278)
        Me.txthargajual.MaxLength = 15
        Me.txthargajual.Name = "txthargajual"
        Me.txthargajual.Size = New System.Drawing.Size(217, 26)
        Me.txthargajual.TabIndex = 6
        '
        'txtnamaitem
        '
        Me.txtnamaitem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnamaitem.Location = New System.Drawing.Point(116, 73)
        Me.txtnamaitem.Name = "txtnamaitem"
        Me.txtnamaitem.Size = New System.Drawing.Size(223, 22)
        Me.txtnamaitem.TabIndex = 1
        '
        'cmdsimpanharga
        '
        Me.cmdsimpanharga.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdsimpanharga.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdsimpanharga.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsimpanharga.ForeColor = System.Drawing.Color.Black
        Me.cmdsimpanharga.Image = Global.POS.My.Resources.Resources.diskette2
        Me.cmdsimpanharga.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsimpanharga.Location = New System.Drawing.Point(255, 313)
        Me.cmdsimpanharga.Name = "cmdsimpanharga"
        Me.cmdsimpanharga.Size = New System.Drawing.Size(84, 32)
        Me.cmdsimpanharga.TabIndex = 7
        Me.cmdsimpanharga.Text = "Simpan"
        Me.cmdsimpanharga.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdsimpanharga.UseVisualStyleBackColor = True
        '
        'lbljenis
        '
        Me.lbljenis.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljenis.Location = New System.Drawing.Point(116, 131)
        Me.lbljenis.Name = "lbljenis"
        Me.lbljenis.Size = New System.Drawing.Size(188, 22)
        Me.lbljenis.TabIndex = 3
        Me.lbljenis.Text = "LBLJenis"
        Me.lbljenis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(21, 167)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 17)
        Me.Label12.TabIndex = 171
        Me.Label12.Text = "Barcode"
        '
        'lblsupplier
        '
        Me.lblsupplier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsupplier.Location = New System.Drawing.Point(116, 101)
        Me.lblsupplier.Name = "lblsupplier"
        Me.lblsupplier.Size = New System.Drawing.Size(188, 22)
        Me.lblsupplier.TabIndex = 2
        Me.lblsupplier.Text = "LBLSupplier"
        Me.lblsupplier.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtbarcode
        '
        Me.txtbarcode.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbarcode.Location = New System.Drawing.Point(19, 188)
        Me.txtbarcode.MaxLength = 30
        Me.txtbarcode.Name = "txtbarcode"
        Me.txtbarcode.Size = New System.Drawing.Size(271, 25)
        Me.txtbarcode.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(27, 281)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 18)
        Me.Label9.TabIndex = 167
        Me.Label9.Text = "Harga Jual"
        '
        'lblinput
        '
        Me.lblinput.AutoSize = True
        Me.lblinput.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinput.ForeColor = System.Drawing.Color.DimGray
        Me.lblinput.Location = New System.Drawing.Point(21, 20)
        Me.lblinput.Name = "lblinput"
        Me.lblinput.Size = New System.Drawing.Size(179, 29)
        Me.lblinput.TabIndex = 90
        Me.lblinput.Text = "INPUT HARGA"
        Me.lblinput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.Black
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(11, 13)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(343, 1)
        Me.ListView1.TabIndex = 23
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'ListView2
        '
        Me.ListView2.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(11, 55)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(343, 3)
        Me.ListView2.TabIndex = 40
        Me.ListView2.UseCompatibleStateImageBehavior = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(30, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Nama Item :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(63, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Jenis :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(48, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Supplier :"
        '
        'panelharga
        '
        Me.panelharga.Controls.Add(Me.tabelhargabeli)
        Me.panelharga.Controls.Add(Me.Label5)
        Me.panelharga.Controls.Add(Me.ListView3)
        Me.panelharga.Controls.Add(Me.ListView4)
        Me.panelharga.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelharga.Location = New System.Drawing.Point(0, 0)
        Me.panelharga.Name = "panelharga"
        Me.panelharga.Size = New System.Drawing.Size(380, 355)
        Me.panelharga.TabIndex = 164
        '
        'tabelhargabeli
        '
        Me.tabelhargabeli.AllowUserToAddRows = False
        Me.tabelhargabeli.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabelhargabeli.BackgroundColor = System.Drawing.Color.White
        Me.tabelhargabeli.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tabelhargabeli.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.tabelhargabeli.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelhargabeli.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.tabelhargabeli.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelhargabeli.DefaultCellStyle = DataGridViewCellStyle5
        Me.tabelhargabeli.Location = New System.Drawing.Point(13, 49)
        Me.tabelhargabeli.Name = "tabelhargabeli"
        Me.tabelhargabeli.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tabelhargabeli.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.tabelhargabeli.RowHeadersVisible = False
        Me.tabelhargabeli.RowHeadersWidth = 50
        Me.tabelhargabeli.RowTemplate.Height = 35
        Me.tabelhargabeli.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tabelhargabeli.Size = New System.Drawing.Size(352, 257)
        Me.tabelhargabeli.TabIndex = 163
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(23, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(181, 19)
        Me.Label5.TabIndex = 164
        Me.Label5.Text = "HISTORY HARGA BELI"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListView3
        '
        Me.ListView3.BackColor = System.Drawing.Color.SteelBlue
        Me.ListView3.HideSelection = False
        Me.ListView3.Location = New System.Drawing.Point(13, 13)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(350, 1)
        Me.ListView3.TabIndex = 163
        Me.ListView3.UseCompatibleStateImageBehavior = False
        '
        'ListView4
        '
        Me.ListView4.BackColor = System.Drawing.Color.SteelBlue
        Me.ListView4.HideSelection = False
        Me.ListView4.Location = New System.Drawing.Point(13, 40)
        Me.ListView4.Name = "ListView4"
        Me.ListView4.Size = New System.Drawing.Size(350, 3)
        Me.ListView4.TabIndex = 165
        Me.ListView4.UseCompatibleStateImageBehavior = False
        '
        'FormInputHarga
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 381)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormInputHarga"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.panelharga.ResumeLayout(False)
        Me.panelharga.PerformLayout()
        CType(Me.tabelhargabeli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents Label12 As Label
    Friend WithEvents txtbarcode As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents lblinput As Label
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ListView2 As ListView
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents panelharga As Panel
    Friend WithEvents tabelhargabeli As DataGridView
    Friend WithEvents Label5 As Label
    Friend WithEvents ListView3 As ListView
    Friend WithEvents ListView4 As ListView
    Friend WithEvents lbljenis As Label
    Friend WithEvents lblsupplier As Label
    Friend WithEvents cmdsimpanharga As Button
    Friend WithEvents txtnamaitem As TextBox
    Friend WithEvents txthargajual As TextBox
    Friend WithEvents cmdcekbarcode As Button
    Friend WithEvents lblketerangan As Label
    Friend WithEvents txthargapokok As TextBox
    Friend WithEvents Label1 As Label
End Class
