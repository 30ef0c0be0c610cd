<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetup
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
        Me.grpLog = New System.Windows.Forms.GroupBox()
        Me.lblLogFileType = New System.Windows.Forms.Label()
        Me.cboLogFileType = New System.Windows.Forms.ComboBox()
        Me.lblLogFileName = New System.Windows.Forms.Label()
        Me.txtLogFileName = New System.Windows.Forms.TextBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.lblLogTable = New System.Windows.Forms.Label()
        Me.txtLogTable = New System.Windows.Forms.TextBox()
        Me.grpFields = New System.Windows.Forms.GroupBox()
        Me.lblFrequencyField = New System.Windows.Forms.Label()
        Me.txtFrequencyField = New System.Windows.Forms.TextBox()
        Me.cboFrequencyType = New System.Windows.Forms.ComboBox()
        Me.lblModeField = New System.Windows.Forms.Label()
        Me.txtModeField = New System.Windows.Forms.TextBox()
        Me.lblEntityField = New System.Windows.Forms.Label()
        Me.txtEntityField = New System.Windows.Forms.TextBox()
        Me.lblStateField = New System.Windows.Forms.Label()
        Me.txtStateField = New System.Windows.Forms.TextBox()
        Me.grpMasks = New System.Windows.Forms.GroupBox()
        Me.lblCWmask = New System.Windows.Forms.Label()
        Me.txtCWmask = New System.Windows.Forms.TextBox()
        Me.lblPhoneMask = New System.Windows.Forms.Label()
        Me.txtPhoneMask = New System.Windows.Forms.TextBox()
        Me.lblRTTYmask = New System.Windows.Forms.Label()
        Me.txtRTTYmask = New System.Windows.Forms.TextBox()
        Me.lblDigitalMask = New System.Windows.Forms.Label()
        Me.txtDigitalMask = New System.Windows.Forms.TextBox()
        Me.grpConfirmation = New System.Windows.Forms.GroupBox()
        Me.lblHeaderField1 = New System.Windows.Forms.Label()
        Me.lblHeaderMask1 = New System.Windows.Forms.Label()
        Me.lblHeaderAndOr = New System.Windows.Forms.Label()
        Me.lblHeaderField2 = New System.Windows.Forms.Label()
        Me.lblHeaderMask2 = New System.Windows.Forms.Label()
        Me.lblCard = New System.Windows.Forms.Label()
        Me.txtCardField1 = New System.Windows.Forms.TextBox()
        Me.txtCardMask1 = New System.Windows.Forms.TextBox()
        Me.cboCardAndOr = New System.Windows.Forms.ComboBox()
        Me.txtCardField2 = New System.Windows.Forms.TextBox()
        Me.txtCardMask2 = New System.Windows.Forms.TextBox()
        Me.lblDirect = New System.Windows.Forms.Label()
        Me.txtDirectField1 = New System.Windows.Forms.TextBox()
        Me.txtDirectMask1 = New System.Windows.Forms.TextBox()
        Me.cboDirectAndOr = New System.Windows.Forms.ComboBox()
        Me.txtDirectField2 = New System.Windows.Forms.TextBox()
        Me.txtDirectMask2 = New System.Windows.Forms.TextBox()
        Me.lblBureau = New System.Windows.Forms.Label()
        Me.txtBureauField1 = New System.Windows.Forms.TextBox()
        Me.txtBureauMask1 = New System.Windows.Forms.TextBox()
        Me.cboBureauAndOr = New System.Windows.Forms.ComboBox()
        Me.txtBureauField2 = New System.Windows.Forms.TextBox()
        Me.txtBureauMask2 = New System.Windows.Forms.TextBox()
        Me.lblElectronic = New System.Windows.Forms.Label()
        Me.txtElectronicField1 = New System.Windows.Forms.TextBox()
        Me.txtElectronicMask1 = New System.Windows.Forms.TextBox()
        Me.cboElectronicAndOr = New System.Windows.Forms.ComboBox()
        Me.txtElectronicField2 = New System.Windows.Forms.TextBox()
        Me.txtElectronicMask2 = New System.Windows.Forms.TextBox()
        Me.lblLOTW = New System.Windows.Forms.Label()
        Me.txtLOTWField1 = New System.Windows.Forms.TextBox()
        Me.txtLOTWMask1 = New System.Windows.Forms.TextBox()
        Me.cboLOTWAndOr = New System.Windows.Forms.ComboBox()
        Me.txtLOTWField2 = New System.Windows.Forms.TextBox()
        Me.txtLOTWMask2 = New System.Windows.Forms.TextBox()
        Me.lbleQSL = New System.Windows.Forms.Label()
        Me.txteQSLField1 = New System.Windows.Forms.TextBox()
        Me.txteQSLMask1 = New System.Windows.Forms.TextBox()
        Me.cboeQSLAndOr = New System.Windows.Forms.ComboBox()
        Me.txteQSLField2 = New System.Windows.Forms.TextBox()
        Me.txteQSLMask2 = New System.Windows.Forms.TextBox()
        Me.grpColors = New System.Windows.Forms.GroupBox()
        Me.lblNeededColor = New System.Windows.Forms.Label()
        Me.lblNeededText = New System.Windows.Forms.Label()
        Me.lblWorkedColor = New System.Windows.Forms.Label()
        Me.lblWorkedText = New System.Windows.Forms.Label()
        Me.lblConfirmedColor = New System.Windows.Forms.Label()
        Me.lblConfirmedText = New System.Windows.Forms.Label()
        Me.lblMainWindowColor = New System.Windows.Forms.Label()
        Me.lblMainWindowText = New System.Windows.Forms.Label()
        Me.lblProgressBarColor = New System.Windows.Forms.Label()
        Me.lblProgressBarText = New System.Windows.Forms.Label()
        Me.lblButtonHighlightColor = New System.Windows.Forms.Label()
        Me.lblButtonHighlightText = New System.Windows.Forms.Label()
        Me.lblWASmapColor = New System.Windows.Forms.Label()
        Me.lblWASmapText = New System.Windows.Forms.Label()
        Me.lblWASlistColor = New System.Windows.Forms.Label()
        Me.lblWASlistText = New System.Windows.Forms.Label()
        Me.lblDXCCchartColor = New System.Windows.Forms.Label()
        Me.lblDXCCchartText = New System.Windows.Forms.Label()
        Me.lblDXCClistColor = New System.Windows.Forms.Label()
        Me.lblDXCClistText = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.dlgOpenLog = New System.Windows.Forms.OpenFileDialog()
        Me.grpLog.SuspendLayout()
        Me.grpFields.SuspendLayout()
        Me.grpMasks.SuspendLayout()
        Me.grpConfirmation.SuspendLayout()
        Me.grpColors.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpLog
        '
        Me.grpLog.Controls.Add(Me.lblLogFileType)
        Me.grpLog.Controls.Add(Me.cboLogFileType)
        Me.grpLog.Controls.Add(Me.lblLogFileName)
        Me.grpLog.Controls.Add(Me.txtLogFileName)
        Me.grpLog.Controls.Add(Me.btnBrowse)
        Me.grpLog.Controls.Add(Me.lblLogTable)
        Me.grpLog.Controls.Add(Me.txtLogTable)
        Me.grpLog.Location = New System.Drawing.Point(12, 12)
        Me.grpLog.Name = "grpLog"
        Me.grpLog.Size = New System.Drawing.Size(370, 150)
        Me.grpLog.TabIndex = 0
        Me.grpLog.Text = "Log File"
        '
        'lblLogFileType
        '
        Me.lblLogFileType.Location = New System.Drawing.Point(10, 22)
        Me.lblLogFileType.Name = "lblLogFileType"
        Me.lblLogFileType.Size = New System.Drawing.Size(100, 20)
        Me.lblLogFileType.TabIndex = 0
        Me.lblLogFileType.Text = "Log File Type"
        Me.lblLogFileType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboLogFileType
        '
        Me.cboLogFileType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLogFileType.FormattingEnabled = True
        Me.cboLogFileType.Items.AddRange(New Object() {"ADI", "MDB", "XML"})
        Me.cboLogFileType.Location = New System.Drawing.Point(115, 22)
        Me.cboLogFileType.Name = "cboLogFileType"
        Me.cboLogFileType.Size = New System.Drawing.Size(80, 21)
        Me.cboLogFileType.TabIndex = 1
        '
        'lblLogFileName
        '
        Me.lblLogFileName.Location = New System.Drawing.Point(10, 52)
        Me.lblLogFileName.Name = "lblLogFileName"
        Me.lblLogFileName.Size = New System.Drawing.Size(100, 20)
        Me.lblLogFileName.TabIndex = 2
        Me.lblLogFileName.Text = "Log File Name"
        Me.lblLogFileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLogFileName
        '
        Me.txtLogFileName.Location = New System.Drawing.Point(115, 52)
        Me.txtLogFileName.Name = "txtLogFileName"
        Me.txtLogFileName.Size = New System.Drawing.Size(180, 20)
        Me.txtLogFileName.TabIndex = 3
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(300, 50)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(60, 24)
        Me.btnBrowse.TabIndex = 4
        Me.btnBrowse.Text = "Browse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'lblLogTable
        '
        Me.lblLogTable.Location = New System.Drawing.Point(10, 82)
        Me.lblLogTable.Name = "lblLogTable"
        Me.lblLogTable.Size = New System.Drawing.Size(100, 20)
        Me.lblLogTable.TabIndex = 5
        Me.lblLogTable.Text = "Log Table"
        Me.lblLogTable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLogTable
        '
        Me.txtLogTable.Location = New System.Drawing.Point(115, 82)
        Me.txtLogTable.Name = "txtLogTable"
        Me.txtLogTable.Size = New System.Drawing.Size(180, 20)
        Me.txtLogTable.TabIndex = 6
        '
        'grpFields
        '
        Me.grpFields.Controls.Add(Me.lblFrequencyField)
        Me.grpFields.Controls.Add(Me.txtFrequencyField)
        Me.grpFields.Controls.Add(Me.cboFrequencyType)
        Me.grpFields.Controls.Add(Me.lblModeField)
        Me.grpFields.Controls.Add(Me.txtModeField)
        Me.grpFields.Controls.Add(Me.lblEntityField)
        Me.grpFields.Controls.Add(Me.txtEntityField)
        Me.grpFields.Controls.Add(Me.lblStateField)
        Me.grpFields.Controls.Add(Me.txtStateField)
        Me.grpFields.Location = New System.Drawing.Point(396, 12)
        Me.grpFields.Name = "grpFields"
        Me.grpFields.Size = New System.Drawing.Size(372, 150)
        Me.grpFields.TabIndex = 1
        Me.grpFields.Text = "Log Fields"
        '
        'lblFrequencyField
        '
        Me.lblFrequencyField.Location = New System.Drawing.Point(10, 22)
        Me.lblFrequencyField.Name = "lblFrequencyField"
        Me.lblFrequencyField.Size = New System.Drawing.Size(100, 20)
        Me.lblFrequencyField.TabIndex = 0
        Me.lblFrequencyField.Text = "Frequency Field"
        Me.lblFrequencyField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFrequencyField
        '
        Me.txtFrequencyField.Location = New System.Drawing.Point(115, 22)
        Me.txtFrequencyField.Name = "txtFrequencyField"
        Me.txtFrequencyField.Size = New System.Drawing.Size(130, 20)
        Me.txtFrequencyField.TabIndex = 1
        '
        'cboFrequencyType
        '
        Me.cboFrequencyType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFrequencyType.FormattingEnabled = True
        Me.cboFrequencyType.Items.AddRange(New Object() {"Band", "kHz", "MHz"})
        Me.cboFrequencyType.Location = New System.Drawing.Point(255, 22)
        Me.cboFrequencyType.Name = "cboFrequencyType"
        Me.cboFrequencyType.Size = New System.Drawing.Size(80, 21)
        Me.cboFrequencyType.TabIndex = 2
        '
        'lblModeField
        '
        Me.lblModeField.Location = New System.Drawing.Point(10, 52)
        Me.lblModeField.Name = "lblModeField"
        Me.lblModeField.Size = New System.Drawing.Size(100, 20)
        Me.lblModeField.TabIndex = 3
        Me.lblModeField.Text = "Mode Field"
        Me.lblModeField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtModeField
        '
        Me.txtModeField.Location = New System.Drawing.Point(115, 52)
        Me.txtModeField.Name = "txtModeField"
        Me.txtModeField.Size = New System.Drawing.Size(130, 20)
        Me.txtModeField.TabIndex = 4
        '
        'lblEntityField
        '
        Me.lblEntityField.Location = New System.Drawing.Point(10, 82)
        Me.lblEntityField.Name = "lblEntityField"
        Me.lblEntityField.Size = New System.Drawing.Size(100, 20)
        Me.lblEntityField.TabIndex = 5
        Me.lblEntityField.Text = "Entity Field"
        Me.lblEntityField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEntityField
        '
        Me.txtEntityField.Location = New System.Drawing.Point(115, 82)
        Me.txtEntityField.Name = "txtEntityField"
        Me.txtEntityField.Size = New System.Drawing.Size(130, 20)
        Me.txtEntityField.TabIndex = 6
        '
        'lblStateField
        '
        Me.lblStateField.Location = New System.Drawing.Point(10, 112)
        Me.lblStateField.Name = "lblStateField"
        Me.lblStateField.Size = New System.Drawing.Size(100, 20)
        Me.lblStateField.TabIndex = 7
        Me.lblStateField.Text = "State Field"
        Me.lblStateField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStateField
        '
        Me.txtStateField.Location = New System.Drawing.Point(115, 112)
        Me.txtStateField.Name = "txtStateField"
        Me.txtStateField.Size = New System.Drawing.Size(130, 20)
        Me.txtStateField.TabIndex = 8
        '
        'grpMasks
        '
        Me.grpMasks.Controls.Add(Me.lblCWmask)
        Me.grpMasks.Controls.Add(Me.txtCWmask)
        Me.grpMasks.Controls.Add(Me.lblPhoneMask)
        Me.grpMasks.Controls.Add(Me.txtPhoneMask)
        Me.grpMasks.Controls.Add(Me.lblRTTYmask)
        Me.grpMasks.Controls.Add(Me.txtRTTYmask)
        Me.grpMasks.Controls.Add(Me.lblDigitalMask)
        Me.grpMasks.Controls.Add(Me.txtDigitalMask)
        Me.grpMasks.Location = New System.Drawing.Point(12, 168)
        Me.grpMasks.Name = "grpMasks"
        Me.grpMasks.Size = New System.Drawing.Size(756, 80)
        Me.grpMasks.TabIndex = 2
        Me.grpMasks.Text = "Mode Masks (| between Like patterns, or {ADIF})"
        '
        'lblCWmask
        '
        Me.lblCWmask.Location = New System.Drawing.Point(10, 20)
        Me.lblCWmask.Name = "lblCWmask"
        Me.lblCWmask.Size = New System.Drawing.Size(60, 20)
        Me.lblCWmask.TabIndex = 0
        Me.lblCWmask.Text = "CW"
        Me.lblCWmask.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCWmask
        '
        Me.txtCWmask.Location = New System.Drawing.Point(75, 20)
        Me.txtCWmask.Name = "txtCWmask"
        Me.txtCWmask.Size = New System.Drawing.Size(290, 20)
        Me.txtCWmask.TabIndex = 1
        '
        'lblPhoneMask
        '
        Me.lblPhoneMask.Location = New System.Drawing.Point(385, 20)
        Me.lblPhoneMask.Name = "lblPhoneMask"
        Me.lblPhoneMask.Size = New System.Drawing.Size(60, 20)
        Me.lblPhoneMask.TabIndex = 2
        Me.lblPhoneMask.Text = "Phone"
        Me.lblPhoneMask.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPhoneMask
        '
        Me.txtPhoneMask.Location = New System.Drawing.Point(450, 20)
        Me.txtPhoneMask.Name = "txtPhoneMask"
        Me.txtPhoneMask.Size = New System.Drawing.Size(290, 20)
        Me.txtPhoneMask.TabIndex = 3
        '
        'lblRTTYmask
        '
        Me.lblRTTYmask.Location = New System.Drawing.Point(10, 48)
        Me.lblRTTYmask.Name = "lblRTTYmask"
        Me.lblRTTYmask.Size = New System.Drawing.Size(60, 20)
        Me.lblRTTYmask.TabIndex = 4
        Me.lblRTTYmask.Text = "RTTY"
        Me.lblRTTYmask.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRTTYmask
        '
        Me.txtRTTYmask.Location = New System.Drawing.Point(75, 48)
        Me.txtRTTYmask.Name = "txtRTTYmask"
        Me.txtRTTYmask.Size = New System.Drawing.Size(290, 20)
        Me.txtRTTYmask.TabIndex = 5
        '
        'lblDigitalMask
        '
        Me.lblDigitalMask.Location = New System.Drawing.Point(385, 48)
        Me.lblDigitalMask.Name = "lblDigitalMask"
        Me.lblDigitalMask.Size = New System.Drawing.Size(60, 20)
        Me.lblDigitalMask.TabIndex = 6
        Me.lblDigitalMask.Text = "Digital"
        Me.lblDigitalMask.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDigitalMask
        '
        Me.txtDigitalMask.Location = New System.Drawing.Point(450, 48)
        Me.txtDigitalMask.Name = "txtDigitalMask"
        Me.txtDigitalMask.Size = New System.Drawing.Size(290, 20)
        Me.txtDigitalMask.TabIndex = 7
        '
        'grpConfirmation
        '
        Me.grpConfirmation.Controls.Add(Me.lblHeaderField1)
        Me.grpConfirmation.Controls.Add(Me.lblHeaderMask1)
        Me.grpConfirmation.Controls.Add(Me.lblHeaderAndOr)
        Me.grpConfirmation.Controls.Add(Me.lblHeaderField2)
        Me.grpConfirmation.Controls.Add(Me.lblHeaderMask2)
        Me.grpConfirmation.Controls.Add(Me.lblCard)
        Me.grpConfirmation.Controls.Add(Me.txtCardField1)
        Me.grpConfirmation.Controls.Add(Me.txtCardMask1)
        Me.grpConfirmation.Controls.Add(Me.cboCardAndOr)
        Me.grpConfirmation.Controls.Add(Me.txtCardField2)
        Me.grpConfirmation.Controls.Add(Me.txtCardMask2)
        Me.grpConfirmation.Controls.Add(Me.lblDirect)
        Me.grpConfirmation.Controls.Add(Me.txtDirectField1)
        Me.grpConfirmation.Controls.Add(Me.txtDirectMask1)
        Me.grpConfirmation.Controls.Add(Me.cboDirectAndOr)
        Me.grpConfirmation.Controls.Add(Me.txtDirectField2)
        Me.grpConfirmation.Controls.Add(Me.txtDirectMask2)
        Me.grpConfirmation.Controls.Add(Me.lblBureau)
        Me.grpConfirmation.Controls.Add(Me.txtBureauField1)
        Me.grpConfirmation.Controls.Add(Me.txtBureauMask1)
        Me.grpConfirmation.Controls.Add(Me.cboBureauAndOr)
        Me.grpConfirmation.Controls.Add(Me.txtBureauField2)
        Me.grpConfirmation.Controls.Add(Me.txtBureauMask2)
        Me.grpConfirmation.Controls.Add(Me.lblElectronic)
        Me.grpConfirmation.Controls.Add(Me.txtElectronicField1)
        Me.grpConfirmation.Controls.Add(Me.txtElectronicMask1)
        Me.grpConfirmation.Controls.Add(Me.cboElectronicAndOr)
        Me.grpConfirmation.Controls.Add(Me.txtElectronicField2)
        Me.grpConfirmation.Controls.Add(Me.txtElectronicMask2)
        Me.grpConfirmation.Controls.Add(Me.lblLOTW)
        Me.grpConfirmation.Controls.Add(Me.txtLOTWField1)
        Me.grpConfirmation.Controls.Add(Me.txtLOTWMask1)
        Me.grpConfirmation.Controls.Add(Me.cboLOTWAndOr)
        Me.grpConfirmation.Controls.Add(Me.txtLOTWField2)
        Me.grpConfirmation.Controls.Add(Me.txtLOTWMask2)
        Me.grpConfirmation.Controls.Add(Me.lbleQSL)
        Me.grpConfirmation.Controls.Add(Me.txteQSLField1)
        Me.grpConfirmation.Controls.Add(Me.txteQSLMask1)
        Me.grpConfirmation.Controls.Add(Me.cboeQSLAndOr)
        Me.grpConfirmation.Controls.Add(Me.txteQSLField2)
        Me.grpConfirmation.Controls.Add(Me.txteQSLMask2)
        Me.grpConfirmation.Location = New System.Drawing.Point(12, 254)
        Me.grpConfirmation.Name = "grpConfirmation"
        Me.grpConfirmation.Size = New System.Drawing.Size(756, 212)
        Me.grpConfirmation.TabIndex = 3
        Me.grpConfirmation.Text = "Confirmation Rules"
        '
        'lblHeaderField1
        '
        Me.lblHeaderField1.Location = New System.Drawing.Point(95, 16)
        Me.lblHeaderField1.Name = "lblHeaderField1"
        Me.lblHeaderField1.Size = New System.Drawing.Size(130, 20)
        Me.lblHeaderField1.TabIndex = 0
        Me.lblHeaderField1.Text = "Field 1"
        Me.lblHeaderField1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHeaderMask1
        '
        Me.lblHeaderMask1.Location = New System.Drawing.Point(230, 16)
        Me.lblHeaderMask1.Name = "lblHeaderMask1"
        Me.lblHeaderMask1.Size = New System.Drawing.Size(150, 20)
        Me.lblHeaderMask1.TabIndex = 1
        Me.lblHeaderMask1.Text = "Mask 1"
        Me.lblHeaderMask1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHeaderAndOr
        '
        Me.lblHeaderAndOr.Location = New System.Drawing.Point(385, 16)
        Me.lblHeaderAndOr.Name = "lblHeaderAndOr"
        Me.lblHeaderAndOr.Size = New System.Drawing.Size(60, 20)
        Me.lblHeaderAndOr.TabIndex = 2
        Me.lblHeaderAndOr.Text = "And/Or"
        Me.lblHeaderAndOr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHeaderField2
        '
        Me.lblHeaderField2.Location = New System.Drawing.Point(450, 16)
        Me.lblHeaderField2.Name = "lblHeaderField2"
        Me.lblHeaderField2.Size = New System.Drawing.Size(130, 20)
        Me.lblHeaderField2.TabIndex = 3
        Me.lblHeaderField2.Text = "Field 2"
        Me.lblHeaderField2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHeaderMask2
        '
        Me.lblHeaderMask2.Location = New System.Drawing.Point(585, 16)
        Me.lblHeaderMask2.Name = "lblHeaderMask2"
        Me.lblHeaderMask2.Size = New System.Drawing.Size(160, 20)
        Me.lblHeaderMask2.TabIndex = 4
        Me.lblHeaderMask2.Text = "Mask 2"
        Me.lblHeaderMask2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCard
        '
        Me.lblCard.Location = New System.Drawing.Point(10, 38)
        Me.lblCard.Name = "lblCard"
        Me.lblCard.Size = New System.Drawing.Size(80, 20)
        Me.lblCard.TabIndex = 5
        Me.lblCard.Text = "Card"
        Me.lblCard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCardField1
        '
        Me.txtCardField1.Location = New System.Drawing.Point(95, 38)
        Me.txtCardField1.Name = "txtCardField1"
        Me.txtCardField1.Size = New System.Drawing.Size(130, 20)
        Me.txtCardField1.TabIndex = 6
        '
        'txtCardMask1
        '
        Me.txtCardMask1.Location = New System.Drawing.Point(230, 38)
        Me.txtCardMask1.Name = "txtCardMask1"
        Me.txtCardMask1.Size = New System.Drawing.Size(150, 20)
        Me.txtCardMask1.TabIndex = 7
        '
        'cboCardAndOr
        '
        Me.cboCardAndOr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCardAndOr.FormattingEnabled = True
        Me.cboCardAndOr.Items.AddRange(New Object() {"", "AND", "OR"})
        Me.cboCardAndOr.Location = New System.Drawing.Point(385, 38)
        Me.cboCardAndOr.Name = "cboCardAndOr"
        Me.cboCardAndOr.Size = New System.Drawing.Size(60, 21)
        Me.cboCardAndOr.TabIndex = 8
        '
        'txtCardField2
        '
        Me.txtCardField2.Location = New System.Drawing.Point(450, 38)
        Me.txtCardField2.Name = "txtCardField2"
        Me.txtCardField2.Size = New System.Drawing.Size(130, 20)
        Me.txtCardField2.TabIndex = 9
        '
        'txtCardMask2
        '
        Me.txtCardMask2.Location = New System.Drawing.Point(585, 38)
        Me.txtCardMask2.Name = "txtCardMask2"
        Me.txtCardMask2.Size = New System.Drawing.Size(160, 20)
        Me.txtCardMask2.TabIndex = 10
        '
        'lblDirect
        '
        Me.lblDirect.Location = New System.Drawing.Point(10, 66)
        Me.lblDirect.Name = "lblDirect"
        Me.lblDirect.Size = New System.Drawing.Size(80, 20)
        Me.lblDirect.TabIndex = 11
        Me.lblDirect.Text = "Direct"
        Me.lblDirect.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDirectField1
        '
        Me.txtDirectField1.Location = New System.Drawing.Point(95, 66)
        Me.txtDirectField1.Name = "txtDirectField1"
        Me.txtDirectField1.Size = New System.Drawing.Size(130, 20)
        Me.txtDirectField1.TabIndex = 12
        '
        'txtDirectMask1
        '
        Me.txtDirectMask1.Location = New System.Drawing.Point(230, 66)
        Me.txtDirectMask1.Name = "txtDirectMask1"
        Me.txtDirectMask1.Size = New System.Drawing.Size(150, 20)
        Me.txtDirectMask1.TabIndex = 13
        '
        'cboDirectAndOr
        '
        Me.cboDirectAndOr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDirectAndOr.FormattingEnabled = True
        Me.cboDirectAndOr.Items.AddRange(New Object() {"", "AND", "OR"})
        Me.cboDirectAndOr.Location = New System.Drawing.Point(385, 66)
        Me.cboDirectAndOr.Name = "cboDirectAndOr"
        Me.cboDirectAndOr.Size = New System.Drawing.Size(60, 21)
        Me.cboDirectAndOr.TabIndex = 14
        '
        'txtDirectField2
        '
        Me.txtDirectField2.Location = New System.Drawing.Point(450, 66)
        Me.txtDirectField2.Name = "txtDirectField2"
        Me.txtDirectField2.Size = New System.Drawing.Size(130, 20)
        Me.txtDirectField2.TabIndex = 15
        '
        'txtDirectMask2
        '
        Me.txtDirectMask2.Location = New System.Drawing.Point(585, 66)
        Me.txtDirectMask2.Name = "txtDirectMask2"
        Me.txtDirectMask2.Size = New System.Drawing.Size(160, 20)
        Me.txtDirectMask2.TabIndex = 16
        '
        'lblBureau
        '
        Me.lblBureau.Location = New System.Drawing.Point(10, 94)
        Me.lblBureau.Name = "lblBureau"
        Me.lblBureau.Size = New System.Drawing.Size(80, 20)
        Me.lblBureau.TabIndex = 17
        Me.lblBureau.Text = "Bureau"
        Me.lblBureau.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBureauField1
        '
        Me.txtBureauField1.Location = New System.Drawing.Point(95, 94)
        Me.txtBureauField1.Name = "txtBureauField1"
        Me.txtBureauField1.Size = New System.Drawing.Size(130, 20)
        Me.txtBureauField1.TabIndex = 18
        '
        'txtBureauMask1
        '
        Me.txtBureauMask1.Location = New System.Drawing.Point(230, 94)
        Me.txtBureauMask1.Name = "txtBureauMask1"
        Me.txtBureauMask1.Size = New System.Drawing.Size(150, 20)
        Me.txtBureauMask1.TabIndex = 19
        '
        'cboBureauAndOr
        '
        Me.cboBureauAndOr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBureauAndOr.FormattingEnabled = True
        Me.cboBureauAndOr.Items.AddRange(New Object() {"", "AND", "OR"})
        Me.cboBureauAndOr.Location = New System.Drawing.Point(385, 94)
        Me.cboBureauAndOr.Name = "cboBureauAndOr"
        Me.cboBureauAndOr.Size = New System.Drawing.Size(60, 21)
        Me.cboBureauAndOr.TabIndex = 20
        '
        'txtBureauField2
        '
        Me.txtBureauField2.Location = New System.Drawing.Point(450, 94)
        Me.txtBureauField2.Name = "txtBureauField2"
        Me.txtBureauField2.Size = New System.Drawing.Size(130, 20)
        Me.txtBureauField2.TabIndex = 21
        '
        'txtBureauMask2
        '
        Me.txtBureauMask2.Location = New System.Drawing.Point(585, 94)
        Me.txtBureauMask2.Name = "txtBureauMask2"
        Me.txtBureauMask2.Size = New System.Drawing.Size(160, 20)
        Me.txtBureauMask2.TabIndex = 22
        '
        'lblElectronic
        '
        Me.lblElectronic.Location = New System.Drawing.Point(10, 122)
        Me.lblElectronic.Name = "lblElectronic"
        Me.lblElectronic.Size = New System.Drawing.Size(80, 20)
        Me.lblElectronic.TabIndex = 23
        Me.lblElectronic.Text = "Electronic"
        Me.lblElectronic.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtElectronicField1
        '
        Me.txtElectronicField1.Location = New System.Drawing.Point(95, 122)
        Me.txtElectronicField1.Name = "txtElectronicField1"
        Me.txtElectronicField1.Size = New System.Drawing.Size(130, 20)
        Me.txtElectronicField1.TabIndex = 24
        '
        'txtElectronicMask1
        '
        Me.txtElectronicMask1.Location = New System.Drawing.Point(230, 122)
        Me.txtElectronicMask1.Name = "txtElectronicMask1"
        Me.txtElectronicMask1.Size = New System.Drawing.Size(150, 20)
        Me.txtElectronicMask1.TabIndex = 25
        '
        'cboElectronicAndOr
        '
        Me.cboElectronicAndOr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboElectronicAndOr.FormattingEnabled = True
        Me.cboElectronicAndOr.Items.AddRange(New Object() {"", "AND", "OR"})
        Me.cboElectronicAndOr.Location = New System.Drawing.Point(385, 122)
        Me.cboElectronicAndOr.Name = "cboElectronicAndOr"
        Me.cboElectronicAndOr.Size = New System.Drawing.Size(60, 21)
        Me.cboElectronicAndOr.TabIndex = 26
        '
        'txtElectronicField2
        '
        Me.txtElectronicField2.Location = New System.Drawing.Point(450, 122)
        Me.txtElectronicField2.Name = "txtElectronicField2"
        Me.txtElectronicField2.Size = New System.Drawing.Size(130, 20)
        Me.txtElectronicField2.TabIndex = 27
        '
        'txtElectronicMask2
        '
        Me.txtElectronicMask2.Location = New System.Drawing.Point(585, 122)
        Me.txtElectronicMask2.Name = "txtElectronicMask2"
        Me.txtElectronicMask2.Size = New System.Drawing.Size(160, 20)
        Me.txtElectronicMask2.TabIndex = 28
        '
        'lblLOTW
        '
        Me.lblLOTW.Location = New System.Drawing.Point(10, 150)
        Me.lblLOTW.Name = "lblLOTW"
        Me.lblLOTW.Size = New System.Drawing.Size(80, 20)
        Me.lblLOTW.TabIndex = 29
        Me.lblLOTW.Text = "LOTW"
        Me.lblLOTW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLOTWField1
        '
        Me.txtLOTWField1.Location = New System.Drawing.Point(95, 150)
        Me.txtLOTWField1.Name = "txtLOTWField1"
        Me.txtLOTWField1.Size = New System.Drawing.Size(130, 20)
        Me.txtLOTWField1.TabIndex = 30
        '
        'txtLOTWMask1
        '
        Me.txtLOTWMask1.Location = New System.Drawing.Point(230, 150)
        Me.txtLOTWMask1.Name = "txtLOTWMask1"
        Me.txtLOTWMask1.Size = New System.Drawing.Size(150, 20)
        Me.txtLOTWMask1.TabIndex = 31
        '
        'cboLOTWAndOr
        '
        Me.cboLOTWAndOr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLOTWAndOr.FormattingEnabled = True
        Me.cboLOTWAndOr.Items.AddRange(New Object() {"", "AND", "OR"})
        Me.cboLOTWAndOr.Location = New System.Drawing.Point(385, 150)
        Me.cboLOTWAndOr.Name = "cboLOTWAndOr"
        Me.cboLOTWAndOr.Size = New System.Drawing.Size(60, 21)
        Me.cboLOTWAndOr.TabIndex = 32
        '
        'txtLOTWField2
        '
        Me.txtLOTWField2.Location = New System.Drawing.Point(450, 150)
        Me.txtLOTWField2.Name = "txtLOTWField2"
        Me.txtLOTWField2.Size = New System.Drawing.Size(130, 20)
        Me.txtLOTWField2.TabIndex = 33
        '
        'txtLOTWMask2
        '
        Me.txtLOTWMask2.Location = New System.Drawing.Point(585, 150)
        Me.txtLOTWMask2.Name = "txtLOTWMask2"
        Me.txtLOTWMask2.Size = New System.Drawing.Size(160, 20)
        Me.txtLOTWMask2.TabIndex = 34
        '
        'lbleQSL
        '
        Me.lbleQSL.Location = New System.Drawing.Point(10, 178)
        Me.lbleQSL.Name = "lbleQSL"
        Me.lbleQSL.Size = New System.Drawing.Size(80, 20)
        Me.lbleQSL.TabIndex = 35
        Me.lbleQSL.Text = "eQSL"
        Me.lbleQSL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txteQSLField1
        '
        Me.txteQSLField1.Location = New System.Drawing.Point(95, 178)
        Me.txteQSLField1.Name = "txteQSLField1"
        Me.txteQSLField1.Size = New System.Drawing.Size(130, 20)
        Me.txteQSLField1.TabIndex = 36
        '
        'txteQSLMask1
        '
        Me.txteQSLMask1.Location = New System.Drawing.Point(230, 178)
        Me.txteQSLMask1.Name = "txteQSLMask1"
        Me.txteQSLMask1.Size = New System.Drawing.Size(150, 20)
        Me.txteQSLMask1.TabIndex = 37
        '
        'cboeQSLAndOr
        '
        Me.cboeQSLAndOr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboeQSLAndOr.FormattingEnabled = True
        Me.cboeQSLAndOr.Items.AddRange(New Object() {"", "AND", "OR"})
        Me.cboeQSLAndOr.Location = New System.Drawing.Point(385, 178)
        Me.cboeQSLAndOr.Name = "cboeQSLAndOr"
        Me.cboeQSLAndOr.Size = New System.Drawing.Size(60, 21)
        Me.cboeQSLAndOr.TabIndex = 38
        '
        'txteQSLField2
        '
        Me.txteQSLField2.Location = New System.Drawing.Point(450, 178)
        Me.txteQSLField2.Name = "txteQSLField2"
        Me.txteQSLField2.Size = New System.Drawing.Size(130, 20)
        Me.txteQSLField2.TabIndex = 39
        '
        'txteQSLMask2
        '
        Me.txteQSLMask2.Location = New System.Drawing.Point(585, 178)
        Me.txteQSLMask2.Name = "txteQSLMask2"
        Me.txteQSLMask2.Size = New System.Drawing.Size(160, 20)
        Me.txteQSLMask2.TabIndex = 40
        '
        'grpColors
        '
        Me.grpColors.Controls.Add(Me.lblNeededColor)
        Me.grpColors.Controls.Add(Me.lblNeededText)
        Me.grpColors.Controls.Add(Me.lblWorkedColor)
        Me.grpColors.Controls.Add(Me.lblWorkedText)
        Me.grpColors.Controls.Add(Me.lblConfirmedColor)
        Me.grpColors.Controls.Add(Me.lblConfirmedText)
        Me.grpColors.Controls.Add(Me.lblMainWindowColor)
        Me.grpColors.Controls.Add(Me.lblMainWindowText)
        Me.grpColors.Controls.Add(Me.lblProgressBarColor)
        Me.grpColors.Controls.Add(Me.lblProgressBarText)
        Me.grpColors.Controls.Add(Me.lblButtonHighlightColor)
        Me.grpColors.Controls.Add(Me.lblButtonHighlightText)
        Me.grpColors.Controls.Add(Me.lblWASmapColor)
        Me.grpColors.Controls.Add(Me.lblWASmapText)
        Me.grpColors.Controls.Add(Me.lblWASlistColor)
        Me.grpColors.Controls.Add(Me.lblWASlistText)
        Me.grpColors.Controls.Add(Me.lblDXCCchartColor)
        Me.grpColors.Controls.Add(Me.lblDXCCchartText)
        Me.grpColors.Controls.Add(Me.lblDXCClistColor)
        Me.grpColors.Controls.Add(Me.lblDXCClistText)
        Me.grpColors.Location = New System.Drawing.Point(12, 472)
        Me.grpColors.Name = "grpColors"
        Me.grpColors.Size = New System.Drawing.Size(756, 80)
        Me.grpColors.TabIndex = 4
        Me.grpColors.Text = "Colors (click a color to change it)"
        '
        'lblNeededColor
        '
        Me.lblNeededColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNeededColor.Location = New System.Drawing.Point(10, 20)
        Me.lblNeededColor.Name = "lblNeededColor"
        Me.lblNeededColor.Size = New System.Drawing.Size(24, 20)
        Me.lblNeededColor.TabIndex = 0
        '
        'lblNeededText
        '
        Me.lblNeededText.Location = New System.Drawing.Point(38, 20)
        Me.lblNeededText.Name = "lblNeededText"
        Me.lblNeededText.Size = New System.Drawing.Size(112, 20)
        Me.lblNeededText.TabIndex = 1
        Me.lblNeededText.Text = "Needed"
        Me.lblNeededText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWorkedColor
        '
        Me.lblWorkedColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWorkedColor.Location = New System.Drawing.Point(158, 20)
        Me.lblWorkedColor.Name = "lblWorkedColor"
        Me.lblWorkedColor.Size = New System.Drawing.Size(24, 20)
        Me.lblWorkedColor.TabIndex = 2
        '
        'lblWorkedText
        '
        Me.lblWorkedText.Location = New System.Drawing.Point(186, 20)
        Me.lblWorkedText.Name = "lblWorkedText"
        Me.lblWorkedText.Size = New System.Drawing.Size(112, 20)
        Me.lblWorkedText.TabIndex = 3
        Me.lblWorkedText.Text = "Worked"
        Me.lblWorkedText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblConfirmedColor
        '
        Me.lblConfirmedColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfirmedColor.Location = New System.Drawing.Point(306, 20)
        Me.lblConfirmedColor.Name = "lblConfirmedColor"
        Me.lblConfirmedColor.Size = New System.Drawing.Size(24, 20)
        Me.lblConfirmedColor.TabIndex = 4
        '
        'lblConfirmedText
        '
        Me.lblConfirmedText.Location = New System.Drawing.Point(334, 20)
        Me.lblConfirmedText.Name = "lblConfirmedText"
        Me.lblConfirmedText.Size = New System.Drawing.Size(112, 20)
        Me.lblConfirmedText.TabIndex = 5
        Me.lblConfirmedText.Text = "Confirmed"
        Me.lblConfirmedText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMainWindowColor
        '
        Me.lblMainWindowColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMainWindowColor.Location = New System.Drawing.Point(454, 20)
        Me.lblMainWindowColor.Name = "lblMainWindowColor"
        Me.lblMainWindowColor.Size = New System.Drawing.Size(24, 20)
        Me.lblMainWindowColor.TabIndex = 6
        '
        'lblMainWindowText
        '
        Me.lblMainWindowText.Location = New System.Drawing.Point(482, 20)
        Me.lblMainWindowText.Name = "lblMainWindowText"
        Me.lblMainWindowText.Size = New System.Drawing.Size(112, 20)
        Me.lblMainWindowText.TabIndex = 7
        Me.lblMainWindowText.Text = "MainWindow"
        Me.lblMainWindowText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProgressBarColor
        '
        Me.lblProgressBarColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProgressBarColor.Location = New System.Drawing.Point(602, 20)
        Me.lblProgressBarColor.Name = "lblProgressBarColor"
        Me.lblProgressBarColor.Size = New System.Drawing.Size(24, 20)
        Me.lblProgressBarColor.TabIndex = 8
        '
        'lblProgressBarText
        '
        Me.lblProgressBarText.Location = New System.Drawing.Point(630, 20)
        Me.lblProgressBarText.Name = "lblProgressBarText"
        Me.lblProgressBarText.Size = New System.Drawing.Size(112, 20)
        Me.lblProgressBarText.TabIndex = 9
        Me.lblProgressBarText.Text = "ProgressBar"
        Me.lblProgressBarText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblButtonHighlightColor
        '
        Me.lblButtonHighlightColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblButtonHighlightColor.Location = New System.Drawing.Point(10, 48)
        Me.lblButtonHighlightColor.Name = "lblButtonHighlightColor"
        Me.lblButtonHighlightColor.Size = New System.Drawing.Size(24, 20)
        Me.lblButtonHighlightColor.TabIndex = 10
        '
        'lblButtonHighlightText
        '
        Me.lblButtonHighlightText.Location = New System.Drawing.Point(38, 48)
        Me.lblButtonHighlightText.Name = "lblButtonHighlightText"
        Me.lblButtonHighlightText.Size = New System.Drawing.Size(112, 20)
        Me.lblButtonHighlightText.TabIndex = 11
        Me.lblButtonHighlightText.Text = "ButtonHighlight"
        Me.lblButtonHighlightText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWASmapColor
        '
        Me.lblWASmapColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWASmapColor.Location = New System.Drawing.Point(158, 48)
        Me.lblWASmapColor.Name = "lblWASmapColor"
        Me.lblWASmapColor.Size = New System.Drawing.Size(24, 20)
        Me.lblWASmapColor.TabIndex = 12
        '
        'lblWASmapText
        '
        Me.lblWASmapText.Location = New System.Drawing.Point(186, 48)
        Me.lblWASmapText.Name = "lblWASmapText"
        Me.lblWASmapText.Size = New System.Drawing.Size(112, 20)
        Me.lblWASmapText.TabIndex = 13
        Me.lblWASmapText.Text = "WASmap"
        Me.lblWASmapText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWASlistColor
        '
        Me.lblWASlistColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWASlistColor.Location = New System.Drawing.Point(306, 48)
        Me.lblWASlistColor.Name = "lblWASlistColor"
        Me.lblWASlistColor.Size = New System.Drawing.Size(24, 20)
        Me.lblWASlistColor.TabIndex = 14
        '
        'lblWASlistText
        '
        Me.lblWASlistText.Location = New System.Drawing.Point(334, 48)
        Me.lblWASlistText.Name = "lblWASlistText"
        Me.lblWASlistText.Size = New System.Drawing.Size(112, 20)
        Me.lblWASlistText.TabIndex = 15
        Me.lblWASlistText.Text = "WASlist"
        Me.lblWASlistText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDXCCchartColor
        '
        Me.lblDXCCchartColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDXCCchartColor.Location = New System.Drawing.Point(454, 48)
        Me.lblDXCCchartColor.Name = "lblDXCCchartColor"
        Me.lblDXCCchartColor.Size = New System.Drawing.Size(24, 20)
        Me.lblDXCCchartColor.TabIndex = 16
        '
        'lblDXCCchartText
        '
        Me.lblDXCCchartText.Location = New System.Drawing.Point(482, 48)
        Me.lblDXCCchartText.Name = "lblDXCCchartText"
        Me.lblDXCCchartText.Size = New System.Drawing.Size(112, 20)
        Me.lblDXCCchartText.TabIndex = 17
        Me.lblDXCCchartText.Text = "DXCCchart"
        Me.lblDXCCchartText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDXCClistColor
        '
        Me.lblDXCClistColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDXCClistColor.Location = New System.Drawing.Point(602, 48)
        Me.lblDXCClistColor.Name = "lblDXCClistColor"
        Me.lblDXCClistColor.Size = New System.Drawing.Size(24, 20)
        Me.lblDXCClistColor.TabIndex = 18
        '
        'lblDXCClistText
        '
        Me.lblDXCClistText.Location = New System.Drawing.Point(630, 48)
        Me.lblDXCClistText.Name = "lblDXCClistText"
        Me.lblDXCClistText.Size = New System.Drawing.Size(112, 20)
        Me.lblDXCClistText.TabIndex = 19
        Me.lblDXCClistText.Text = "DXCClist"
        Me.lblDXCClistText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(576, 562)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(92, 28)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(676, 562)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(92, 28)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'dlgOpenLog
        '
        Me.dlgOpenLog.Filter = "ADIF logs|*.adi;*.adif|XML logs|*.xml|Access databases|*.mdb|All files|*.*"
        Me.dlgOpenLog.Title = "Select the Log File"
        '
        'frmSetup
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(780, 602)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpColors)
        Me.Controls.Add(Me.grpConfirmation)
        Me.Controls.Add(Me.grpMasks)
        Me.Controls.Add(Me.grpFields)
        Me.Controls.Add(Me.grpLog)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup"
        Me.grpLog.ResumeLayout(False)
        Me.grpLog.PerformLayout()
        Me.grpFields.ResumeLayout(False)
        Me.grpFields.PerformLayout()
        Me.grpMasks.ResumeLayout(False)
        Me.grpMasks.PerformLayout()
        Me.grpConfirmation.ResumeLayout(False)
        Me.grpConfirmation.PerformLayout()
        Me.grpColors.ResumeLayout(False)
        Me.grpColors.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpLog As System.Windows.Forms.GroupBox
    Friend WithEvents lblLogFileType As System.Windows.Forms.Label
    Friend WithEvents cboLogFileType As System.Windows.Forms.ComboBox
    Friend WithEvents lblLogFileName As System.Windows.Forms.Label
    Friend WithEvents txtLogFileName As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents lblLogTable As System.Windows.Forms.Label
    Friend WithEvents txtLogTable As System.Windows.Forms.TextBox
    Friend WithEvents grpFields As System.Windows.Forms.GroupBox
    Friend WithEvents lblFrequencyField As System.Windows.Forms.Label
    Friend WithEvents txtFrequencyField As System.Windows.Forms.TextBox
    Friend WithEvents cboFrequencyType As System.Windows.Forms.ComboBox
    Friend WithEvents lblModeField As System.Windows.Forms.Label
    Friend WithEvents txtModeField As System.Windows.Forms.TextBox
    Friend WithEvents lblEntityField As System.Windows.Forms.Label
    Friend WithEvents txtEntityField As System.Windows.Forms.TextBox
    Friend WithEvents lblStateField As System.Windows.Forms.Label
    Friend WithEvents txtStateField As System.Windows.Forms.TextBox
    Friend WithEvents grpMasks As System.Windows.Forms.GroupBox
    Friend WithEvents lblCWmask As System.Windows.Forms.Label
    Friend WithEvents txtCWmask As System.Windows.Forms.TextBox
    Friend WithEvents lblPhoneMask As System.Windows.Forms.Label
    Friend WithEvents txtPhoneMask As System.Windows.Forms.TextBox
    Friend WithEvents lblRTTYmask As System.Windows.Forms.Label
    Friend WithEvents txtRTTYmask As System.Windows.Forms.TextBox
    Friend WithEvents lblDigitalMask As System.Windows.Forms.Label
    Friend WithEvents txtDigitalMask As System.Windows.Forms.TextBox
    Friend WithEvents grpConfirmation As System.Windows.Forms.GroupBox
    Friend WithEvents lblHeaderField1 As System.Windows.Forms.Label
    Friend WithEvents lblHeaderMask1 As System.Windows.Forms.Label
    Friend WithEvents lblHeaderAndOr As System.Windows.Forms.Label
    Friend WithEvents lblHeaderField2 As System.Windows.Forms.Label
    Friend WithEvents lblHeaderMask2 As System.Windows.Forms.Label
    Friend WithEvents lblCard As System.Windows.Forms.Label
    Friend WithEvents txtCardField1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCardMask1 As System.Windows.Forms.TextBox
    Friend WithEvents cboCardAndOr As System.Windows.Forms.ComboBox
    Friend WithEvents txtCardField2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCardMask2 As System.Windows.Forms.TextBox
    Friend WithEvents lblDirect As System.Windows.Forms.Label
    Friend WithEvents txtDirectField1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDirectMask1 As System.Windows.Forms.TextBox
    Friend WithEvents cboDirectAndOr As System.Windows.Forms.ComboBox
    Friend WithEvents txtDirectField2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDirectMask2 As System.Windows.Forms.TextBox
    Friend WithEvents lblBureau As System.Windows.Forms.Label
    Friend WithEvents txtBureauField1 As System.Windows.Forms.TextBox
    Friend WithEvents txtBureauMask1 As System.Windows.Forms.TextBox
    Friend WithEvents cboBureauAndOr As System.Windows.Forms.ComboBox
    Friend WithEvents txtBureauField2 As System.Windows.Forms.TextBox
    Friend WithEvents txtBureauMask2 As System.Windows.Forms.TextBox
    Friend WithEvents lblElectronic As System.Windows.Forms.Label
    Friend WithEvents txtElectronicField1 As System.Windows.Forms.TextBox
    Friend WithEvents txtElectronicMask1 As System.Windows.Forms.TextBox
    Friend WithEvents cboElectronicAndOr As System.Windows.Forms.ComboBox
    Friend WithEvents txtElectronicField2 As System.Windows.Forms.TextBox
    Friend WithEvents txtElectronicMask2 As System.Windows.Forms.TextBox
    Friend WithEvents lblLOTW As System.Windows.Forms.Label
    Friend WithEvents txtLOTWField1 As System.Windows.Forms.TextBox
    Friend WithEvents txtLOTWMask1 As System.Windows.Forms.TextBox
    Friend WithEvents cboLOTWAndOr As System.Windows.Forms.ComboBox
    Friend WithEvents txtLOTWField2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLOTWMask2 As System.Windows.Forms.TextBox
    Friend WithEvents lbleQSL As System.Windows.Forms.Label
    Friend WithEvents txteQSLField1 As System.Windows.Forms.TextBox
    Friend WithEvents txteQSLMask1 As System.Windows.Forms.TextBox
    Friend WithEvents cboeQSLAndOr As System.Windows.Forms.ComboBox
    Friend WithEvents txteQSLField2 As System.Windows.Forms.TextBox
    Friend WithEvents txteQSLMask2 As System.Windows.Forms.TextBox
    Friend WithEvents grpColors As System.Windows.Forms.GroupBox
    Friend WithEvents lblNeededColor As System.Windows.Forms.Label
    Friend WithEvents lblNeededText As System.Windows.Forms.Label
    Friend WithEvents lblWorkedColor As System.Windows.Forms.Label
    Friend WithEvents lblWorkedText As System.Windows.Forms.Label
    Friend WithEvents lblConfirmedColor As System.Windows.Forms.Label
    Friend WithEvents lblConfirmedText As System.Windows.Forms.Label
    Friend WithEvents lblMainWindowColor As System.Windows.Forms.Label
    Friend WithEvents lblMainWindowText As System.Windows.Forms.Label
    Friend WithEvents lblProgressBarColor As System.Windows.Forms.Label
    Friend WithEvents lblProgressBarText As System.Windows.Forms.Label
    Friend WithEvents lblButtonHighlightColor As System.Windows.Forms.Label
    Friend WithEvents lblButtonHighlightText As System.Windows.Forms.Label
    Friend WithEvents lblWASmapColor As System.Windows.Forms.Label
    Friend WithEvents lblWASmapText As System.Windows.Forms.Label
    Friend WithEvents lblWASlistColor As System.Windows.Forms.Label
    Friend WithEvents lblWASlistText As System.Windows.Forms.Label
    Friend WithEvents lblDXCCchartColor As System.Windows.Forms.Label
    Friend WithEvents lblDXCCchartText As System.Windows.Forms.Label
    Friend WithEvents lblDXCClistColor As System.Windows.Forms.Label
    Friend WithEvents lblDXCClistText As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents dlgOpenLog As System.Windows.Forms.OpenFileDialog
End Class
