<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDonate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDonate))
        Me.lblDonate1 = New System.Windows.Forms.Label()
        Me.chkDonate = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnDonate = New System.Windows.Forms.Button()
        Me.lblDonate2 = New System.Windows.Forms.Label()
        Me.lblDonate3 = New System.Windows.Forms.Label()
        Me.picDonate = New System.Windows.Forms.PictureBox()
        Me.btnClose = New System.Windows.Forms.Button()
        CType(Me.picDonate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDonate1
        '
        Me.lblDonate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDonate1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblDonate1.Location = New System.Drawing.Point(1, 9)
        Me.lblDonate1.Name = "lblDonate1"
        Me.lblDonate1.Size = New System.Drawing.Size(435, 35)
        Me.lblDonate1.TabIndex = 1
        Me.lblDonate1.Text = "Please Donate"
        Me.lblDonate1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkDonate
        '
        Me.chkDonate.AutoSize = True
        Me.chkDonate.Location = New System.Drawing.Point(62, 382)
        Me.chkDonate.Name = "chkDonate"
        Me.chkDonate.Size = New System.Drawing.Size(316, 17)
        Me.chkDonate.TabIndex = 2
        Me.chkDonate.Text = "Check this box to prevent this message from appearing again."
        Me.chkDonate.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(87, 242)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 3
        '
        'btnDonate
        '
        Me.btnDonate.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDonate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDonate.Location = New System.Drawing.Point(34, 311)
        Me.btnDonate.Name = "btnDonate"
        Me.btnDonate.Size = New System.Drawing.Size(360, 25)
        Me.btnDonate.TabIndex = 4
        Me.btnDonate.Text = "Go to the FENVEVIK Website to Make a Secure Donation"
        Me.btnDonate.UseVisualStyleBackColor = False
        '
        'lblDonate2
        '
        Me.lblDonate2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDonate2.Location = New System.Drawing.Point(31, 193)
        Me.lblDonate2.Name = "lblDonate2"
        Me.lblDonate2.Size = New System.Drawing.Size(363, 38)
        Me.lblDonate2.TabIndex = 5
        Me.lblDonate2.Text = "This program is provided free of charge for use by licensed Amateur Radio Operato" & _
            "rs."
        Me.lblDonate2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDonate3
        '
        Me.lblDonate3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDonate3.Location = New System.Drawing.Point(31, 231)
        Me.lblDonate3.Name = "lblDonate3"
        Me.lblDonate3.Size = New System.Drawing.Size(363, 66)
        Me.lblDonate3.TabIndex = 6
        Me.lblDonate3.Text = "Please consider donating a small amount to support further development of free so" & _
            "ftware for Amateur Radio."
        Me.lblDonate3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picDonate
        '
        Me.picDonate.Image = CType(resources.GetObject("picDonate.Image"), System.Drawing.Image)
        Me.picDonate.Location = New System.Drawing.Point(140, 62)
        Me.picDonate.Name = "picDonate"
        Me.picDonate.Size = New System.Drawing.Size(160, 107)
        Me.picDonate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picDonate.TabIndex = 0
        Me.picDonate.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnClose.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(119, 342)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(188, 25)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Close Window && Continue"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmDonate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Khaki
        Me.ClientSize = New System.Drawing.Size(435, 412)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblDonate3)
        Me.Controls.Add(Me.lblDonate2)
        Me.Controls.Add(Me.btnDonate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkDonate)
        Me.Controls.Add(Me.lblDonate1)
        Me.Controls.Add(Me.picDonate)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDonate"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Free Amateur Radio Software by FENVEVIK"
        CType(Me.picDonate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picDonate As System.Windows.Forms.PictureBox
    Friend WithEvents lblDonate1 As System.Windows.Forms.Label
    Friend WithEvents chkDonate As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnDonate As System.Windows.Forms.Button
    Friend WithEvents lblDonate2 As System.Windows.Forms.Label
    Friend WithEvents lblDonate3 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
