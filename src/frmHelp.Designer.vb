Partial Class frmHelp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents rtbHelp As System.Windows.Forms.RichTextBox
    Friend WithEvents btnExitHelp As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHelp))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.rtbHelp = New System.Windows.Forms.RichTextBox
        Me.btnExitHelp = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'rtbHelp
        '
        Me.rtbHelp.Location = New System.Drawing.Point(8, 12)
        Me.rtbHelp.Name = "rtbHelp"
        Me.rtbHelp.ReadOnly = True
        Me.rtbHelp.Size = New System.Drawing.Size(548, 348)
        Me.rtbHelp.TabIndex = 2
        Me.rtbHelp.Text = "RichTextBox1"
        '
        'btnExitHelp
        '
        Me.btnExitHelp.BackColor = System.Drawing.Color.LightBlue
        Me.btnExitHelp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitHelp.Location = New System.Drawing.Point(8, 368)
        Me.btnExitHelp.Name = "btnExitHelp"
        Me.btnExitHelp.Size = New System.Drawing.Size(548, 32)
        Me.btnExitHelp.TabIndex = 3
        Me.btnExitHelp.Text = "Close Help Window"
        Me.btnExitHelp.UseVisualStyleBackColor = False
        '
        'frmHelp
        '
        Me.AcceptButton = Me.btnExitHelp
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(566, 406)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnExitHelp)
        Me.Controls.Add(Me.rtbHelp)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(185, 251)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHelp"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
End Class
