Partial Class frmAwardStatistics
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'lblPhone160mWorked
        '
        Me.lblPhone160mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone160mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblPhone160mWorked.Name = "lblPhone160mWorked"
        Me.lblPhone160mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone160mWorked.TabIndex = 51
        Me.lblPhone160mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhone160mConfirmed
        '
        Me.lblPhone160mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone160mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone160mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblPhone160mConfirmed.Name = "lblPhone160mConfirmed"
        Me.lblPhone160mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone160mConfirmed.TabIndex = 50
        Me.lblPhone160mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPhoneAnyBand
        '
        Me.pnlPhoneAnyBand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPhoneAnyBand.Controls.Add(Me.lblPhoneAnyBandWorked)
        Me.pnlPhoneAnyBand.Controls.Add(Me.lblPhoneAnyBandConfirmed)
        Me.pnlPhoneAnyBand.Location = New System.Drawing.Point(0, 100)
        Me.pnlPhoneAnyBand.Name = "pnlPhoneAnyBand"
        Me.pnlPhoneAnyBand.Size = New System.Drawing.Size(50, 50)
        Me.pnlPhoneAnyBand.TabIndex = 127
        '
        'lblPhoneAnyBandWorked
        '
        Me.lblPhoneAnyBandWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblPhoneAnyBandWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhoneAnyBandWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblPhoneAnyBandWorked.Name = "lblPhoneAnyBandWorked"
        Me.lblPhoneAnyBandWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblPhoneAnyBandWorked.TabIndex = 51
        Me.lblPhoneAnyBandWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhoneAnyBandConfirmed
        '
        Me.lblPhoneAnyBandConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblPhoneAnyBandConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhoneAnyBandConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblPhoneAnyBandConfirmed.Name = "lblPhoneAnyBandConfirmed"
        Me.lblPhoneAnyBandConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblPhoneAnyBandConfirmed.TabIndex = 50
        Me.lblPhoneAnyBandConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCW30m
        '
        Me.pnlCW30m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCW30m.Controls.Add(Me.lblCW30mWorked)
        Me.pnlCW30m.Controls.Add(Me.lblCW30mConfirmed)
        Me.pnlCW30m.Location = New System.Drawing.Point(200, 50)
        Me.pnlCW30m.Name = "pnlCW30m"
        Me.pnlCW30m.Size = New System.Drawing.Size(50, 50)
        Me.pnlCW30m.TabIndex = 126
        '
        'lblCW30mWorked
        '
        Me.lblCW30mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblCW30mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW30mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblCW30mWorked.Name = "lblCW30mWorked"
        Me.lblCW30mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblCW30mWorked.TabIndex = 51
        Me.lblCW30mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCW30mConfirmed
        '
        Me.lblCW30mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblCW30mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW30mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblCW30mConfirmed.Name = "lblCW30mConfirmed"
        Me.lblCW30mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblCW30mConfirmed.TabIndex = 50
        Me.lblCW30mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMixed17m
        '
        Me.pnlMixed17m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMixed17m.Controls.Add(Me.lblMixed17mWorked)
        Me.pnlMixed17m.Controls.Add(Me.lblMixed17mConfirmed)
        Me.pnlMixed17m.Location = New System.Drawing.Point(300, 0)
        Me.pnlMixed17m.Name = "pnlMixed17m"
        Me.pnlMixed17m.Size = New System.Drawing.Size(50, 50)
        Me.pnlMixed17m.TabIndex = 125
        '
        'lblMixed17mWorked
        '
        Me.lblMixed17mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed17mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed17mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblMixed17mWorked.Name = "lblMixed17mWorked"
        Me.lblMixed17mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed17mWorked.TabIndex = 51
        Me.lblMixed17mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixed17mConfirmed
        '
        Me.lblMixed17mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed17mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed17mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblMixed17mConfirmed.Name = "lblMixed17mConfirmed"
        Me.lblMixed17mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed17mConfirmed.TabIndex = 50
        Me.lblMixed17mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMixed12m
        '
        Me.pnlMixed12m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMixed12m.Controls.Add(Me.lblMixed12mWorked)
        Me.pnlMixed12m.Controls.Add(Me.lblMixed12mConfirmed)
        Me.pnlMixed12m.Location = New System.Drawing.Point(400, 0)
        Me.pnlMixed12m.Name = "pnlMixed12m"
        Me.pnlMixed12m.Size = New System.Drawing.Size(50, 50)
        Me.pnlMixed12m.TabIndex = 124
        '
        'lblMixed12mWorked
        '
        Me.lblMixed12mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed12mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed12mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblMixed12mWorked.Name = "lblMixed12mWorked"
        Me.lblMixed12mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed12mWorked.TabIndex = 51
        Me.lblMixed12mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixed12mConfirmed
        '
        Me.lblMixed12mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed12mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed12mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblMixed12mConfirmed.Name = "lblMixed12mConfirmed"
        Me.lblMixed12mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed12mConfirmed.TabIndex = 50
        Me.lblMixed12mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCW17m
        '
        Me.pnlCW17m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCW17m.Controls.Add(Me.lblCW17mWorked)
        Me.pnlCW17m.Controls.Add(Me.lblCW17mConfirmed)
        Me.pnlCW17m.Location = New System.Drawing.Point(300, 50)
        Me.pnlCW17m.Name = "pnlCW17m"
        Me.pnlCW17m.Size = New System.Drawing.Size(50, 50)
        Me.pnlCW17m.TabIndex = 123
        '
        'lblCW17mWorked
        '
        Me.lblCW17mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblCW17mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW17mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblCW17mWorked.Name = "lblCW17mWorked"
        Me.lblCW17mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblCW17mWorked.TabIndex = 51
        Me.lblCW17mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCW17mConfirmed
        '
        Me.lblCW17mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblCW17mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW17mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblCW17mConfirmed.Name = "lblCW17mConfirmed"
        Me.lblCW17mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblCW17mConfirmed.TabIndex = 50
        Me.lblCW17mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCW20m
        '
        Me.pnlCW20m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCW20m.Controls.Add(Me.lblCW20mWorked)
        Me.pnlCW20m.Controls.Add(Me.lblCW20mConfirmed)
        Me.pnlCW20m.Location = New System.Drawing.Point(250, 50)
        Me.pnlCW20m.Name = "pnlCW20m"
        Me.pnlCW20m.Size = New System.Drawing.Size(50, 50)
        Me.pnlCW20m.TabIndex = 122
        '
        'lblCW20mWorked
        '
        Me.lblCW20mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblCW20mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW20mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblCW20mWorked.Name = "lblCW20mWorked"
        Me.lblCW20mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblCW20mWorked.TabIndex = 51
        Me.lblCW20mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCW20mConfirmed
        '
        Me.lblCW20mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblCW20mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW20mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblCW20mConfirmed.Name = "lblCW20mConfirmed"
        Me.lblCW20mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblCW20mConfirmed.TabIndex = 50
        Me.lblCW20mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMixed15m
        '
        Me.pnlMixed15m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMixed15m.Controls.Add(Me.lblMixed15mWorked)
        Me.pnlMixed15m.Controls.Add(Me.lblMixed15mConfirmed)
        Me.pnlMixed15m.Location = New System.Drawing.Point(350, 0)
        Me.pnlMixed15m.Name = "pnlMixed15m"
        Me.pnlMixed15m.Size = New System.Drawing.Size(50, 50)
        Me.pnlMixed15m.TabIndex = 121
        '
        'lblMixed15mWorked
        '
        Me.lblMixed15mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed15mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed15mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblMixed15mWorked.Name = "lblMixed15mWorked"
        Me.lblMixed15mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed15mWorked.TabIndex = 51
        Me.lblMixed15mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixed15mConfirmed
        '
        Me.lblMixed15mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed15mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed15mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblMixed15mConfirmed.Name = "lblMixed15mConfirmed"
        Me.lblMixed15mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed15mConfirmed.TabIndex = 50
        Me.lblMixed15mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMixed6m
        '
        Me.pnlMixed6m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMixed6m.Controls.Add(Me.lblMixed6mWorked)
        Me.pnlMixed6m.Controls.Add(Me.lblMixed6mConfirmed)
        Me.pnlMixed6m.Location = New System.Drawing.Point(500, 0)
        Me.pnlMixed6m.Name = "pnlMixed6m"
        Me.pnlMixed6m.Size = New System.Drawing.Size(50, 50)
        Me.pnlMixed6m.TabIndex = 120
        '
        'lblMixed6mWorked
        '
        Me.lblMixed6mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed6mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed6mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblMixed6mWorked.Name = "lblMixed6mWorked"
        Me.lblMixed6mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed6mWorked.TabIndex = 51
        Me.lblMixed6mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixed6mConfirmed
        '
        Me.lblMixed6mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed6mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed6mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblMixed6mConfirmed.Name = "lblMixed6mConfirmed"
        Me.lblMixed6mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed6mConfirmed.TabIndex = 50
        Me.lblMixed6mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMixed2m
        '
        Me.pnlMixed2m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMixed2m.Controls.Add(Me.lblMixed2mWorked)
        Me.pnlMixed2m.Controls.Add(Me.lblMixed2mConfirmed)
        Me.pnlMixed2m.Location = New System.Drawing.Point(550, 0)
        Me.pnlMixed2m.Name = "pnlMixed2m"
        Me.pnlMixed2m.Size = New System.Drawing.Size(50, 50)
        Me.pnlMixed2m.TabIndex = 119
        '
        'lblMixed2mWorked
        '
        Me.lblMixed2mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed2mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed2mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblMixed2mWorked.Name = "lblMixed2mWorked"
        Me.lblMixed2mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed2mWorked.TabIndex = 51
        Me.lblMixed2mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixed2mConfirmed
        '
        Me.lblMixed2mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed2mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed2mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblMixed2mConfirmed.Name = "lblMixed2mConfirmed"
        Me.lblMixed2mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed2mConfirmed.TabIndex = 50
        Me.lblMixed2mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCW15m
        '
        Me.pnlCW15m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCW15m.Controls.Add(Me.lblCW15mWorked)
        Me.pnlCW15m.Controls.Add(Me.lblCW15mConfirmed)
        Me.pnlCW15m.Location = New System.Drawing.Point(350, 50)
        Me.pnlCW15m.Name = "pnlCW15m"
        Me.pnlCW15m.Size = New System.Drawing.Size(50, 50)
        Me.pnlCW15m.TabIndex = 118
        '
        'lblCW15mWorked
        '
        Me.lblCW15mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblCW15mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW15mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblCW15mWorked.Name = "lblCW15mWorked"
        Me.lblCW15mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblCW15mWorked.TabIndex = 51
        Me.lblCW15mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCW15mConfirmed
        '
        Me.lblCW15mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblCW15mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW15mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblCW15mConfirmed.Name = "lblCW15mConfirmed"
        Me.lblCW15mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblCW15mConfirmed.TabIndex = 50
        Me.lblCW15mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMixed10m
        '
        Me.pnlMixed10m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMixed10m.Controls.Add(Me.lblMixed10mWorked)
        Me.pnlMixed10m.Controls.Add(Me.lblMixed10mConfirmed)
        Me.pnlMixed10m.Location = New System.Drawing.Point(450, 0)
        Me.pnlMixed10m.Name = "pnlMixed10m"
        Me.pnlMixed10m.Size = New System.Drawing.Size(50, 50)
        Me.pnlMixed10m.TabIndex = 117
        '
        'lblMixed10mWorked
        '
        Me.lblMixed10mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed10mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed10mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblMixed10mWorked.Name = "lblMixed10mWorked"
        Me.lblMixed10mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed10mWorked.TabIndex = 51
        Me.lblMixed10mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixed10mConfirmed
        '
        Me.lblMixed10mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed10mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed10mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblMixed10mConfirmed.Name = "lblMixed10mConfirmed"
        Me.lblMixed10mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed10mConfirmed.TabIndex = 50
        Me.lblMixed10mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMixed20m
        '
        Me.pnlMixed20m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMixed20m.Controls.Add(Me.lblMixed20mWorked)
        Me.pnlMixed20m.Controls.Add(Me.lblMixed20mConfirmed)
        Me.pnlMixed20m.Location = New System.Drawing.Point(250, 0)
        Me.pnlMixed20m.Name = "pnlMixed20m"
        Me.pnlMixed20m.Size = New System.Drawing.Size(50, 50)
        Me.pnlMixed20m.TabIndex = 116
        '
        'lblMixed20mWorked
        '
        Me.lblMixed20mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed20mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed20mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblMixed20mWorked.Name = "lblMixed20mWorked"
        Me.lblMixed20mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed20mWorked.TabIndex = 51
        Me.lblMixed20mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixed20mConfirmed
        '
        Me.lblMixed20mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed20mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed20mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblMixed20mConfirmed.Name = "lblMixed20mConfirmed"
        Me.lblMixed20mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed20mConfirmed.TabIndex = 50
        Me.lblMixed20mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCW40m
        '
        Me.pnlCW40m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCW40m.Controls.Add(Me.lblCW40mWorked)
        Me.pnlCW40m.Controls.Add(Me.lblCW40mConfirmed)
        Me.pnlCW40m.Location = New System.Drawing.Point(150, 50)
        Me.pnlCW40m.Name = "pnlCW40m"
        Me.pnlCW40m.Size = New System.Drawing.Size(50, 50)
        Me.pnlCW40m.TabIndex = 115
        '
        'lblCW40mWorked
        '
        Me.lblCW40mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblCW40mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW40mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblCW40mWorked.Name = "lblCW40mWorked"
        Me.lblCW40mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblCW40mWorked.TabIndex = 51
        Me.lblCW40mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCW40mConfirmed
        '
        Me.lblCW40mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblCW40mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW40mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblCW40mConfirmed.Name = "lblCW40mConfirmed"
        Me.lblCW40mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblCW40mConfirmed.TabIndex = 50
        Me.lblCW40mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCW2m
        '
        Me.pnlCW2m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCW2m.Controls.Add(Me.lblCW2mWorked)
        Me.pnlCW2m.Controls.Add(Me.lblCW2mConfirmed)
        Me.pnlCW2m.Location = New System.Drawing.Point(550, 50)
        Me.pnlCW2m.Name = "pnlCW2m"
        Me.pnlCW2m.Size = New System.Drawing.Size(50, 50)
        Me.pnlCW2m.TabIndex = 114
        '
        'lblCW2mWorked
        '
        Me.lblCW2mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblCW2mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW2mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblCW2mWorked.Name = "lblCW2mWorked"
        Me.lblCW2mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblCW2mWorked.TabIndex = 51
        Me.lblCW2mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCW2mConfirmed
        '
        Me.lblCW2mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblCW2mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW2mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblCW2mConfirmed.Name = "lblCW2mConfirmed"
        Me.lblCW2mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblCW2mConfirmed.TabIndex = 50
        Me.lblCW2mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCW6m
        '
        Me.pnlCW6m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCW6m.Controls.Add(Me.lblCW6mWorked)
        Me.pnlCW6m.Controls.Add(Me.lblCW6mConfirmed)
        Me.pnlCW6m.Location = New System.Drawing.Point(500, 50)
        Me.pnlCW6m.Name = "pnlCW6m"
        Me.pnlCW6m.Size = New System.Drawing.Size(50, 50)
        Me.pnlCW6m.TabIndex = 113
        '
        'lblCW6mWorked
        '
        Me.lblCW6mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblCW6mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW6mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblCW6mWorked.Name = "lblCW6mWorked"
        Me.lblCW6mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblCW6mWorked.TabIndex = 51
        Me.lblCW6mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCW6mConfirmed
        '
        Me.lblCW6mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblCW6mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW6mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblCW6mConfirmed.Name = "lblCW6mConfirmed"
        Me.lblCW6mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblCW6mConfirmed.TabIndex = 50
        Me.lblCW6mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCW12m
        '
        Me.pnlCW12m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCW12m.Controls.Add(Me.lblCW12mWorked)
        Me.pnlCW12m.Controls.Add(Me.lblCW12mConfirmed)
        Me.pnlCW12m.Location = New System.Drawing.Point(400, 50)
        Me.pnlCW12m.Name = "pnlCW12m"
        Me.pnlCW12m.Size = New System.Drawing.Size(50, 50)
        Me.pnlCW12m.TabIndex = 112
        '
        'lblCW12mWorked
        '
        Me.lblCW12mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblCW12mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW12mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblCW12mWorked.Name = "lblCW12mWorked"
        Me.lblCW12mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblCW12mWorked.TabIndex = 51
        Me.lblCW12mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCW12mConfirmed
        '
        Me.lblCW12mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblCW12mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW12mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblCW12mConfirmed.Name = "lblCW12mConfirmed"
        Me.lblCW12mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblCW12mConfirmed.TabIndex = 50
        Me.lblCW12mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCW10m
        '
        Me.pnlCW10m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCW10m.Controls.Add(Me.lblCW10mWorked)
        Me.pnlCW10m.Controls.Add(Me.lblCW10mConfirmed)
        Me.pnlCW10m.Location = New System.Drawing.Point(450, 50)
        Me.pnlCW10m.Name = "pnlCW10m"
        Me.pnlCW10m.Size = New System.Drawing.Size(50, 50)
        Me.pnlCW10m.TabIndex = 111
        '
        'lblCW10mWorked
        '
        Me.lblCW10mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblCW10mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW10mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblCW10mWorked.Name = "lblCW10mWorked"
        Me.lblCW10mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblCW10mWorked.TabIndex = 51
        Me.lblCW10mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCW10mConfirmed
        '
        Me.lblCW10mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblCW10mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW10mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblCW10mConfirmed.Name = "lblCW10mConfirmed"
        Me.lblCW10mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblCW10mConfirmed.TabIndex = 50
        Me.lblCW10mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCW80m
        '
        Me.pnlCW80m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCW80m.Controls.Add(Me.lblCW80mWorked)
        Me.pnlCW80m.Controls.Add(Me.lblCW80mConfirmed)
        Me.pnlCW80m.Location = New System.Drawing.Point(100, 50)
        Me.pnlCW80m.Name = "pnlCW80m"
        Me.pnlCW80m.Size = New System.Drawing.Size(50, 50)
        Me.pnlCW80m.TabIndex = 110
        '
        'lblCW80mWorked
        '
        Me.lblCW80mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblCW80mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW80mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblCW80mWorked.Name = "lblCW80mWorked"
        Me.lblCW80mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblCW80mWorked.TabIndex = 51
        Me.lblCW80mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCW80mConfirmed
        '
        Me.lblCW80mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblCW80mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW80mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblCW80mConfirmed.Name = "lblCW80mConfirmed"
        Me.lblCW80mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblCW80mConfirmed.TabIndex = 50
        Me.lblCW80mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCW160m
        '
        Me.pnlCW160m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCW160m.Controls.Add(Me.lblCW160mWorked)
        Me.pnlCW160m.Controls.Add(Me.lblCW160mConfirmed)
        Me.pnlCW160m.Location = New System.Drawing.Point(50, 50)
        Me.pnlCW160m.Name = "pnlCW160m"
        Me.pnlCW160m.Size = New System.Drawing.Size(50, 50)
        Me.pnlCW160m.TabIndex = 109
        '
        'lblCW160mWorked
        '
        Me.lblCW160mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblCW160mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW160mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblCW160mWorked.Name = "lblCW160mWorked"
        Me.lblCW160mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblCW160mWorked.TabIndex = 51
        Me.lblCW160mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCW160mConfirmed
        '
        Me.lblCW160mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblCW160mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW160mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblCW160mConfirmed.Name = "lblCW160mConfirmed"
        Me.lblCW160mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblCW160mConfirmed.TabIndex = 50
        Me.lblCW160mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCWAnyBand
        '
        Me.pnlCWAnyBand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCWAnyBand.Controls.Add(Me.lblCWAnyBandWorked)
        Me.pnlCWAnyBand.Controls.Add(Me.lblCWAnyBandConfirmed)
        Me.pnlCWAnyBand.Location = New System.Drawing.Point(0, 50)
        Me.pnlCWAnyBand.Name = "pnlCWAnyBand"
        Me.pnlCWAnyBand.Size = New System.Drawing.Size(50, 50)
        Me.pnlCWAnyBand.TabIndex = 108
        '
        'lblCWAnyBandWorked
        '
        Me.lblCWAnyBandWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblCWAnyBandWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCWAnyBandWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblCWAnyBandWorked.Name = "lblCWAnyBandWorked"
        Me.lblCWAnyBandWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblCWAnyBandWorked.TabIndex = 51
        Me.lblCWAnyBandWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCWAnyBandConfirmed
        '
        Me.lblCWAnyBandConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblCWAnyBandConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCWAnyBandConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblCWAnyBandConfirmed.Name = "lblCWAnyBandConfirmed"
        Me.lblCWAnyBandConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblCWAnyBandConfirmed.TabIndex = 50
        Me.lblCWAnyBandConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMixed30m
        '
        Me.pnlMixed30m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMixed30m.Controls.Add(Me.lblMixed30mWorked)
        Me.pnlMixed30m.Controls.Add(Me.lblMixed30mConfirmed)
        Me.pnlMixed30m.Location = New System.Drawing.Point(200, 0)
        Me.pnlMixed30m.Name = "pnlMixed30m"
        Me.pnlMixed30m.Size = New System.Drawing.Size(50, 50)
        Me.pnlMixed30m.TabIndex = 107
        '
        'lblMixed30mWorked
        '
        Me.lblMixed30mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed30mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed30mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblMixed30mWorked.Name = "lblMixed30mWorked"
        Me.lblMixed30mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed30mWorked.TabIndex = 51
        Me.lblMixed30mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixed30mConfirmed
        '
        Me.lblMixed30mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed30mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed30mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblMixed30mConfirmed.Name = "lblMixed30mConfirmed"
        Me.lblMixed30mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed30mConfirmed.TabIndex = 50
        Me.lblMixed30mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMixed40m
        '
        Me.pnlMixed40m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMixed40m.Controls.Add(Me.lblMixed40mWorked)
        Me.pnlMixed40m.Controls.Add(Me.lblMixed40mConfirmed)
        Me.pnlMixed40m.Location = New System.Drawing.Point(150, 0)
        Me.pnlMixed40m.Name = "pnlMixed40m"
        Me.pnlMixed40m.Size = New System.Drawing.Size(50, 50)
        Me.pnlMixed40m.TabIndex = 106
        '
        'lblMixed40mWorked
        '
        Me.lblMixed40mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed40mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed40mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblMixed40mWorked.Name = "lblMixed40mWorked"
        Me.lblMixed40mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed40mWorked.TabIndex = 51
        Me.lblMixed40mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixed40mConfirmed
        '
        Me.lblMixed40mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed40mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed40mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblMixed40mConfirmed.Name = "lblMixed40mConfirmed"
        Me.lblMixed40mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed40mConfirmed.TabIndex = 50
        Me.lblMixed40mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMixed160m
        '
        Me.pnlMixed160m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMixed160m.Controls.Add(Me.lblMixed160mWorked)
        Me.pnlMixed160m.Controls.Add(Me.lblMixed160mConfirmed)
        Me.pnlMixed160m.Location = New System.Drawing.Point(50, 0)
        Me.pnlMixed160m.Name = "pnlMixed160m"
        Me.pnlMixed160m.Size = New System.Drawing.Size(50, 50)
        Me.pnlMixed160m.TabIndex = 105
        '
        'lblMixed160mWorked
        '
        Me.lblMixed160mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed160mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed160mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblMixed160mWorked.Name = "lblMixed160mWorked"
        Me.lblMixed160mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed160mWorked.TabIndex = 51
        Me.lblMixed160mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixed160mConfirmed
        '
        Me.lblMixed160mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed160mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed160mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblMixed160mConfirmed.Name = "lblMixed160mConfirmed"
        Me.lblMixed160mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed160mConfirmed.TabIndex = 50
        Me.lblMixed160mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMixed80m
        '
        Me.pnlMixed80m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMixed80m.Controls.Add(Me.lblMixed80mWorked)
        Me.pnlMixed80m.Controls.Add(Me.lblMixed80mConfirmed)
        Me.pnlMixed80m.Location = New System.Drawing.Point(100, 0)
        Me.pnlMixed80m.Name = "pnlMixed80m"
        Me.pnlMixed80m.Size = New System.Drawing.Size(50, 50)
        Me.pnlMixed80m.TabIndex = 104
        '
        'lblMixed80mWorked
        '
        Me.lblMixed80mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed80mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed80mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblMixed80mWorked.Name = "lblMixed80mWorked"
        Me.lblMixed80mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed80mWorked.TabIndex = 51
        Me.lblMixed80mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixed80mConfirmed
        '
        Me.lblMixed80mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblMixed80mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed80mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblMixed80mConfirmed.Name = "lblMixed80mConfirmed"
        Me.lblMixed80mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblMixed80mConfirmed.TabIndex = 50
        Me.lblMixed80mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMixedAnyBand
        '
        Me.pnlMixedAnyBand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMixedAnyBand.Controls.Add(Me.lblMixedAnyBandWorked)
        Me.pnlMixedAnyBand.Controls.Add(Me.lblMixedAnyBandConfirmed)
        Me.pnlMixedAnyBand.Location = New System.Drawing.Point(0, 0)
        Me.pnlMixedAnyBand.Name = "pnlMixedAnyBand"
        Me.pnlMixedAnyBand.Size = New System.Drawing.Size(50, 50)
        Me.pnlMixedAnyBand.TabIndex = 103
        '
        'lblMixedAnyBandWorked
        '
        Me.lblMixedAnyBandWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblMixedAnyBandWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixedAnyBandWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblMixedAnyBandWorked.Name = "lblMixedAnyBandWorked"
        Me.lblMixedAnyBandWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblMixedAnyBandWorked.TabIndex = 51
        Me.lblMixedAnyBandWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixedAnyBandConfirmed
        '
        Me.lblMixedAnyBandConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblMixedAnyBandConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixedAnyBandConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblMixedAnyBandConfirmed.Name = "lblMixedAnyBandConfirmed"
        Me.lblMixedAnyBandConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblMixedAnyBandConfirmed.TabIndex = 50
        Me.lblMixedAnyBandConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeader10m
        '
        Me.lblHeader10m.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeader10m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeader10m.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader10m.Location = New System.Drawing.Point(530, 0)
        Me.lblHeader10m.Name = "lblHeader10m"
        Me.lblHeader10m.Size = New System.Drawing.Size(50, 50)
        Me.lblHeader10m.TabIndex = 27
        Me.lblHeader10m.Text = "10m"
        Me.lblHeader10m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeaderCW
        '
        Me.lblHeaderCW.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeaderCW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeaderCW.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderCW.Location = New System.Drawing.Point(0, 100)
        Me.lblHeaderCW.Name = "lblHeaderCW"
        Me.lblHeaderCW.Size = New System.Drawing.Size(80, 50)
        Me.lblHeaderCW.TabIndex = 16
        Me.lblHeaderCW.Text = "CW"
        Me.lblHeaderCW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeaderPhone
        '
        Me.lblHeaderPhone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeaderPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeaderPhone.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderPhone.Location = New System.Drawing.Point(0, 150)
        Me.lblHeaderPhone.Name = "lblHeaderPhone"
        Me.lblHeaderPhone.Size = New System.Drawing.Size(80, 50)
        Me.lblHeaderPhone.TabIndex = 15
        Me.lblHeaderPhone.Text = "Phone"
        Me.lblHeaderPhone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeaderRTTY
        '
        Me.lblHeaderRTTY.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeaderRTTY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeaderRTTY.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderRTTY.Location = New System.Drawing.Point(0, 200)
        Me.lblHeaderRTTY.Name = "lblHeaderRTTY"
        Me.lblHeaderRTTY.Size = New System.Drawing.Size(80, 50)
        Me.lblHeaderRTTY.TabIndex = 14
        Me.lblHeaderRTTY.Text = "RTTY && Digital"
        Me.lblHeaderRTTY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeaderMixed
        '
        Me.lblHeaderMixed.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeaderMixed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeaderMixed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderMixed.Location = New System.Drawing.Point(0, 50)
        Me.lblHeaderMixed.Name = "lblHeaderMixed"
        Me.lblHeaderMixed.Size = New System.Drawing.Size(80, 50)
        Me.lblHeaderMixed.TabIndex = 13
        Me.lblHeaderMixed.Text = "Mixed Mode"
        Me.lblHeaderMixed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeaderAnyBand
        '
        Me.lblHeaderAnyBand.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeaderAnyBand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeaderAnyBand.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderAnyBand.Location = New System.Drawing.Point(80, 0)
        Me.lblHeaderAnyBand.Name = "lblHeaderAnyBand"
        Me.lblHeaderAnyBand.Size = New System.Drawing.Size(50, 50)
        Me.lblHeaderAnyBand.TabIndex = 12
        Me.lblHeaderAnyBand.Text = "Any Band"
        Me.lblHeaderAnyBand.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeader160m
        '
        Me.lblHeader160m.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeader160m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeader160m.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader160m.Location = New System.Drawing.Point(130, 0)
        Me.lblHeader160m.Name = "lblHeader160m"
        Me.lblHeader160m.Size = New System.Drawing.Size(50, 50)
        Me.lblHeader160m.TabIndex = 11
        Me.lblHeader160m.Text = "160m"
        Me.lblHeader160m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeader6m
        '
        Me.lblHeader6m.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeader6m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeader6m.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader6m.Location = New System.Drawing.Point(580, 0)
        Me.lblHeader6m.Name = "lblHeader6m"
        Me.lblHeader6m.Size = New System.Drawing.Size(50, 50)
        Me.lblHeader6m.TabIndex = 10
        Me.lblHeader6m.Text = "6m"
        Me.lblHeader6m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeader80m
        '
        Me.lblHeader80m.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeader80m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeader80m.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader80m.Location = New System.Drawing.Point(180, 0)
        Me.lblHeader80m.Name = "lblHeader80m"
        Me.lblHeader80m.Size = New System.Drawing.Size(50, 50)
        Me.lblHeader80m.TabIndex = 9
        Me.lblHeader80m.Text = "80m"
        Me.lblHeader80m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeader40m
        '
        Me.lblHeader40m.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeader40m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeader40m.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader40m.Location = New System.Drawing.Point(230, 0)
        Me.lblHeader40m.Name = "lblHeader40m"
        Me.lblHeader40m.Size = New System.Drawing.Size(50, 50)
        Me.lblHeader40m.TabIndex = 7
        Me.lblHeader40m.Text = "40m"
        Me.lblHeader40m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeader30m
        '
        Me.lblHeader30m.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeader30m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeader30m.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader30m.Location = New System.Drawing.Point(280, 0)
        Me.lblHeader30m.Name = "lblHeader30m"
        Me.lblHeader30m.Size = New System.Drawing.Size(50, 50)
        Me.lblHeader30m.TabIndex = 6
        Me.lblHeader30m.Text = "30m"
        Me.lblHeader30m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeader20m
        '
        Me.lblHeader20m.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeader20m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeader20m.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader20m.Location = New System.Drawing.Point(330, 0)
        Me.lblHeader20m.Name = "lblHeader20m"
        Me.lblHeader20m.Size = New System.Drawing.Size(50, 50)
        Me.lblHeader20m.TabIndex = 5
        Me.lblHeader20m.Text = "20m"
        Me.lblHeader20m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeader17m
        '
        Me.lblHeader17m.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeader17m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeader17m.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader17m.Location = New System.Drawing.Point(380, 0)
        Me.lblHeader17m.Name = "lblHeader17m"
        Me.lblHeader17m.Size = New System.Drawing.Size(50, 50)
        Me.lblHeader17m.TabIndex = 4
        Me.lblHeader17m.Text = "17m"
        Me.lblHeader17m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeader15m
        '
        Me.lblHeader15m.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeader15m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeader15m.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader15m.Location = New System.Drawing.Point(430, 0)
        Me.lblHeader15m.Name = "lblHeader15m"
        Me.lblHeader15m.Size = New System.Drawing.Size(50, 50)
        Me.lblHeader15m.TabIndex = 3
        Me.lblHeader15m.Text = "15m"
        Me.lblHeader15m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeader12m
        '
        Me.lblHeader12m.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeader12m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeader12m.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader12m.Location = New System.Drawing.Point(480, 0)
        Me.lblHeader12m.Name = "lblHeader12m"
        Me.lblHeader12m.Size = New System.Drawing.Size(50, 50)
        Me.lblHeader12m.TabIndex = 2
        Me.lblHeader12m.Text = "12m"
        Me.lblHeader12m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeader2m
        '
        Me.lblHeader2m.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeader2m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeader2m.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader2m.Location = New System.Drawing.Point(630, 0)
        Me.lblHeader2m.Name = "lblHeader2m"
        Me.lblHeader2m.Size = New System.Drawing.Size(50, 50)
        Me.lblHeader2m.TabIndex = 0
        Me.lblHeader2m.Text = "2m"
        Me.lblHeader2m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pageDXCClist
        '
        Me.pageDXCClist.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.pageDXCClist.Controls.Add(Me.dataChartConfirmed)
        Me.pageDXCClist.Controls.Add(Me.dataChartWorked)
        Me.pageDXCClist.Controls.Add(Me.pnlHeaderRTTY)
        Me.pageDXCClist.Controls.Add(Me.pnlHeaderPhone)
        Me.pageDXCClist.Controls.Add(Me.pnlHeaderCW)
        Me.pageDXCClist.Controls.Add(Me.pnlHeaderMixed)
        Me.pageDXCClist.Controls.Add(Me.pnlRTTY)
        Me.pageDXCClist.Controls.Add(Me.pnlPhone)
        Me.pageDXCClist.Controls.Add(Me.pnlCW)
        Me.pageDXCClist.Controls.Add(Me.pnlMixed)
        Me.pageDXCClist.Controls.Add(Me.dataDXCClist)
        Me.pageDXCClist.Location = New System.Drawing.Point(4, 22)
        Me.pageDXCClist.Name = "pageDXCClist"
        Me.pageDXCClist.Size = New System.Drawing.Size(717, 410)
        Me.pageDXCClist.TabIndex = 3
        Me.pageDXCClist.Text = "DXCC List"
        '
        'dataChartConfirmed
        '
        Me.dataChartConfirmed.AllowUserToAddRows = False
        Me.dataChartConfirmed.AllowUserToDeleteRows = False
        Me.dataChartConfirmed.AllowUserToResizeColumns = False
        Me.dataChartConfirmed.AllowUserToResizeRows = False
        Me.dataChartConfirmed.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataChartConfirmed.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.colBlank2})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dataChartConfirmed.DefaultCellStyle = DataGridViewCellStyle1
        Me.dataChartConfirmed.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dataChartConfirmed.Location = New System.Drawing.Point(141, 376)
        Me.dataChartConfirmed.MultiSelect = False
        Me.dataChartConfirmed.Name = "dataChartConfirmed"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataChartConfirmed.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dataChartConfirmed.RowHeadersVisible = False
        Me.dataChartConfirmed.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dataChartConfirmed.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dataChartConfirmed.Size = New System.Drawing.Size(563, 22)
        Me.dataChartConfirmed.TabIndex = 10
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn6.HeaderText = "Total Number Confirmed"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 242
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn7.HeaderText = "0"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 75
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn8.HeaderText = "0"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
    End Sub
End Class
