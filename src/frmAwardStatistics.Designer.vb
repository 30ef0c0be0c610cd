Partial Public Class frmAwardStatistics
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuDonate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.tabAwards = New System.Windows.Forms.TabControl()
        Me.pageWASmap = New System.Windows.Forms.TabPage()
        Me.picMap = New System.Windows.Forms.PictureBox()
        Me.pageWASlist = New System.Windows.Forms.TabPage()
        Me.lblConfirmed = New System.Windows.Forms.Label()
        Me.lblWorked = New System.Windows.Forms.Label()
        Me.lblTic0 = New System.Windows.Forms.Label()
        Me.lblTic10 = New System.Windows.Forms.Label()
        Me.lblTic20 = New System.Windows.Forms.Label()
        Me.lblTic30 = New System.Windows.Forms.Label()
        Me.lblTic40 = New System.Windows.Forms.Label()
        Me.lblTic50 = New System.Windows.Forms.Label()
        Me.pnlProgress = New System.Windows.Forms.Panel()
        Me.pnlConfirmedWAS = New System.Windows.Forms.Panel()
        Me.pnlWorkedWAS = New System.Windows.Forms.Panel()
        Me.lblNH = New System.Windows.Forms.Label()
        Me.lblNC = New System.Windows.Forms.Label()
        Me.lblSC = New System.Windows.Forms.Label()
        Me.lblWI = New System.Windows.Forms.Label()
        Me.lblVA = New System.Windows.Forms.Label()
        Me.lblVT = New System.Windows.Forms.Label()
        Me.lblUT = New System.Windows.Forms.Label()
        Me.lblTX = New System.Windows.Forms.Label()
        Me.lblTN = New System.Windows.Forms.Label()
        Me.lblSD = New System.Windows.Forms.Label()
        Me.lblWA = New System.Windows.Forms.Label()
        Me.lblRI = New System.Windows.Forms.Label()
        Me.lblPA = New System.Windows.Forms.Label()
        Me.lblOK = New System.Windows.Forms.Label()
        Me.lblOR = New System.Windows.Forms.Label()
        Me.lblOH = New System.Windows.Forms.Label()
        Me.lblND = New System.Windows.Forms.Label()
        Me.lblWV = New System.Windows.Forms.Label()
        Me.lblNY = New System.Windows.Forms.Label()
        Me.lblNM = New System.Windows.Forms.Label()
        Me.lblNJ = New System.Windows.Forms.Label()
        Me.lblWY = New System.Windows.Forms.Label()
        Me.lblNV = New System.Windows.Forms.Label()
        Me.lblNE = New System.Windows.Forms.Label()
        Me.lblMT = New System.Windows.Forms.Label()
        Me.lblMO = New System.Windows.Forms.Label()
        Me.lblMS = New System.Windows.Forms.Label()
        Me.lblMN = New System.Windows.Forms.Label()
        Me.lblMI = New System.Windows.Forms.Label()
        Me.lblMA = New System.Windows.Forms.Label()
        Me.lblMD = New System.Windows.Forms.Label()
        Me.lblME = New System.Windows.Forms.Label()
        Me.lblLA = New System.Windows.Forms.Label()
        Me.lblKY = New System.Windows.Forms.Label()
        Me.lblKS = New System.Windows.Forms.Label()
        Me.lblIA = New System.Windows.Forms.Label()
        Me.lblIN = New System.Windows.Forms.Label()
        Me.lblIL = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.lblHI = New System.Windows.Forms.Label()
        Me.lblGA = New System.Windows.Forms.Label()
        Me.lblFL = New System.Windows.Forms.Label()
        Me.lblDE = New System.Windows.Forms.Label()
        Me.lblCT = New System.Windows.Forms.Label()
        Me.lblCO = New System.Windows.Forms.Label()
        Me.lblCA = New System.Windows.Forms.Label()
        Me.lblAR = New System.Windows.Forms.Label()
        Me.lblAZ = New System.Windows.Forms.Label()
        Me.lblAK = New System.Windows.Forms.Label()
        Me.lblAL = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.lineTic05 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.lineTic15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.lineTic45 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.lineTic35 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.lineTic10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.lineTic20 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.lineTic30 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.lineTic40 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.lineTic25 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.lineTic50 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.lineTic00 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.pageDXCCchart = New System.Windows.Forms.TabPage()
        Me.chkDeletedEntities = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblLegendNeededText = New System.Windows.Forms.Label()
        Me.pnlLegendNeeded = New System.Windows.Forms.Panel()
        Me.lblLegendConfirmedText = New System.Windows.Forms.Label()
        Me.pnlLegendConfirmed = New System.Windows.Forms.Panel()
        Me.lblLegendWorkedText = New System.Windows.Forms.Label()
        Me.pnlLegendWorked = New System.Windows.Forms.Panel()
        Me.pnlDXCCchart = New System.Windows.Forms.Panel()
        Me.lblHeaderChallenge = New System.Windows.Forms.Label()
        Me.pnlDXCCchartData = New System.Windows.Forms.Panel()
        Me.pnlChallenge = New System.Windows.Forms.Panel()
        Me.lblChallenge = New System.Windows.Forms.Label()
        Me.pnlRTTY30m = New System.Windows.Forms.Panel()
        Me.lblRTTY30mWorked = New System.Windows.Forms.Label()
        Me.lblRTTY30mConfirmed = New System.Windows.Forms.Label()
        Me.pnlRTTY17m = New System.Windows.Forms.Panel()
        Me.lblRTTY17mWorked = New System.Windows.Forms.Label()
        Me.lblRTTY17mConfirmed = New System.Windows.Forms.Label()
        Me.pnlRTTY20m = New System.Windows.Forms.Panel()
        Me.lblRTTY20mWorked = New System.Windows.Forms.Label()
        Me.lblRTTY20mConfirmed = New System.Windows.Forms.Label()
        Me.pnlRTTY15m = New System.Windows.Forms.Panel()
        Me.lblRTTY15mWorked = New System.Windows.Forms.Label()
        Me.lblRTTY15mConfirmed = New System.Windows.Forms.Label()
        Me.pnlRTTY40m = New System.Windows.Forms.Panel()
        Me.lblRTTY40mWorked = New System.Windows.Forms.Label()
        Me.lblRTTY40mConfirmed = New System.Windows.Forms.Label()
        Me.pnlRTTY2m = New System.Windows.Forms.Panel()
        Me.lblRTTY2mWorked = New System.Windows.Forms.Label()
        Me.lblRTTY2mConfirmed = New System.Windows.Forms.Label()
        Me.pnlRTTY6m = New System.Windows.Forms.Panel()
        Me.lblRTTY6mWorked = New System.Windows.Forms.Label()
        Me.lblRTTY6mConfirmed = New System.Windows.Forms.Label()
        Me.pnlRTTY12m = New System.Windows.Forms.Panel()
        Me.lblRTTY12mWorked = New System.Windows.Forms.Label()
        Me.lblRTTY12mConfirmed = New System.Windows.Forms.Label()
        Me.pnlRTTY10m = New System.Windows.Forms.Panel()
        Me.lblRTTY10mWorked = New System.Windows.Forms.Label()
        Me.lblRTTY10mConfirmed = New System.Windows.Forms.Label()
        Me.pnlRTTY80m = New System.Windows.Forms.Panel()
        Me.lblRTTY80mWorked = New System.Windows.Forms.Label()
        Me.lblRTTY80mConfirmed = New System.Windows.Forms.Label()
        Me.pnlRTTY160m = New System.Windows.Forms.Panel()
        Me.lblRTTY160mWorked = New System.Windows.Forms.Label()
        Me.lblRTTY160mConfirmed = New System.Windows.Forms.Label()
        Me.pnlRTTYAnyBand = New System.Windows.Forms.Panel()
        Me.lblRTTYAnyBandWorked = New System.Windows.Forms.Label()
        Me.lblRTTYAnyBandConfirmed = New System.Windows.Forms.Label()
        Me.pnlPhone30m = New System.Windows.Forms.Panel()
        Me.lblPhone30mWorked = New System.Windows.Forms.Label()
        Me.lblPhone30mConfirmed = New System.Windows.Forms.Label()
        Me.pnlPhone17m = New System.Windows.Forms.Panel()
        Me.lblPhone17mWorked = New System.Windows.Forms.Label()
        Me.lblPhone17mConfirmed = New System.Windows.Forms.Label()
        Me.pnlPhone20m = New System.Windows.Forms.Panel()
        Me.lblPhone20mWorked = New System.Windows.Forms.Label()
        Me.lblPhone20mConfirmed = New System.Windows.Forms.Label()
        Me.pnlPhone15m = New System.Windows.Forms.Panel()
        Me.lblPhone15mWorked = New System.Windows.Forms.Label()
        Me.lblPhone15mConfirmed = New System.Windows.Forms.Label()
        Me.pnlPhone40m = New System.Windows.Forms.Panel()
        Me.lblPhone40mWorked = New System.Windows.Forms.Label()
        Me.lblPhone40mConfirmed = New System.Windows.Forms.Label()
        Me.pnlPhone2m = New System.Windows.Forms.Panel()
        Me.lblPhone2mWorked = New System.Windows.Forms.Label()
        Me.lblPhone2mConfirmed = New System.Windows.Forms.Label()
        Me.pnlPhone6m = New System.Windows.Forms.Panel()
        Me.lblPhone6mWorked = New System.Windows.Forms.Label()
        Me.lblPhone6mConfirmed = New System.Windows.Forms.Label()
        Me.pnlPhone12m = New System.Windows.Forms.Panel()
        Me.lblPhone12mWorked = New System.Windows.Forms.Label()
        Me.lblPhone12mConfirmed = New System.Windows.Forms.Label()
        Me.pnlPhone10m = New System.Windows.Forms.Panel()
        Me.lblPhone10mWorked = New System.Windows.Forms.Label()
        Me.lblPhone10mConfirmed = New System.Windows.Forms.Label()
        Me.pnlPhone80m = New System.Windows.Forms.Panel()
        Me.lblPhone80mWorked = New System.Windows.Forms.Label()
        Me.lblPhone80mConfirmed = New System.Windows.Forms.Label()
        Me.pnlPhone160m = New System.Windows.Forms.Panel()
        Me.lblPhone160mWorked = New System.Windows.Forms.Label()
        Me.lblPhone160mConfirmed = New System.Windows.Forms.Label()
        Me.pnlPhoneAnyBand = New System.Windows.Forms.Panel()
        Me.lblPhoneAnyBandWorked = New System.Windows.Forms.Label()
        Me.lblPhoneAnyBandConfirmed = New System.Windows.Forms.Label()
        Me.pnlCW30m = New System.Windows.Forms.Panel()
        Me.lblCW30mWorked = New System.Windows.Forms.Label()
        Me.lblCW30mConfirmed = New System.Windows.Forms.Label()
        Me.pnlMixed17m = New System.Windows.Forms.Panel()
        Me.lblMixed17mWorked = New System.Windows.Forms.Label()
        Me.lblMixed17mConfirmed = New System.Windows.Forms.Label()
        Me.pnlMixed12m = New System.Windows.Forms.Panel()
        Me.lblMixed12mWorked = New System.Windows.Forms.Label()
        Me.lblMixed12mConfirmed = New System.Windows.Forms.Label()
        Me.pnlCW17m = New System.Windows.Forms.Panel()
        Me.lblCW17mWorked = New System.Windows.Forms.Label()
        Me.lblCW17mConfirmed = New System.Windows.Forms.Label()
        Me.pnlCW20m = New System.Windows.Forms.Panel()
        Me.lblCW20mWorked = New System.Windows.Forms.Label()
        Me.lblCW20mConfirmed = New System.Windows.Forms.Label()
        Me.pnlMixed15m = New System.Windows.Forms.Panel()
        Me.lblMixed15mWorked = New System.Windows.Forms.Label()
        Me.lblMixed15mConfirmed = New System.Windows.Forms.Label()
        Me.pnlMixed6m = New System.Windows.Forms.Panel()
        Me.lblMixed6mWorked = New System.Windows.Forms.Label()
        Me.lblMixed6mConfirmed = New System.Windows.Forms.Label()
        Me.pnlMixed2m = New System.Windows.Forms.Panel()
        Me.lblMixed2mWorked = New System.Windows.Forms.Label()
        Me.lblMixed2mConfirmed = New System.Windows.Forms.Label()
        Me.pnlCW15m = New System.Windows.Forms.Panel()
        Me.lblCW15mWorked = New System.Windows.Forms.Label()
        Me.lblCW15mConfirmed = New System.Windows.Forms.Label()
        Me.pnlMixed10m = New System.Windows.Forms.Panel()
        Me.lblMixed10mWorked = New System.Windows.Forms.Label()
        Me.lblMixed10mConfirmed = New System.Windows.Forms.Label()
        Me.pnlMixed20m = New System.Windows.Forms.Panel()
        Me.lblMixed20mWorked = New System.Windows.Forms.Label()
        Me.lblMixed20mConfirmed = New System.Windows.Forms.Label()
        Me.pnlCW40m = New System.Windows.Forms.Panel()
        Me.lblCW40mWorked = New System.Windows.Forms.Label()
        Me.lblCW40mConfirmed = New System.Windows.Forms.Label()
        Me.pnlCW2m = New System.Windows.Forms.Panel()
        Me.lblCW2mWorked = New System.Windows.Forms.Label()
        Me.lblCW2mConfirmed = New System.Windows.Forms.Label()
        Me.pnlCW6m = New System.Windows.Forms.Panel()
        Me.lblCW6mWorked = New System.Windows.Forms.Label()
        Me.lblCW6mConfirmed = New System.Windows.Forms.Label()
        Me.pnlCW12m = New System.Windows.Forms.Panel()
        Me.lblCW12mWorked = New System.Windows.Forms.Label()
        Me.lblCW12mConfirmed = New System.Windows.Forms.Label()
        Me.pnlCW10m = New System.Windows.Forms.Panel()
        Me.lblCW10mWorked = New System.Windows.Forms.Label()
        Me.lblCW10mConfirmed = New System.Windows.Forms.Label()
        Me.pnlCW80m = New System.Windows.Forms.Panel()
        Me.lblCW80mWorked = New System.Windows.Forms.Label()
        Me.lblCW80mConfirmed = New System.Windows.Forms.Label()
        Me.pnlCW160m = New System.Windows.Forms.Panel()
        Me.lblCW160mWorked = New System.Windows.Forms.Label()
        Me.lblCW160mConfirmed = New System.Windows.Forms.Label()
        Me.pnlCWAnyBand = New System.Windows.Forms.Panel()
        Me.lblCWAnyBandWorked = New System.Windows.Forms.Label()
        Me.lblCWAnyBandConfirmed = New System.Windows.Forms.Label()
        Me.pnlMixed30m = New System.Windows.Forms.Panel()
        Me.lblMixed30mWorked = New System.Windows.Forms.Label()
        Me.lblMixed30mConfirmed = New System.Windows.Forms.Label()
        Me.pnlMixed40m = New System.Windows.Forms.Panel()
        Me.lblMixed40mWorked = New System.Windows.Forms.Label()
        Me.lblMixed40mConfirmed = New System.Windows.Forms.Label()
        Me.pnlMixed160m = New System.Windows.Forms.Panel()
        Me.lblMixed160mWorked = New System.Windows.Forms.Label()
        Me.lblMixed160mConfirmed = New System.Windows.Forms.Label()
        Me.pnlMixed80m = New System.Windows.Forms.Panel()
        Me.lblMixed80mWorked = New System.Windows.Forms.Label()
        Me.lblMixed80mConfirmed = New System.Windows.Forms.Label()
        Me.pnlMixedAnyBand = New System.Windows.Forms.Panel()
        Me.lblMixedAnyBandWorked = New System.Windows.Forms.Label()
        Me.lblMixedAnyBandConfirmed = New System.Windows.Forms.Label()
        Me.lblHeader10m = New System.Windows.Forms.Label()
        Me.lblHeaderCW = New System.Windows.Forms.Label()
        Me.lblHeaderPhone = New System.Windows.Forms.Label()
        Me.lblHeaderRTTY = New System.Windows.Forms.Label()
        Me.lblHeaderMixed = New System.Windows.Forms.Label()
        Me.lblHeaderAnyBand = New System.Windows.Forms.Label()
        Me.lblHeader160m = New System.Windows.Forms.Label()
        Me.lblHeader6m = New System.Windows.Forms.Label()
        Me.lblHeader80m = New System.Windows.Forms.Label()
        Me.lblHeader40m = New System.Windows.Forms.Label()
        Me.lblHeader30m = New System.Windows.Forms.Label()
        Me.lblHeader20m = New System.Windows.Forms.Label()
        Me.lblHeader17m = New System.Windows.Forms.Label()
        Me.lblHeader15m = New System.Windows.Forms.Label()
        Me.lblHeader12m = New System.Windows.Forms.Label()
        Me.lblHeader2m = New System.Windows.Forms.Label()
        Me.pageDXCClist = New System.Windows.Forms.TabPage()
        Me.dataChartConfirmed = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colBlank2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dataChartWorked = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colBlank1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlHeaderRTTY = New System.Windows.Forms.Panel()
        Me.lblRTTY_Y = New System.Windows.Forms.Label()
        Me.lblRTTY_T2 = New System.Windows.Forms.Label()
        Me.lblRTTY_T1 = New System.Windows.Forms.Label()
        Me.lblRTTY_R = New System.Windows.Forms.Label()
        Me.pnlHeaderPhone = New System.Windows.Forms.Panel()
        Me.lblPhone_E = New System.Windows.Forms.Label()
        Me.lblPhone_N = New System.Windows.Forms.Label()
        Me.lblPhone_O = New System.Windows.Forms.Label()
        Me.lblPhone_H = New System.Windows.Forms.Label()
        Me.lblPhone_P = New System.Windows.Forms.Label()
        Me.pnlHeaderCW = New System.Windows.Forms.Panel()
        Me.lblCW_W = New System.Windows.Forms.Label()
        Me.lblCW_C = New System.Windows.Forms.Label()
        Me.pnlHeaderMixed = New System.Windows.Forms.Panel()
        Me.lblMixedD = New System.Windows.Forms.Label()
        Me.lblMixedE = New System.Windows.Forms.Label()
        Me.lblMixed_X = New System.Windows.Forms.Label()
        Me.lblMixed_I = New System.Windows.Forms.Label()
        Me.lblMixed_M = New System.Windows.Forms.Label()
        Me.pnlRTTY = New System.Windows.Forms.Panel()
        Me.pnl100RTTY = New System.Windows.Forms.Panel()
        Me.pnlConfirmedRTTY = New System.Windows.Forms.Panel()
        Me.pnlWorkedRTTY = New System.Windows.Forms.Panel()
        Me.pnlPhone = New System.Windows.Forms.Panel()
        Me.pnl100Phone = New System.Windows.Forms.Panel()
        Me.pnlConfirmedPhone = New System.Windows.Forms.Panel()
        Me.pnlWorkedPhone = New System.Windows.Forms.Panel()
        Me.pnlCW = New System.Windows.Forms.Panel()
        Me.pnl100CW = New System.Windows.Forms.Panel()
        Me.pnlConfirmedCW = New System.Windows.Forms.Panel()
        Me.pnlWorkedCW = New System.Windows.Forms.Panel()
        Me.pnlMixed = New System.Windows.Forms.Panel()
        Me.pnl100Mixed = New System.Windows.Forms.Panel()
        Me.pnlConfirmedMixed = New System.Windows.Forms.Panel()
        Me.pnlWorkedMixed = New System.Windows.Forms.Panel()
        Me.dataDXCClist = New System.Windows.Forms.DataGridView()
        Me.col_Entity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Mixed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_CW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Phone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_RTTY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpMode = New System.Windows.Forms.GroupBox()
        Me.btnDigital = New System.Windows.Forms.Button()
        Me.btnRTTY = New System.Windows.Forms.Button()
        Me.btnPhone = New System.Windows.Forms.Button()
        Me.btnCW = New System.Windows.Forms.Button()
        Me.btnMixed = New System.Windows.Forms.Button()
        Me.grpBand = New System.Windows.Forms.GroupBox()
        Me.btn2m = New System.Windows.Forms.Button()
        Me.btn6m = New System.Windows.Forms.Button()
        Me.btn15m = New System.Windows.Forms.Button()
        Me.btn17m = New System.Windows.Forms.Button()
        Me.btn40m = New System.Windows.Forms.Button()
        Me.btn80m = New System.Windows.Forms.Button()
        Me.btn10m = New System.Windows.Forms.Button()
        Me.btn20m = New System.Windows.Forms.Button()
        Me.btn160m = New System.Windows.Forms.Button()
        Me.btn12m = New System.Windows.Forms.Button()
        Me.btn30m = New System.Windows.Forms.Button()
        Me.btnAnyBand = New System.Windows.Forms.Button()
        Me.dlgSaveMap = New System.Windows.Forms.SaveFileDialog()
        Me.grpMethod = New System.Windows.Forms.GroupBox()
        Me.btnBureau = New System.Windows.Forms.Button()
        Me.btnDirect = New System.Windows.Forms.Button()
        Me.btnElectronic = New System.Windows.Forms.Button()
        Me.btneQSL = New System.Windows.Forms.Button()
        Me.btnLOTW = New System.Windows.Forms.Button()
        Me.btnCard = New System.Windows.Forms.Button()
        Me.pnlLoadProgress = New System.Windows.Forms.Panel()
        Me.lblLoadProgressCaption = New System.Windows.Forms.Label()
        Me.barLogProgress = New System.Windows.Forms.ProgressBar()
        Me.mnuMain.SuspendLayout()
        Me.tabAwards.SuspendLayout()
        Me.pageWASmap.SuspendLayout()
        CType(Me.picMap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageWASlist.SuspendLayout()
        Me.pnlProgress.SuspendLayout()
        Me.pageDXCCchart.SuspendLayout()
        Me.pnlDXCCchart.SuspendLayout()
        Me.pnlDXCCchartData.SuspendLayout()
        Me.pnlChallenge.SuspendLayout()
        Me.pnlRTTY30m.SuspendLayout()
        Me.pnlRTTY17m.SuspendLayout()
        Me.pnlRTTY20m.SuspendLayout()
        Me.pnlRTTY15m.SuspendLayout()
        Me.pnlRTTY40m.SuspendLayout()
        Me.pnlRTTY2m.SuspendLayout()
        Me.pnlRTTY6m.SuspendLayout()
        Me.pnlRTTY12m.SuspendLayout()
        Me.pnlRTTY10m.SuspendLayout()
        Me.pnlRTTY80m.SuspendLayout()
        Me.pnlRTTY160m.SuspendLayout()
        Me.pnlRTTYAnyBand.SuspendLayout()
        Me.pnlPhone30m.SuspendLayout()
        Me.pnlPhone17m.SuspendLayout()
        Me.pnlPhone20m.SuspendLayout()
        Me.pnlPhone15m.SuspendLayout()
        Me.pnlPhone40m.SuspendLayout()
        Me.pnlPhone2m.SuspendLayout()
        Me.pnlPhone6m.SuspendLayout()
        Me.pnlPhone12m.SuspendLayout()
        Me.pnlPhone10m.SuspendLayout()
        Me.pnlPhone80m.SuspendLayout()
        Me.pnlPhone160m.SuspendLayout()
        Me.pnlPhoneAnyBand.SuspendLayout()
        Me.pnlCW30m.SuspendLayout()
        Me.pnlMixed17m.SuspendLayout()
        Me.pnlMixed12m.SuspendLayout()
        Me.pnlCW17m.SuspendLayout()
        Me.pnlCW20m.SuspendLayout()
        Me.pnlMixed15m.SuspendLayout()
        Me.pnlMixed6m.SuspendLayout()
        Me.pnlMixed2m.SuspendLayout()
        Me.pnlCW15m.SuspendLayout()
        Me.pnlMixed10m.SuspendLayout()
        Me.pnlMixed20m.SuspendLayout()
        Me.pnlCW40m.SuspendLayout()
        Me.pnlCW2m.SuspendLayout()
        Me.pnlCW6m.SuspendLayout()
        Me.pnlCW12m.SuspendLayout()
        Me.pnlCW10m.SuspendLayout()
        Me.pnlCW80m.SuspendLayout()
        Me.pnlCW160m.SuspendLayout()
        Me.pnlCWAnyBand.SuspendLayout()
        Me.pnlMixed30m.SuspendLayout()
        Me.pnlMixed40m.SuspendLayout()
        Me.pnlMixed160m.SuspendLayout()
        Me.pnlMixed80m.SuspendLayout()
        Me.pnlMixedAnyBand.SuspendLayout()
        Me.pageDXCClist.SuspendLayout()
        CType(Me.dataChartConfirmed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dataChartWorked, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeaderRTTY.SuspendLayout()
        Me.pnlHeaderPhone.SuspendLayout()
        Me.pnlHeaderCW.SuspendLayout()
        Me.pnlHeaderMixed.SuspendLayout()
        Me.pnlRTTY.SuspendLayout()
        Me.pnlPhone.SuspendLayout()
        Me.pnlCW.SuspendLayout()
        Me.pnlMixed.SuspendLayout()
        CType(Me.dataDXCClist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMode.SuspendLayout()
        Me.grpBand.SuspendLayout()
        Me.grpMethod.SuspendLayout()
        Me.pnlLoadProgress.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileMenu, Me.mnuHelpMenu})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(963, 24)
        Me.mnuMain.TabIndex = 3
        Me.mnuMain.Text = "MainMenu"
        '
        'mnuFileMenu
        '
        Me.mnuFileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSetup, Me.ToolStripMenuItem2, Me.mnuExit})
        Me.mnuFileMenu.Name = "mnuFileMenu"
        Me.mnuFileMenu.Size = New System.Drawing.Size(37, 20)
        Me.mnuFileMenu.Text = "File"
        '
        'mnuSetup
        '
        Me.mnuSetup.Name = "mnuSetup"
        Me.mnuSetup.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSetup.Size = New System.Drawing.Size(144, 22)
        Me.mnuSetup.Text = "Setup"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(141, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuExit.Size = New System.Drawing.Size(144, 22)
        Me.mnuExit.Text = "Exit"
        '
        'mnuHelpMenu
        '
        Me.mnuHelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelp, Me.ToolStripSeparator2, Me.mnuDonate, Me.ToolStripSeparator1, Me.mnuAbout})
        Me.mnuHelpMenu.Name = "mnuHelpMenu"
        Me.mnuHelpMenu.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelpMenu.Text = "Help"
        '
        'mnuHelp
        '
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.mnuHelp.Size = New System.Drawing.Size(154, 22)
        Me.mnuHelp.Text = "Help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(151, 6)
        '
        'mnuDonate
        '
        Me.mnuDonate.Name = "mnuDonate"
        Me.mnuDonate.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.mnuDonate.Size = New System.Drawing.Size(154, 22)
        Me.mnuDonate.Text = "Donate"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(151, 6)
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuAbout.Size = New System.Drawing.Size(154, 22)
        Me.mnuAbout.Text = "About"
        '
        'tabAwards
        '
        Me.tabAwards.Controls.Add(Me.pageWASmap)
        Me.tabAwards.Controls.Add(Me.pageWASlist)
        Me.tabAwards.Controls.Add(Me.pageDXCCchart)
        Me.tabAwards.Controls.Add(Me.pageDXCClist)
        Me.tabAwards.Location = New System.Drawing.Point(12, 40)
        Me.tabAwards.Name = "tabAwards"
        Me.tabAwards.SelectedIndex = 0
        Me.tabAwards.Size = New System.Drawing.Size(725, 436)
        Me.tabAwards.TabIndex = 18
        '
        'pageWASmap
        '
        Me.pageWASmap.BackColor = System.Drawing.Color.Moccasin
        Me.pageWASmap.Controls.Add(Me.picMap)
        Me.pageWASmap.Location = New System.Drawing.Point(4, 22)
        Me.pageWASmap.Name = "pageWASmap"
        Me.pageWASmap.Padding = New System.Windows.Forms.Padding(3)
        Me.pageWASmap.Size = New System.Drawing.Size(717, 410)
        Me.pageWASmap.TabIndex = 0
        Me.pageWASmap.Text = "WAS Map"
        '
        'picMap
        '
        Me.picMap.Location = New System.Drawing.Point(8, 9)
        Me.picMap.Name = "picMap"
        Me.picMap.Size = New System.Drawing.Size(700, 392)
        Me.picMap.TabIndex = 10
        Me.picMap.TabStop = False
        '
        'pageWASlist
        '
        Me.pageWASlist.Controls.Add(Me.lblConfirmed)
        Me.pageWASlist.Controls.Add(Me.lblWorked)
        Me.pageWASlist.Controls.Add(Me.lblTic0)
        Me.pageWASlist.Controls.Add(Me.lblTic10)
        Me.pageWASlist.Controls.Add(Me.lblTic20)
        Me.pageWASlist.Controls.Add(Me.lblTic30)
        Me.pageWASlist.Controls.Add(Me.lblTic40)
        Me.pageWASlist.Controls.Add(Me.lblTic50)
        Me.pageWASlist.Controls.Add(Me.pnlProgress)
        Me.pageWASlist.Controls.Add(Me.lblNH)
        Me.pageWASlist.Controls.Add(Me.lblNC)
        Me.pageWASlist.Controls.Add(Me.lblSC)
        Me.pageWASlist.Controls.Add(Me.lblWI)
        Me.pageWASlist.Controls.Add(Me.lblVA)
        Me.pageWASlist.Controls.Add(Me.lblVT)
        Me.pageWASlist.Controls.Add(Me.lblUT)
        Me.pageWASlist.Controls.Add(Me.lblTX)
        Me.pageWASlist.Controls.Add(Me.lblTN)
        Me.pageWASlist.Controls.Add(Me.lblSD)
        Me.pageWASlist.Controls.Add(Me.lblWA)
        Me.pageWASlist.Controls.Add(Me.lblRI)
        Me.pageWASlist.Controls.Add(Me.lblPA)
        Me.pageWASlist.Controls.Add(Me.lblOK)
        Me.pageWASlist.Controls.Add(Me.lblOR)
        Me.pageWASlist.Controls.Add(Me.lblOH)
        Me.pageWASlist.Controls.Add(Me.lblND)
        Me.pageWASlist.Controls.Add(Me.lblWV)
        Me.pageWASlist.Controls.Add(Me.lblNY)
        Me.pageWASlist.Controls.Add(Me.lblNM)
        Me.pageWASlist.Controls.Add(Me.lblNJ)
        Me.pageWASlist.Controls.Add(Me.lblWY)
        Me.pageWASlist.Controls.Add(Me.lblNV)
        Me.pageWASlist.Controls.Add(Me.lblNE)
        Me.pageWASlist.Controls.Add(Me.lblMT)
        Me.pageWASlist.Controls.Add(Me.lblMO)
        Me.pageWASlist.Controls.Add(Me.lblMS)
        Me.pageWASlist.Controls.Add(Me.lblMN)
        Me.pageWASlist.Controls.Add(Me.lblMI)
        Me.pageWASlist.Controls.Add(Me.lblMA)
        Me.pageWASlist.Controls.Add(Me.lblMD)
        Me.pageWASlist.Controls.Add(Me.lblME)
        Me.pageWASlist.Controls.Add(Me.lblLA)
        Me.pageWASlist.Controls.Add(Me.lblKY)
        Me.pageWASlist.Controls.Add(Me.lblKS)
        Me.pageWASlist.Controls.Add(Me.lblIA)
        Me.pageWASlist.Controls.Add(Me.lblIN)
        Me.pageWASlist.Controls.Add(Me.lblIL)
        Me.pageWASlist.Controls.Add(Me.lblID)
        Me.pageWASlist.Controls.Add(Me.lblHI)
        Me.pageWASlist.Controls.Add(Me.lblGA)
        Me.pageWASlist.Controls.Add(Me.lblFL)
        Me.pageWASlist.Controls.Add(Me.lblDE)
        Me.pageWASlist.Controls.Add(Me.lblCT)
        Me.pageWASlist.Controls.Add(Me.lblCO)
        Me.pageWASlist.Controls.Add(Me.lblCA)
        Me.pageWASlist.Controls.Add(Me.lblAR)
        Me.pageWASlist.Controls.Add(Me.lblAZ)
        Me.pageWASlist.Controls.Add(Me.lblAK)
        Me.pageWASlist.Controls.Add(Me.lblAL)
        Me.pageWASlist.Controls.Add(Me.ShapeContainer1)
        Me.pageWASlist.Location = New System.Drawing.Point(4, 22)
        Me.pageWASlist.Name = "pageWASlist"
        Me.pageWASlist.Padding = New System.Windows.Forms.Padding(3)
        Me.pageWASlist.Size = New System.Drawing.Size(717, 410)
        Me.pageWASlist.TabIndex = 1
        Me.pageWASlist.Text = "WAS List"
        Me.pageWASlist.UseVisualStyleBackColor = True
        '
        'lblConfirmed
        '
        Me.lblConfirmed.BackColor = System.Drawing.Color.PowderBlue
        Me.lblConfirmed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfirmed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfirmed.Location = New System.Drawing.Point(554, 351)
        Me.lblConfirmed.Name = "lblConfirmed"
        Me.lblConfirmed.Size = New System.Drawing.Size(144, 24)
        Me.lblConfirmed.TabIndex = 60
        Me.lblConfirmed.Text = "Confirmed = 50"
        Me.lblConfirmed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWorked
        '
        Me.lblWorked.BackColor = System.Drawing.Color.PowderBlue
        Me.lblWorked.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWorked.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWorked.Location = New System.Drawing.Point(554, 322)
        Me.lblWorked.Name = "lblWorked"
        Me.lblWorked.Size = New System.Drawing.Size(144, 24)
        Me.lblWorked.TabIndex = 59
        Me.lblWorked.Text = "Worked = 50"
        Me.lblWorked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTic0
        '
        Me.lblTic0.Location = New System.Drawing.Point(7, 367)
        Me.lblTic0.Name = "lblTic0"
        Me.lblTic0.Size = New System.Drawing.Size(26, 13)
        Me.lblTic0.TabIndex = 57
        Me.lblTic0.Text = "0"
        Me.lblTic0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTic10
        '
        Me.lblTic10.Location = New System.Drawing.Point(7, 297)
        Me.lblTic10.Name = "lblTic10"
        Me.lblTic10.Size = New System.Drawing.Size(26, 13)
        Me.lblTic10.TabIndex = 56
        Me.lblTic10.Text = "10"
        Me.lblTic10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTic20
        '
        Me.lblTic20.Location = New System.Drawing.Point(7, 227)
        Me.lblTic20.Name = "lblTic20"
        Me.lblTic20.Size = New System.Drawing.Size(26, 13)
        Me.lblTic20.TabIndex = 55
        Me.lblTic20.Text = "20"
        Me.lblTic20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTic30
        '
        Me.lblTic30.Location = New System.Drawing.Point(7, 157)
        Me.lblTic30.Name = "lblTic30"
        Me.lblTic30.Size = New System.Drawing.Size(26, 13)
        Me.lblTic30.TabIndex = 54
        Me.lblTic30.Text = "30"
        Me.lblTic30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTic40
        '
        Me.lblTic40.Location = New System.Drawing.Point(7, 87)
        Me.lblTic40.Name = "lblTic40"
        Me.lblTic40.Size = New System.Drawing.Size(26, 13)
        Me.lblTic40.TabIndex = 53
        Me.lblTic40.Text = "40"
        Me.lblTic40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTic50
        '
        Me.lblTic50.Location = New System.Drawing.Point(7, 17)
        Me.lblTic50.Name = "lblTic50"
        Me.lblTic50.Size = New System.Drawing.Size(26, 13)
        Me.lblTic50.TabIndex = 52
        Me.lblTic50.Text = "50"
        Me.lblTic50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlProgress
        '
        Me.pnlProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlProgress.Controls.Add(Me.pnlConfirmedWAS)
        Me.pnlProgress.Controls.Add(Me.pnlWorkedWAS)
        Me.pnlProgress.Location = New System.Drawing.Point(50, 23)
        Me.pnlProgress.Name = "pnlProgress"
        Me.pnlProgress.Size = New System.Drawing.Size(32, 350)
        Me.pnlProgress.TabIndex = 50
        '
        'pnlConfirmedWAS
        '
        Me.pnlConfirmedWAS.BackColor = System.Drawing.Color.Lime
        Me.pnlConfirmedWAS.Location = New System.Drawing.Point(2, 340)
        Me.pnlConfirmedWAS.Name = "pnlConfirmedWAS"
        Me.pnlConfirmedWAS.Size = New System.Drawing.Size(26, 5)
        Me.pnlConfirmedWAS.TabIndex = 1
        '
        'pnlWorkedWAS
        '
        Me.pnlWorkedWAS.BackColor = System.Drawing.Color.Yellow
        Me.pnlWorkedWAS.Location = New System.Drawing.Point(2, 330)
        Me.pnlWorkedWAS.Name = "pnlWorkedWAS"
        Me.pnlWorkedWAS.Size = New System.Drawing.Size(26, 5)
        Me.pnlWorkedWAS.TabIndex = 0
        '
        'lblNH
        '
        Me.lblNH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNH.Location = New System.Drawing.Point(404, 70)
        Me.lblNH.Name = "lblNH"
        Me.lblNH.Size = New System.Drawing.Size(144, 24)
        Me.lblNH.TabIndex = 28
        Me.lblNH.Text = "New Hampshire"
        Me.lblNH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNC
        '
        Me.lblNC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNC.Location = New System.Drawing.Point(404, 182)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Size = New System.Drawing.Size(144, 24)
        Me.lblNC.TabIndex = 32
        Me.lblNC.Text = "North Carolina"
        Me.lblNC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSC
        '
        Me.lblSC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSC.Location = New System.Drawing.Point(554, 13)
        Me.lblSC.Name = "lblSC"
        Me.lblSC.Size = New System.Drawing.Size(144, 24)
        Me.lblSC.TabIndex = 39
        Me.lblSC.Text = "South Carolina"
        Me.lblSC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWI
        '
        Me.lblWI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWI.Location = New System.Drawing.Point(554, 265)
        Me.lblWI.Name = "lblWI"
        Me.lblWI.Size = New System.Drawing.Size(144, 24)
        Me.lblWI.TabIndex = 48
        Me.lblWI.Text = "Wisconsin"
        Me.lblWI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVA
        '
        Me.lblVA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVA.Location = New System.Drawing.Point(554, 182)
        Me.lblVA.Name = "lblVA"
        Me.lblVA.Size = New System.Drawing.Size(144, 24)
        Me.lblVA.TabIndex = 45
        Me.lblVA.Text = "Virginia"
        Me.lblVA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVT
        '
        Me.lblVT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVT.Location = New System.Drawing.Point(554, 154)
        Me.lblVT.Name = "lblVT"
        Me.lblVT.Size = New System.Drawing.Size(144, 24)
        Me.lblVT.TabIndex = 44
        Me.lblVT.Text = "Vermont"
        Me.lblVT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUT
        '
        Me.lblUT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUT.Location = New System.Drawing.Point(554, 125)
        Me.lblUT.Name = "lblUT"
        Me.lblUT.Size = New System.Drawing.Size(144, 24)
        Me.lblUT.TabIndex = 43
        Me.lblUT.Text = "Utah"
        Me.lblUT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTX
        '
        Me.lblTX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTX.Location = New System.Drawing.Point(554, 98)
        Me.lblTX.Name = "lblTX"
        Me.lblTX.Size = New System.Drawing.Size(144, 24)
        Me.lblTX.TabIndex = 42
        Me.lblTX.Text = "Texas"
        Me.lblTX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTN
        '
        Me.lblTN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTN.Location = New System.Drawing.Point(554, 70)
        Me.lblTN.Name = "lblTN"
        Me.lblTN.Size = New System.Drawing.Size(144, 24)
        Me.lblTN.TabIndex = 41
        Me.lblTN.Text = "Tennessee"
        Me.lblTN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSD
        '
        Me.lblSD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSD.Location = New System.Drawing.Point(554, 42)
        Me.lblSD.Name = "lblSD"
        Me.lblSD.Size = New System.Drawing.Size(144, 24)
        Me.lblSD.TabIndex = 40
        Me.lblSD.Text = "South Dakota"
        Me.lblSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWA
        '
        Me.lblWA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWA.Location = New System.Drawing.Point(554, 208)
        Me.lblWA.Name = "lblWA"
        Me.lblWA.Size = New System.Drawing.Size(144, 24)
        Me.lblWA.TabIndex = 46
        Me.lblWA.Text = "Washington"
        Me.lblWA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRI
        '
        Me.lblRI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRI.Location = New System.Drawing.Point(404, 350)
        Me.lblRI.Name = "lblRI"
        Me.lblRI.Size = New System.Drawing.Size(144, 24)
        Me.lblRI.TabIndex = 38
        Me.lblRI.Text = "Rhode Island"
        Me.lblRI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPA
        '
        Me.lblPA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPA.Location = New System.Drawing.Point(404, 322)
        Me.lblPA.Name = "lblPA"
        Me.lblPA.Size = New System.Drawing.Size(144, 24)
        Me.lblPA.TabIndex = 37
        Me.lblPA.Text = "Pennsylvania"
        Me.lblPA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOK
        '
        Me.lblOK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOK.Location = New System.Drawing.Point(404, 265)
        Me.lblOK.Name = "lblOK"
        Me.lblOK.Size = New System.Drawing.Size(144, 24)
        Me.lblOK.TabIndex = 35
        Me.lblOK.Text = "Oklahoma"
        Me.lblOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOR
        '
        Me.lblOR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOR.Location = New System.Drawing.Point(404, 294)
        Me.lblOR.Name = "lblOR"
        Me.lblOR.Size = New System.Drawing.Size(144, 24)
        Me.lblOR.TabIndex = 36
        Me.lblOR.Text = "Oregon"
        Me.lblOR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOH
        '
        Me.lblOH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOH.Location = New System.Drawing.Point(404, 235)
        Me.lblOH.Name = "lblOH"
        Me.lblOH.Size = New System.Drawing.Size(144, 24)
        Me.lblOH.TabIndex = 34
        Me.lblOH.Text = "Ohio"
        Me.lblOH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblND
        '
        Me.lblND.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblND.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblND.Location = New System.Drawing.Point(404, 208)
        Me.lblND.Name = "lblND"
        Me.lblND.Size = New System.Drawing.Size(144, 24)
        Me.lblND.TabIndex = 33
        Me.lblND.Text = "North Dakota"
        Me.lblND.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWV
        '
        Me.lblWV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWV.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWV.Location = New System.Drawing.Point(554, 234)
        Me.lblWV.Name = "lblWV"
        Me.lblWV.Size = New System.Drawing.Size(144, 24)
        Me.lblWV.TabIndex = 47
        Me.lblWV.Text = "West Virginia"
        Me.lblWV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNY
        '
        Me.lblNY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNY.Location = New System.Drawing.Point(404, 154)
        Me.lblNY.Name = "lblNY"
        Me.lblNY.Size = New System.Drawing.Size(144, 24)
        Me.lblNY.TabIndex = 31
        Me.lblNY.Text = "New York"
        Me.lblNY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNM
        '
        Me.lblNM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNM.Location = New System.Drawing.Point(404, 125)
        Me.lblNM.Name = "lblNM"
        Me.lblNM.Size = New System.Drawing.Size(144, 24)
        Me.lblNM.TabIndex = 30
        Me.lblNM.Text = "New Mexico"
        Me.lblNM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNJ
        '
        Me.lblNJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNJ.Location = New System.Drawing.Point(404, 98)
        Me.lblNJ.Name = "lblNJ"
        Me.lblNJ.Size = New System.Drawing.Size(144, 24)
        Me.lblNJ.TabIndex = 29
        Me.lblNJ.Text = "New Jersey"
        Me.lblNJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWY
        '
        Me.lblWY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWY.Location = New System.Drawing.Point(554, 294)
        Me.lblWY.Name = "lblWY"
        Me.lblWY.Size = New System.Drawing.Size(144, 24)
        Me.lblWY.TabIndex = 49
        Me.lblWY.Text = "Wyoming"
        Me.lblWY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNV
        '
        Me.lblNV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNV.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNV.Location = New System.Drawing.Point(404, 42)
        Me.lblNV.Name = "lblNV"
        Me.lblNV.Size = New System.Drawing.Size(144, 24)
        Me.lblNV.TabIndex = 27
        Me.lblNV.Text = "Nevada"
        Me.lblNV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNE
        '
        Me.lblNE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNE.Location = New System.Drawing.Point(404, 13)
        Me.lblNE.Name = "lblNE"
        Me.lblNE.Size = New System.Drawing.Size(144, 24)
        Me.lblNE.TabIndex = 26
        Me.lblNE.Text = "Nebraska"
        Me.lblNE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMT
        '
        Me.lblMT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMT.Location = New System.Drawing.Point(254, 350)
        Me.lblMT.Name = "lblMT"
        Me.lblMT.Size = New System.Drawing.Size(144, 24)
        Me.lblMT.TabIndex = 25
        Me.lblMT.Text = "Montana"
        Me.lblMT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMO
        '
        Me.lblMO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMO.Location = New System.Drawing.Point(254, 322)
        Me.lblMO.Name = "lblMO"
        Me.lblMO.Size = New System.Drawing.Size(144, 24)
        Me.lblMO.TabIndex = 24
        Me.lblMO.Text = "Missouri"
        Me.lblMO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMS
        '
        Me.lblMS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMS.Location = New System.Drawing.Point(254, 294)
        Me.lblMS.Name = "lblMS"
        Me.lblMS.Size = New System.Drawing.Size(144, 24)
        Me.lblMS.TabIndex = 23
        Me.lblMS.Text = "Mississippi"
        Me.lblMS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMN
        '
        Me.lblMN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMN.Location = New System.Drawing.Point(254, 265)
        Me.lblMN.Name = "lblMN"
        Me.lblMN.Size = New System.Drawing.Size(144, 24)
        Me.lblMN.TabIndex = 22
        Me.lblMN.Text = "Minnesota"
        Me.lblMN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMI
        '
        Me.lblMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMI.Location = New System.Drawing.Point(254, 235)
        Me.lblMI.Name = "lblMI"
        Me.lblMI.Size = New System.Drawing.Size(144, 24)
        Me.lblMI.TabIndex = 21
        Me.lblMI.Text = "Michigan"
        Me.lblMI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMA
        '
        Me.lblMA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMA.Location = New System.Drawing.Point(254, 208)
        Me.lblMA.Name = "lblMA"
        Me.lblMA.Size = New System.Drawing.Size(144, 24)
        Me.lblMA.TabIndex = 20
        Me.lblMA.Text = "Massachusetts"
        Me.lblMA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMD
        '
        Me.lblMD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMD.Location = New System.Drawing.Point(254, 182)
        Me.lblMD.Name = "lblMD"
        Me.lblMD.Size = New System.Drawing.Size(144, 24)
        Me.lblMD.TabIndex = 19
        Me.lblMD.Text = "Maryland/DC"
        Me.lblMD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblME
        '
        Me.lblME.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblME.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblME.Location = New System.Drawing.Point(254, 154)
        Me.lblME.Name = "lblME"
        Me.lblME.Size = New System.Drawing.Size(144, 24)
        Me.lblME.TabIndex = 18
        Me.lblME.Text = "Maine"
        Me.lblME.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLA
        '
        Me.lblLA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLA.Location = New System.Drawing.Point(254, 125)
        Me.lblLA.Name = "lblLA"
        Me.lblLA.Size = New System.Drawing.Size(144, 24)
        Me.lblLA.TabIndex = 17
        Me.lblLA.Text = "Louisiana"
        Me.lblLA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKY
        '
        Me.lblKY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKY.Location = New System.Drawing.Point(254, 98)
        Me.lblKY.Name = "lblKY"
        Me.lblKY.Size = New System.Drawing.Size(144, 24)
        Me.lblKY.TabIndex = 16
        Me.lblKY.Text = "Kentucky"
        Me.lblKY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKS
        '
        Me.lblKS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKS.Location = New System.Drawing.Point(254, 70)
        Me.lblKS.Name = "lblKS"
        Me.lblKS.Size = New System.Drawing.Size(144, 24)
        Me.lblKS.TabIndex = 15
        Me.lblKS.Text = "Kansas"
        Me.lblKS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIA
        '
        Me.lblIA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIA.Location = New System.Drawing.Point(254, 42)
        Me.lblIA.Name = "lblIA"
        Me.lblIA.Size = New System.Drawing.Size(144, 24)
        Me.lblIA.TabIndex = 14
        Me.lblIA.Text = "Iowa"
        Me.lblIA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIN
        '
        Me.lblIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIN.Location = New System.Drawing.Point(254, 14)
        Me.lblIN.Name = "lblIN"
        Me.lblIN.Size = New System.Drawing.Size(144, 24)
        Me.lblIN.TabIndex = 13
        Me.lblIN.Text = "Indiana"
        Me.lblIN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIL
        '
        Me.lblIL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIL.Location = New System.Drawing.Point(102, 350)
        Me.lblIL.Name = "lblIL"
        Me.lblIL.Size = New System.Drawing.Size(144, 24)
        Me.lblIL.TabIndex = 12
        Me.lblIL.Text = "Illinois"
        Me.lblIL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblID
        '
        Me.lblID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID.Location = New System.Drawing.Point(102, 322)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(144, 24)
        Me.lblID.TabIndex = 11
        Me.lblID.Text = "Idaho"
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
