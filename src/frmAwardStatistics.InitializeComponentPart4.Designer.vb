Partial Class frmAwardStatistics
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 75
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.NullValue = Nothing
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn9.HeaderText = "0"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 75
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn10.HeaderText = "0"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Width = 75
        Me.colBlank2.HeaderText = ""
        Me.colBlank2.Name = "colBlank2"
        Me.colBlank2.Width = 25
        '
        'dataChartWorked
        '
        Me.dataChartWorked.AllowUserToAddRows = False
        Me.dataChartWorked.AllowUserToDeleteRows = False
        Me.dataChartWorked.AllowUserToResizeColumns = False
        Me.dataChartWorked.AllowUserToResizeRows = False
        Me.dataChartWorked.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataChartWorked.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.colBlank1})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dataChartWorked.DefaultCellStyle = DataGridViewCellStyle16
        Me.dataChartWorked.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dataChartWorked.Location = New System.Drawing.Point(141, 348)
        Me.dataChartWorked.MultiSelect = False
        Me.dataChartWorked.Name = "dataChartWorked"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataChartWorked.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dataChartWorked.RowHeadersVisible = False
        Me.dataChartWorked.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dataChartWorked.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dataChartWorked.Size = New System.Drawing.Size(563, 22)
        Me.dataChartWorked.TabIndex = 9
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn1.HeaderText = "Total Number Worked"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 242
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn2.HeaderText = "0"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 75
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn3.HeaderText = "0"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 75
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.NullValue = Nothing
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn4.HeaderText = "0"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 75
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn5.HeaderText = "0"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 75
        '
        'colBlank1
        '
        Me.colBlank1.HeaderText = ""
        Me.colBlank1.Name = "colBlank1"
        Me.colBlank1.Width = 25
        '
        'pnlHeaderRTTY
        '
        Me.pnlHeaderRTTY.BackColor = System.Drawing.Color.White
        Me.pnlHeaderRTTY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHeaderRTTY.Controls.Add(Me.lblRTTY_Y)
        Me.pnlHeaderRTTY.Controls.Add(Me.lblRTTY_T2)
        Me.pnlHeaderRTTY.Controls.Add(Me.lblRTTY_T1)
        Me.pnlHeaderRTTY.Controls.Add(Me.lblRTTY_R)
        Me.pnlHeaderRTTY.Location = New System.Drawing.Point(107, 12)
        Me.pnlHeaderRTTY.Name = "pnlHeaderRTTY"
        Me.pnlHeaderRTTY.Size = New System.Drawing.Size(24, 68)
        Me.pnlHeaderRTTY.TabIndex = 8
        '
        'lblRTTY_Y
        '
        Me.lblRTTY_Y.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY_Y.Location = New System.Drawing.Point(4, 48)
        Me.lblRTTY_Y.Name = "lblRTTY_Y"
        Me.lblRTTY_Y.Size = New System.Drawing.Size(16, 14)
        Me.lblRTTY_Y.TabIndex = 4
        Me.lblRTTY_Y.Text = "Y"
        Me.lblRTTY_Y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRTTY_T2
        '
        Me.lblRTTY_T2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY_T2.Location = New System.Drawing.Point(4, 36)
        Me.lblRTTY_T2.Name = "lblRTTY_T2"
        Me.lblRTTY_T2.Size = New System.Drawing.Size(16, 14)
        Me.lblRTTY_T2.TabIndex = 3
        Me.lblRTTY_T2.Text = "T"
        Me.lblRTTY_T2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRTTY_T1
        '
        Me.lblRTTY_T1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY_T1.Location = New System.Drawing.Point(4, 24)
        Me.lblRTTY_T1.Name = "lblRTTY_T1"
        Me.lblRTTY_T1.Size = New System.Drawing.Size(16, 14)
        Me.lblRTTY_T1.TabIndex = 2
        Me.lblRTTY_T1.Text = "T"
        Me.lblRTTY_T1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRTTY_R
        '
        Me.lblRTTY_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY_R.Location = New System.Drawing.Point(4, 12)
        Me.lblRTTY_R.Name = "lblRTTY_R"
        Me.lblRTTY_R.Size = New System.Drawing.Size(16, 14)
        Me.lblRTTY_R.TabIndex = 1
        Me.lblRTTY_R.Text = "R"
        Me.lblRTTY_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlHeaderPhone
        '
        Me.pnlHeaderPhone.BackColor = System.Drawing.Color.White
        Me.pnlHeaderPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHeaderPhone.Controls.Add(Me.lblPhone_E)
        Me.pnlHeaderPhone.Controls.Add(Me.lblPhone_N)
        Me.pnlHeaderPhone.Controls.Add(Me.lblPhone_O)
        Me.pnlHeaderPhone.Controls.Add(Me.lblPhone_H)
        Me.pnlHeaderPhone.Controls.Add(Me.lblPhone_P)
        Me.pnlHeaderPhone.Location = New System.Drawing.Point(77, 12)
        Me.pnlHeaderPhone.Name = "pnlHeaderPhone"
        Me.pnlHeaderPhone.Size = New System.Drawing.Size(24, 68)
        Me.pnlHeaderPhone.TabIndex = 7
        '
        'lblPhone_E
        '
        Me.lblPhone_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone_E.Location = New System.Drawing.Point(4, 48)
        Me.lblPhone_E.Name = "lblPhone_E"
        Me.lblPhone_E.Size = New System.Drawing.Size(16, 14)
        Me.lblPhone_E.TabIndex = 4
        Me.lblPhone_E.Text = "e"
        Me.lblPhone_E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhone_N
        '
        Me.lblPhone_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone_N.Location = New System.Drawing.Point(4, 36)
        Me.lblPhone_N.Name = "lblPhone_N"
        Me.lblPhone_N.Size = New System.Drawing.Size(16, 14)
        Me.lblPhone_N.TabIndex = 3
        Me.lblPhone_N.Text = "n"
        Me.lblPhone_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhone_O
        '
        Me.lblPhone_O.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone_O.Location = New System.Drawing.Point(4, 24)
        Me.lblPhone_O.Name = "lblPhone_O"
        Me.lblPhone_O.Size = New System.Drawing.Size(16, 14)
        Me.lblPhone_O.TabIndex = 2
        Me.lblPhone_O.Text = "o"
        Me.lblPhone_O.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhone_H
        '
        Me.lblPhone_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone_H.Location = New System.Drawing.Point(4, 12)
        Me.lblPhone_H.Name = "lblPhone_H"
        Me.lblPhone_H.Size = New System.Drawing.Size(16, 14)
        Me.lblPhone_H.TabIndex = 1
        Me.lblPhone_H.Text = "h"
        Me.lblPhone_H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhone_P
        '
        Me.lblPhone_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone_P.Location = New System.Drawing.Point(4, 2)
        Me.lblPhone_P.Name = "lblPhone_P"
        Me.lblPhone_P.Size = New System.Drawing.Size(16, 14)
        Me.lblPhone_P.TabIndex = 0
        Me.lblPhone_P.Text = "P"
        Me.lblPhone_P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlHeaderCW
        '
        Me.pnlHeaderCW.BackColor = System.Drawing.Color.White
        Me.pnlHeaderCW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHeaderCW.Controls.Add(Me.lblCW_W)
        Me.pnlHeaderCW.Controls.Add(Me.lblCW_C)
        Me.pnlHeaderCW.Location = New System.Drawing.Point(47, 12)
        Me.pnlHeaderCW.Name = "pnlHeaderCW"
        Me.pnlHeaderCW.Size = New System.Drawing.Size(24, 68)
        Me.pnlHeaderCW.TabIndex = 6
        '
        'lblCW_W
        '
        Me.lblCW_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW_W.Location = New System.Drawing.Point(4, 48)
        Me.lblCW_W.Name = "lblCW_W"
        Me.lblCW_W.Size = New System.Drawing.Size(16, 14)
        Me.lblCW_W.TabIndex = 4
        Me.lblCW_W.Text = "W"
        Me.lblCW_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCW_C
        '
        Me.lblCW_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCW_C.Location = New System.Drawing.Point(4, 36)
        Me.lblCW_C.Name = "lblCW_C"
        Me.lblCW_C.Size = New System.Drawing.Size(16, 14)
        Me.lblCW_C.TabIndex = 3
        Me.lblCW_C.Text = "C"
        Me.lblCW_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlHeaderMixed
        '
        Me.pnlHeaderMixed.BackColor = System.Drawing.Color.White
        Me.pnlHeaderMixed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHeaderMixed.Controls.Add(Me.lblMixedD)
        Me.pnlHeaderMixed.Controls.Add(Me.lblMixedE)
        Me.pnlHeaderMixed.Controls.Add(Me.lblMixed_X)
        Me.pnlHeaderMixed.Controls.Add(Me.lblMixed_I)
        Me.pnlHeaderMixed.Controls.Add(Me.lblMixed_M)
        Me.pnlHeaderMixed.Location = New System.Drawing.Point(16, 12)
        Me.pnlHeaderMixed.Name = "pnlHeaderMixed"
        Me.pnlHeaderMixed.Size = New System.Drawing.Size(24, 68)
        Me.pnlHeaderMixed.TabIndex = 5
        '
        'lblMixedD
        '
        Me.lblMixedD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixedD.Location = New System.Drawing.Point(4, 50)
        Me.lblMixedD.Name = "lblMixedD"
        Me.lblMixedD.Size = New System.Drawing.Size(16, 14)
        Me.lblMixedD.TabIndex = 4
        Me.lblMixedD.Text = "d"
        Me.lblMixedD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixedE
        '
        Me.lblMixedE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixedE.Location = New System.Drawing.Point(4, 38)
        Me.lblMixedE.Name = "lblMixedE"
        Me.lblMixedE.Size = New System.Drawing.Size(16, 14)
        Me.lblMixedE.TabIndex = 3
        Me.lblMixedE.Text = "e"
        Me.lblMixedE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixed_X
        '
        Me.lblMixed_X.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed_X.Location = New System.Drawing.Point(4, 26)
        Me.lblMixed_X.Name = "lblMixed_X"
        Me.lblMixed_X.Size = New System.Drawing.Size(16, 14)
        Me.lblMixed_X.TabIndex = 2
        Me.lblMixed_X.Text = "x"
        Me.lblMixed_X.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixed_I
        '
        Me.lblMixed_I.Location = New System.Drawing.Point(4, 14)
        Me.lblMixed_I.Name = "lblMixed_I"
        Me.lblMixed_I.Size = New System.Drawing.Size(16, 14)
        Me.lblMixed_I.TabIndex = 1
        Me.lblMixed_I.Text = "i"
        Me.lblMixed_I.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMixed_M
        '
        Me.lblMixed_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixed_M.Location = New System.Drawing.Point(4, 2)
        Me.lblMixed_M.Name = "lblMixed_M"
        Me.lblMixed_M.Size = New System.Drawing.Size(16, 14)
        Me.lblMixed_M.TabIndex = 0
        Me.lblMixed_M.Text = "M"
        Me.lblMixed_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRTTY
        '
        Me.pnlRTTY.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlRTTY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRTTY.Controls.Add(Me.pnl100RTTY)
        Me.pnlRTTY.Controls.Add(Me.pnlConfirmedRTTY)
        Me.pnlRTTY.Controls.Add(Me.pnlWorkedRTTY)
        Me.pnlRTTY.Location = New System.Drawing.Point(106, 84)
        Me.pnlRTTY.Name = "pnlRTTY"
        Me.pnlRTTY.Size = New System.Drawing.Size(24, 314)
        Me.pnlRTTY.TabIndex = 3
        '
        'pnl100RTTY
        '
        Me.pnl100RTTY.BackColor = System.Drawing.Color.Black
        Me.pnl100RTTY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl100RTTY.Location = New System.Drawing.Point(0, 300)
        Me.pnl100RTTY.Name = "pnl100RTTY"
        Me.pnl100RTTY.Size = New System.Drawing.Size(22, 3)
        Me.pnl100RTTY.TabIndex = 6
        '
        'pnlConfirmedRTTY
        '
        Me.pnlConfirmedRTTY.BackColor = System.Drawing.Color.Lime
        Me.pnlConfirmedRTTY.Location = New System.Drawing.Point(0, 177)
        Me.pnlConfirmedRTTY.Name = "pnlConfirmedRTTY"
        Me.pnlConfirmedRTTY.Size = New System.Drawing.Size(28, 5)
        Me.pnlConfirmedRTTY.TabIndex = 5
        '
        'pnlWorkedRTTY
        '
        Me.pnlWorkedRTTY.BackColor = System.Drawing.Color.Yellow
        Me.pnlWorkedRTTY.Location = New System.Drawing.Point(0, 167)
        Me.pnlWorkedRTTY.Name = "pnlWorkedRTTY"
        Me.pnlWorkedRTTY.Size = New System.Drawing.Size(28, 5)
        Me.pnlWorkedRTTY.TabIndex = 4
        '
        'pnlPhone
        '
        Me.pnlPhone.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPhone.Controls.Add(Me.pnl100Phone)
        Me.pnlPhone.Controls.Add(Me.pnlConfirmedPhone)
        Me.pnlPhone.Controls.Add(Me.pnlWorkedPhone)
        Me.pnlPhone.Location = New System.Drawing.Point(76, 84)
        Me.pnlPhone.Name = "pnlPhone"
        Me.pnlPhone.Size = New System.Drawing.Size(24, 314)
        Me.pnlPhone.TabIndex = 3
        '
        'pnl100Phone
        '
        Me.pnl100Phone.BackColor = System.Drawing.Color.Black
        Me.pnl100Phone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl100Phone.Location = New System.Drawing.Point(0, 300)
        Me.pnl100Phone.Name = "pnl100Phone"
        Me.pnl100Phone.Size = New System.Drawing.Size(22, 3)
        Me.pnl100Phone.TabIndex = 6
        '
        'pnlConfirmedPhone
        '
        Me.pnlConfirmedPhone.BackColor = System.Drawing.Color.Lime
        Me.pnlConfirmedPhone.Location = New System.Drawing.Point(0, 177)
        Me.pnlConfirmedPhone.Name = "pnlConfirmedPhone"
        Me.pnlConfirmedPhone.Size = New System.Drawing.Size(28, 5)
        Me.pnlConfirmedPhone.TabIndex = 5
        '
        'pnlWorkedPhone
        '
        Me.pnlWorkedPhone.BackColor = System.Drawing.Color.Yellow
        Me.pnlWorkedPhone.Location = New System.Drawing.Point(0, 167)
        Me.pnlWorkedPhone.Name = "pnlWorkedPhone"
        Me.pnlWorkedPhone.Size = New System.Drawing.Size(28, 5)
        Me.pnlWorkedPhone.TabIndex = 4
        '
        'pnlCW
        '
        Me.pnlCW.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlCW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCW.Controls.Add(Me.pnl100CW)
        Me.pnlCW.Controls.Add(Me.pnlConfirmedCW)
        Me.pnlCW.Controls.Add(Me.pnlWorkedCW)
        Me.pnlCW.Location = New System.Drawing.Point(46, 84)
        Me.pnlCW.Name = "pnlCW"
        Me.pnlCW.Size = New System.Drawing.Size(24, 314)
        Me.pnlCW.TabIndex = 3
        '
        'pnl100CW
        '
        Me.pnl100CW.BackColor = System.Drawing.Color.Black
        Me.pnl100CW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl100CW.Location = New System.Drawing.Point(0, 300)
        Me.pnl100CW.Name = "pnl100CW"
        Me.pnl100CW.Size = New System.Drawing.Size(22, 3)
        Me.pnl100CW.TabIndex = 6
        '
        'pnlConfirmedCW
        '
        Me.pnlConfirmedCW.BackColor = System.Drawing.Color.Lime
        Me.pnlConfirmedCW.Location = New System.Drawing.Point(0, 177)
        Me.pnlConfirmedCW.Name = "pnlConfirmedCW"
        Me.pnlConfirmedCW.Size = New System.Drawing.Size(28, 5)
        Me.pnlConfirmedCW.TabIndex = 5
        '
        'pnlWorkedCW
        '
        Me.pnlWorkedCW.BackColor = System.Drawing.Color.Yellow
        Me.pnlWorkedCW.Location = New System.Drawing.Point(0, 167)
        Me.pnlWorkedCW.Name = "pnlWorkedCW"
        Me.pnlWorkedCW.Size = New System.Drawing.Size(28, 5)
        Me.pnlWorkedCW.TabIndex = 4
        '
        'pnlMixed
        '
        Me.pnlMixed.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlMixed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMixed.Controls.Add(Me.pnl100Mixed)
        Me.pnlMixed.Controls.Add(Me.pnlConfirmedMixed)
        Me.pnlMixed.Controls.Add(Me.pnlWorkedMixed)
        Me.pnlMixed.Location = New System.Drawing.Point(16, 84)
        Me.pnlMixed.Name = "pnlMixed"
        Me.pnlMixed.Size = New System.Drawing.Size(24, 314)
        Me.pnlMixed.TabIndex = 2
        '
        'pnl100Mixed
        '
        Me.pnl100Mixed.BackColor = System.Drawing.Color.Black
        Me.pnl100Mixed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl100Mixed.Location = New System.Drawing.Point(0, 300)
        Me.pnl100Mixed.Name = "pnl100Mixed"
        Me.pnl100Mixed.Size = New System.Drawing.Size(22, 3)
        Me.pnl100Mixed.TabIndex = 4
        '
        'pnlConfirmedMixed
        '
        Me.pnlConfirmedMixed.BackColor = System.Drawing.Color.Lime
        Me.pnlConfirmedMixed.Location = New System.Drawing.Point(1, 178)
        Me.pnlConfirmedMixed.Name = "pnlConfirmedMixed"
        Me.pnlConfirmedMixed.Size = New System.Drawing.Size(28, 5)
        Me.pnlConfirmedMixed.TabIndex = 3
        '
        'pnlWorkedMixed
        '
        Me.pnlWorkedMixed.BackColor = System.Drawing.Color.Yellow
        Me.pnlWorkedMixed.Location = New System.Drawing.Point(1, 167)
        Me.pnlWorkedMixed.Name = "pnlWorkedMixed"
        Me.pnlWorkedMixed.Size = New System.Drawing.Size(28, 5)
        Me.pnlWorkedMixed.TabIndex = 2
        '
        'dataDXCClist
        '
        Me.dataDXCClist.AllowUserToAddRows = False
        Me.dataDXCClist.AllowUserToDeleteRows = False
        Me.dataDXCClist.AllowUserToResizeColumns = False
        Me.dataDXCClist.AllowUserToResizeRows = False
        Me.dataDXCClist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataDXCClist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_Entity, Me.col_Mixed, Me.col_CW, Me.col_Phone, Me.col_RTTY})
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dataDXCClist.DefaultCellStyle = DataGridViewCellStyle23
        Me.dataDXCClist.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dataDXCClist.Location = New System.Drawing.Point(141, 12)
        Me.dataDXCClist.MultiSelect = False
        Me.dataDXCClist.Name = "dataDXCClist"
        Me.dataDXCClist.RowHeadersVisible = False
        Me.dataDXCClist.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dataDXCClist.Size = New System.Drawing.Size(563, 331)
        Me.dataDXCClist.TabIndex = 1
        '
        'col_Entity
        '
        Me.col_Entity.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.col_Entity.DefaultCellStyle = DataGridViewCellStyle24
        Me.col_Entity.HeaderText = "DXCC Entity"
        Me.col_Entity.Name = "col_Entity"
        Me.col_Entity.ReadOnly = True
        Me.col_Entity.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.col_Entity.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col_Entity.Width = 242
        '
        'col_Mixed
        '
        Me.col_Mixed.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.col_Mixed.DefaultCellStyle = DataGridViewCellStyle25
        Me.col_Mixed.HeaderText = "Mixed Mode"
        Me.col_Mixed.Name = "col_Mixed"
        Me.col_Mixed.ReadOnly = True
        Me.col_Mixed.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.col_Mixed.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col_Mixed.Width = 75
        '
        'col_CW
        '
        Me.col_CW.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.col_CW.DefaultCellStyle = DataGridViewCellStyle26
        Me.col_CW.HeaderText = "CW"
        Me.col_CW.Name = "col_CW"
        Me.col_CW.ReadOnly = True
        Me.col_CW.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.col_CW.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col_CW.Width = 75
        '
        'col_Phone
        '
        Me.col_Phone.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.NullValue = Nothing
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.col_Phone.DefaultCellStyle = DataGridViewCellStyle27
        Me.col_Phone.HeaderText = "Phone"
        Me.col_Phone.Name = "col_Phone"
        Me.col_Phone.ReadOnly = True
        Me.col_Phone.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.col_Phone.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col_Phone.Width = 75
        '
        'col_RTTY
        '
        Me.col_RTTY.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.col_RTTY.DefaultCellStyle = DataGridViewCellStyle28
        Me.col_RTTY.HeaderText = "RTTY/Digital"
        Me.col_RTTY.Name = "col_RTTY"
        Me.col_RTTY.ReadOnly = True
        Me.col_RTTY.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.col_RTTY.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col_RTTY.Width = 75
        '
        'grpMode
        '
        Me.grpMode.Controls.Add(Me.btnDigital)
        Me.grpMode.Controls.Add(Me.btnRTTY)
        Me.grpMode.Controls.Add(Me.btnPhone)
        Me.grpMode.Controls.Add(Me.btnCW)
        Me.grpMode.Controls.Add(Me.btnMixed)
        Me.grpMode.Location = New System.Drawing.Point(743, 40)
        Me.grpMode.Name = "grpMode"
        Me.grpMode.Size = New System.Drawing.Size(200, 150)
        Me.grpMode.TabIndex = 23
        Me.grpMode.TabStop = False
        Me.grpMode.Text = "Select Mode"
        '
        'btnDigital
        '
        Me.btnDigital.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDigital.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDigital.Location = New System.Drawing.Point(13, 116)
        Me.btnDigital.Name = "btnDigital"
        Me.btnDigital.Size = New System.Drawing.Size(176, 24)
        Me.btnDigital.TabIndex = 4
        Me.btnDigital.Text = "Digital"
        Me.btnDigital.UseVisualStyleBackColor = False
        '
        'btnRTTY
        '
        Me.btnRTTY.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRTTY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRTTY.Location = New System.Drawing.Point(12, 92)
        Me.btnRTTY.Name = "btnRTTY"
        Me.btnRTTY.Size = New System.Drawing.Size(177, 24)
        Me.btnRTTY.TabIndex = 3
        Me.btnRTTY.Text = "RTTY"
        Me.btnRTTY.UseVisualStyleBackColor = False
        '
        'btnPhone
        '
        Me.btnPhone.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPhone.Location = New System.Drawing.Point(12, 68)
        Me.btnPhone.Name = "btnPhone"
        Me.btnPhone.Size = New System.Drawing.Size(177, 24)
        Me.btnPhone.TabIndex = 2
        Me.btnPhone.Text = "Phone"
        Me.btnPhone.UseVisualStyleBackColor = False
        '
        'btnCW
        '
        Me.btnCW.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCW.Location = New System.Drawing.Point(12, 44)
        Me.btnCW.Name = "btnCW"
        Me.btnCW.Size = New System.Drawing.Size(177, 24)
        Me.btnCW.TabIndex = 1
        Me.btnCW.Text = "CW"
        Me.btnCW.UseVisualStyleBackColor = False
        '
        'btnMixed
        '
        Me.btnMixed.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMixed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMixed.Location = New System.Drawing.Point(12, 20)
        Me.btnMixed.Name = "btnMixed"
        Me.btnMixed.Size = New System.Drawing.Size(177, 24)
        Me.btnMixed.TabIndex = 0
        Me.btnMixed.Text = "Mixed Mode"
        Me.btnMixed.UseVisualStyleBackColor = False
        '
        'grpBand
        '
        Me.grpBand.Controls.Add(Me.btn2m)
        Me.grpBand.Controls.Add(Me.btn6m)
        Me.grpBand.Controls.Add(Me.btn15m)
        Me.grpBand.Controls.Add(Me.btn17m)
        Me.grpBand.Controls.Add(Me.btn40m)
        Me.grpBand.Controls.Add(Me.btn80m)
        Me.grpBand.Controls.Add(Me.btn10m)
        Me.grpBand.Controls.Add(Me.btn20m)
        Me.grpBand.Controls.Add(Me.btn160m)
        Me.grpBand.Controls.Add(Me.btn12m)
        Me.grpBand.Controls.Add(Me.btn30m)
        Me.grpBand.Controls.Add(Me.btnAnyBand)
        Me.grpBand.Location = New System.Drawing.Point(744, 196)
        Me.grpBand.Name = "grpBand"
        Me.grpBand.Size = New System.Drawing.Size(200, 173)
        Me.grpBand.TabIndex = 24
        Me.grpBand.TabStop = False
        Me.grpBand.Text = "Select Band"
        '
        'btn2m
        '
        Me.btn2m.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn2m.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2m.Location = New System.Drawing.Point(102, 140)
        Me.btn2m.Name = "btn2m"
        Me.btn2m.Size = New System.Drawing.Size(88, 24)
        Me.btn2m.TabIndex = 17
        Me.btn2m.Text = "2m"
        Me.btn2m.UseVisualStyleBackColor = False
        '
        'btn6m
        '
        Me.btn6m.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn6m.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6m.Location = New System.Drawing.Point(102, 116)
        Me.btn6m.Name = "btn6m"
        Me.btn6m.Size = New System.Drawing.Size(88, 24)
        Me.btn6m.TabIndex = 16
        Me.btn6m.Text = "6m"
        Me.btn6m.UseVisualStyleBackColor = False
        '
        'btn15m
        '
        Me.btn15m.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn15m.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn15m.Location = New System.Drawing.Point(102, 44)
        Me.btn15m.Name = "btn15m"
        Me.btn15m.Size = New System.Drawing.Size(88, 24)
        Me.btn15m.TabIndex = 13
        Me.btn15m.Text = "15m"
        Me.btn15m.UseVisualStyleBackColor = False
        '
        'btn17m
        '
        Me.btn17m.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn17m.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn17m.Location = New System.Drawing.Point(102, 20)
        Me.btn17m.Name = "btn17m"
        Me.btn17m.Size = New System.Drawing.Size(88, 24)
        Me.btn17m.TabIndex = 12
        Me.btn17m.Text = "17m"
        Me.btn17m.UseVisualStyleBackColor = False
        '
        'btn40m
        '
        Me.btn40m.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn40m.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn40m.Location = New System.Drawing.Point(12, 92)
        Me.btn40m.Name = "btn40m"
        Me.btn40m.Size = New System.Drawing.Size(88, 24)
        Me.btn40m.TabIndex = 9
        Me.btn40m.Text = "40m"
        Me.btn40m.UseVisualStyleBackColor = False
        '
        'btn80m
        '
        Me.btn80m.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn80m.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn80m.Location = New System.Drawing.Point(12, 68)
        Me.btn80m.Name = "btn80m"
        Me.btn80m.Size = New System.Drawing.Size(88, 24)
        Me.btn80m.TabIndex = 8
        Me.btn80m.Text = "80m"
        Me.btn80m.UseVisualStyleBackColor = False
        '
        'btn10m
        '
        Me.btn10m.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn10m.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn10m.Location = New System.Drawing.Point(102, 92)
        Me.btn10m.Name = "btn10m"
        Me.btn10m.Size = New System.Drawing.Size(88, 24)
        Me.btn10m.TabIndex = 15
        Me.btn10m.Text = "10m"
        Me.btn10m.UseVisualStyleBackColor = False
        '
        'btn20m
        '
        Me.btn20m.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn20m.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn20m.Location = New System.Drawing.Point(12, 140)
        Me.btn20m.Name = "btn20m"
        Me.btn20m.Size = New System.Drawing.Size(88, 24)
        Me.btn20m.TabIndex = 11
        Me.btn20m.Text = "20m"
        Me.btn20m.UseVisualStyleBackColor = False
        '
        'btn160m
        '
        Me.btn160m.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn160m.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn160m.Location = New System.Drawing.Point(12, 44)
        Me.btn160m.Name = "btn160m"
        Me.btn160m.Size = New System.Drawing.Size(88, 24)
        Me.btn160m.TabIndex = 7
        Me.btn160m.Text = "160m"
        Me.btn160m.UseVisualStyleBackColor = False
        '
        'btn12m
        '
        Me.btn12m.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn12m.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn12m.Location = New System.Drawing.Point(102, 68)
        Me.btn12m.Name = "btn12m"
        Me.btn12m.Size = New System.Drawing.Size(88, 24)
        Me.btn12m.TabIndex = 14
        Me.btn12m.Text = "12m"
        Me.btn12m.UseVisualStyleBackColor = False
        '
        'btn30m
        '
        Me.btn30m.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn30m.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn30m.Location = New System.Drawing.Point(12, 116)
        Me.btn30m.Name = "btn30m"
        Me.btn30m.Size = New System.Drawing.Size(88, 24)
        Me.btn30m.TabIndex = 10
        Me.btn30m.Text = "30m"
        Me.btn30m.UseVisualStyleBackColor = False
        '
        'btnAnyBand
        '
        Me.btnAnyBand.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAnyBand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnyBand.Location = New System.Drawing.Point(12, 20)
        Me.btnAnyBand.Name = "btnAnyBand"
        Me.btnAnyBand.Size = New System.Drawing.Size(88, 24)
        Me.btnAnyBand.TabIndex = 6
        Me.btnAnyBand.Text = "Any Band"
        Me.btnAnyBand.UseVisualStyleBackColor = False
        '
        'dlgSaveMap
        '
        Me.dlgSaveMap.DefaultExt = "jpg"
        Me.dlgSaveMap.Filter = "JPEG files|*.jpg|All Files|*.*"
        '
        'grpMethod
        '
        Me.grpMethod.Controls.Add(Me.btnBureau)
        Me.grpMethod.Controls.Add(Me.btnDirect)
        Me.grpMethod.Controls.Add(Me.btnElectronic)
        Me.grpMethod.Controls.Add(Me.btneQSL)
        Me.grpMethod.Controls.Add(Me.btnLOTW)
        Me.grpMethod.Controls.Add(Me.btnCard)
        Me.grpMethod.Location = New System.Drawing.Point(744, 379)
        Me.grpMethod.Name = "grpMethod"
        Me.grpMethod.Size = New System.Drawing.Size(200, 97)
        Me.grpMethod.TabIndex = 26
        Me.grpMethod.TabStop = False
        Me.grpMethod.Text = "Method of Confirmation"
        '
        'btnBureau
        '
        Me.btnBureau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnBureau.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBureau.Location = New System.Drawing.Point(12, 64)
        Me.btnBureau.Name = "btnBureau"
        Me.btnBureau.Size = New System.Drawing.Size(88, 24)
        Me.btnBureau.TabIndex = 17
        Me.btnBureau.Text = "Bureau"
        Me.btnBureau.UseVisualStyleBackColor = False
        '
        'btnDirect
        '
        Me.btnDirect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDirect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDirect.Location = New System.Drawing.Point(11, 40)
        Me.btnDirect.Name = "btnDirect"
        Me.btnDirect.Size = New System.Drawing.Size(88, 24)
        Me.btnDirect.TabIndex = 16
        Me.btnDirect.Text = "DIrect"
        Me.btnDirect.UseVisualStyleBackColor = False
        '
        'btnElectronic
        '
        Me.btnElectronic.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnElectronic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElectronic.Location = New System.Drawing.Point(102, 16)
        Me.btnElectronic.Name = "btnElectronic"
        Me.btnElectronic.Size = New System.Drawing.Size(88, 24)
        Me.btnElectronic.TabIndex = 15
        Me.btnElectronic.Text = "Electronic"
        Me.btnElectronic.UseVisualStyleBackColor = False
        '
        'btneQSL
        '
        Me.btneQSL.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btneQSL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btneQSL.Location = New System.Drawing.Point(102, 64)
        Me.btneQSL.Name = "btneQSL"
        Me.btneQSL.Size = New System.Drawing.Size(88, 24)
        Me.btneQSL.TabIndex = 14
        Me.btneQSL.Text = "eQSL"
        Me.btneQSL.UseVisualStyleBackColor = False
        '
        'btnLOTW
        '
        Me.btnLOTW.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnLOTW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLOTW.Location = New System.Drawing.Point(102, 40)
        Me.btnLOTW.Name = "btnLOTW"
        Me.btnLOTW.Size = New System.Drawing.Size(88, 24)
        Me.btnLOTW.TabIndex = 13
        Me.btnLOTW.Text = "LOTW"
        Me.btnLOTW.UseVisualStyleBackColor = False
        '
        'btnCard
        '
        Me.btnCard.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCard.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCard.Location = New System.Drawing.Point(10, 16)
        Me.btnCard.Name = "btnCard"
        Me.btnCard.Size = New System.Drawing.Size(90, 24)
        Me.btnCard.TabIndex = 12
        Me.btnCard.Text = "Card"
        Me.btnCard.UseVisualStyleBackColor = False
        '
        'pnlLoadProgress
        '
        Me.pnlLoadProgress.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlLoadProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLoadProgress.Controls.Add(Me.lblLoadProgressCaption)
        Me.pnlLoadProgress.Controls.Add(Me.barLogProgress)
        Me.pnlLoadProgress.Location = New System.Drawing.Point(12, 502)
        Me.pnlLoadProgress.Name = "pnlLoadProgress"
        Me.pnlLoadProgress.Size = New System.Drawing.Size(451, 87)
        Me.pnlLoadProgress.TabIndex = 27
        Me.pnlLoadProgress.Visible = False
        '
        'lblLoadProgressCaption
        '
        Me.lblLoadProgressCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoadProgressCaption.Location = New System.Drawing.Point(14, 9)
        Me.lblLoadProgressCaption.Name = "lblLoadProgressCaption"
        Me.lblLoadProgressCaption.Size = New System.Drawing.Size(422, 29)
        Me.lblLoadProgressCaption.TabIndex = 3
        Me.lblLoadProgressCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'barLogProgress
        '
        Me.barLogProgress.BackColor = System.Drawing.Color.WhiteSmoke
        Me.barLogProgress.ForeColor = System.Drawing.Color.SkyBlue
        Me.barLogProgress.Location = New System.Drawing.Point(14, 41)
        Me.barLogProgress.Name = "barLogProgress"
        Me.barLogProgress.Size = New System.Drawing.Size(422, 28)
        Me.barLogProgress.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barLogProgress.TabIndex = 2
        '
        'frmAwardStatistics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(963, 601)
        Me.Controls.Add(Me.pnlLoadProgress)
        Me.Controls.Add(Me.grpMethod)
        Me.Controls.Add(Me.grpBand)
        Me.Controls.Add(Me.grpMode)
        Me.Controls.Add(Me.tabAwards)
        Me.Controls.Add(Me.mnuMain)
        Me.MainMenuStrip = Me.mnuMain
        Me.MaximizeBox = False
        Me.Name = "frmAwardStatistics"
        Me.Text = "Award Statistics"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.tabAwards.ResumeLayout(False)
        Me.pageWASmap.ResumeLayout(False)
        CType(Me.picMap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pageWASlist.ResumeLayout(False)
        Me.pnlProgress.ResumeLayout(False)
        Me.pageDXCCchart.ResumeLayout(False)
        Me.pageDXCCchart.PerformLayout()
        Me.pnlDXCCchart.ResumeLayout(False)
        Me.pnlDXCCchartData.ResumeLayout(False)
        Me.pnlChallenge.ResumeLayout(False)
        Me.pnlRTTY30m.ResumeLayout(False)
        Me.pnlRTTY17m.ResumeLayout(False)
        Me.pnlRTTY20m.ResumeLayout(False)
        Me.pnlRTTY15m.ResumeLayout(False)
        Me.pnlRTTY40m.ResumeLayout(False)
        Me.pnlRTTY2m.ResumeLayout(False)
        Me.pnlRTTY6m.ResumeLayout(False)
        Me.pnlRTTY12m.ResumeLayout(False)
        Me.pnlRTTY10m.ResumeLayout(False)
        Me.pnlRTTY80m.ResumeLayout(False)
        Me.pnlRTTY160m.ResumeLayout(False)
        Me.pnlRTTYAnyBand.ResumeLayout(False)
        Me.pnlPhone30m.ResumeLayout(False)
        Me.pnlPhone17m.ResumeLayout(False)
        Me.pnlPhone20m.ResumeLayout(False)
        Me.pnlPhone15m.ResumeLayout(False)
        Me.pnlPhone40m.ResumeLayout(False)
        Me.pnlPhone2m.ResumeLayout(False)
        Me.pnlPhone6m.ResumeLayout(False)
        Me.pnlPhone12m.ResumeLayout(False)
        Me.pnlPhone10m.ResumeLayout(False)
        Me.pnlPhone80m.ResumeLayout(False)
        Me.pnlPhone160m.ResumeLayout(False)
        Me.pnlPhoneAnyBand.ResumeLayout(False)
        Me.pnlCW30m.ResumeLayout(False)
        Me.pnlMixed17m.ResumeLayout(False)
        Me.pnlMixed12m.ResumeLayout(False)
        Me.pnlCW17m.ResumeLayout(False)
        Me.pnlCW20m.ResumeLayout(False)
        Me.pnlMixed15m.ResumeLayout(False)
        Me.pnlMixed6m.ResumeLayout(False)
        Me.pnlMixed2m.ResumeLayout(False)
        Me.pnlCW15m.ResumeLayout(False)
        Me.pnlMixed10m.ResumeLayout(False)
        Me.pnlMixed20m.ResumeLayout(False)
        Me.pnlCW40m.ResumeLayout(False)
        Me.pnlCW2m.ResumeLayout(False)
        Me.pnlCW6m.ResumeLayout(False)
        Me.pnlCW12m.ResumeLayout(False)
        Me.pnlCW10m.ResumeLayout(False)
        Me.pnlCW80m.ResumeLayout(False)
        Me.pnlCW160m.ResumeLayout(False)
        Me.pnlCWAnyBand.ResumeLayout(False)
        Me.pnlMixed30m.ResumeLayout(False)
        Me.pnlMixed40m.ResumeLayout(False)
        Me.pnlMixed160m.ResumeLayout(False)
        Me.pnlMixed80m.ResumeLayout(False)
        Me.pnlMixedAnyBand.ResumeLayout(False)
        Me.pageDXCClist.ResumeLayout(False)
        CType(Me.dataChartConfirmed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dataChartWorked, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeaderRTTY.ResumeLayout(False)
        Me.pnlHeaderPhone.ResumeLayout(False)
        Me.pnlHeaderCW.ResumeLayout(False)
        Me.pnlHeaderMixed.ResumeLayout(False)
        Me.pnlRTTY.ResumeLayout(False)
        Me.pnlPhone.ResumeLayout(False)
        Me.pnlCW.ResumeLayout(False)
        Me.pnlMixed.ResumeLayout(False)
        CType(Me.dataDXCClist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMode.ResumeLayout(False)
        Me.grpBand.ResumeLayout(False)
        Me.grpMethod.ResumeLayout(False)
        Me.pnlLoadProgress.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
