<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAbout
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
        Me.lblnamaprogram = New System.Windows.Forms.Label()
        Me.lblversi = New System.Windows.Forms.Label()
        Me.cmdok = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblnamaprogram
        '
        Me.lblnamaprogram.AutoSize = True
        Me.lblnamaprogram.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnamaprogram.Location = New System.Drawing.Point(24, 20)
        Me.lblnamaprogram.Name = "lblnamaprogram"
        Me.lblnamaprogram.Size = New System.Drawing.Size(130, 20)
        Me.lblnamaprogram.TabIndex = 0
        Me.lblnamaprogram.Text = "POS RALNOFEN"
        '
        'lblversi
        '
        Me.lblversi.AutoSize = True
        Me.lblversi.Location = New System.Drawing.Point(25, 50)
        Me.lblversi.Name = "lblversi"
        Me.lblversi.Size = New System.Drawing.Size(80, 13)
        Me.lblversi.TabIndex = 1
        Me.lblversi.Text = "Versi : 1.0.0.9"
        '
        'cmdok
        '
        Me.cmdok.Location = New System.Drawing.Point(187, 80)
        Me.cmdok.Name = "cmdok"
        Me.cmdok.Size = New System.Drawing.Size(75, 23)
        Me.cmdok.TabIndex = 2
        Me.cmdok.Text = "OK"
        Me.cmdok.UseVisualStyleBackColor = True
        '
        'FormAbout
        '
        Me.AcceptButton = Me.cmdok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 121)
        Me.Controls.Add(Me.cmdok)
        Me.Controls.Add(Me.lblversi)
        Me.Controls.Add(Me.lblnamaprogram)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblnamaprogram As Label
    Friend WithEvents lblversi As Label
    Friend WithEvents cmdok As Button
End Class
