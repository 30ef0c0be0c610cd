<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgColorPicker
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
        Me.lblTextSize = New System.Windows.Forms.Label()
        Me.pnlControls = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lblSelectedColor = New System.Windows.Forms.Label()
        Me.pnlControls.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTextSize
        '
        Me.lblTextSize.AutoSize = True
        Me.lblTextSize.Location = New System.Drawing.Point(113, 788)
        Me.lblTextSize.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTextSize.Name = "lblTextSize"
        Me.lblTextSize.Size = New System.Drawing.Size(0, 16)
        Me.lblTextSize.TabIndex = 1
        '
        'pnlControls
        '
        Me.pnlControls.Controls.Add(Me.btnCancel)
        Me.pnlControls.Controls.Add(Me.btnOK)
        Me.pnlControls.Controls.Add(Me.lblSelectedColor)
        Me.pnlControls.Location = New System.Drawing.Point(87, 51)
        Me.pnlControls.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.pnlControls.Name = "pnlControls"
        Me.pnlControls.Size = New System.Drawing.Size(116, 104)
        Me.pnlControls.TabIndex = 6
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(2, 74)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(112, 28)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(2, 38)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(112, 28)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "Okay"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblSelectedColor
        '
        Me.lblSelectedColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSelectedColor.Location = New System.Drawing.Point(2, 2)
        Me.lblSelectedColor.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSelectedColor.Name = "lblSelectedColor"
        Me.lblSelectedColor.Size = New System.Drawing.Size(112, 28)
        Me.lblSelectedColor.TabIndex = 0
        Me.lblSelectedColor.Text = "Selected Color"
        Me.lblSelectedColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dlgColorPicker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(305, 234)
        Me.Controls.Add(Me.pnlControls)
        Me.Controls.Add(Me.lblTextSize)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgColorPicker"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Color"
        Me.pnlControls.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTextSize As System.Windows.Forms.Label
    Friend WithEvents pnlControls As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblSelectedColor As System.Windows.Forms.Label
End Class
