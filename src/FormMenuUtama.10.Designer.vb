Partial Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMenuUtama))
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        SplitContainer9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        SplitContainer9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        SplitContainer9.IsSplitterFixed = True
        SplitContainer9.Location = New System.Drawing.Point(7, 6)
        SplitContainer9.Name = "SplitContainer9"
        ' 
        ' SplitContainer9.Panel1
        ' 
        SplitContainer9.Panel1.AutoScroll = True
        SplitContainer9.Panel1.Controls.Add(Label163)
        SplitContainer9.Panel1.Controls.Add(txtnosinkron)
        SplitContainer9.Panel1.Controls.Add(cmbselisih)
        SplitContainer9.Panel1.Controls.Add(Label168)
        SplitContainer9.Panel1.Controls.Add(lvdaftarso)
        ' 
        ' SplitContainer9.Panel2
        ' 
        SplitContainer9.Panel2.AutoScroll = True
        SplitContainer9.Panel2.Controls.Add(lblidtransaksisinkron)
        SplitContainer9.Panel2.Controls.Add(cmdcancelsinkronso)
        SplitContainer9.Panel2.Controls.Add(cmdsimpansinkronso)
        SplitContainer9.Panel2.Controls.Add(tabelsinkronso)
        SplitContainer9.Size = New System.Drawing.Size(987, 308)
        SplitContainer9.SplitterDistance = 214
        SplitContainer9.TabIndex = 183
        ' 
        ' Label163
        ' 
        Label163.AutoSize = True
        Label163.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label163.Location = New System.Drawing.Point(12, 15)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(54, 16)
        Label163.TabIndex = 130
        Label163.Text = "No SO :"
        ' 
        ' txtnosinkron
        ' 
        txtnosinkron.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        txtnosinkron.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        txtnosinkron.Location = New System.Drawing.Point(72, 12)
        txtnosinkron.Multiline = True
        txtnosinkron.Name = "txtnosinkron"
        txtnosinkron.Size = New System.Drawing.Size(130, 23)
        txtnosinkron.TabIndex = 129
        ' 
        ' cmbselisih
        ' 
        cmbselisih.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbselisih.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        cmbselisih.FormattingEnabled = True
        cmbselisih.IntegralHeight = False
        cmbselisih.Location = New System.Drawing.Point(72, 47)
        cmbselisih.Name = "cmbselisih"
        cmbselisih.Size = New System.Drawing.Size(130, 24)
        cmbselisih.TabIndex = 128
        ' 
        ' Label168
        ' 
        Label168.AutoSize = True
        Label168.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label168.Location = New System.Drawing.Point(12, 50)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(54, 16)
        Label168.TabIndex = 125
        Label168.Text = "Selisih :"
        ' 
        ' lvdaftarso
        ' 
        lvdaftarso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        lvdaftarso.Font = New System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        lvdaftarso.FullRowSelect = True
        lvdaftarso.HideSelection = False
        lvdaftarso.Location = New System.Drawing.Point(3, 83)
        lvdaftarso.Name = "lvdaftarso"
        lvdaftarso.Size = New System.Drawing.Size(204, 214)
        lvdaftarso.TabIndex = 6
        lvdaftarso.UseCompatibleStateImageBehavior = False
        lvdaftarso.View = System.Windows.Forms.View.Details
        ' 
        ' lblidtransaksisinkron
        ' 
        lblidtransaksisinkron.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblidtransaksisinkron.Font = New System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        lblidtransaksisinkron.Location = New System.Drawing.Point(241, 266)
        lblidtransaksisinkron.Name = "lblidtransaksisinkron"
        lblidtransaksisinkron.Size = New System.Drawing.Size(81, 22)
        lblidtransaksisinkron.TabIndex = 209
        lblidtransaksisinkron.Text = "LBLIdTransaksi"
        lblidtransaksisinkron.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblidtransaksisinkron.Visible = False
        ' 
        ' tabelsinkronso
        ' 
        tabelsinkronso.AllowUserToAddRows = False
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle60.ForeColor = System.Drawing.Color.Black
        tabelsinkronso.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle60
        tabelsinkronso.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        tabelsinkronso.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        tabelsinkronso.BackgroundColor = System.Drawing.Color.White
        tabelsinkronso.BorderStyle = System.Windows.Forms.BorderStyle.None
        tabelsinkronso.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        tabelsinkronso.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle61.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle61.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle61.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle61.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle61.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        tabelsinkronso.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle61
        tabelsinkronso.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle62.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle62.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle62.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        tabelsinkronso.DefaultCellStyle = DataGridViewCellStyle62
        tabelsinkronso.Location = New System.Drawing.Point(6, 10)
        tabelsinkronso.Name = "tabelsinkronso"
        tabelsinkronso.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle63.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle63.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle63.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        tabelsinkronso.RowHeadersDefaultCellStyle = DataGridViewCellStyle63
        tabelsinkronso.RowHeadersWidth = 50
        DataGridViewCellStyle64.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle64.ForeColor = System.Drawing.Color.Black
        tabelsinkronso.RowsDefaultCellStyle = DataGridViewCellStyle64
        tabelsinkronso.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        tabelsinkronso.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        tabelsinkronso.RowTemplate.Height = 35
        tabelsinkronso.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        tabelsinkronso.Size = New System.Drawing.Size(751, 234)
        tabelsinkronso.TabIndex = 7
        ' 
        ' Label101
        ' 
        Label101.AutoSize = True
        Label101.Font = New System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label101.ForeColor = System.Drawing.Color.DimGray
        Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label101.Location = New System.Drawing.Point(17, 20)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(236, 32)
        Label101.TabIndex = 182
        Label101.Text = "STOCK OPNAME"
        Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        ' ListView24
        ' 
        ListView24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ListView24.BackColor = System.Drawing.Color.MidnightBlue
        ListView24.HideSelection = False
        ListView24.Location = New System.Drawing.Point(14, 57)
        ListView24.Name = "ListView24"
        ListView24.Size = New System.Drawing.Size(1005, 3)
        ListView24.TabIndex = 183
        ListView24.UseCompatibleStateImageBehavior = False
        ' 
        ' ListView25
        ' 
        ListView25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ListView25.BackColor = System.Drawing.Color.Black
        ListView25.HideSelection = False
        ListView25.Location = New System.Drawing.Point(14, 15)
        ListView25.Name = "ListView25"
        ListView25.Size = New System.Drawing.Size(1005, 1)
        ListView25.TabIndex = 181
        ListView25.UseCompatibleStateImageBehavior = False
        ' 
        ' DataGridView2
        ' 
        DataGridView2.AllowUserToAddRows = False
        DataGridView2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridView2.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridView2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridView2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle65.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle65.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle65.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle65.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle65.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle65.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle65
        DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle66.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle66.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle66.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle66.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle66.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle66.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView2.DefaultCellStyle = DataGridViewCellStyle66
        DataGridView2.Location = New System.Drawing.Point(13, 142)
        DataGridView2.Name = "DataGridView2"
        DataGridView2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle67.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle67.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle67.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle67.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle67.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle67
        DataGridView2.RowHeadersVisible = False
        DataGridView2.RowHeadersWidth = 50
        DataGridView2.RowTemplate.Height = 35
        DataGridView2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView2.Size = New System.Drawing.Size(734, 79)
        DataGridView2.TabIndex = 8
        ' 
        ' GroupBox5
        ' 
        GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        GroupBox5.Location = New System.Drawing.Point(13, 13)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New System.Drawing.Size(735, 123)
        GroupBox5.TabIndex = 11
        GroupBox5.TabStop = False
        ' 
        ' Label142
        ' 
        Label142.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Label142.AutoSize = True
        Label142.Font = New System.Drawing.Font("Arial", 18F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label142.ForeColor = System.Drawing.Color.Crimson
        Label142.Location = New System.Drawing.Point(330, 21)
        Label142.Name = "Label142"
        Label142.Size = New System.Drawing.Size(251, 29)
        Label142.TabIndex = 0
        ' 
        ' Label141
        ' 
        Label141.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Label141.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label141.Font = New System.Drawing.Font("Arial", 20.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label141.ForeColor = System.Drawing.Color.Crimson
        Label141.Location = New System.Drawing.Point(567, 20)
        Label141.Name = "Label141"
        Label141.Size = New System.Drawing.Size(153, 31)
        Label141.TabIndex = 0
        ' 
        ' Label140
        ' 
        Label140.AutoSize = True
        Label140.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label140.Location = New System.Drawing.Point(32, 85)
        Label140.Name = "Label140"
        Label140.Size = New System.Drawing.Size(59, 16)
        Label140.TabIndex = 0
        ' 
        ' TextBox12
        ' 
        TextBox12.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        TextBox12.Location = New System.Drawing.Point(97, 20)
        TextBox12.Multiline = True
        TextBox12.Name = "TextBox12"
        TextBox12.Size = New System.Drawing.Size(167, 23)
        TextBox12.TabIndex = 1
        ' 
        ' Label139
        ' 
        Label139.AutoSize = True
        Label139.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label139.Location = New System.Drawing.Point(17, 24)
        Label139.Name = "Label139"
        Label139.Size = New System.Drawing.Size(74, 16)
        Label139.TabIndex = 52
        ' 
        ' Label138
        ' 
        Label138.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Label138.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label138.Location = New System.Drawing.Point(618, 87)
        Label138.Name = "Label138"
        Label138.Size = New System.Drawing.Size(47, 22)
        Label138.TabIndex = 127
        Label138.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' Label137
        ' 
        Label137.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Label137.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label137.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label137.Location = New System.Drawing.Point(671, 87)
        Label137.Name = "Label137"
        Label137.Size = New System.Drawing.Size(49, 22)
        Label137.TabIndex = 126
        Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Label136
        ' 
        Label136.AutoSize = True
        Label136.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label136.Location = New System.Drawing.Point(37, 54)
        Label136.Name = "Label136"
        Label136.Size = New System.Drawing.Size(54, 16)
        Label136.TabIndex = 183
        ' 
        ' DateTimePicker3
        ' 
        DateTimePicker3.Font = New System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        DateTimePicker3.Location = New System.Drawing.Point(97, 82)
        DateTimePicker3.Name = "DateTimePicker3"
        DateTimePicker3.Size = New System.Drawing.Size(121, 21)
        DateTimePicker3.TabIndex = 2
        DateTimePicker3.Value = New Date(2023, 1, 18, 0, 0, 0, 0)
        ' 
        ' Label135
        ' 
        Label135.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Label135.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label135.Location = New System.Drawing.Point(436, 87)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(121, 22)
        Label135.TabIndex = 129
        Label135.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' Label134
        ' 
        Label134.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label134.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label134.Location = New System.Drawing.Point(97, 51)
        Label134.Name = "Label134"
        Label134.Size = New System.Drawing.Size(168, 22)
        Label134.TabIndex = 182
        Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        ' Label133
        ' 
        Label133.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Label133.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label133.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label133.Location = New System.Drawing.Point(563, 87)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(49, 22)
        Label133.TabIndex = 128
        Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' TextBox11
        ' 
        TextBox11.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        TextBox11.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        TextBox11.Location = New System.Drawing.Point(654, 227)
        TextBox11.Multiline = True
        TextBox11.Name = "TextBox11"
        TextBox11.Size = New System.Drawing.Size(93, 22)
        TextBox11.TabIndex = 14
        TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label132
        ' 
        Label132.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Label132.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label132.Location = New System.Drawing.Point(505, 228)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(47, 22)
        Label132.TabIndex = 131
        Label132.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' RadioButton2
        ' 
        RadioButton2.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        RadioButton2.AutoSize = True
        RadioButton2.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        RadioButton2.Location = New System.Drawing.Point(558, 230)
        RadioButton2.Name = "RadioButton2"
        RadioButton2.Size = New System.Drawing.Size(41, 20)
        RadioButton2.TabIndex = 132
        RadioButton2.TabStop = True
        RadioButton2.Text = "Rp"
        RadioButton2.UseVisualStyleBackColor = True
        ' 
        ' RadioButton1
        ' 
        RadioButton1.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        RadioButton1.AutoSize = True
        RadioButton1.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        RadioButton1.Location = New System.Drawing.Point(601, 230)
        RadioButton1.Name = "RadioButton1"
        RadioButton1.Size = New System.Drawing.Size(49, 20)
        RadioButton1.TabIndex = 133
        RadioButton1.TabStop = True
        RadioButton1.Text = "%  :"
        RadioButton1.UseVisualStyleBackColor = True
        ' 
        ' Label131
        ' 
        Label131.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Label131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label131.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label131.Location = New System.Drawing.Point(242, 250)
        Label131.Name = "Label131"
        Label131.Size = New System.Drawing.Size(60, 22)
        Label131.TabIndex = 189
        Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label131.Visible = False
        ' 
        ' Label130
        ' 
        Label130.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Label130.AutoSize = True
        Label130.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label130.Location = New System.Drawing.Point(14, 230)
        Label130.Name = "Label130"
        Label130.Size = New System.Drawing.Size(237, 16)
        Label130.TabIndex = 198
        ' 
        ' Label129
        ' 
        Label129.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label129.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label129.Location = New System.Drawing.Point(242, 272)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(60, 22)
        Label129.TabIndex = 190
        Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label129.Visible = False
        ' 
        ' Label128
        ' 
        Label128.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Label128.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label128.Location = New System.Drawing.Point(531, 256)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(84, 22)
        Label128.TabIndex = 183
        Label128.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' CheckBox2
        ' 
        CheckBox2.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        CheckBox2.AutoSize = True
        CheckBox2.Location = New System.Drawing.Point(257, 232)
        CheckBox2.Name = "CheckBox2"
        CheckBox2.Size = New System.Drawing.Size(15, 14)
        CheckBox2.TabIndex = 199
        CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckBox2.UseVisualStyleBackColor = True
        ' 
        ' Label127
        ' 
        Label127.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Label127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label127.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label127.Location = New System.Drawing.Point(308, 272)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(85, 22)
        Label127.TabIndex = 191
        Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label127.Visible = False
        ' 
        ' TextBox10
        ' 
        TextBox10.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        TextBox10.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        TextBox10.Location = New System.Drawing.Point(654, 256)
        TextBox10.Multiline = True
        TextBox10.Name = "TextBox10"
        TextBox10.Size = New System.Drawing.Size(94, 22)
        TextBox10.TabIndex = 182
        TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label126
        ' 
        Label126.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Label126.AutoSize = True
        Label126.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label126.ForeColor = System.Drawing.Color.Red
        Label126.Location = New System.Drawing.Point(277, 232)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(111, 14)
        Label126.TabIndex = 200
        ' 
        ' CheckBox1
        ' 
        CheckBox1.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        CheckBox1.AutoSize = True
        CheckBox1.Location = New System.Drawing.Point(620, 258)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New System.Drawing.Size(30, 20)
        CheckBox1.TabIndex = 201
        CheckBox1.Text = ":"
        CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CheckBox1.UseVisualStyleBackColor = True
        ' 
        ' Label125
        ' 
        Label125.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label125.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label125.Location = New System.Drawing.Point(308, 250)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(85, 22)
        Label125.TabIndex = 202
        Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label125.Visible = False
        ' 
        ' Label124
        ' 
        Label124.AutoSize = True
        Label124.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label124.Location = New System.Drawing.Point(4, 142)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(81, 16)
        Label124.TabIndex = 124
        ' 
        ' TextBox9
        ' 
        TextBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        TextBox9.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        TextBox9.Location = New System.Drawing.Point(3, 161)
        TextBox9.Multiline = True
        TextBox9.Name = "TextBox9"
        TextBox9.Size = New System.Drawing.Size(204, 23)
        TextBox9.TabIndex = 9
        ' 
        ' ListView26
        ' 
        ListView26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ListView26.Font = New System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        ListView26.FullRowSelect = True
        ListView26.HideSelection = False
        ListView26.Location = New System.Drawing.Point(3, 199)
        ListView26.Name = "ListView26"
        ListView26.Size = New System.Drawing.Size(204, 94)
        ListView26.TabIndex = 10
        ListView26.UseCompatibleStateImageBehavior = False
        ListView26.View = System.Windows.Forms.View.Details
        ' 
        ' DataGridView3
        ' 
        DataGridView3.AllowUserToAddRows = False
        DataGridView3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        DataGridView3.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridView3.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridView3.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridView3.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle68.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle68.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle68.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle68.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle68.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle68.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle68
        DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle69.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle69.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle69.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle69.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle69.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle69.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView3.DefaultCellStyle = DataGridViewCellStyle69
        DataGridView3.Location = New System.Drawing.Point(13, 11)
        DataGridView3.Name = "DataGridView3"
        DataGridView3.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle70.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle70.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle70.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle70.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle70.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle70
        DataGridView3.RowHeadersVisible = False
        DataGridView3.RowHeadersWidth = 50
        DataGridView3.RowTemplate.Height = 35
        DataGridView3.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView3.Size = New System.Drawing.Size(734, 230)
        DataGridView3.TabIndex = 8
        ' 
        ' Label143
        ' 
        Label143.AutoSize = True
        Label143.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label143.Location = New System.Drawing.Point(5, 7)
        Label143.Name = "Label143"
        Label143.Size = New System.Drawing.Size(128, 16)
        Label143.TabIndex = 124
        ' 
        ' TextBox13
        ' 
        TextBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        TextBox13.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        TextBox13.Location = New System.Drawing.Point(3, 26)
        TextBox13.Multiline = True
        TextBox13.Name = "TextBox13"
        TextBox13.Size = New System.Drawing.Size(204, 23)
        TextBox13.TabIndex = 9
        ' 
        ' ListView27
        ' 
        ListView27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ListView27.Font = New System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        ListView27.FullRowSelect = True
        ListView27.HideSelection = False
        ListView27.Location = New System.Drawing.Point(3, 55)
        ListView27.Name = "ListView27"
        ListView27.Size = New System.Drawing.Size(204, 238)
        ListView27.TabIndex = 10
        ListView27.UseCompatibleStateImageBehavior = False
        ListView27.View = System.Windows.Forms.View.Details
        ' 
        ' DataGridView4
        ' 
        DataGridView4.AllowUserToAddRows = False
        DataGridView4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        DataGridView4.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        DataGridView4.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridView4.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridView4.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridView4.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle71.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle71.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle71.Padding = New System.Windows.Forms.Padding(0, 8, 0, 8)
        DataGridViewCellStyle71.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle71.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle71.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle71
        DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle72.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle72.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle72.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        DataGridViewCellStyle72.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle72.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle72.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView4.DefaultCellStyle = DataGridViewCellStyle72
        DataGridView4.Location = New System.Drawing.Point(3, 56)
        DataGridView4.Name = "DataGridView4"
        DataGridView4.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle73.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle73.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle73.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle73.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle73.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView4.RowHeadersDefaultCellStyle = DataGridViewCellStyle73
        DataGridView4.RowHeadersVisible = False
        DataGridView4.RowHeadersWidth = 50
        DataGridView4.RowTemplate.Height = 35
        DataGridView4.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView4.Size = New System.Drawing.Size(741, 193)
        DataGridView4.TabIndex = 59
        ' 
        ' Label150
        ' 
        Label150.AutoSize = True
        Label150.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label150.Location = New System.Drawing.Point(13, 33)
        Label150.Name = "Label150"
        Label150.Size = New System.Drawing.Size(81, 16)
        Label150.TabIndex = 184
        Label150.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' Label149
        ' 
        Label149.AutoSize = True
        Label149.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label149.Location = New System.Drawing.Point(96, 33)
        Label149.Name = "Label149"
        Label149.Size = New System.Drawing.Size(518, 16)
        Label149.TabIndex = 185
        Label149.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' Label148
        ' 
        Label148.AutoSize = True
        Label148.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label148.Location = New System.Drawing.Point(14, 12)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(54, 16)
        Label148.TabIndex = 189
        ' 
        ' Label147
        ' 
        Label147.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label147.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label147.Location = New System.Drawing.Point(74, 9)
        Label147.Name = "Label147"
        Label147.Size = New System.Drawing.Size(168, 22)
        Label147.TabIndex = 188
        Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        ' Label146
        ' 
        Label146.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label146.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label146.Location = New System.Drawing.Point(238, 255)
        Label146.Name = "Label146"
        Label146.Size = New System.Drawing.Size(91, 22)
        Label146.TabIndex = 190
        Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label146.Visible = False
        ' 
        ' Label145
        ' 
        Label145.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label145.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label145.Location = New System.Drawing.Point(238, 275)
        Label145.Name = "Label145"
        Label145.Size = New System.Drawing.Size(86, 22)
        Label145.TabIndex = 191
        Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label145.Visible = False
        ' 
        ' TextBox15
        ' 
        TextBox15.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        TextBox15.Location = New System.Drawing.Point(335, 254)
        TextBox15.MaxLength = 15
        TextBox15.Name = "TextBox15"
        TextBox15.Size = New System.Drawing.Size(100, 22)
        TextBox15.TabIndex = 192
        TextBox15.Visible = False
        ' 
        ' Label144
        ' 
        Label144.AutoSize = True
        Label144.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label144.Location = New System.Drawing.Point(7, 9)
        Label144.Name = "Label144"
        Label144.Size = New System.Drawing.Size(128, 16)
        Label144.TabIndex = 155
        ' 
        ' ListView28
        ' 
        ListView28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ListView28.Font = New System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        ListView28.FullRowSelect = True
        ListView28.HideSelection = False
        ListView28.Location = New System.Drawing.Point(3, 56)
        ListView28.Name = "ListView28"
        ListView28.Size = New System.Drawing.Size(218, 245)
        ListView28.TabIndex = 156
        ListView28.UseCompatibleStateImageBehavior = False
        ListView28.View = System.Windows.Forms.View.Details
        ' 
        ' TextBox14
        ' 
        TextBox14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        TextBox14.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        TextBox14.Location = New System.Drawing.Point(3, 29)
        TextBox14.Multiline = True
        TextBox14.Name = "TextBox14"
        TextBox14.Size = New System.Drawing.Size(218, 23)
        TextBox14.TabIndex = 157
        ' 
        ' Panel10
        ' 
        Panel10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Panel10.BackgroundImage = My.Resources.Resources.shopping_cart
        Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Panel10.Location = New System.Drawing.Point(2, 2)
        Panel10.Name = "Panel10"
        Panel10.Size = New System.Drawing.Size(206, 133)
        Panel10.TabIndex = 125
        ' 
        ' FormMenuUtama
        ' 
        AutoScaleDimensions = New System.Drawing.SizeF(6F, 13F)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        ClientSize = New System.Drawing.Size(1034, 540)
        ControlBox = False
        Controls.Add(ToolStrip)
        Controls.Add(MenuStrip)
        Controls.Add(StatusStrip)
        Controls.Add(PanelDataItem)
        Controls.Add(PanelPembelian)
        Controls.Add(PanelKonsinyasi)
        Controls.Add(PanelPenjualan)
        Controls.Add(PanelStockOpname)
        Controls.Add(PanelLaporan)
        Controls.Add(PanelPengaturan)
        Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Name = "FormMenuUtama"
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Text = "POS RALNOFEN Versi 1.0.0.9"
        WindowState = System.Windows.Forms.FormWindowState.Maximized
        MenuStrip.ResumeLayout(False)
        MenuStrip.PerformLayout()
        ToolStrip.ResumeLayout(False)
        ToolStrip.PerformLayout()
        StatusStrip.ResumeLayout(False)
        StatusStrip.PerformLayout()
        PanelDataItem.ResumeLayout(False)
        PanelDataItem.PerformLayout()
        TabDataItem.ResumeLayout(False)
        TabPageDaftarItem.ResumeLayout(False)
        TabPageDaftarItem.PerformLayout()
        CType(tabeldaftaritem, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageMutasiItem.ResumeLayout(False)
        TabPageMutasiItem.PerformLayout()
        CType(tabelmutasiitem, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageLapSupplier.ResumeLayout(False)
        TabPageLapMutasiItem.ResumeLayout(False)
        TabPageLapMutasiItem.PerformLayout()
        TabPageLapDaftarItem.ResumeLayout(False)
        TabPageLapPemesananBarang.ResumeLayout(False)
        TabPageLapPemesananBarang.PerformLayout()
        TabPageLapPenerimaanBarang.ResumeLayout(False)
        TabPageLapPenerimaanBarang.PerformLayout()
        TabPageLapMutasiPembelian.ResumeLayout(False)
        TabPageLapMutasiPembelian.PerformLayout()
        TabPageLapDaftarPenjualan.ResumeLayout(False)
        TabPageLapDaftarPenjualan.PerformLayout()
        TabPageSatuan.ResumeLayout(False)
        TabPageSatuan.PerformLayout()
        CType(tabelsatuan, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageJenisItem.ResumeLayout(False)
        TabPageJenisItem.PerformLayout()
        CType(tabeljenisitem, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageSupplier.ResumeLayout(False)
        TabPageSupplier.PerformLayout()
        CType(tabelsupplier, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageStrukBelanja.ResumeLayout(False)
        TabPageStrukBelanja.PerformLayout()
        TabPageCustomer.ResumeLayout(False)
        TabPageCustomer.PerformLayout()
        CType(tabelcustomer, System.ComponentModel.ISupportInitialize).EndInit()
        PanelPenjualan.ResumeLayout(False)
        PanelPenjualan.PerformLayout()
        SplitContainer3.Panel1.ResumeLayout(False)
        SplitContainer3.Panel1.PerformLayout()
        SplitContainer3.Panel2.ResumeLayout(False)
        SplitContainer3.Panel2.PerformLayout()
        CType(SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        SplitContainer3.ResumeLayout(False)
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        CType(tabelpenjualan, System.ComponentModel.ISupportInitialize).EndInit()
        PanelKonsinyasi.ResumeLayout(False)
        PanelKonsinyasi.PerformLayout()
        TabKonsinyasi.ResumeLayout(False)
        TabPageKonsinyasiMasuk.ResumeLayout(False)
        SplitContainer7.Panel1.ResumeLayout(False)
        SplitContainer7.Panel1.PerformLayout()
        SplitContainer7.Panel2.ResumeLayout(False)
        SplitContainer7.Panel2.PerformLayout()
        CType(SplitContainer7, System.ComponentModel.ISupportInitialize).EndInit()
        SplitContainer7.ResumeLayout(False)
        Panel9.ResumeLayout(False)
        Panel9.PerformLayout()
        CType(tabelitemkonsinyasi, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageReturKonsinyasi.ResumeLayout(False)
        SplitContainer8.Panel1.ResumeLayout(False)
        SplitContainer8.Panel1.PerformLayout()
        SplitContainer8.Panel2.ResumeLayout(False)
        SplitContainer8.Panel2.PerformLayout()
        CType(SplitContainer8, System.ComponentModel.ISupportInitialize).EndInit()
        SplitContainer8.ResumeLayout(False)
        Panel8.ResumeLayout(False)
        Panel8.PerformLayout()
        CType(tabelitemreturkonsinyasi, System.ComponentModel.ISupportInitialize).EndInit()
        PanelPembelian.ResumeLayout(False)
        PanelPembelian.PerformLayout()
        TabPembelian.ResumeLayout(False)
        TabPagePurchaseOrder.ResumeLayout(False)
        SplitContainer4.Panel1.ResumeLayout(False)
        SplitContainer4.Panel1.PerformLayout()
        SplitContainer4.Panel2.ResumeLayout(False)
        SplitContainer4.Panel2.PerformLayout()
        CType(SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        SplitContainer4.ResumeLayout(False)
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        CType(tabelitempo, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageReceivedOrder.ResumeLayout(False)
        SplitContainer2.Panel1.ResumeLayout(False)
        SplitContainer2.Panel1.PerformLayout()
        SplitContainer2.Panel2.ResumeLayout(False)
        SplitContainer2.Panel2.PerformLayout()
        CType(SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        SplitContainer2.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        CType(tabelpenerimaan, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageDaftarPembelian.ResumeLayout(False)
        SplitContainer1.Panel1.ResumeLayout(False)
        SplitContainer1.Panel1.PerformLayout()
        SplitContainer1.Panel2.ResumeLayout(False)
        CType(SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        SplitContainer1.ResumeLayout(False)
        CType(tabeldaftarpembelian, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageStokGudang.ResumeLayout(False)
        SplitContainer5.Panel1.ResumeLayout(False)
        SplitContainer5.Panel1.PerformLayout()
        SplitContainer5.Panel2.ResumeLayout(False)
        SplitContainer5.Panel2.PerformLayout()
        CType(SplitContainer5, System.ComponentModel.ISupportInitialize).EndInit()
        SplitContainer5.ResumeLayout(False)
        CType(tabelstokgudang, System.ComponentModel.ISupportInitialize).EndInit()
        PanelLaporan.ResumeLayout(False)
        PanelLaporan.PerformLayout()
        KolomLaporan.ResumeLayout(False)
        PanelLaporanUmum.ResumeLayout(False)
        TabLaporanUmum.ResumeLayout(False)
        TabPageLapCustomer.ResumeLayout(False)
        PanelLaporanPembelian.ResumeLayout(False)
        TabLaporanPembelian.ResumeLayout(False)
        TabPageLapDaftarPemesanan.ResumeLayout(False)
        TabPageLapDaftarPemesanan.PerformLayout()
        PanelLaporanKonsinyasi.ResumeLayout(False)
        TabLaporanKonsinyasi.ResumeLayout(False)
        TabPageLapReturKonsinyasi.ResumeLayout(False)
        TabPageLapReturKonsinyasi.PerformLayout()
        PanelLaporanPenjualan.ResumeLayout(False)
        TabLaporanPenjualan.ResumeLayout(False)
        TabPagePenjualanCustomer.ResumeLayout(False)
        TabPagePenjualanCustomer.PerformLayout()
        TabPageItemLaku.ResumeLayout(False)
        TabPageItemLaku.PerformLayout()
        PanelLaporanStockOpname.ResumeLayout(False)
        TabLaporanStockOpname.ResumeLayout(False)
        TabPageLapHasilSO.ResumeLayout(False)
        TabPageLapHasilSO.PerformLayout()
        PanelPengaturan.ResumeLayout(False)
        PanelPengaturan.PerformLayout()
        TableLayoutPanel1.ResumeLayout(False)
        PanelProfil.ResumeLayout(False)
        PanelProfil.PerformLayout()
        PanelUmum.ResumeLayout(False)
        TabUmum.ResumeLayout(False)
        PanelPengguna.ResumeLayout(False)
        PanelPengguna.PerformLayout()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        PanelPassword.ResumeLayout(False)
        PanelPassword.PerformLayout()
        PanelAkses.ResumeLayout(False)
        PanelAkses.PerformLayout()
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        PanelRestore.ResumeLayout(False)
        PanelRestore.PerformLayout()
        PanelStockOpname.ResumeLayout(False)
        PanelStockOpname.PerformLayout()
        TabStockOpname.ResumeLayout(False)
        TabPageFormulirSO.ResumeLayout(False)
        TabPageInputSO.ResumeLayout(False)
        SplitContainer6.Panel1.ResumeLayout(False)
        SplitContainer6.Panel1.PerformLayout()
        SplitContainer6.Panel2.ResumeLayout(False)
        CType(SplitContainer6, System.ComponentModel.ISupportInitialize).EndInit()
        SplitContainer6.ResumeLayout(False)
        CType(tabelinputso, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageSinkronData.ResumeLayout(False)
        SplitContainer9.Panel1.ResumeLayout(False)
        SplitContainer9.Panel1.PerformLayout()
        SplitContainer9.Panel2.ResumeLayout(False)
        CType(SplitContainer9, System.ComponentModel.ISupportInitialize).EndInit()
        SplitContainer9.ResumeLayout(False)
        CType(tabelsinkronso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

End Class
