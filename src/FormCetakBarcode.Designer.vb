<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormCetakBarcode
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCetakBarcode))
        Me.lblinput = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.txtbarcode = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.lvlistitem = New System.Windows.Forms.ListView()
        Me.txtcari = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmdpreview = New System.Windows.Forms.Button()
        Me.lblbarcode = New System.Windows.Forms.Label()
        Me.cmdprintbarcode = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblinput
        '
        Me.lblinput.AutoSize = True
        Me.lblinput.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinput.ForeColor = System.Drawing.Color.DimGray
        Me.lblinput.Location = New System.Drawing.Point(28, 24)
        Me.lblinput.Name = "lblinput"
        Me.lblinput.Size = New System.Drawing.Size(219, 29)
        Me.lblinput.TabIndex = 93
        Me.lblinput.Text = "CETAK BARCODE"
        Me.lblinput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.Black
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(18, 17)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(422, 1)
        Me.ListView1.TabIndex = 91
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'ListView2
        '
        Me.ListView2.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(18, 59)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(422, 3)
        Me.ListView2.TabIndex = 92
        Me.ListView2.UseCompatibleStateImageBehavior = False
        '
        'txtbarcode
        '
        Me.txtbarcode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbarcode.Location = New System.Drawing.Point(239, 122)
        Me.txtbarcode.Name = "txtbarcode"
        Me.txtbarcode.Size = New System.Drawing.Size(200, 22)
        Me.txtbarcode.TabIndex = 1
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(238, 103)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(63, 16)
        Me.Label57.TabIndex = 130
        Me.Label57.Text = "Barcode :"
        '
        'lvlistitem
        '
        Me.lvlistitem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvlistitem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvlistitem.FullRowSelect = True
        Me.lvlistitem.HideSelection = False
        Me.lvlistitem.Location = New System.Drawing.Point(18, 102)
        Me.lvlistitem.Name = "lvlistitem"
        Me.lvlistitem.Size = New System.Drawing.Size(210, 263)
        Me.lvlistitem.TabIndex = 128
        Me.lvlistitem.UseCompatibleStateImageBehavior = False
        Me.lvlistitem.View = System.Windows.Forms.View.Details
        '
        'txtcari
        '
        Me.txtcari.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcari.Location = New System.Drawing.Point(88, 74)
        Me.txtcari.Name = "txtcari"
        Me.txtcari.Size = New System.Drawing.Size(140, 22)
        Me.txtcari.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(15, 77)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 16)
        Me.Label13.TabIndex = 129
        Me.Label13.Text = "Cari Item :"
        '
        'cmdpreview
        '
        Me.cmdpreview.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdpreview.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdpreview.ForeColor = System.Drawing.Color.Black
        Me.cmdpreview.Image = My.Resources.Resources.search2
        Me.cmdpreview.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdpreview.Location = New System.Drawing.Point(239, 244)
        Me.cmdpreview.Name = "cmdpreview"
        Me.cmdpreview.Size = New System.Drawing.Size(78, 26)
        Me.cmdpreview.TabIndex = 132
        Me.cmdpreview.Text = "Preview"
        Me.cmdpreview.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdpreview.UseVisualStyleBackColor = True
        '
        'lblbarcode
        '
        Me.lblbarcode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbarcode.Location = New System.Drawing.Point(239, 157)
        Me.lblbarcode.Name = "lblbarcode"
        Me.lblbarcode.Size = New System.Drawing.Size(78, 47)
        Me.lblbarcode.TabIndex = 195
        Me.lblbarcode.Text = "LBLBarcode"
        Me.lblbarcode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdprintbarcode
        '
        Me.cmdprintbarcode.BackColor = System.Drawing.Color.RoyalBlue
        Me.cmdprintbarcode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdprintbarcode.ForeColor = System.Drawing.Color.Black
        Me.cmdprintbarcode.Image = My.Resources.Resources.printer3
        Me.cmdprintbarcode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdprintbarcode.Location = New System.Drawing.Point(374, 244)
        Me.cmdprintbarcode.Name = "cmdprintbarcode"
        Me.cmdprintbarcode.Size = New System.Drawing.Size(65, 26)
        Me.cmdprintbarcode.TabIndex = 196
        Me.cmdprintbarcode.Text = "Print"
        Me.cmdprintbarcode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdprintbarcode.UseVisualStyleBackColor = True
        '
        'FormCetakBarcode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(453, 381)
        Me.Controls.Add(Me.cmdprintbarcode)
        Me.Controls.Add(Me.lblbarcode)
        Me.Controls.Add(Me.cmdpreview)
        Me.Controls.Add(Me.txtbarcode)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.lvlistitem)
        Me.Controls.Add(Me.txtcari)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lblinput)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.ListView2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormCetakBarcode"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cetak Barcode"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblinput As Label
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ListView2 As ListView
    Friend WithEvents txtbarcode As TextBox
    Friend WithEvents Label57 As Label
    Friend WithEvents lvlistitem As ListView
    Friend WithEvents txtcari As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents cmdpreview As Button
    Friend WithEvents lblbarcode As Label
    Friend WithEvents cmdprintbarcode As Button
End Class
