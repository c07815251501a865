<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormListPO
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormListPO))
        Me.lvlistpo = New System.Windows.Forms.ListView()
        Me.lblinput = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.SuspendLayout()
        '
        'lvlistpo
        '
        Me.lvlistpo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvlistpo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvlistpo.FullRowSelect = True
        Me.lvlistpo.HideSelection = False
        Me.lvlistpo.Location = New System.Drawing.Point(12, 57)
        Me.lvlistpo.Name = "lvlistpo"
        Me.lvlistpo.Size = New System.Drawing.Size(353, 202)
        Me.lvlistpo.TabIndex = 11
        Me.lvlistpo.UseCompatibleStateImageBehavior = False
        Me.lvlistpo.View = System.Windows.Forms.View.Details
        '
        'lblinput
        '
        Me.lblinput.AutoSize = True
        Me.lblinput.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinput.ForeColor = System.Drawing.Color.DimGray
        Me.lblinput.Location = New System.Drawing.Point(23, 21)
        Me.lblinput.Name = "lblinput"
        Me.lblinput.Size = New System.Drawing.Size(86, 22)
        Me.lblinput.TabIndex = 93
        Me.lblinput.Text = "LIST PO"
        Me.lblinput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.Black
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(13, 14)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(350, 1)
        Me.ListView1.TabIndex = 91
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'ListView2
        '
        Me.ListView2.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(13, 48)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(350, 3)
        Me.ListView2.TabIndex = 92
        Me.ListView2.UseCompatibleStateImageBehavior = False
        '
        'FormListPO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(377, 271)
        Me.Controls.Add(Me.lblinput)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.lvlistpo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormListPO"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvlistpo As ListView
    Friend WithEvents lblinput As Label
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ListView2 As ListView
End Class
