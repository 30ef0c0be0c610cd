Partial Public Class frmAwardStatistics
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'lblHI
        '
        Me.lblHI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHI.Location = New System.Drawing.Point(102, 294)
        Me.lblHI.Name = "lblHI"
        Me.lblHI.Size = New System.Drawing.Size(144, 24)
        Me.lblHI.TabIndex = 10
        Me.lblHI.Text = "Hawaii"
        Me.lblHI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGA
        '
        Me.lblGA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGA.Location = New System.Drawing.Point(102, 266)
        Me.lblGA.Name = "lblGA"
        Me.lblGA.Size = New System.Drawing.Size(144, 24)
        Me.lblGA.TabIndex = 9
        Me.lblGA.Text = "Georgia"
        Me.lblGA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFL
        '
        Me.lblFL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFL.Location = New System.Drawing.Point(102, 238)
        Me.lblFL.Name = "lblFL"
        Me.lblFL.Size = New System.Drawing.Size(144, 24)
        Me.lblFL.TabIndex = 8
        Me.lblFL.Text = "Florida"
        Me.lblFL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDE
        '
        Me.lblDE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDE.Location = New System.Drawing.Point(102, 210)
        Me.lblDE.Name = "lblDE"
        Me.lblDE.Size = New System.Drawing.Size(144, 24)
        Me.lblDE.TabIndex = 7
        Me.lblDE.Text = "Delaware"
        Me.lblDE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCT
        '
        Me.lblCT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCT.Location = New System.Drawing.Point(102, 182)
        Me.lblCT.Name = "lblCT"
        Me.lblCT.Size = New System.Drawing.Size(144, 24)
        Me.lblCT.TabIndex = 6
        Me.lblCT.Text = "Connecticut"
        Me.lblCT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCO
        '
        Me.lblCO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCO.Location = New System.Drawing.Point(102, 154)
        Me.lblCO.Name = "lblCO"
        Me.lblCO.Size = New System.Drawing.Size(144, 24)
        Me.lblCO.TabIndex = 5
        Me.lblCO.Text = "Colorado"
        Me.lblCO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCA
        '
        Me.lblCA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCA.Location = New System.Drawing.Point(102, 126)
        Me.lblCA.Name = "lblCA"
        Me.lblCA.Size = New System.Drawing.Size(144, 24)
        Me.lblCA.TabIndex = 4
        Me.lblCA.Text = "California"
        Me.lblCA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAR
        '
        Me.lblAR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAR.Location = New System.Drawing.Point(102, 98)
        Me.lblAR.Name = "lblAR"
        Me.lblAR.Size = New System.Drawing.Size(144, 24)
        Me.lblAR.TabIndex = 3
        Me.lblAR.Text = "Arkansas"
        Me.lblAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAZ
        '
        Me.lblAZ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAZ.Location = New System.Drawing.Point(102, 70)
        Me.lblAZ.Name = "lblAZ"
        Me.lblAZ.Size = New System.Drawing.Size(144, 24)
        Me.lblAZ.TabIndex = 2
        Me.lblAZ.Text = "Arizona"
        Me.lblAZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAK
        '
        Me.lblAK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAK.Location = New System.Drawing.Point(102, 42)
        Me.lblAK.Name = "lblAK"
        Me.lblAK.Size = New System.Drawing.Size(144, 24)
        Me.lblAK.TabIndex = 1
        Me.lblAK.Text = "Alaska"
        Me.lblAK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAL
        '
        Me.lblAL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAL.Location = New System.Drawing.Point(102, 14)
        Me.lblAL.Name = "lblAL"
        Me.lblAL.Size = New System.Drawing.Size(144, 24)
        Me.lblAL.TabIndex = 0
        Me.lblAL.Text = "Alabama"
        Me.lblAL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.lineTic05, Me.lineTic15, Me.lineTic45, Me.lineTic35, Me.lineTic10, Me.lineTic20, Me.lineTic30, Me.lineTic40, Me.lineTic25, Me.lineTic50, Me.lineTic00})
        Me.ShapeContainer1.Size = New System.Drawing.Size(711, 404)
        Me.ShapeContainer1.TabIndex = 61
        Me.ShapeContainer1.TabStop = False
        '
        'lineTic05
        '
        Me.lineTic05.Name = "lineTic05"
        Me.lineTic05.X1 = 40
        Me.lineTic05.X2 = 47
        Me.lineTic05.Y1 = 335
        Me.lineTic05.Y2 = 335
        '
        'lineTic15
        '
        Me.lineTic15.Name = "lineTic15"
        Me.lineTic15.X1 = 40
        Me.lineTic15.X2 = 47
        Me.lineTic15.Y1 = 265
        Me.lineTic15.Y2 = 265
        '
        'lineTic45
        '
        Me.lineTic45.Name = "lineTic45"
        Me.lineTic45.X1 = 40
        Me.lineTic45.X2 = 47
        Me.lineTic45.Y1 = 55
        Me.lineTic45.Y2 = 55
        '
        'lineTic35
        '
        Me.lineTic35.Name = "lineTic35"
        Me.lineTic35.X1 = 40
        Me.lineTic35.X2 = 47
        Me.lineTic35.Y1 = 125
        Me.lineTic35.Y2 = 125
        '
        'lineTic10
        '
        Me.lineTic10.Name = "lineTic10"
        Me.lineTic10.X1 = 30
        Me.lineTic10.X2 = 47
        Me.lineTic10.Y1 = 300
        Me.lineTic10.Y2 = 300
        '
        'lineTic20
        '
        Me.lineTic20.Name = "lineTic20"
        Me.lineTic20.X1 = 30
        Me.lineTic20.X2 = 47
        Me.lineTic20.Y1 = 230
        Me.lineTic20.Y2 = 230
        '
        'lineTic30
        '
        Me.lineTic30.Name = "lineTic30"
        Me.lineTic30.X1 = 30
        Me.lineTic30.X2 = 47
        Me.lineTic30.Y1 = 160
        Me.lineTic30.Y2 = 160
        '
        'lineTic40
        '
        Me.lineTic40.Name = "lineTic40"
        Me.lineTic40.X1 = 30
        Me.lineTic40.X2 = 47
        Me.lineTic40.Y1 = 90
        Me.lineTic40.Y2 = 90
        '
        'lineTic25
        '
        Me.lineTic25.Name = "lineTic25"
        Me.lineTic25.X1 = 40
        Me.lineTic25.X2 = 47
        Me.lineTic25.Y1 = 195
        Me.lineTic25.Y2 = 195
        '
        'lineTic50
        '
        Me.lineTic50.Name = "lineTic50"
        Me.lineTic50.X1 = 30
        Me.lineTic50.X2 = 47
        Me.lineTic50.Y1 = 20
        Me.lineTic50.Y2 = 20
        '
        'lineTic00
        '
        Me.lineTic00.Name = "lineTic00"
        Me.lineTic00.X1 = 30
        Me.lineTic00.X2 = 47
        Me.lineTic00.Y1 = 369
        Me.lineTic00.Y2 = 369
        '
        'pageDXCCchart
        '
        Me.pageDXCCchart.BackColor = System.Drawing.Color.Silver
        Me.pageDXCCchart.Controls.Add(Me.chkDeletedEntities)
        Me.pageDXCCchart.Controls.Add(Me.Label1)
        Me.pageDXCCchart.Controls.Add(Me.Label2)
        Me.pageDXCCchart.Controls.Add(Me.lblLegendNeededText)
        Me.pageDXCCchart.Controls.Add(Me.pnlLegendNeeded)
        Me.pageDXCCchart.Controls.Add(Me.lblLegendConfirmedText)
        Me.pageDXCCchart.Controls.Add(Me.pnlLegendConfirmed)
        Me.pageDXCCchart.Controls.Add(Me.lblLegendWorkedText)
        Me.pageDXCCchart.Controls.Add(Me.pnlLegendWorked)
        Me.pageDXCCchart.Controls.Add(Me.pnlDXCCchart)
        Me.pageDXCCchart.Location = New System.Drawing.Point(4, 22)
        Me.pageDXCCchart.Name = "pageDXCCchart"
        Me.pageDXCCchart.Size = New System.Drawing.Size(717, 410)
        Me.pageDXCCchart.TabIndex = 4
        Me.pageDXCCchart.Text = "DXCC Chart"
        '
        'chkDeletedEntities
        '
        Me.chkDeletedEntities.AutoSize = True
        Me.chkDeletedEntities.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDeletedEntities.Location = New System.Drawing.Point(398, 377)
        Me.chkDeletedEntities.Name = "chkDeletedEntities"
        Me.chkDeletedEntities.Size = New System.Drawing.Size(207, 23)
        Me.chkDeletedEntities.TabIndex = 9
        Me.chkDeletedEntities.Text = "Include Deleted Entities"
        Me.chkDeletedEntities.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(394, 325)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(262, 19)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Upper Number = Number Worked"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(394, 353)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(284, 19)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Lower Number = Number Confirmed"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLegendNeededText
        '
        Me.lblLegendNeededText.AutoSize = True
        Me.lblLegendNeededText.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLegendNeededText.Location = New System.Drawing.Point(74, 325)
        Me.lblLegendNeededText.Name = "lblLegendNeededText"
        Me.lblLegendNeededText.Size = New System.Drawing.Size(159, 19)
        Me.lblLegendNeededText.TabIndex = 6
        Me.lblLegendNeededText.Text = "=  0 Entities Worked"
        Me.lblLegendNeededText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlLegendNeeded
        '
        Me.pnlLegendNeeded.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnlLegendNeeded.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLegendNeeded.Location = New System.Drawing.Point(18, 324)
        Me.pnlLegendNeeded.Name = "pnlLegendNeeded"
        Me.pnlLegendNeeded.Size = New System.Drawing.Size(50, 20)
        Me.pnlLegendNeeded.TabIndex = 5
        '
        'lblLegendConfirmedText
        '
        Me.lblLegendConfirmedText.AutoSize = True
        Me.lblLegendConfirmedText.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLegendConfirmedText.Location = New System.Drawing.Point(74, 382)
        Me.lblLegendConfirmedText.Name = "lblLegendConfirmedText"
        Me.lblLegendConfirmedText.Size = New System.Drawing.Size(260, 19)
        Me.lblLegendConfirmedText.TabIndex = 4
        Me.lblLegendConfirmedText.Text = "=  100 or More Entities Confirmed"
        Me.lblLegendConfirmedText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlLegendConfirmed
        '
        Me.pnlLegendConfirmed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnlLegendConfirmed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLegendConfirmed.Location = New System.Drawing.Point(18, 381)
        Me.pnlLegendConfirmed.Name = "pnlLegendConfirmed"
        Me.pnlLegendConfirmed.Size = New System.Drawing.Size(50, 20)
        Me.pnlLegendConfirmed.TabIndex = 3
        '
        'lblLegendWorkedText
        '
        Me.lblLegendWorkedText.AutoSize = True
        Me.lblLegendWorkedText.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLegendWorkedText.Location = New System.Drawing.Point(74, 353)
        Me.lblLegendWorkedText.Name = "lblLegendWorkedText"
        Me.lblLegendWorkedText.Size = New System.Drawing.Size(287, 19)
        Me.lblLegendWorkedText.TabIndex = 2
        Me.lblLegendWorkedText.Text = "=  Fewer than 100 Entities Confirmed"
        Me.lblLegendWorkedText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlLegendWorked
        '
        Me.pnlLegendWorked.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnlLegendWorked.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLegendWorked.Location = New System.Drawing.Point(18, 352)
        Me.pnlLegendWorked.Name = "pnlLegendWorked"
        Me.pnlLegendWorked.Size = New System.Drawing.Size(50, 20)
        Me.pnlLegendWorked.TabIndex = 1
        '
        'pnlDXCCchart
        '
        Me.pnlDXCCchart.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlDXCCchart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDXCCchart.Controls.Add(Me.lblHeaderChallenge)
        Me.pnlDXCCchart.Controls.Add(Me.pnlDXCCchartData)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeader10m)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeaderCW)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeaderPhone)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeaderRTTY)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeaderMixed)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeaderAnyBand)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeader160m)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeader6m)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeader80m)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeader40m)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeader30m)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeader20m)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeader17m)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeader15m)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeader12m)
        Me.pnlDXCCchart.Controls.Add(Me.lblHeader2m)
        Me.pnlDXCCchart.Location = New System.Drawing.Point(18, 16)
        Me.pnlDXCCchart.Name = "pnlDXCCchart"
        Me.pnlDXCCchart.Size = New System.Drawing.Size(680, 300)
        Me.pnlDXCCchart.TabIndex = 0
        '
        'lblHeaderChallenge
        '
        Me.lblHeaderChallenge.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHeaderChallenge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeaderChallenge.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderChallenge.Location = New System.Drawing.Point(0, 250)
        Me.lblHeaderChallenge.Name = "lblHeaderChallenge"
        Me.lblHeaderChallenge.Size = New System.Drawing.Size(80, 49)
        Me.lblHeaderChallenge.TabIndex = 29
        Me.lblHeaderChallenge.Text = "DXCC Challenge"
        Me.lblHeaderChallenge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlDXCCchartData
        '
        Me.pnlDXCCchartData.Controls.Add(Me.pnlChallenge)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlRTTY30m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlRTTY17m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlRTTY20m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlRTTY15m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlRTTY40m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlRTTY2m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlRTTY6m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlRTTY12m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlRTTY10m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlRTTY80m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlRTTY160m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlRTTYAnyBand)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlPhone30m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlPhone17m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlPhone20m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlPhone15m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlPhone40m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlPhone2m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlPhone6m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlPhone12m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlPhone10m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlPhone80m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlPhone160m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlPhoneAnyBand)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlCW30m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlMixed17m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlMixed12m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlCW17m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlCW20m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlMixed15m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlMixed6m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlMixed2m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlCW15m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlMixed10m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlMixed20m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlCW40m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlCW2m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlCW6m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlCW12m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlCW10m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlCW80m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlCW160m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlCWAnyBand)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlMixed30m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlMixed40m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlMixed160m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlMixed80m)
        Me.pnlDXCCchartData.Controls.Add(Me.pnlMixedAnyBand)
        Me.pnlDXCCchartData.Location = New System.Drawing.Point(80, 50)
        Me.pnlDXCCchartData.Name = "pnlDXCCchartData"
        Me.pnlDXCCchartData.Size = New System.Drawing.Size(600, 249)
        Me.pnlDXCCchartData.TabIndex = 28
        '
        'pnlChallenge
        '
        Me.pnlChallenge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlChallenge.Controls.Add(Me.lblChallenge)
        Me.pnlChallenge.Location = New System.Drawing.Point(0, 200)
        Me.pnlChallenge.Name = "pnlChallenge"
        Me.pnlChallenge.Size = New System.Drawing.Size(598, 50)
        Me.pnlChallenge.TabIndex = 151
        '
        'lblChallenge
        '
        Me.lblChallenge.BackColor = System.Drawing.Color.Transparent
        Me.lblChallenge.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChallenge.Location = New System.Drawing.Point(49, 0)
        Me.lblChallenge.Name = "lblChallenge"
        Me.lblChallenge.Size = New System.Drawing.Size(501, 48)
        Me.lblChallenge.TabIndex = 51
        Me.lblChallenge.Text = "#,### Worked -- #,### Confirmed"
        Me.lblChallenge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRTTY30m
        '
        Me.pnlRTTY30m.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlRTTY30m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRTTY30m.Controls.Add(Me.lblRTTY30mWorked)
        Me.pnlRTTY30m.Controls.Add(Me.lblRTTY30mConfirmed)
        Me.pnlRTTY30m.Location = New System.Drawing.Point(200, 150)
        Me.pnlRTTY30m.Name = "pnlRTTY30m"
        Me.pnlRTTY30m.Size = New System.Drawing.Size(50, 50)
        Me.pnlRTTY30m.TabIndex = 150
        '
        'lblRTTY30mWorked
        '
        Me.lblRTTY30mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY30mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY30mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblRTTY30mWorked.Name = "lblRTTY30mWorked"
        Me.lblRTTY30mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY30mWorked.TabIndex = 53
        Me.lblRTTY30mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRTTY30mConfirmed
        '
        Me.lblRTTY30mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY30mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY30mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblRTTY30mConfirmed.Name = "lblRTTY30mConfirmed"
        Me.lblRTTY30mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY30mConfirmed.TabIndex = 52
        Me.lblRTTY30mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRTTY17m
        '
        Me.pnlRTTY17m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRTTY17m.Controls.Add(Me.lblRTTY17mWorked)
        Me.pnlRTTY17m.Controls.Add(Me.lblRTTY17mConfirmed)
        Me.pnlRTTY17m.Location = New System.Drawing.Point(300, 150)
        Me.pnlRTTY17m.Name = "pnlRTTY17m"
        Me.pnlRTTY17m.Size = New System.Drawing.Size(50, 50)
        Me.pnlRTTY17m.TabIndex = 149
        '
        'lblRTTY17mWorked
        '
        Me.lblRTTY17mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY17mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY17mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblRTTY17mWorked.Name = "lblRTTY17mWorked"
        Me.lblRTTY17mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY17mWorked.TabIndex = 51
        Me.lblRTTY17mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRTTY17mConfirmed
        '
        Me.lblRTTY17mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY17mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY17mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblRTTY17mConfirmed.Name = "lblRTTY17mConfirmed"
        Me.lblRTTY17mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY17mConfirmed.TabIndex = 50
        Me.lblRTTY17mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRTTY20m
        '
        Me.pnlRTTY20m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRTTY20m.Controls.Add(Me.lblRTTY20mWorked)
        Me.pnlRTTY20m.Controls.Add(Me.lblRTTY20mConfirmed)
        Me.pnlRTTY20m.Location = New System.Drawing.Point(250, 150)
        Me.pnlRTTY20m.Name = "pnlRTTY20m"
        Me.pnlRTTY20m.Size = New System.Drawing.Size(50, 50)
        Me.pnlRTTY20m.TabIndex = 148
        '
        'lblRTTY20mWorked
        '
        Me.lblRTTY20mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY20mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY20mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblRTTY20mWorked.Name = "lblRTTY20mWorked"
        Me.lblRTTY20mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY20mWorked.TabIndex = 51
        Me.lblRTTY20mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRTTY20mConfirmed
        '
        Me.lblRTTY20mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY20mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY20mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblRTTY20mConfirmed.Name = "lblRTTY20mConfirmed"
        Me.lblRTTY20mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY20mConfirmed.TabIndex = 50
        Me.lblRTTY20mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRTTY15m
        '
        Me.pnlRTTY15m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRTTY15m.Controls.Add(Me.lblRTTY15mWorked)
        Me.pnlRTTY15m.Controls.Add(Me.lblRTTY15mConfirmed)
        Me.pnlRTTY15m.Location = New System.Drawing.Point(350, 150)
        Me.pnlRTTY15m.Name = "pnlRTTY15m"
        Me.pnlRTTY15m.Size = New System.Drawing.Size(50, 50)
        Me.pnlRTTY15m.TabIndex = 147
        '
        'lblRTTY15mWorked
        '
        Me.lblRTTY15mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY15mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY15mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblRTTY15mWorked.Name = "lblRTTY15mWorked"
        Me.lblRTTY15mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY15mWorked.TabIndex = 51
        Me.lblRTTY15mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRTTY15mConfirmed
        '
        Me.lblRTTY15mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY15mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY15mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblRTTY15mConfirmed.Name = "lblRTTY15mConfirmed"
        Me.lblRTTY15mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY15mConfirmed.TabIndex = 50
        Me.lblRTTY15mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRTTY40m
        '
        Me.pnlRTTY40m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRTTY40m.Controls.Add(Me.lblRTTY40mWorked)
        Me.pnlRTTY40m.Controls.Add(Me.lblRTTY40mConfirmed)
        Me.pnlRTTY40m.Location = New System.Drawing.Point(150, 150)
        Me.pnlRTTY40m.Name = "pnlRTTY40m"
        Me.pnlRTTY40m.Size = New System.Drawing.Size(50, 50)
        Me.pnlRTTY40m.TabIndex = 146
        '
        'lblRTTY40mWorked
        '
        Me.lblRTTY40mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY40mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY40mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblRTTY40mWorked.Name = "lblRTTY40mWorked"
        Me.lblRTTY40mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY40mWorked.TabIndex = 51
        Me.lblRTTY40mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRTTY40mConfirmed
        '
        Me.lblRTTY40mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY40mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY40mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblRTTY40mConfirmed.Name = "lblRTTY40mConfirmed"
        Me.lblRTTY40mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY40mConfirmed.TabIndex = 50
        Me.lblRTTY40mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRTTY2m
        '
        Me.pnlRTTY2m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRTTY2m.Controls.Add(Me.lblRTTY2mWorked)
        Me.pnlRTTY2m.Controls.Add(Me.lblRTTY2mConfirmed)
        Me.pnlRTTY2m.Location = New System.Drawing.Point(550, 150)
        Me.pnlRTTY2m.Name = "pnlRTTY2m"
        Me.pnlRTTY2m.Size = New System.Drawing.Size(50, 50)
        Me.pnlRTTY2m.TabIndex = 145
        '
        'lblRTTY2mWorked
        '
        Me.lblRTTY2mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY2mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY2mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblRTTY2mWorked.Name = "lblRTTY2mWorked"
        Me.lblRTTY2mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY2mWorked.TabIndex = 51
        Me.lblRTTY2mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRTTY2mConfirmed
        '
        Me.lblRTTY2mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY2mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY2mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblRTTY2mConfirmed.Name = "lblRTTY2mConfirmed"
        Me.lblRTTY2mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY2mConfirmed.TabIndex = 50
        Me.lblRTTY2mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRTTY6m
        '
        Me.pnlRTTY6m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRTTY6m.Controls.Add(Me.lblRTTY6mWorked)
        Me.pnlRTTY6m.Controls.Add(Me.lblRTTY6mConfirmed)
        Me.pnlRTTY6m.Location = New System.Drawing.Point(500, 150)
        Me.pnlRTTY6m.Name = "pnlRTTY6m"
        Me.pnlRTTY6m.Size = New System.Drawing.Size(50, 50)
        Me.pnlRTTY6m.TabIndex = 144
        '
        'lblRTTY6mWorked
        '
        Me.lblRTTY6mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY6mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY6mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblRTTY6mWorked.Name = "lblRTTY6mWorked"
        Me.lblRTTY6mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY6mWorked.TabIndex = 51
        Me.lblRTTY6mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRTTY6mConfirmed
        '
        Me.lblRTTY6mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY6mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY6mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblRTTY6mConfirmed.Name = "lblRTTY6mConfirmed"
        Me.lblRTTY6mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY6mConfirmed.TabIndex = 50
        Me.lblRTTY6mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRTTY12m
        '
        Me.pnlRTTY12m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRTTY12m.Controls.Add(Me.lblRTTY12mWorked)
        Me.pnlRTTY12m.Controls.Add(Me.lblRTTY12mConfirmed)
        Me.pnlRTTY12m.Location = New System.Drawing.Point(400, 150)
        Me.pnlRTTY12m.Name = "pnlRTTY12m"
        Me.pnlRTTY12m.Size = New System.Drawing.Size(50, 50)
        Me.pnlRTTY12m.TabIndex = 143
        '
        'lblRTTY12mWorked
        '
        Me.lblRTTY12mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY12mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY12mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblRTTY12mWorked.Name = "lblRTTY12mWorked"
        Me.lblRTTY12mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY12mWorked.TabIndex = 51
        Me.lblRTTY12mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRTTY12mConfirmed
        '
        Me.lblRTTY12mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY12mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY12mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblRTTY12mConfirmed.Name = "lblRTTY12mConfirmed"
        Me.lblRTTY12mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY12mConfirmed.TabIndex = 50
        Me.lblRTTY12mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRTTY10m
        '
        Me.pnlRTTY10m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRTTY10m.Controls.Add(Me.lblRTTY10mWorked)
        Me.pnlRTTY10m.Controls.Add(Me.lblRTTY10mConfirmed)
        Me.pnlRTTY10m.Location = New System.Drawing.Point(450, 150)
        Me.pnlRTTY10m.Name = "pnlRTTY10m"
        Me.pnlRTTY10m.Size = New System.Drawing.Size(50, 50)
        Me.pnlRTTY10m.TabIndex = 142
        '
        'lblRTTY10mWorked
        '
        Me.lblRTTY10mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY10mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY10mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblRTTY10mWorked.Name = "lblRTTY10mWorked"
        Me.lblRTTY10mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY10mWorked.TabIndex = 51
        Me.lblRTTY10mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRTTY10mConfirmed
        '
        Me.lblRTTY10mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY10mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY10mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblRTTY10mConfirmed.Name = "lblRTTY10mConfirmed"
        Me.lblRTTY10mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY10mConfirmed.TabIndex = 50
        Me.lblRTTY10mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRTTY80m
        '
        Me.pnlRTTY80m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRTTY80m.Controls.Add(Me.lblRTTY80mWorked)
        Me.pnlRTTY80m.Controls.Add(Me.lblRTTY80mConfirmed)
        Me.pnlRTTY80m.Location = New System.Drawing.Point(100, 150)
        Me.pnlRTTY80m.Name = "pnlRTTY80m"
        Me.pnlRTTY80m.Size = New System.Drawing.Size(50, 50)
        Me.pnlRTTY80m.TabIndex = 141
        '
        'lblRTTY80mWorked
        '
        Me.lblRTTY80mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY80mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY80mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblRTTY80mWorked.Name = "lblRTTY80mWorked"
        Me.lblRTTY80mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY80mWorked.TabIndex = 51
        Me.lblRTTY80mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRTTY80mConfirmed
        '
        Me.lblRTTY80mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY80mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY80mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblRTTY80mConfirmed.Name = "lblRTTY80mConfirmed"
        Me.lblRTTY80mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY80mConfirmed.TabIndex = 50
        Me.lblRTTY80mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRTTY160m
        '
        Me.pnlRTTY160m.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlRTTY160m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRTTY160m.Controls.Add(Me.lblRTTY160mWorked)
        Me.pnlRTTY160m.Controls.Add(Me.lblRTTY160mConfirmed)
        Me.pnlRTTY160m.Location = New System.Drawing.Point(50, 150)
        Me.pnlRTTY160m.Name = "pnlRTTY160m"
        Me.pnlRTTY160m.Size = New System.Drawing.Size(50, 50)
        Me.pnlRTTY160m.TabIndex = 140
        '
        'lblRTTY160mWorked
        '
        Me.lblRTTY160mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY160mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY160mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblRTTY160mWorked.Name = "lblRTTY160mWorked"
        Me.lblRTTY160mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY160mWorked.TabIndex = 53
        Me.lblRTTY160mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRTTY160mConfirmed
        '
        Me.lblRTTY160mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTY160mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTY160mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblRTTY160mConfirmed.Name = "lblRTTY160mConfirmed"
        Me.lblRTTY160mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTY160mConfirmed.TabIndex = 52
        Me.lblRTTY160mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRTTYAnyBand
        '
        Me.pnlRTTYAnyBand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRTTYAnyBand.Controls.Add(Me.lblRTTYAnyBandWorked)
        Me.pnlRTTYAnyBand.Controls.Add(Me.lblRTTYAnyBandConfirmed)
        Me.pnlRTTYAnyBand.Location = New System.Drawing.Point(0, 150)
        Me.pnlRTTYAnyBand.Name = "pnlRTTYAnyBand"
        Me.pnlRTTYAnyBand.Size = New System.Drawing.Size(50, 50)
        Me.pnlRTTYAnyBand.TabIndex = 139
        '
        'lblRTTYAnyBandWorked
        '
        Me.lblRTTYAnyBandWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTYAnyBandWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTYAnyBandWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblRTTYAnyBandWorked.Name = "lblRTTYAnyBandWorked"
        Me.lblRTTYAnyBandWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTYAnyBandWorked.TabIndex = 51
        Me.lblRTTYAnyBandWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRTTYAnyBandConfirmed
        '
        Me.lblRTTYAnyBandConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblRTTYAnyBandConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTTYAnyBandConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblRTTYAnyBandConfirmed.Name = "lblRTTYAnyBandConfirmed"
        Me.lblRTTYAnyBandConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblRTTYAnyBandConfirmed.TabIndex = 50
        Me.lblRTTYAnyBandConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPhone30m
        '
        Me.pnlPhone30m.BackColor = System.Drawing.Color.Gray
        Me.pnlPhone30m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPhone30m.Controls.Add(Me.lblPhone30mWorked)
        Me.pnlPhone30m.Controls.Add(Me.lblPhone30mConfirmed)
        Me.pnlPhone30m.Location = New System.Drawing.Point(200, 100)
        Me.pnlPhone30m.Name = "pnlPhone30m"
        Me.pnlPhone30m.Size = New System.Drawing.Size(50, 50)
        Me.pnlPhone30m.TabIndex = 138
        '
        'lblPhone30mWorked
        '
        Me.lblPhone30mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone30mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone30mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblPhone30mWorked.Name = "lblPhone30mWorked"
        Me.lblPhone30mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone30mWorked.TabIndex = 53
        Me.lblPhone30mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhone30mConfirmed
        '
        Me.lblPhone30mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone30mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone30mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblPhone30mConfirmed.Name = "lblPhone30mConfirmed"
        Me.lblPhone30mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone30mConfirmed.TabIndex = 52
        Me.lblPhone30mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPhone17m
        '
        Me.pnlPhone17m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPhone17m.Controls.Add(Me.lblPhone17mWorked)
        Me.pnlPhone17m.Controls.Add(Me.lblPhone17mConfirmed)
        Me.pnlPhone17m.Location = New System.Drawing.Point(300, 100)
        Me.pnlPhone17m.Name = "pnlPhone17m"
        Me.pnlPhone17m.Size = New System.Drawing.Size(50, 50)
        Me.pnlPhone17m.TabIndex = 137
        '
        'lblPhone17mWorked
        '
        Me.lblPhone17mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone17mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone17mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblPhone17mWorked.Name = "lblPhone17mWorked"
        Me.lblPhone17mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone17mWorked.TabIndex = 51
        Me.lblPhone17mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhone17mConfirmed
        '
        Me.lblPhone17mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone17mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone17mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblPhone17mConfirmed.Name = "lblPhone17mConfirmed"
        Me.lblPhone17mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone17mConfirmed.TabIndex = 50
        Me.lblPhone17mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPhone20m
        '
        Me.pnlPhone20m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPhone20m.Controls.Add(Me.lblPhone20mWorked)
        Me.pnlPhone20m.Controls.Add(Me.lblPhone20mConfirmed)
        Me.pnlPhone20m.Location = New System.Drawing.Point(250, 100)
        Me.pnlPhone20m.Name = "pnlPhone20m"
        Me.pnlPhone20m.Size = New System.Drawing.Size(50, 50)
        Me.pnlPhone20m.TabIndex = 136
        '
        'lblPhone20mWorked
        '
        Me.lblPhone20mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone20mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone20mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblPhone20mWorked.Name = "lblPhone20mWorked"
        Me.lblPhone20mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone20mWorked.TabIndex = 51
        Me.lblPhone20mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhone20mConfirmed
        '
        Me.lblPhone20mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone20mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone20mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblPhone20mConfirmed.Name = "lblPhone20mConfirmed"
        Me.lblPhone20mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone20mConfirmed.TabIndex = 50
        Me.lblPhone20mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPhone15m
        '
        Me.pnlPhone15m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPhone15m.Controls.Add(Me.lblPhone15mWorked)
        Me.pnlPhone15m.Controls.Add(Me.lblPhone15mConfirmed)
        Me.pnlPhone15m.Location = New System.Drawing.Point(350, 100)
        Me.pnlPhone15m.Name = "pnlPhone15m"
        Me.pnlPhone15m.Size = New System.Drawing.Size(50, 50)
        Me.pnlPhone15m.TabIndex = 135
        '
        'lblPhone15mWorked
        '
        Me.lblPhone15mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone15mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone15mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblPhone15mWorked.Name = "lblPhone15mWorked"
        Me.lblPhone15mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone15mWorked.TabIndex = 51
        Me.lblPhone15mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhone15mConfirmed
        '
        Me.lblPhone15mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone15mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone15mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblPhone15mConfirmed.Name = "lblPhone15mConfirmed"
        Me.lblPhone15mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone15mConfirmed.TabIndex = 50
        Me.lblPhone15mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPhone40m
        '
        Me.pnlPhone40m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPhone40m.Controls.Add(Me.lblPhone40mWorked)
        Me.pnlPhone40m.Controls.Add(Me.lblPhone40mConfirmed)
        Me.pnlPhone40m.Location = New System.Drawing.Point(150, 100)
        Me.pnlPhone40m.Name = "pnlPhone40m"
        Me.pnlPhone40m.Size = New System.Drawing.Size(50, 50)
        Me.pnlPhone40m.TabIndex = 134
        '
        'lblPhone40mWorked
        '
        Me.lblPhone40mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone40mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone40mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblPhone40mWorked.Name = "lblPhone40mWorked"
        Me.lblPhone40mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone40mWorked.TabIndex = 51
        Me.lblPhone40mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhone40mConfirmed
        '
        Me.lblPhone40mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone40mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone40mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblPhone40mConfirmed.Name = "lblPhone40mConfirmed"
        Me.lblPhone40mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone40mConfirmed.TabIndex = 50
        Me.lblPhone40mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPhone2m
        '
        Me.pnlPhone2m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPhone2m.Controls.Add(Me.lblPhone2mWorked)
        Me.pnlPhone2m.Controls.Add(Me.lblPhone2mConfirmed)
        Me.pnlPhone2m.Location = New System.Drawing.Point(550, 100)
        Me.pnlPhone2m.Name = "pnlPhone2m"
        Me.pnlPhone2m.Size = New System.Drawing.Size(50, 50)
        Me.pnlPhone2m.TabIndex = 133
        '
        'lblPhone2mWorked
        '
        Me.lblPhone2mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone2mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone2mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblPhone2mWorked.Name = "lblPhone2mWorked"
        Me.lblPhone2mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone2mWorked.TabIndex = 51
        Me.lblPhone2mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhone2mConfirmed
        '
        Me.lblPhone2mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone2mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone2mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblPhone2mConfirmed.Name = "lblPhone2mConfirmed"
        Me.lblPhone2mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone2mConfirmed.TabIndex = 50
        Me.lblPhone2mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPhone6m
        '
        Me.pnlPhone6m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPhone6m.Controls.Add(Me.lblPhone6mWorked)
        Me.pnlPhone6m.Controls.Add(Me.lblPhone6mConfirmed)
        Me.pnlPhone6m.Location = New System.Drawing.Point(500, 100)
        Me.pnlPhone6m.Name = "pnlPhone6m"
        Me.pnlPhone6m.Size = New System.Drawing.Size(50, 50)
        Me.pnlPhone6m.TabIndex = 132
        '
        'lblPhone6mWorked
        '
        Me.lblPhone6mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone6mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone6mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblPhone6mWorked.Name = "lblPhone6mWorked"
        Me.lblPhone6mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone6mWorked.TabIndex = 51
        Me.lblPhone6mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhone6mConfirmed
        '
        Me.lblPhone6mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone6mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone6mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblPhone6mConfirmed.Name = "lblPhone6mConfirmed"
        Me.lblPhone6mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone6mConfirmed.TabIndex = 50
        Me.lblPhone6mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPhone12m
        '
        Me.pnlPhone12m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPhone12m.Controls.Add(Me.lblPhone12mWorked)
        Me.pnlPhone12m.Controls.Add(Me.lblPhone12mConfirmed)
        Me.pnlPhone12m.Location = New System.Drawing.Point(400, 100)
        Me.pnlPhone12m.Name = "pnlPhone12m"
        Me.pnlPhone12m.Size = New System.Drawing.Size(50, 50)
        Me.pnlPhone12m.TabIndex = 131
        '
        'lblPhone12mWorked
        '
        Me.lblPhone12mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone12mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone12mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblPhone12mWorked.Name = "lblPhone12mWorked"
        Me.lblPhone12mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone12mWorked.TabIndex = 51
        Me.lblPhone12mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhone12mConfirmed
        '
        Me.lblPhone12mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone12mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone12mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblPhone12mConfirmed.Name = "lblPhone12mConfirmed"
        Me.lblPhone12mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone12mConfirmed.TabIndex = 50
        Me.lblPhone12mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPhone10m
        '
        Me.pnlPhone10m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPhone10m.Controls.Add(Me.lblPhone10mWorked)
        Me.pnlPhone10m.Controls.Add(Me.lblPhone10mConfirmed)
        Me.pnlPhone10m.Location = New System.Drawing.Point(450, 100)
        Me.pnlPhone10m.Name = "pnlPhone10m"
        Me.pnlPhone10m.Size = New System.Drawing.Size(50, 50)
        Me.pnlPhone10m.TabIndex = 130
        '
        'lblPhone10mWorked
        '
        Me.lblPhone10mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone10mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone10mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblPhone10mWorked.Name = "lblPhone10mWorked"
        Me.lblPhone10mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone10mWorked.TabIndex = 51
        Me.lblPhone10mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhone10mConfirmed
        '
        Me.lblPhone10mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone10mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone10mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblPhone10mConfirmed.Name = "lblPhone10mConfirmed"
        Me.lblPhone10mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone10mConfirmed.TabIndex = 50
        Me.lblPhone10mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPhone80m
        '
        Me.pnlPhone80m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPhone80m.Controls.Add(Me.lblPhone80mWorked)
        Me.pnlPhone80m.Controls.Add(Me.lblPhone80mConfirmed)
        Me.pnlPhone80m.Location = New System.Drawing.Point(100, 100)
        Me.pnlPhone80m.Name = "pnlPhone80m"
        Me.pnlPhone80m.Size = New System.Drawing.Size(50, 50)
        Me.pnlPhone80m.TabIndex = 129
        '
        'lblPhone80mWorked
        '
        Me.lblPhone80mWorked.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone80mWorked.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone80mWorked.Location = New System.Drawing.Point(0, 0)
        Me.lblPhone80mWorked.Name = "lblPhone80mWorked"
        Me.lblPhone80mWorked.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone80mWorked.TabIndex = 51
        Me.lblPhone80mWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhone80mConfirmed
        '
        Me.lblPhone80mConfirmed.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone80mConfirmed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone80mConfirmed.Location = New System.Drawing.Point(0, 25)
        Me.lblPhone80mConfirmed.Name = "lblPhone80mConfirmed"
        Me.lblPhone80mConfirmed.Size = New System.Drawing.Size(50, 25)
        Me.lblPhone80mConfirmed.TabIndex = 50
        Me.lblPhone80mConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPhone160m
        '
        Me.pnlPhone160m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPhone160m.Controls.Add(Me.lblPhone160mWorked)
        Me.pnlPhone160m.Controls.Add(Me.lblPhone160mConfirmed)
        Me.pnlPhone160m.Location = New System.Drawing.Point(50, 100)
        Me.pnlPhone160m.Name = "pnlPhone160m"
        Me.pnlPhone160m.Size = New System.Drawing.Size(50, 50)
        Me.pnlPhone160m.TabIndex = 128
        '
        'lblPhone160mWorked
        '
        Me.lblPhone160mWorked.BackColor = System.Drawing.Color.Transparent

    End Sub
End Class
