Partial Class frmWordFinder
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code"

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle9 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle13 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle14 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle15 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWordFinder))
        Me.tabDevice = New System.Windows.Forms.TabControl()
        Me.tpgMcpxt = New System.Windows.Forms.TabPage()
        Me.grpCounterMcpxt = New System.Windows.Forms.GroupBox()
        Me.lblHexCounterMcpxt = New System.Windows.Forms.Label()
        Me.lblDecCounterMcpxt = New System.Windows.Forms.Label()
        Me.lblWordCounterMcpxt = New System.Windows.Forms.Label()
        Me.lblCounterMcpxt = New System.Windows.Forms.Label()
        Me.txtHexWordCounterMcpxt = New System.Windows.Forms.TextBox()
        Me.txtDecWordCounterMcpxt = New System.Windows.Forms.TextBox()
        Me.txtCounterMcpxt = New System.Windows.Forms.TextBox()
        Me.grpRegisterMcpxt = New System.Windows.Forms.GroupBox()
        Me.lblHexRegisterMcpxt = New System.Windows.Forms.Label()
        Me.lblDecRegisterMcpxt = New System.Windows.Forms.Label()
        Me.lblWordRegisterMcpxt = New System.Windows.Forms.Label()
        Me.lblRegisterMcpxt = New System.Windows.Forms.Label()
        Me.txtHexWordRegisterMcpxt = New System.Windows.Forms.TextBox()
        Me.txtDecWordRegisterMcpxt = New System.Windows.Forms.TextBox()
        Me.txtRegisterMcpxt = New System.Windows.Forms.TextBox()
        Me.grpVirtualMcpxt = New System.Windows.Forms.GroupBox()
        Me.lblBitVirtualMcpxt = New System.Windows.Forms.Label()
        Me.lblHexVirtualMcpxt = New System.Windows.Forms.Label()
        Me.lblDecVirtualMcpxt = New System.Windows.Forms.Label()
        Me.lblWordVirtualMcpxt = New System.Windows.Forms.Label()
        Me.lblVirtualMcpxt = New System.Windows.Forms.Label()
        Me.txtBitVirtualMcpxt = New System.Windows.Forms.TextBox()
        Me.txtHexWordVirtualMcpxt = New System.Windows.Forms.TextBox()
        Me.txtDecWordVirtualMcpxt = New System.Windows.Forms.TextBox()
        Me.txtVirtualMcpxt = New System.Windows.Forms.TextBox()
        Me.grpOutputMcpxt = New System.Windows.Forms.GroupBox()
        Me.lblHexOutputMcpxt = New System.Windows.Forms.Label()
        Me.lblDecOutputMcpxt = New System.Windows.Forms.Label()
        Me.lblWordOutputMcpxt = New System.Windows.Forms.Label()
        Me.lblChannelOutputMcpxt = New System.Windows.Forms.Label()
        Me.lblOutputMcpxt = New System.Windows.Forms.Label()
        Me.txtHexWordOutputMcpxt = New System.Windows.Forms.TextBox()
        Me.txtDecWordOutputMcpxt = New System.Windows.Forms.TextBox()
        Me.txtChannelOutputMcpxt = New System.Windows.Forms.TextBox()
        Me.txtOutputMcpxt = New System.Windows.Forms.TextBox()
        Me.grpInputMcpxt = New System.Windows.Forms.GroupBox()
        Me.lblHexInputMcpxt = New System.Windows.Forms.Label()
        Me.lblDecInputMcpxt = New System.Windows.Forms.Label()
        Me.lblWordInputMcpxt = New System.Windows.Forms.Label()
        Me.lblChannelInputMcpxt = New System.Windows.Forms.Label()
        Me.lblInputMcpxt = New System.Windows.Forms.Label()
        Me.txtHexWordInputMcpxt = New System.Windows.Forms.TextBox()
        Me.txtDecWordInputMcpxt = New System.Windows.Forms.TextBox()
        Me.txtChannelInputMcpxt = New System.Windows.Forms.TextBox()
        Me.txtInputMcpxt = New System.Windows.Forms.TextBox()
        Me.tpgMcpplus = New System.Windows.Forms.TabPage()
        Me.grpOutputMcpplus = New System.Windows.Forms.GroupBox()
        Me.lblHexOutputMcpplus = New System.Windows.Forms.Label()
        Me.lblDecOutputMcpplus = New System.Windows.Forms.Label()
        Me.lblWordOutputMcpplus = New System.Windows.Forms.Label()
        Me.lblOutputMcpplus = New System.Windows.Forms.Label()
        Me.txtHexWordOutputMcpplus = New System.Windows.Forms.TextBox()
        Me.txtDecWordOutputMcpplus = New System.Windows.Forms.TextBox()
        Me.txtOutputMcpplus = New System.Windows.Forms.TextBox()
        Me.grpInputMcpplus = New System.Windows.Forms.GroupBox()
        Me.lblHexInputMcpplus = New System.Windows.Forms.Label()
        Me.lblDecInputMcpplus = New System.Windows.Forms.Label()
        Me.lblWordInputMcpplus = New System.Windows.Forms.Label()
        Me.lblInputMcpplus = New System.Windows.Forms.Label()
        Me.txtHexWordInputMcpplus = New System.Windows.Forms.TextBox()
        Me.txtDecWordInputMcpplus = New System.Windows.Forms.TextBox()
        Me.txtInputMcpplus = New System.Windows.Forms.TextBox()
        Me.grpCounterMcpplus = New System.Windows.Forms.GroupBox()
        Me.chkCounterMcpplus = New System.Windows.Forms.CheckBox()
        Me.lblHexCounterMcpplus = New System.Windows.Forms.Label()
        Me.lblDecCounterMcpplus = New System.Windows.Forms.Label()
        Me.lblWordCounterMcpplus = New System.Windows.Forms.Label()
        Me.lblCounterMcpplus = New System.Windows.Forms.Label()
        Me.txtHexWordCounterMcpplus = New System.Windows.Forms.TextBox()
        Me.txtDecWordCounterMcpplus = New System.Windows.Forms.TextBox()
        Me.txtCounterMcpplus = New System.Windows.Forms.TextBox()
        Me.grpVirtualMcpplus = New System.Windows.Forms.GroupBox()
        Me.lblBitVirtualMcpplus = New System.Windows.Forms.Label()
        Me.lblHexVirtualMcpplus = New System.Windows.Forms.Label()
        Me.lblDecVirtualMcpplus = New System.Windows.Forms.Label()
        Me.lblWordVirtualMcpplus = New System.Windows.Forms.Label()
        Me.lblVirtualMcpplus = New System.Windows.Forms.Label()
        Me.txtBitVirtualMcpplus = New System.Windows.Forms.TextBox()
        Me.txtHexWordVirtualMcpplus = New System.Windows.Forms.TextBox()
        Me.txtDecWordVirtualMcpplus = New System.Windows.Forms.TextBox()
        Me.txtVirtualMcpplus = New System.Windows.Forms.TextBox()
        Me.grpCounterInputMcpplus = New System.Windows.Forms.GroupBox()
        Me.lblHexCounterInputMcpplus = New System.Windows.Forms.Label()
        Me.lblDecCounterInputMcpplus = New System.Windows.Forms.Label()
        Me.lblWordCounterInputMcpplus = New System.Windows.Forms.Label()
        Me.lblChannelCounterInputMcpplus = New System.Windows.Forms.Label()
        Me.lblCounterInputMcpplus = New System.Windows.Forms.Label()
        Me.txtHexWordCounterInputMcpplus = New System.Windows.Forms.TextBox()
        Me.txtDecWordCounterInputMcpplus = New System.Windows.Forms.TextBox()
        Me.txtChannelCounterInputMcpplus = New System.Windows.Forms.TextBox()
        Me.txtCounterInputMcpplus = New System.Windows.Forms.TextBox()
        Me.grpAnalogInputMcpplus = New System.Windows.Forms.GroupBox()
        Me.lblHexAnalogInputMcpplus = New System.Windows.Forms.Label()
        Me.lblDecAnalogInputMcpplus = New System.Windows.Forms.Label()
        Me.lblWordAnalogInputMcpplus = New System.Windows.Forms.Label()
        Me.lblChannelAnalogInputMcpplus = New System.Windows.Forms.Label()
        Me.lblAnalogInputMcpplus = New System.Windows.Forms.Label()
        Me.txtHexWordAnalogInputMcpplus = New System.Windows.Forms.TextBox()
        Me.txtDecWordAnalogInputMcpplus = New System.Windows.Forms.TextBox()
        Me.txtChannelAnalogInputMcpplus = New System.Windows.Forms.TextBox()
        Me.txtAnalogInputMcpplus = New System.Windows.Forms.TextBox()
        Me.tpgDfcp = New System.Windows.Forms.TabPage()
        Me.grpCounterDfcp = New System.Windows.Forms.GroupBox()
        Me.lblHexCounterDfcp = New System.Windows.Forms.Label()
        Me.lblDecCounterDfcp = New System.Windows.Forms.Label()
        Me.lblWordCounterDfcp = New System.Windows.Forms.Label()
        Me.lblCounterDfcp = New System.Windows.Forms.Label()
        Me.txtHexWordCounterDfcp = New System.Windows.Forms.TextBox()
        Me.txtDecWordCounterDfcp = New System.Windows.Forms.TextBox()
        Me.txtCounterDfcp = New System.Windows.Forms.TextBox()
        Me.grpRegisterDfcp = New System.Windows.Forms.GroupBox()
        Me.lblHexRegisterDfcp = New System.Windows.Forms.Label()
        Me.lblDecRegisterDfcp = New System.Windows.Forms.Label()
        Me.lblWordRegisterDfcp = New System.Windows.Forms.Label()
        Me.lblRegisterDfcp = New System.Windows.Forms.Label()
        Me.txtHexWordRegisterDfcp = New System.Windows.Forms.TextBox()
        Me.txtDecWordRegisterDfcp = New System.Windows.Forms.TextBox()
        Me.txtRegisterDfcp = New System.Windows.Forms.TextBox()
        Me.grpVirtualDfcp = New System.Windows.Forms.GroupBox()
        Me.lblBitVirtualDfcp = New System.Windows.Forms.Label()
        Me.lblHexVirtualDfcp = New System.Windows.Forms.Label()
        Me.lblDecVirtualDfcp = New System.Windows.Forms.Label()
        Me.lblWordVirtualDfcp = New System.Windows.Forms.Label()
        Me.lblVirtualDfcp = New System.Windows.Forms.Label()
        Me.txtBitVirtualDfcp = New System.Windows.Forms.TextBox()
        Me.txtHexWordVirtualDfcp = New System.Windows.Forms.TextBox()
        Me.txtDecWordVirtualDfcp = New System.Windows.Forms.TextBox()
        Me.txtVirtualDfcp = New System.Windows.Forms.TextBox()
        Me.grpOutputDfcp = New System.Windows.Forms.GroupBox()
        Me.lblHexOutputDfcp = New System.Windows.Forms.Label()
        Me.lblDecOutputDfcp = New System.Windows.Forms.Label()
        Me.lblWordOutputDfcp = New System.Windows.Forms.Label()
        Me.lblOutputDfcp = New System.Windows.Forms.Label()
        Me.txtHexWordOutputDfcp = New System.Windows.Forms.TextBox()
        Me.txtDecWordOutputDfcp = New System.Windows.Forms.TextBox()
        Me.txtOutputDfcp = New System.Windows.Forms.TextBox()
        Me.grpInputDfcp = New System.Windows.Forms.GroupBox()
        Me.lblHexInputDfcp = New System.Windows.Forms.Label()
        Me.lblDecInputDfcp = New System.Windows.Forms.Label()
        Me.lblWordInputDfcp = New System.Windows.Forms.Label()
        Me.lblInputDfcp = New System.Windows.Forms.Label()
        Me.txtHexWordInputDfcp = New System.Windows.Forms.TextBox()
        Me.txtDecWordInputDfcp = New System.Windows.Forms.TextBox()
        Me.txtInputDfcp = New System.Windows.Forms.TextBox()
        Me.tpgDfts = New System.Windows.Forms.TabPage()
        Me.grpOutputDfts = New System.Windows.Forms.GroupBox()
        Me.lblHexOutputDfts = New System.Windows.Forms.Label()
        Me.lblDecOutputDfts = New System.Windows.Forms.Label()
        Me.lblWordOutputDfts = New System.Windows.Forms.Label()
        Me.lblOutputDfts = New System.Windows.Forms.Label()
        Me.txtHexWordOutputDfts = New System.Windows.Forms.TextBox()
        Me.txtDecWordOutputDfts = New System.Windows.Forms.TextBox()
        Me.txtOutputDfts = New System.Windows.Forms.TextBox()
        Me.grpInputDfts = New System.Windows.Forms.GroupBox()
        Me.lblHexInputDfts = New System.Windows.Forms.Label()
        Me.lblDecInputDfts = New System.Windows.Forms.Label()
        Me.lblWordInputDfts = New System.Windows.Forms.Label()
        Me.lblInputDfts = New System.Windows.Forms.Label()
        Me.txtHexWordInputDfts = New System.Windows.Forms.TextBox()
        Me.txtDecWordInputDfts = New System.Windows.Forms.TextBox()
        Me.txtInputDfts = New System.Windows.Forms.TextBox()
        Me.tpgDfcpDfck2 = New System.Windows.Forms.TabPage()
        Me.grpResultDfck2 = New System.Windows.Forms.GroupBox()
        Me.optHexDfck2 = New System.Windows.Forms.RadioButton()
        Me.optDecDfck2 = New System.Windows.Forms.RadioButton()
        Me.grpAscii = New System.Windows.Forms.GroupBox()
        Me.lblDecHexDfck2a = New System.Windows.Forms.Label()
        Me.lblDecHexDfck2b = New System.Windows.Forms.Label()
        Me.lblResetDfck2 = New System.Windows.Forms.Label()
        Me.lblModeDfck2 = New System.Windows.Forms.Label()
        Me.txtResetDfck2 = New System.Windows.Forms.TextBox()
        Me.txtModeDfck2 = New System.Windows.Forms.TextBox()
        Me.dgvAscii = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpTimeSlot = New System.Windows.Forms.GroupBox()
        Me.dgvTimeSlot = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpIdDfck2 = New System.Windows.Forms.GroupBox()
        Me.lblZoneDfck2 = New System.Windows.Forms.Label()
        Me.lblIdDfck2 = New System.Windows.Forms.Label()
        Me.txtZoneDfck2 = New System.Windows.Forms.TextBox()
        Me.txtIdDfck2 = New System.Windows.Forms.TextBox()
        Me.tpgDfcpDfcl = New System.Windows.Forms.TabPage()
        Me.grpResultDfcl = New System.Windows.Forms.GroupBox()
        Me.grpDescription = New System.Windows.Forms.GroupBox()
        Me.dgvDescription = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpOperation = New System.Windows.Forms.GroupBox()
        Me.dgvOperation = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpSetPoint = New System.Windows.Forms.GroupBox()
        Me.lblDecHexDfcla = New System.Windows.Forms.Label()
        Me.lblDecHexDfclb = New System.Windows.Forms.Label()
        Me.lblResetDfcl = New System.Windows.Forms.Label()
        Me.lblSeasonDfcl = New System.Windows.Forms.Label()
        Me.txtResetDfcl = New System.Windows.Forms.TextBox()
        Me.txtSeasonDfcl = New System.Windows.Forms.TextBox()
        Me.dgvSetPoint = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.optHexDfcl = New System.Windows.Forms.RadioButton()
        Me.optDecDfcl = New System.Windows.Forms.RadioButton()
        Me.grpIdDfcl = New System.Windows.Forms.GroupBox()
        Me.lblPointDfcl = New System.Windows.Forms.Label()
        Me.lblZoneDfcl = New System.Windows.Forms.Label()
        Me.txtPointDfcl = New System.Windows.Forms.TextBox()
        Me.lblIdDfcl = New System.Windows.Forms.Label()
        Me.txtZoneDfcl = New System.Windows.Forms.TextBox()
        Me.txtIdDfcl = New System.Windows.Forms.TextBox()
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFinder = New System.Windows.Forms.ToolStripMenuItem()
        Me.smnuFinderWord = New System.Windows.Forms.ToolStripMenuItem()
        Me.smnuFinderSource = New System.Windows.Forms.ToolStripMenuItem()
        Me.smnu_Finder_Sep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.smnuFinderExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.tabDevice.SuspendLayout()
        Me.tpgMcpxt.SuspendLayout()
        Me.grpCounterMcpxt.SuspendLayout()
        Me.grpRegisterMcpxt.SuspendLayout()
        Me.grpVirtualMcpxt.SuspendLayout()
        Me.grpOutputMcpxt.SuspendLayout()
        Me.grpInputMcpxt.SuspendLayout()
        Me.tpgMcpplus.SuspendLayout()
        Me.grpOutputMcpplus.SuspendLayout()
        Me.grpInputMcpplus.SuspendLayout()
        Me.grpCounterMcpplus.SuspendLayout()
        Me.grpVirtualMcpplus.SuspendLayout()
        Me.grpCounterInputMcpplus.SuspendLayout()
        Me.grpAnalogInputMcpplus.SuspendLayout()
        Me.tpgDfcp.SuspendLayout()
        Me.grpCounterDfcp.SuspendLayout()
        Me.grpRegisterDfcp.SuspendLayout()
        Me.grpVirtualDfcp.SuspendLayout()
        Me.grpOutputDfcp.SuspendLayout()
        Me.grpInputDfcp.SuspendLayout()
        Me.tpgDfts.SuspendLayout()
        Me.grpOutputDfts.SuspendLayout()
        Me.grpInputDfts.SuspendLayout()
        Me.tpgDfcpDfck2.SuspendLayout()
        Me.grpResultDfck2.SuspendLayout()
        Me.grpAscii.SuspendLayout()
        CType(Me.dgvAscii, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTimeSlot.SuspendLayout()
        CType(Me.dgvTimeSlot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpIdDfck2.SuspendLayout()
        Me.tpgDfcpDfcl.SuspendLayout()
        Me.grpResultDfcl.SuspendLayout()
        Me.grpDescription.SuspendLayout()
        CType(Me.dgvDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpOperation.SuspendLayout()
        CType(Me.dgvOperation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSetPoint.SuspendLayout()
        CType(Me.dgvSetPoint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpIdDfcl.SuspendLayout()
        Me.mnuMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabDevice
        '
        Me.tabDevice.Controls.Add(Me.tpgMcpxt)
        Me.tabDevice.Controls.Add(Me.tpgMcpplus)
        Me.tabDevice.Controls.Add(Me.tpgDfcp)
        Me.tabDevice.Controls.Add(Me.tpgDfts)
        Me.tabDevice.Controls.Add(Me.tpgDfcpDfck2)
        Me.tabDevice.Controls.Add(Me.tpgDfcpDfcl)
        Me.tabDevice.Location = New System.Drawing.Point(12, 27)
        Me.tabDevice.Name = "tabDevice"
        Me.tabDevice.SelectedIndex = 0
        Me.tabDevice.Size = New System.Drawing.Size(585, 434)
        Me.tabDevice.TabIndex = 0
        '
        'tpgMcpxt
        '
        Me.tpgMcpxt.Controls.Add(Me.grpCounterMcpxt)
        Me.tpgMcpxt.Controls.Add(Me.grpRegisterMcpxt)
        Me.tpgMcpxt.Controls.Add(Me.grpVirtualMcpxt)
        Me.tpgMcpxt.Controls.Add(Me.grpOutputMcpxt)
        Me.tpgMcpxt.Controls.Add(Me.grpInputMcpxt)
        Me.tpgMcpxt.Location = New System.Drawing.Point(4, 22)
        Me.tpgMcpxt.Name = "tpgMcpxt"
        Me.tpgMcpxt.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgMcpxt.Size = New System.Drawing.Size(577, 408)
        Me.tpgMcpxt.TabIndex = 0
        Me.tpgMcpxt.Text = "MCP XT"
        Me.tpgMcpxt.UseVisualStyleBackColor = True
        '
        'grpCounterMcpxt
        '
        Me.grpCounterMcpxt.Controls.Add(Me.lblHexCounterMcpxt)
        Me.grpCounterMcpxt.Controls.Add(Me.lblDecCounterMcpxt)
        Me.grpCounterMcpxt.Controls.Add(Me.lblWordCounterMcpxt)
        Me.grpCounterMcpxt.Controls.Add(Me.lblCounterMcpxt)
        Me.grpCounterMcpxt.Controls.Add(Me.txtHexWordCounterMcpxt)
        Me.grpCounterMcpxt.Controls.Add(Me.txtDecWordCounterMcpxt)
        Me.grpCounterMcpxt.Controls.Add(Me.txtCounterMcpxt)
        Me.grpCounterMcpxt.Location = New System.Drawing.Point(6, 270)
        Me.grpCounterMcpxt.Name = "grpCounterMcpxt"
        Me.grpCounterMcpxt.Size = New System.Drawing.Size(565, 60)
        Me.grpCounterMcpxt.TabIndex = 4
        Me.grpCounterMcpxt.TabStop = False
        Me.grpCounterMcpxt.Text = "Counter"
        '
        'lblHexCounterMcpxt
        '
        Me.lblHexCounterMcpxt.AutoSize = True
        Me.lblHexCounterMcpxt.Location = New System.Drawing.Point(451, 15)
        Me.lblHexCounterMcpxt.Name = "lblHexCounterMcpxt"
        Me.lblHexCounterMcpxt.Size = New System.Drawing.Size(26, 13)
        Me.lblHexCounterMcpxt.TabIndex = 6
        Me.lblHexCounterMcpxt.Text = "Hex"
        '
        'lblDecCounterMcpxt
        '
        Me.lblDecCounterMcpxt.AutoSize = True
        Me.lblDecCounterMcpxt.Location = New System.Drawing.Point(329, 15)
        Me.lblDecCounterMcpxt.Name = "lblDecCounterMcpxt"
        Me.lblDecCounterMcpxt.Size = New System.Drawing.Size(27, 13)
        Me.lblDecCounterMcpxt.TabIndex = 4
        Me.lblDecCounterMcpxt.Text = "Dec"
        '
        'lblWordCounterMcpxt
        '
        Me.lblWordCounterMcpxt.AutoSize = True
        Me.lblWordCounterMcpxt.Location = New System.Drawing.Point(250, 34)
        Me.lblWordCounterMcpxt.Name = "lblWordCounterMcpxt"
        Me.lblWordCounterMcpxt.Size = New System.Drawing.Size(36, 13)
        Me.lblWordCounterMcpxt.TabIndex = 2
        Me.lblWordCounterMcpxt.Text = "Word:"
        '
        'lblCounterMcpxt
        '
        Me.lblCounterMcpxt.AutoSize = True
        Me.lblCounterMcpxt.Location = New System.Drawing.Point(6, 34)
        Me.lblCounterMcpxt.Name = "lblCounterMcpxt"
        Me.lblCounterMcpxt.Size = New System.Drawing.Size(47, 13)
        Me.lblCounterMcpxt.TabIndex = 0
        Me.lblCounterMcpxt.Text = "Counter:"
        '
        'txtHexWordCounterMcpxt
        '
        Me.txtHexWordCounterMcpxt.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordCounterMcpxt.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordCounterMcpxt.Name = "txtHexWordCounterMcpxt"
        Me.txtHexWordCounterMcpxt.ReadOnly = True
        Me.txtHexWordCounterMcpxt.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordCounterMcpxt.TabIndex = 5
        Me.txtHexWordCounterMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordCounterMcpxt
        '
        Me.txtDecWordCounterMcpxt.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordCounterMcpxt.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordCounterMcpxt.Name = "txtDecWordCounterMcpxt"
        Me.txtDecWordCounterMcpxt.ReadOnly = True
        Me.txtDecWordCounterMcpxt.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordCounterMcpxt.TabIndex = 3
        Me.txtDecWordCounterMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCounterMcpxt
        '
        Me.txtCounterMcpxt.Location = New System.Drawing.Point(66, 31)
        Me.txtCounterMcpxt.MaxLength = 4
        Me.txtCounterMcpxt.Name = "txtCounterMcpxt"
        Me.txtCounterMcpxt.Size = New System.Drawing.Size(50, 20)
        Me.txtCounterMcpxt.TabIndex = 1
        Me.txtCounterMcpxt.Text = "0"
        Me.txtCounterMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpRegisterMcpxt
        '
        Me.grpRegisterMcpxt.Controls.Add(Me.lblHexRegisterMcpxt)
        Me.grpRegisterMcpxt.Controls.Add(Me.lblDecRegisterMcpxt)
        Me.grpRegisterMcpxt.Controls.Add(Me.lblWordRegisterMcpxt)
        Me.grpRegisterMcpxt.Controls.Add(Me.lblRegisterMcpxt)
        Me.grpRegisterMcpxt.Controls.Add(Me.txtHexWordRegisterMcpxt)
        Me.grpRegisterMcpxt.Controls.Add(Me.txtDecWordRegisterMcpxt)
        Me.grpRegisterMcpxt.Controls.Add(Me.txtRegisterMcpxt)
        Me.grpRegisterMcpxt.Location = New System.Drawing.Point(6, 204)
        Me.grpRegisterMcpxt.Name = "grpRegisterMcpxt"
        Me.grpRegisterMcpxt.Size = New System.Drawing.Size(565, 60)
        Me.grpRegisterMcpxt.TabIndex = 3
        Me.grpRegisterMcpxt.TabStop = False
        Me.grpRegisterMcpxt.Text = "Register"
        '
        'lblHexRegisterMcpxt
        '
        Me.lblHexRegisterMcpxt.AutoSize = True
        Me.lblHexRegisterMcpxt.Location = New System.Drawing.Point(451, 15)
        Me.lblHexRegisterMcpxt.Name = "lblHexRegisterMcpxt"
        Me.lblHexRegisterMcpxt.Size = New System.Drawing.Size(26, 13)
        Me.lblHexRegisterMcpxt.TabIndex = 6
        Me.lblHexRegisterMcpxt.Text = "Hex"
        '
        'lblDecRegisterMcpxt
        '
        Me.lblDecRegisterMcpxt.AutoSize = True
        Me.lblDecRegisterMcpxt.Location = New System.Drawing.Point(329, 15)
        Me.lblDecRegisterMcpxt.Name = "lblDecRegisterMcpxt"
        Me.lblDecRegisterMcpxt.Size = New System.Drawing.Size(27, 13)
        Me.lblDecRegisterMcpxt.TabIndex = 4
        Me.lblDecRegisterMcpxt.Text = "Dec"
        '
        'lblWordRegisterMcpxt
        '
        Me.lblWordRegisterMcpxt.AutoSize = True
        Me.lblWordRegisterMcpxt.Location = New System.Drawing.Point(250, 34)
        Me.lblWordRegisterMcpxt.Name = "lblWordRegisterMcpxt"
        Me.lblWordRegisterMcpxt.Size = New System.Drawing.Size(36, 13)
        Me.lblWordRegisterMcpxt.TabIndex = 2
        Me.lblWordRegisterMcpxt.Text = "Word:"
        '
        'lblRegisterMcpxt
        '
        Me.lblRegisterMcpxt.AutoSize = True
        Me.lblRegisterMcpxt.Location = New System.Drawing.Point(6, 34)
        Me.lblRegisterMcpxt.Name = "lblRegisterMcpxt"
        Me.lblRegisterMcpxt.Size = New System.Drawing.Size(49, 13)
        Me.lblRegisterMcpxt.TabIndex = 0
        Me.lblRegisterMcpxt.Text = "Register:"
        '
        'txtHexWordRegisterMcpxt
        '
        Me.txtHexWordRegisterMcpxt.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordRegisterMcpxt.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordRegisterMcpxt.Name = "txtHexWordRegisterMcpxt"
        Me.txtHexWordRegisterMcpxt.ReadOnly = True
        Me.txtHexWordRegisterMcpxt.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordRegisterMcpxt.TabIndex = 5
        Me.txtHexWordRegisterMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordRegisterMcpxt
        '
        Me.txtDecWordRegisterMcpxt.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordRegisterMcpxt.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordRegisterMcpxt.Name = "txtDecWordRegisterMcpxt"
        Me.txtDecWordRegisterMcpxt.ReadOnly = True
        Me.txtDecWordRegisterMcpxt.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordRegisterMcpxt.TabIndex = 3
        Me.txtDecWordRegisterMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRegisterMcpxt
        '
        Me.txtRegisterMcpxt.Location = New System.Drawing.Point(66, 31)
        Me.txtRegisterMcpxt.MaxLength = 4
        Me.txtRegisterMcpxt.Name = "txtRegisterMcpxt"
        Me.txtRegisterMcpxt.Size = New System.Drawing.Size(50, 20)
        Me.txtRegisterMcpxt.TabIndex = 1
        Me.txtRegisterMcpxt.Text = "0"
        Me.txtRegisterMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpVirtualMcpxt
        '
        Me.grpVirtualMcpxt.Controls.Add(Me.lblBitVirtualMcpxt)
        Me.grpVirtualMcpxt.Controls.Add(Me.lblHexVirtualMcpxt)
        Me.grpVirtualMcpxt.Controls.Add(Me.lblDecVirtualMcpxt)
        Me.grpVirtualMcpxt.Controls.Add(Me.lblWordVirtualMcpxt)
        Me.grpVirtualMcpxt.Controls.Add(Me.lblVirtualMcpxt)
        Me.grpVirtualMcpxt.Controls.Add(Me.txtBitVirtualMcpxt)
        Me.grpVirtualMcpxt.Controls.Add(Me.txtHexWordVirtualMcpxt)
        Me.grpVirtualMcpxt.Controls.Add(Me.txtDecWordVirtualMcpxt)
        Me.grpVirtualMcpxt.Controls.Add(Me.txtVirtualMcpxt)
        Me.grpVirtualMcpxt.Location = New System.Drawing.Point(6, 138)
        Me.grpVirtualMcpxt.Name = "grpVirtualMcpxt"
        Me.grpVirtualMcpxt.Size = New System.Drawing.Size(565, 60)
        Me.grpVirtualMcpxt.TabIndex = 2
        Me.grpVirtualMcpxt.TabStop = False
        Me.grpVirtualMcpxt.Text = "Virtual Points"
        '
        'lblBitVirtualMcpxt
        '
        Me.lblBitVirtualMcpxt.AutoSize = True
        Me.lblBitVirtualMcpxt.Location = New System.Drawing.Point(526, 15)
        Me.lblBitVirtualMcpxt.Name = "lblBitVirtualMcpxt"
        Me.lblBitVirtualMcpxt.Size = New System.Drawing.Size(19, 13)
        Me.lblBitVirtualMcpxt.TabIndex = 8
        Me.lblBitVirtualMcpxt.Text = "Bit"
        '
        'lblHexVirtualMcpxt
        '
        Me.lblHexVirtualMcpxt.AutoSize = True
        Me.lblHexVirtualMcpxt.Location = New System.Drawing.Point(451, 15)
        Me.lblHexVirtualMcpxt.Name = "lblHexVirtualMcpxt"
        Me.lblHexVirtualMcpxt.Size = New System.Drawing.Size(26, 13)
        Me.lblHexVirtualMcpxt.TabIndex = 6
        Me.lblHexVirtualMcpxt.Text = "Hex"
        '
        'lblDecVirtualMcpxt
        '
        Me.lblDecVirtualMcpxt.AutoSize = True
        Me.lblDecVirtualMcpxt.Location = New System.Drawing.Point(329, 15)
        Me.lblDecVirtualMcpxt.Name = "lblDecVirtualMcpxt"
        Me.lblDecVirtualMcpxt.Size = New System.Drawing.Size(27, 13)
        Me.lblDecVirtualMcpxt.TabIndex = 4
        Me.lblDecVirtualMcpxt.Text = "Dec"
        '
        'lblWordVirtualMcpxt
        '
        Me.lblWordVirtualMcpxt.AutoSize = True
        Me.lblWordVirtualMcpxt.Location = New System.Drawing.Point(250, 34)
        Me.lblWordVirtualMcpxt.Name = "lblWordVirtualMcpxt"
        Me.lblWordVirtualMcpxt.Size = New System.Drawing.Size(36, 13)
        Me.lblWordVirtualMcpxt.TabIndex = 2
        Me.lblWordVirtualMcpxt.Text = "Word:"
        '
        'lblVirtualMcpxt
        '
        Me.lblVirtualMcpxt.AutoSize = True
        Me.lblVirtualMcpxt.Location = New System.Drawing.Point(6, 34)
        Me.lblVirtualMcpxt.Name = "lblVirtualMcpxt"
        Me.lblVirtualMcpxt.Size = New System.Drawing.Size(39, 13)
        Me.lblVirtualMcpxt.TabIndex = 0
        Me.lblVirtualMcpxt.Text = "Virtual:"
        '
        'txtBitVirtualMcpxt
        '
        Me.txtBitVirtualMcpxt.BackColor = System.Drawing.Color.Yellow
        Me.txtBitVirtualMcpxt.Location = New System.Drawing.Point(521, 31)
        Me.txtBitVirtualMcpxt.MaxLength = 2
        Me.txtBitVirtualMcpxt.Name = "txtBitVirtualMcpxt"
        Me.txtBitVirtualMcpxt.ReadOnly = True
        Me.txtBitVirtualMcpxt.Size = New System.Drawing.Size(37, 20)
        Me.txtBitVirtualMcpxt.TabIndex = 7
        Me.txtBitVirtualMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHexWordVirtualMcpxt
        '
        Me.txtHexWordVirtualMcpxt.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordVirtualMcpxt.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordVirtualMcpxt.MaxLength = 4
        Me.txtHexWordVirtualMcpxt.Name = "txtHexWordVirtualMcpxt"
        Me.txtHexWordVirtualMcpxt.ReadOnly = True
        Me.txtHexWordVirtualMcpxt.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordVirtualMcpxt.TabIndex = 5
        Me.txtHexWordVirtualMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordVirtualMcpxt
        '
        Me.txtDecWordVirtualMcpxt.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordVirtualMcpxt.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordVirtualMcpxt.MaxLength = 4
        Me.txtDecWordVirtualMcpxt.Name = "txtDecWordVirtualMcpxt"
        Me.txtDecWordVirtualMcpxt.ReadOnly = True
        Me.txtDecWordVirtualMcpxt.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordVirtualMcpxt.TabIndex = 3
        Me.txtDecWordVirtualMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVirtualMcpxt
        '
        Me.txtVirtualMcpxt.Location = New System.Drawing.Point(66, 31)
        Me.txtVirtualMcpxt.MaxLength = 4
        Me.txtVirtualMcpxt.Name = "txtVirtualMcpxt"
        Me.txtVirtualMcpxt.Size = New System.Drawing.Size(50, 20)
        Me.txtVirtualMcpxt.TabIndex = 1
        Me.txtVirtualMcpxt.Text = "1"
        Me.txtVirtualMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpOutputMcpxt
        '
        Me.grpOutputMcpxt.Controls.Add(Me.lblHexOutputMcpxt)
        Me.grpOutputMcpxt.Controls.Add(Me.lblDecOutputMcpxt)
        Me.grpOutputMcpxt.Controls.Add(Me.lblWordOutputMcpxt)
        Me.grpOutputMcpxt.Controls.Add(Me.lblChannelOutputMcpxt)
        Me.grpOutputMcpxt.Controls.Add(Me.lblOutputMcpxt)
        Me.grpOutputMcpxt.Controls.Add(Me.txtHexWordOutputMcpxt)
        Me.grpOutputMcpxt.Controls.Add(Me.txtDecWordOutputMcpxt)
        Me.grpOutputMcpxt.Controls.Add(Me.txtChannelOutputMcpxt)
        Me.grpOutputMcpxt.Controls.Add(Me.txtOutputMcpxt)
        Me.grpOutputMcpxt.Location = New System.Drawing.Point(6, 72)
        Me.grpOutputMcpxt.Name = "grpOutputMcpxt"
        Me.grpOutputMcpxt.Size = New System.Drawing.Size(565, 60)
        Me.grpOutputMcpxt.TabIndex = 1
        Me.grpOutputMcpxt.TabStop = False
        Me.grpOutputMcpxt.Text = "Real Output"
        '
        'lblHexOutputMcpxt
        '
        Me.lblHexOutputMcpxt.AutoSize = True
        Me.lblHexOutputMcpxt.Location = New System.Drawing.Point(451, 15)
        Me.lblHexOutputMcpxt.Name = "lblHexOutputMcpxt"
        Me.lblHexOutputMcpxt.Size = New System.Drawing.Size(26, 13)
        Me.lblHexOutputMcpxt.TabIndex = 8
        Me.lblHexOutputMcpxt.Text = "Hex"
        '
        'lblDecOutputMcpxt
        '
        Me.lblDecOutputMcpxt.AutoSize = True
        Me.lblDecOutputMcpxt.Location = New System.Drawing.Point(329, 15)
        Me.lblDecOutputMcpxt.Name = "lblDecOutputMcpxt"
        Me.lblDecOutputMcpxt.Size = New System.Drawing.Size(27, 13)
        Me.lblDecOutputMcpxt.TabIndex = 6
        Me.lblDecOutputMcpxt.Text = "Dec"
        '
        'lblWordOutputMcpxt
        '
        Me.lblWordOutputMcpxt.AutoSize = True
        Me.lblWordOutputMcpxt.Location = New System.Drawing.Point(250, 34)
        Me.lblWordOutputMcpxt.Name = "lblWordOutputMcpxt"
        Me.lblWordOutputMcpxt.Size = New System.Drawing.Size(36, 13)
        Me.lblWordOutputMcpxt.TabIndex = 4
        Me.lblWordOutputMcpxt.Text = "Word:"
        '
        'lblChannelOutputMcpxt
        '
        Me.lblChannelOutputMcpxt.AutoSize = True
        Me.lblChannelOutputMcpxt.Location = New System.Drawing.Point(122, 34)
        Me.lblChannelOutputMcpxt.Name = "lblChannelOutputMcpxt"
        Me.lblChannelOutputMcpxt.Size = New System.Drawing.Size(49, 13)
        Me.lblChannelOutputMcpxt.TabIndex = 2
        Me.lblChannelOutputMcpxt.Text = "Channel:"
        '
        'lblOutputMcpxt
        '
        Me.lblOutputMcpxt.AutoSize = True
        Me.lblOutputMcpxt.Location = New System.Drawing.Point(6, 34)
        Me.lblOutputMcpxt.Name = "lblOutputMcpxt"
        Me.lblOutputMcpxt.Size = New System.Drawing.Size(42, 13)
        Me.lblOutputMcpxt.TabIndex = 0
        Me.lblOutputMcpxt.Text = "Output:"
        '
        'txtHexWordOutputMcpxt
        '
        Me.txtHexWordOutputMcpxt.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordOutputMcpxt.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordOutputMcpxt.MaxLength = 4
        Me.txtHexWordOutputMcpxt.Name = "txtHexWordOutputMcpxt"
        Me.txtHexWordOutputMcpxt.ReadOnly = True
        Me.txtHexWordOutputMcpxt.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordOutputMcpxt.TabIndex = 7
        Me.txtHexWordOutputMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordOutputMcpxt
        '
        Me.txtDecWordOutputMcpxt.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordOutputMcpxt.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordOutputMcpxt.MaxLength = 4
        Me.txtDecWordOutputMcpxt.Name = "txtDecWordOutputMcpxt"
        Me.txtDecWordOutputMcpxt.ReadOnly = True
        Me.txtDecWordOutputMcpxt.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordOutputMcpxt.TabIndex = 5
        Me.txtDecWordOutputMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChannelOutputMcpxt
        '
        Me.txtChannelOutputMcpxt.Location = New System.Drawing.Point(182, 31)
        Me.txtChannelOutputMcpxt.MaxLength = 1
        Me.txtChannelOutputMcpxt.Name = "txtChannelOutputMcpxt"
        Me.txtChannelOutputMcpxt.Size = New System.Drawing.Size(50, 20)
        Me.txtChannelOutputMcpxt.TabIndex = 3
        Me.txtChannelOutputMcpxt.Text = "1"
        Me.txtChannelOutputMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOutputMcpxt
        '
        Me.txtOutputMcpxt.Location = New System.Drawing.Point(66, 31)
        Me.txtOutputMcpxt.MaxLength = 3
        Me.txtOutputMcpxt.Name = "txtOutputMcpxt"
        Me.txtOutputMcpxt.Size = New System.Drawing.Size(50, 20)
        Me.txtOutputMcpxt.TabIndex = 1
        Me.txtOutputMcpxt.Text = "1"
        Me.txtOutputMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpInputMcpxt
        '
        Me.grpInputMcpxt.Controls.Add(Me.lblHexInputMcpxt)
        Me.grpInputMcpxt.Controls.Add(Me.lblDecInputMcpxt)
        Me.grpInputMcpxt.Controls.Add(Me.lblWordInputMcpxt)
        Me.grpInputMcpxt.Controls.Add(Me.lblChannelInputMcpxt)
        Me.grpInputMcpxt.Controls.Add(Me.lblInputMcpxt)
        Me.grpInputMcpxt.Controls.Add(Me.txtHexWordInputMcpxt)
        Me.grpInputMcpxt.Controls.Add(Me.txtDecWordInputMcpxt)
        Me.grpInputMcpxt.Controls.Add(Me.txtChannelInputMcpxt)
        Me.grpInputMcpxt.Controls.Add(Me.txtInputMcpxt)
        Me.grpInputMcpxt.Location = New System.Drawing.Point(6, 6)
        Me.grpInputMcpxt.Name = "grpInputMcpxt"
        Me.grpInputMcpxt.Size = New System.Drawing.Size(565, 60)
        Me.grpInputMcpxt.TabIndex = 0
        Me.grpInputMcpxt.TabStop = False
        Me.grpInputMcpxt.Text = "Real Input"
        '
        'lblHexInputMcpxt
        '
        Me.lblHexInputMcpxt.AutoSize = True
        Me.lblHexInputMcpxt.Location = New System.Drawing.Point(451, 15)
        Me.lblHexInputMcpxt.Name = "lblHexInputMcpxt"
        Me.lblHexInputMcpxt.Size = New System.Drawing.Size(26, 13)
        Me.lblHexInputMcpxt.TabIndex = 8
        Me.lblHexInputMcpxt.Text = "Hex"
        '
        'lblDecInputMcpxt
        '
        Me.lblDecInputMcpxt.AutoSize = True
        Me.lblDecInputMcpxt.Location = New System.Drawing.Point(329, 15)
        Me.lblDecInputMcpxt.Name = "lblDecInputMcpxt"
        Me.lblDecInputMcpxt.Size = New System.Drawing.Size(27, 13)
        Me.lblDecInputMcpxt.TabIndex = 6
        Me.lblDecInputMcpxt.Text = "Dec"
        '
        'lblWordInputMcpxt
        '
        Me.lblWordInputMcpxt.AutoSize = True
        Me.lblWordInputMcpxt.Location = New System.Drawing.Point(250, 34)
        Me.lblWordInputMcpxt.Name = "lblWordInputMcpxt"
        Me.lblWordInputMcpxt.Size = New System.Drawing.Size(36, 13)
        Me.lblWordInputMcpxt.TabIndex = 4
        Me.lblWordInputMcpxt.Text = "Word:"
        '
        'lblChannelInputMcpxt
        '
        Me.lblChannelInputMcpxt.AutoSize = True
        Me.lblChannelInputMcpxt.Location = New System.Drawing.Point(122, 34)
        Me.lblChannelInputMcpxt.Name = "lblChannelInputMcpxt"
        Me.lblChannelInputMcpxt.Size = New System.Drawing.Size(49, 13)
        Me.lblChannelInputMcpxt.TabIndex = 2
        Me.lblChannelInputMcpxt.Text = "Channel:"
        '
        'lblInputMcpxt
        '
        Me.lblInputMcpxt.AutoSize = True
        Me.lblInputMcpxt.Location = New System.Drawing.Point(6, 34)
        Me.lblInputMcpxt.Name = "lblInputMcpxt"
        Me.lblInputMcpxt.Size = New System.Drawing.Size(34, 13)
        Me.lblInputMcpxt.TabIndex = 0
        Me.lblInputMcpxt.Text = "Input:"
        '
        'txtHexWordInputMcpxt
        '
        Me.txtHexWordInputMcpxt.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordInputMcpxt.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordInputMcpxt.MaxLength = 4
        Me.txtHexWordInputMcpxt.Name = "txtHexWordInputMcpxt"
        Me.txtHexWordInputMcpxt.ReadOnly = True
        Me.txtHexWordInputMcpxt.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordInputMcpxt.TabIndex = 7
        Me.txtHexWordInputMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordInputMcpxt
        '
        Me.txtDecWordInputMcpxt.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordInputMcpxt.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordInputMcpxt.MaxLength = 3
        Me.txtDecWordInputMcpxt.Name = "txtDecWordInputMcpxt"
        Me.txtDecWordInputMcpxt.ReadOnly = True
        Me.txtDecWordInputMcpxt.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordInputMcpxt.TabIndex = 5
        Me.txtDecWordInputMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChannelInputMcpxt
        '
        Me.txtChannelInputMcpxt.Location = New System.Drawing.Point(182, 31)
        Me.txtChannelInputMcpxt.MaxLength = 1
        Me.txtChannelInputMcpxt.Name = "txtChannelInputMcpxt"
        Me.txtChannelInputMcpxt.Size = New System.Drawing.Size(50, 20)
        Me.txtChannelInputMcpxt.TabIndex = 3
        Me.txtChannelInputMcpxt.Text = "1"
        Me.txtChannelInputMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtInputMcpxt
        '
        Me.txtInputMcpxt.Location = New System.Drawing.Point(66, 31)
        Me.txtInputMcpxt.MaxLength = 3
        Me.txtInputMcpxt.Name = "txtInputMcpxt"
        Me.txtInputMcpxt.Size = New System.Drawing.Size(50, 20)
        Me.txtInputMcpxt.TabIndex = 1
        Me.txtInputMcpxt.Text = "1"
        Me.txtInputMcpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tpgMcpplus
        '
        Me.tpgMcpplus.Controls.Add(Me.grpOutputMcpplus)
        Me.tpgMcpplus.Controls.Add(Me.grpInputMcpplus)
        Me.tpgMcpplus.Controls.Add(Me.grpCounterMcpplus)
        Me.tpgMcpplus.Controls.Add(Me.grpVirtualMcpplus)
        Me.tpgMcpplus.Controls.Add(Me.grpCounterInputMcpplus)
        Me.tpgMcpplus.Controls.Add(Me.grpAnalogInputMcpplus)
        Me.tpgMcpplus.Location = New System.Drawing.Point(4, 22)
        Me.tpgMcpplus.Name = "tpgMcpplus"
        Me.tpgMcpplus.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgMcpplus.Size = New System.Drawing.Size(577, 408)
        Me.tpgMcpplus.TabIndex = 1
        Me.tpgMcpplus.Text = "MCP PLUS"
        Me.tpgMcpplus.UseVisualStyleBackColor = True
        '
        'grpOutputMcpplus
        '
        Me.grpOutputMcpplus.Controls.Add(Me.lblHexOutputMcpplus)
        Me.grpOutputMcpplus.Controls.Add(Me.lblDecOutputMcpplus)
        Me.grpOutputMcpplus.Controls.Add(Me.lblWordOutputMcpplus)
        Me.grpOutputMcpplus.Controls.Add(Me.lblOutputMcpplus)
        Me.grpOutputMcpplus.Controls.Add(Me.txtHexWordOutputMcpplus)
        Me.grpOutputMcpplus.Controls.Add(Me.txtDecWordOutputMcpplus)
        Me.grpOutputMcpplus.Controls.Add(Me.txtOutputMcpplus)
        Me.grpOutputMcpplus.Location = New System.Drawing.Point(6, 204)
        Me.grpOutputMcpplus.Name = "grpOutputMcpplus"
        Me.grpOutputMcpplus.Size = New System.Drawing.Size(565, 60)
        Me.grpOutputMcpplus.TabIndex = 3
        Me.grpOutputMcpplus.TabStop = False
        Me.grpOutputMcpplus.Text = "Real Output"
        '
        'lblHexOutputMcpplus
        '
        Me.lblHexOutputMcpplus.AutoSize = True
        Me.lblHexOutputMcpplus.Location = New System.Drawing.Point(451, 15)
        Me.lblHexOutputMcpplus.Name = "lblHexOutputMcpplus"
        Me.lblHexOutputMcpplus.Size = New System.Drawing.Size(26, 13)
        Me.lblHexOutputMcpplus.TabIndex = 6
        Me.lblHexOutputMcpplus.Text = "Hex"
        '
        'lblDecOutputMcpplus
        '
        Me.lblDecOutputMcpplus.AutoSize = True
        Me.lblDecOutputMcpplus.Location = New System.Drawing.Point(329, 15)
        Me.lblDecOutputMcpplus.Name = "lblDecOutputMcpplus"
        Me.lblDecOutputMcpplus.Size = New System.Drawing.Size(27, 13)
        Me.lblDecOutputMcpplus.TabIndex = 4
        Me.lblDecOutputMcpplus.Text = "Dec"
        '
        'lblWordOutputMcpplus
        '
        Me.lblWordOutputMcpplus.AutoSize = True
        Me.lblWordOutputMcpplus.Location = New System.Drawing.Point(250, 34)
        Me.lblWordOutputMcpplus.Name = "lblWordOutputMcpplus"
        Me.lblWordOutputMcpplus.Size = New System.Drawing.Size(36, 13)
        Me.lblWordOutputMcpplus.TabIndex = 2
        Me.lblWordOutputMcpplus.Text = "Word:"
        '
        'lblOutputMcpplus
        '
        Me.lblOutputMcpplus.AutoSize = True
        Me.lblOutputMcpplus.Location = New System.Drawing.Point(6, 34)
        Me.lblOutputMcpplus.Name = "lblOutputMcpplus"
        Me.lblOutputMcpplus.Size = New System.Drawing.Size(42, 13)
        Me.lblOutputMcpplus.TabIndex = 0
        Me.lblOutputMcpplus.Text = "Output:"
        '
        'txtHexWordOutputMcpplus
        '
        Me.txtHexWordOutputMcpplus.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordOutputMcpplus.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordOutputMcpplus.MaxLength = 4
        Me.txtHexWordOutputMcpplus.Name = "txtHexWordOutputMcpplus"
        Me.txtHexWordOutputMcpplus.ReadOnly = True
        Me.txtHexWordOutputMcpplus.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordOutputMcpplus.TabIndex = 5
        Me.txtHexWordOutputMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordOutputMcpplus
        '
        Me.txtDecWordOutputMcpplus.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordOutputMcpplus.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordOutputMcpplus.MaxLength = 4
        Me.txtDecWordOutputMcpplus.Name = "txtDecWordOutputMcpplus"
        Me.txtDecWordOutputMcpplus.ReadOnly = True
        Me.txtDecWordOutputMcpplus.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordOutputMcpplus.TabIndex = 3
        Me.txtDecWordOutputMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOutputMcpplus
        '
        Me.txtOutputMcpplus.Location = New System.Drawing.Point(66, 31)
        Me.txtOutputMcpplus.MaxLength = 3
        Me.txtOutputMcpplus.Name = "txtOutputMcpplus"
        Me.txtOutputMcpplus.Size = New System.Drawing.Size(50, 20)
        Me.txtOutputMcpplus.TabIndex = 1
        Me.txtOutputMcpplus.Text = "1"
        Me.txtOutputMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpInputMcpplus
        '
        Me.grpInputMcpplus.Controls.Add(Me.lblHexInputMcpplus)
        Me.grpInputMcpplus.Controls.Add(Me.lblDecInputMcpplus)
        Me.grpInputMcpplus.Controls.Add(Me.lblWordInputMcpplus)
        Me.grpInputMcpplus.Controls.Add(Me.lblInputMcpplus)
        Me.grpInputMcpplus.Controls.Add(Me.txtHexWordInputMcpplus)
        Me.grpInputMcpplus.Controls.Add(Me.txtDecWordInputMcpplus)
        Me.grpInputMcpplus.Controls.Add(Me.txtInputMcpplus)
        Me.grpInputMcpplus.Location = New System.Drawing.Point(6, 6)
        Me.grpInputMcpplus.Name = "grpInputMcpplus"
        Me.grpInputMcpplus.Size = New System.Drawing.Size(565, 60)
        Me.grpInputMcpplus.TabIndex = 0
        Me.grpInputMcpplus.TabStop = False
        Me.grpInputMcpplus.Text = "Real Input"
        '
        'lblHexInputMcpplus
        '
        Me.lblHexInputMcpplus.AutoSize = True
        Me.lblHexInputMcpplus.Location = New System.Drawing.Point(451, 15)
        Me.lblHexInputMcpplus.Name = "lblHexInputMcpplus"
        Me.lblHexInputMcpplus.Size = New System.Drawing.Size(26, 13)
        Me.lblHexInputMcpplus.TabIndex = 6
        Me.lblHexInputMcpplus.Text = "Hex"
        '
        'lblDecInputMcpplus
        '
        Me.lblDecInputMcpplus.AutoSize = True
        Me.lblDecInputMcpplus.Location = New System.Drawing.Point(329, 15)
        Me.lblDecInputMcpplus.Name = "lblDecInputMcpplus"
        Me.lblDecInputMcpplus.Size = New System.Drawing.Size(27, 13)
        Me.lblDecInputMcpplus.TabIndex = 4
        Me.lblDecInputMcpplus.Text = "Dec"
        '
        'lblWordInputMcpplus
        '
        Me.lblWordInputMcpplus.AutoSize = True
        Me.lblWordInputMcpplus.Location = New System.Drawing.Point(250, 34)
        Me.lblWordInputMcpplus.Name = "lblWordInputMcpplus"
        Me.lblWordInputMcpplus.Size = New System.Drawing.Size(36, 13)
        Me.lblWordInputMcpplus.TabIndex = 2
        Me.lblWordInputMcpplus.Text = "Word:"
        '
        'lblInputMcpplus
        '
        Me.lblInputMcpplus.AutoSize = True
        Me.lblInputMcpplus.Location = New System.Drawing.Point(6, 34)
        Me.lblInputMcpplus.Name = "lblInputMcpplus"
        Me.lblInputMcpplus.Size = New System.Drawing.Size(34, 13)
        Me.lblInputMcpplus.TabIndex = 0
        Me.lblInputMcpplus.Text = "Input:"
        '
        'txtHexWordInputMcpplus
        '
        Me.txtHexWordInputMcpplus.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordInputMcpplus.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordInputMcpplus.MaxLength = 4
        Me.txtHexWordInputMcpplus.Name = "txtHexWordInputMcpplus"
        Me.txtHexWordInputMcpplus.ReadOnly = True
        Me.txtHexWordInputMcpplus.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordInputMcpplus.TabIndex = 5
        Me.txtHexWordInputMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordInputMcpplus
        '
        Me.txtDecWordInputMcpplus.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordInputMcpplus.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordInputMcpplus.MaxLength = 3
        Me.txtDecWordInputMcpplus.Name = "txtDecWordInputMcpplus"
        Me.txtDecWordInputMcpplus.ReadOnly = True
        Me.txtDecWordInputMcpplus.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordInputMcpplus.TabIndex = 3
        Me.txtDecWordInputMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtInputMcpplus
        '
        Me.txtInputMcpplus.Location = New System.Drawing.Point(66, 31)
        Me.txtInputMcpplus.MaxLength = 3
        Me.txtInputMcpplus.Name = "txtInputMcpplus"
        Me.txtInputMcpplus.Size = New System.Drawing.Size(50, 20)
        Me.txtInputMcpplus.TabIndex = 1
        Me.txtInputMcpplus.Text = "1"
        Me.txtInputMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpCounterMcpplus
        '
        Me.grpCounterMcpplus.Controls.Add(Me.chkCounterMcpplus)
        Me.grpCounterMcpplus.Controls.Add(Me.lblHexCounterMcpplus)
        Me.grpCounterMcpplus.Controls.Add(Me.lblDecCounterMcpplus)
        Me.grpCounterMcpplus.Controls.Add(Me.lblWordCounterMcpplus)
        Me.grpCounterMcpplus.Controls.Add(Me.lblCounterMcpplus)
        Me.grpCounterMcpplus.Controls.Add(Me.txtHexWordCounterMcpplus)
        Me.grpCounterMcpplus.Controls.Add(Me.txtDecWordCounterMcpplus)
        Me.grpCounterMcpplus.Controls.Add(Me.txtCounterMcpplus)
        Me.grpCounterMcpplus.Location = New System.Drawing.Point(6, 336)
        Me.grpCounterMcpplus.Name = "grpCounterMcpplus"
        Me.grpCounterMcpplus.Size = New System.Drawing.Size(565, 60)
        Me.grpCounterMcpplus.TabIndex = 5
        Me.grpCounterMcpplus.TabStop = False
        Me.grpCounterMcpplus.Text = "Counter"
        '
        'chkCounterMcpplus
        '
        Me.chkCounterMcpplus.AutoSize = True
        Me.chkCounterMcpplus.Location = New System.Drawing.Point(125, 33)
        Me.chkCounterMcpplus.Name = "chkCounterMcpplus"
        Me.chkCounterMcpplus.Size = New System.Drawing.Size(64, 17)
        Me.chkCounterMcpplus.TabIndex = 2
        Me.chkCounterMcpplus.Text = "8/16 Bit"
        Me.chkCounterMcpplus.UseVisualStyleBackColor = True
        '
        'lblHexCounterMcpplus
        '
        Me.lblHexCounterMcpplus.AutoSize = True
        Me.lblHexCounterMcpplus.Location = New System.Drawing.Point(451, 15)
        Me.lblHexCounterMcpplus.Name = "lblHexCounterMcpplus"
        Me.lblHexCounterMcpplus.Size = New System.Drawing.Size(26, 13)
        Me.lblHexCounterMcpplus.TabIndex = 7
        Me.lblHexCounterMcpplus.Text = "Hex"
        '
        'lblDecCounterMcpplus
        '
        Me.lblDecCounterMcpplus.AutoSize = True
        Me.lblDecCounterMcpplus.Location = New System.Drawing.Point(329, 15)
        Me.lblDecCounterMcpplus.Name = "lblDecCounterMcpplus"
        Me.lblDecCounterMcpplus.Size = New System.Drawing.Size(27, 13)
        Me.lblDecCounterMcpplus.TabIndex = 5
        Me.lblDecCounterMcpplus.Text = "Dec"
        '
        'lblWordCounterMcpplus
        '
        Me.lblWordCounterMcpplus.AutoSize = True
        Me.lblWordCounterMcpplus.Location = New System.Drawing.Point(250, 34)
        Me.lblWordCounterMcpplus.Name = "lblWordCounterMcpplus"
        Me.lblWordCounterMcpplus.Size = New System.Drawing.Size(36, 13)
        Me.lblWordCounterMcpplus.TabIndex = 3
        Me.lblWordCounterMcpplus.Text = "Word:"
        '
        'lblCounterMcpplus
        '
        Me.lblCounterMcpplus.AutoSize = True
        Me.lblCounterMcpplus.Location = New System.Drawing.Point(6, 34)
        Me.lblCounterMcpplus.Name = "lblCounterMcpplus"
        Me.lblCounterMcpplus.Size = New System.Drawing.Size(47, 13)
        Me.lblCounterMcpplus.TabIndex = 0
        Me.lblCounterMcpplus.Text = "Counter:"
        '
        'txtHexWordCounterMcpplus
        '
        Me.txtHexWordCounterMcpplus.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordCounterMcpplus.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordCounterMcpplus.MaxLength = 4
        Me.txtHexWordCounterMcpplus.Name = "txtHexWordCounterMcpplus"
        Me.txtHexWordCounterMcpplus.ReadOnly = True
        Me.txtHexWordCounterMcpplus.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordCounterMcpplus.TabIndex = 6
        Me.txtHexWordCounterMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordCounterMcpplus
        '
        Me.txtDecWordCounterMcpplus.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordCounterMcpplus.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordCounterMcpplus.MaxLength = 4
        Me.txtDecWordCounterMcpplus.Name = "txtDecWordCounterMcpplus"
        Me.txtDecWordCounterMcpplus.ReadOnly = True
        Me.txtDecWordCounterMcpplus.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordCounterMcpplus.TabIndex = 4
        Me.txtDecWordCounterMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCounterMcpplus
        '
        Me.txtCounterMcpplus.Location = New System.Drawing.Point(66, 31)
        Me.txtCounterMcpplus.MaxLength = 4
        Me.txtCounterMcpplus.Name = "txtCounterMcpplus"
        Me.txtCounterMcpplus.Size = New System.Drawing.Size(50, 20)
        Me.txtCounterMcpplus.TabIndex = 1
        Me.txtCounterMcpplus.Text = "0"
        Me.txtCounterMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpVirtualMcpplus
        '
        Me.grpVirtualMcpplus.Controls.Add(Me.lblBitVirtualMcpplus)
        Me.grpVirtualMcpplus.Controls.Add(Me.lblHexVirtualMcpplus)
        Me.grpVirtualMcpplus.Controls.Add(Me.lblDecVirtualMcpplus)
        Me.grpVirtualMcpplus.Controls.Add(Me.lblWordVirtualMcpplus)
        Me.grpVirtualMcpplus.Controls.Add(Me.lblVirtualMcpplus)
        Me.grpVirtualMcpplus.Controls.Add(Me.txtBitVirtualMcpplus)
        Me.grpVirtualMcpplus.Controls.Add(Me.txtHexWordVirtualMcpplus)
        Me.grpVirtualMcpplus.Controls.Add(Me.txtDecWordVirtualMcpplus)
        Me.grpVirtualMcpplus.Controls.Add(Me.txtVirtualMcpplus)
        Me.grpVirtualMcpplus.Location = New System.Drawing.Point(6, 270)
        Me.grpVirtualMcpplus.Name = "grpVirtualMcpplus"
        Me.grpVirtualMcpplus.Size = New System.Drawing.Size(565, 60)
        Me.grpVirtualMcpplus.TabIndex = 4
        Me.grpVirtualMcpplus.TabStop = False
        Me.grpVirtualMcpplus.Text = "Virtual Points"
        '
        'lblBitVirtualMcpplus
        '
        Me.lblBitVirtualMcpplus.AutoSize = True
        Me.lblBitVirtualMcpplus.Location = New System.Drawing.Point(526, 15)
        Me.lblBitVirtualMcpplus.Name = "lblBitVirtualMcpplus"
        Me.lblBitVirtualMcpplus.Size = New System.Drawing.Size(19, 13)
        Me.lblBitVirtualMcpplus.TabIndex = 8
        Me.lblBitVirtualMcpplus.Text = "Bit"
        '
        'lblHexVirtualMcpplus
        '
        Me.lblHexVirtualMcpplus.AutoSize = True
        Me.lblHexVirtualMcpplus.Location = New System.Drawing.Point(451, 15)
        Me.lblHexVirtualMcpplus.Name = "lblHexVirtualMcpplus"
        Me.lblHexVirtualMcpplus.Size = New System.Drawing.Size(26, 13)
        Me.lblHexVirtualMcpplus.TabIndex = 6
        Me.lblHexVirtualMcpplus.Text = "Hex"
        '
        'lblDecVirtualMcpplus
        '
        Me.lblDecVirtualMcpplus.AutoSize = True
        Me.lblDecVirtualMcpplus.Location = New System.Drawing.Point(329, 15)
        Me.lblDecVirtualMcpplus.Name = "lblDecVirtualMcpplus"
        Me.lblDecVirtualMcpplus.Size = New System.Drawing.Size(27, 13)
        Me.lblDecVirtualMcpplus.TabIndex = 4
        Me.lblDecVirtualMcpplus.Text = "Dec"
        '
        'lblWordVirtualMcpplus
        '
        Me.lblWordVirtualMcpplus.AutoSize = True
        Me.lblWordVirtualMcpplus.Location = New System.Drawing.Point(250, 34)
        Me.lblWordVirtualMcpplus.Name = "lblWordVirtualMcpplus"
        Me.lblWordVirtualMcpplus.Size = New System.Drawing.Size(36, 13)
        Me.lblWordVirtualMcpplus.TabIndex = 2
        Me.lblWordVirtualMcpplus.Text = "Word:"
        '
        'lblVirtualMcpplus
        '
        Me.lblVirtualMcpplus.AutoSize = True
        Me.lblVirtualMcpplus.Location = New System.Drawing.Point(6, 34)
        Me.lblVirtualMcpplus.Name = "lblVirtualMcpplus"
        Me.lblVirtualMcpplus.Size = New System.Drawing.Size(39, 13)
        Me.lblVirtualMcpplus.TabIndex = 0
        Me.lblVirtualMcpplus.Text = "Virtual:"
        '
        'txtBitVirtualMcpplus
        '
        Me.txtBitVirtualMcpplus.BackColor = System.Drawing.Color.Yellow
        Me.txtBitVirtualMcpplus.Location = New System.Drawing.Point(521, 31)
        Me.txtBitVirtualMcpplus.MaxLength = 1
        Me.txtBitVirtualMcpplus.Name = "txtBitVirtualMcpplus"
        Me.txtBitVirtualMcpplus.ReadOnly = True
        Me.txtBitVirtualMcpplus.Size = New System.Drawing.Size(37, 20)
        Me.txtBitVirtualMcpplus.TabIndex = 7
        Me.txtBitVirtualMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHexWordVirtualMcpplus
        '
        Me.txtHexWordVirtualMcpplus.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordVirtualMcpplus.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordVirtualMcpplus.MaxLength = 4
        Me.txtHexWordVirtualMcpplus.Name = "txtHexWordVirtualMcpplus"
        Me.txtHexWordVirtualMcpplus.ReadOnly = True
        Me.txtHexWordVirtualMcpplus.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordVirtualMcpplus.TabIndex = 5
        Me.txtHexWordVirtualMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordVirtualMcpplus
        '
        Me.txtDecWordVirtualMcpplus.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordVirtualMcpplus.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordVirtualMcpplus.MaxLength = 4
        Me.txtDecWordVirtualMcpplus.Name = "txtDecWordVirtualMcpplus"
        Me.txtDecWordVirtualMcpplus.ReadOnly = True
        Me.txtDecWordVirtualMcpplus.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordVirtualMcpplus.TabIndex = 3
        Me.txtDecWordVirtualMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVirtualMcpplus
        '
        Me.txtVirtualMcpplus.Location = New System.Drawing.Point(66, 31)
        Me.txtVirtualMcpplus.MaxLength = 4
        Me.txtVirtualMcpplus.Name = "txtVirtualMcpplus"
        Me.txtVirtualMcpplus.Size = New System.Drawing.Size(50, 20)
        Me.txtVirtualMcpplus.TabIndex = 1
        Me.txtVirtualMcpplus.Text = "1"
        Me.txtVirtualMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpCounterInputMcpplus
        '
        Me.grpCounterInputMcpplus.Controls.Add(Me.lblHexCounterInputMcpplus)
        Me.grpCounterInputMcpplus.Controls.Add(Me.lblDecCounterInputMcpplus)
        Me.grpCounterInputMcpplus.Controls.Add(Me.lblWordCounterInputMcpplus)
        Me.grpCounterInputMcpplus.Controls.Add(Me.lblChannelCounterInputMcpplus)
        Me.grpCounterInputMcpplus.Controls.Add(Me.lblCounterInputMcpplus)
        Me.grpCounterInputMcpplus.Controls.Add(Me.txtHexWordCounterInputMcpplus)
        Me.grpCounterInputMcpplus.Controls.Add(Me.txtDecWordCounterInputMcpplus)
        Me.grpCounterInputMcpplus.Controls.Add(Me.txtChannelCounterInputMcpplus)
        Me.grpCounterInputMcpplus.Controls.Add(Me.txtCounterInputMcpplus)
        Me.grpCounterInputMcpplus.Location = New System.Drawing.Point(6, 138)
        Me.grpCounterInputMcpplus.Name = "grpCounterInputMcpplus"
        Me.grpCounterInputMcpplus.Size = New System.Drawing.Size(565, 60)
        Me.grpCounterInputMcpplus.TabIndex = 2
        Me.grpCounterInputMcpplus.TabStop = False
        Me.grpCounterInputMcpplus.Text = "16 Bit Counter Input"
        '
        'lblHexCounterInputMcpplus
        '
        Me.lblHexCounterInputMcpplus.AutoSize = True
        Me.lblHexCounterInputMcpplus.Location = New System.Drawing.Point(451, 15)
        Me.lblHexCounterInputMcpplus.Name = "lblHexCounterInputMcpplus"
        Me.lblHexCounterInputMcpplus.Size = New System.Drawing.Size(26, 13)
        Me.lblHexCounterInputMcpplus.TabIndex = 8
        Me.lblHexCounterInputMcpplus.Text = "Hex"
        '
        'lblDecCounterInputMcpplus
        '
        Me.lblDecCounterInputMcpplus.AutoSize = True
        Me.lblDecCounterInputMcpplus.Location = New System.Drawing.Point(329, 15)
        Me.lblDecCounterInputMcpplus.Name = "lblDecCounterInputMcpplus"
        Me.lblDecCounterInputMcpplus.Size = New System.Drawing.Size(27, 13)
        Me.lblDecCounterInputMcpplus.TabIndex = 6
        Me.lblDecCounterInputMcpplus.Text = "Dec"
        '
        'lblWordCounterInputMcpplus
        '
        Me.lblWordCounterInputMcpplus.AutoSize = True
        Me.lblWordCounterInputMcpplus.Location = New System.Drawing.Point(250, 34)
        Me.lblWordCounterInputMcpplus.Name = "lblWordCounterInputMcpplus"
        Me.lblWordCounterInputMcpplus.Size = New System.Drawing.Size(36, 13)
        Me.lblWordCounterInputMcpplus.TabIndex = 4
        Me.lblWordCounterInputMcpplus.Text = "Word:"
        '
        'lblChannelCounterInputMcpplus
        '
        Me.lblChannelCounterInputMcpplus.AutoSize = True
        Me.lblChannelCounterInputMcpplus.Location = New System.Drawing.Point(122, 34)
        Me.lblChannelCounterInputMcpplus.Name = "lblChannelCounterInputMcpplus"
        Me.lblChannelCounterInputMcpplus.Size = New System.Drawing.Size(49, 13)
        Me.lblChannelCounterInputMcpplus.TabIndex = 2
        Me.lblChannelCounterInputMcpplus.Text = "Channel:"
        '
        'lblCounterInputMcpplus
        '
        Me.lblCounterInputMcpplus.AutoSize = True
        Me.lblCounterInputMcpplus.Location = New System.Drawing.Point(6, 34)
        Me.lblCounterInputMcpplus.Name = "lblCounterInputMcpplus"
        Me.lblCounterInputMcpplus.Size = New System.Drawing.Size(34, 13)
        Me.lblCounterInputMcpplus.TabIndex = 0
        Me.lblCounterInputMcpplus.Text = "Input:"
        '
        'txtHexWordCounterInputMcpplus
        '
        Me.txtHexWordCounterInputMcpplus.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordCounterInputMcpplus.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordCounterInputMcpplus.MaxLength = 4
        Me.txtHexWordCounterInputMcpplus.Name = "txtHexWordCounterInputMcpplus"
        Me.txtHexWordCounterInputMcpplus.ReadOnly = True
        Me.txtHexWordCounterInputMcpplus.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordCounterInputMcpplus.TabIndex = 7
        Me.txtHexWordCounterInputMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordCounterInputMcpplus
        '
        Me.txtDecWordCounterInputMcpplus.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordCounterInputMcpplus.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordCounterInputMcpplus.MaxLength = 4
        Me.txtDecWordCounterInputMcpplus.Name = "txtDecWordCounterInputMcpplus"
        Me.txtDecWordCounterInputMcpplus.ReadOnly = True
        Me.txtDecWordCounterInputMcpplus.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordCounterInputMcpplus.TabIndex = 5
        Me.txtDecWordCounterInputMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChannelCounterInputMcpplus
        '
        Me.txtChannelCounterInputMcpplus.Location = New System.Drawing.Point(182, 31)
        Me.txtChannelCounterInputMcpplus.MaxLength = 1
        Me.txtChannelCounterInputMcpplus.Name = "txtChannelCounterInputMcpplus"
        Me.txtChannelCounterInputMcpplus.Size = New System.Drawing.Size(50, 20)
        Me.txtChannelCounterInputMcpplus.TabIndex = 3
        Me.txtChannelCounterInputMcpplus.Text = "1"
        Me.txtChannelCounterInputMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCounterInputMcpplus
        '
        Me.txtCounterInputMcpplus.Location = New System.Drawing.Point(66, 31)
        Me.txtCounterInputMcpplus.MaxLength = 3
        Me.txtCounterInputMcpplus.Name = "txtCounterInputMcpplus"
        Me.txtCounterInputMcpplus.Size = New System.Drawing.Size(50, 20)
        Me.txtCounterInputMcpplus.TabIndex = 1
        Me.txtCounterInputMcpplus.Text = "1"
        Me.txtCounterInputMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpAnalogInputMcpplus
        '
        Me.grpAnalogInputMcpplus.Controls.Add(Me.lblHexAnalogInputMcpplus)
        Me.grpAnalogInputMcpplus.Controls.Add(Me.lblDecAnalogInputMcpplus)
        Me.grpAnalogInputMcpplus.Controls.Add(Me.lblWordAnalogInputMcpplus)
        Me.grpAnalogInputMcpplus.Controls.Add(Me.lblChannelAnalogInputMcpplus)
        Me.grpAnalogInputMcpplus.Controls.Add(Me.lblAnalogInputMcpplus)
        Me.grpAnalogInputMcpplus.Controls.Add(Me.txtHexWordAnalogInputMcpplus)
        Me.grpAnalogInputMcpplus.Controls.Add(Me.txtDecWordAnalogInputMcpplus)
        Me.grpAnalogInputMcpplus.Controls.Add(Me.txtChannelAnalogInputMcpplus)
        Me.grpAnalogInputMcpplus.Controls.Add(Me.txtAnalogInputMcpplus)
        Me.grpAnalogInputMcpplus.Location = New System.Drawing.Point(6, 72)
        Me.grpAnalogInputMcpplus.Name = "grpAnalogInputMcpplus"
        Me.grpAnalogInputMcpplus.Size = New System.Drawing.Size(565, 60)
        Me.grpAnalogInputMcpplus.TabIndex = 1
        Me.grpAnalogInputMcpplus.TabStop = False
        Me.grpAnalogInputMcpplus.Text = "16 Bit Analog Input"
        '
        'lblHexAnalogInputMcpplus
        '
        Me.lblHexAnalogInputMcpplus.AutoSize = True
        Me.lblHexAnalogInputMcpplus.Location = New System.Drawing.Point(451, 15)
        Me.lblHexAnalogInputMcpplus.Name = "lblHexAnalogInputMcpplus"
        Me.lblHexAnalogInputMcpplus.Size = New System.Drawing.Size(26, 13)
        Me.lblHexAnalogInputMcpplus.TabIndex = 8
        Me.lblHexAnalogInputMcpplus.Text = "Hex"
        '
        'lblDecAnalogInputMcpplus
        '
        Me.lblDecAnalogInputMcpplus.AutoSize = True
        Me.lblDecAnalogInputMcpplus.Location = New System.Drawing.Point(329, 15)
        Me.lblDecAnalogInputMcpplus.Name = "lblDecAnalogInputMcpplus"
        Me.lblDecAnalogInputMcpplus.Size = New System.Drawing.Size(27, 13)
        Me.lblDecAnalogInputMcpplus.TabIndex = 6
        Me.lblDecAnalogInputMcpplus.Text = "Dec"
        '
        'lblWordAnalogInputMcpplus
        '
        Me.lblWordAnalogInputMcpplus.AutoSize = True
        Me.lblWordAnalogInputMcpplus.Location = New System.Drawing.Point(250, 34)
        Me.lblWordAnalogInputMcpplus.Name = "lblWordAnalogInputMcpplus"
        Me.lblWordAnalogInputMcpplus.Size = New System.Drawing.Size(36, 13)
        Me.lblWordAnalogInputMcpplus.TabIndex = 4
        Me.lblWordAnalogInputMcpplus.Text = "Word:"
        '
        'lblChannelAnalogInputMcpplus
        '
        Me.lblChannelAnalogInputMcpplus.AutoSize = True
        Me.lblChannelAnalogInputMcpplus.Location = New System.Drawing.Point(122, 34)
        Me.lblChannelAnalogInputMcpplus.Name = "lblChannelAnalogInputMcpplus"
        Me.lblChannelAnalogInputMcpplus.Size = New System.Drawing.Size(49, 13)
        Me.lblChannelAnalogInputMcpplus.TabIndex = 2
        Me.lblChannelAnalogInputMcpplus.Text = "Channel:"
        '
        'lblAnalogInputMcpplus
        '
        Me.lblAnalogInputMcpplus.AutoSize = True
        Me.lblAnalogInputMcpplus.Location = New System.Drawing.Point(6, 34)
        Me.lblAnalogInputMcpplus.Name = "lblAnalogInputMcpplus"
        Me.lblAnalogInputMcpplus.Size = New System.Drawing.Size(34, 13)
        Me.lblAnalogInputMcpplus.TabIndex = 0
        Me.lblAnalogInputMcpplus.Text = "Input:"
        '
        'txtHexWordAnalogInputMcpplus
        '
        Me.txtHexWordAnalogInputMcpplus.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordAnalogInputMcpplus.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordAnalogInputMcpplus.MaxLength = 4
        Me.txtHexWordAnalogInputMcpplus.Name = "txtHexWordAnalogInputMcpplus"
        Me.txtHexWordAnalogInputMcpplus.ReadOnly = True
        Me.txtHexWordAnalogInputMcpplus.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordAnalogInputMcpplus.TabIndex = 7
        Me.txtHexWordAnalogInputMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordAnalogInputMcpplus
        '
        Me.txtDecWordAnalogInputMcpplus.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordAnalogInputMcpplus.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordAnalogInputMcpplus.MaxLength = 4
        Me.txtDecWordAnalogInputMcpplus.Name = "txtDecWordAnalogInputMcpplus"
        Me.txtDecWordAnalogInputMcpplus.ReadOnly = True
        Me.txtDecWordAnalogInputMcpplus.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordAnalogInputMcpplus.TabIndex = 5
        Me.txtDecWordAnalogInputMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChannelAnalogInputMcpplus
        '
        Me.txtChannelAnalogInputMcpplus.Location = New System.Drawing.Point(182, 31)
        Me.txtChannelAnalogInputMcpplus.MaxLength = 1
        Me.txtChannelAnalogInputMcpplus.Name = "txtChannelAnalogInputMcpplus"
        Me.txtChannelAnalogInputMcpplus.Size = New System.Drawing.Size(50, 20)
        Me.txtChannelAnalogInputMcpplus.TabIndex = 3
        Me.txtChannelAnalogInputMcpplus.Text = "1"
        Me.txtChannelAnalogInputMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAnalogInputMcpplus
        '
        Me.txtAnalogInputMcpplus.Location = New System.Drawing.Point(66, 31)
        Me.txtAnalogInputMcpplus.MaxLength = 3
        Me.txtAnalogInputMcpplus.Name = "txtAnalogInputMcpplus"
        Me.txtAnalogInputMcpplus.Size = New System.Drawing.Size(50, 20)
        Me.txtAnalogInputMcpplus.TabIndex = 1
        Me.txtAnalogInputMcpplus.Text = "1"
        Me.txtAnalogInputMcpplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tpgDfcp
        '
        Me.tpgDfcp.Controls.Add(Me.grpCounterDfcp)
        Me.tpgDfcp.Controls.Add(Me.grpRegisterDfcp)
        Me.tpgDfcp.Controls.Add(Me.grpVirtualDfcp)
        Me.tpgDfcp.Controls.Add(Me.grpOutputDfcp)
        Me.tpgDfcp.Controls.Add(Me.grpInputDfcp)
        Me.tpgDfcp.Location = New System.Drawing.Point(4, 22)
        Me.tpgDfcp.Name = "tpgDfcp"
        Me.tpgDfcp.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgDfcp.Size = New System.Drawing.Size(577, 408)
        Me.tpgDfcp.TabIndex = 2
        Me.tpgDfcp.Text = "DFCP"
        Me.tpgDfcp.UseVisualStyleBackColor = True
        '
        'grpCounterDfcp
        '
        Me.grpCounterDfcp.Controls.Add(Me.lblHexCounterDfcp)
        Me.grpCounterDfcp.Controls.Add(Me.lblDecCounterDfcp)
        Me.grpCounterDfcp.Controls.Add(Me.lblWordCounterDfcp)
        Me.grpCounterDfcp.Controls.Add(Me.lblCounterDfcp)
        Me.grpCounterDfcp.Controls.Add(Me.txtHexWordCounterDfcp)
        Me.grpCounterDfcp.Controls.Add(Me.txtDecWordCounterDfcp)
        Me.grpCounterDfcp.Controls.Add(Me.txtCounterDfcp)
        Me.grpCounterDfcp.Location = New System.Drawing.Point(6, 270)
        Me.grpCounterDfcp.Name = "grpCounterDfcp"
        Me.grpCounterDfcp.Size = New System.Drawing.Size(565, 60)
        Me.grpCounterDfcp.TabIndex = 4
        Me.grpCounterDfcp.TabStop = False
        Me.grpCounterDfcp.Text = "Counter"
        '
        'lblHexCounterDfcp
        '
        Me.lblHexCounterDfcp.AutoSize = True
        Me.lblHexCounterDfcp.Location = New System.Drawing.Point(451, 15)
        Me.lblHexCounterDfcp.Name = "lblHexCounterDfcp"
        Me.lblHexCounterDfcp.Size = New System.Drawing.Size(26, 13)
        Me.lblHexCounterDfcp.TabIndex = 6
        Me.lblHexCounterDfcp.Text = "Hex"
        '
        'lblDecCounterDfcp
        '
        Me.lblDecCounterDfcp.AutoSize = True
        Me.lblDecCounterDfcp.Location = New System.Drawing.Point(329, 15)
        Me.lblDecCounterDfcp.Name = "lblDecCounterDfcp"
        Me.lblDecCounterDfcp.Size = New System.Drawing.Size(27, 13)
        Me.lblDecCounterDfcp.TabIndex = 4
        Me.lblDecCounterDfcp.Text = "Dec"
        '
        'lblWordCounterDfcp
        '
        Me.lblWordCounterDfcp.AutoSize = True
        Me.lblWordCounterDfcp.Location = New System.Drawing.Point(250, 34)
        Me.lblWordCounterDfcp.Name = "lblWordCounterDfcp"
        Me.lblWordCounterDfcp.Size = New System.Drawing.Size(36, 13)
        Me.lblWordCounterDfcp.TabIndex = 2
        Me.lblWordCounterDfcp.Text = "Word:"
        '
        'lblCounterDfcp
        '
        Me.lblCounterDfcp.AutoSize = True
        Me.lblCounterDfcp.Location = New System.Drawing.Point(6, 34)
        Me.lblCounterDfcp.Name = "lblCounterDfcp"
        Me.lblCounterDfcp.Size = New System.Drawing.Size(47, 13)
        Me.lblCounterDfcp.TabIndex = 0
        Me.lblCounterDfcp.Text = "Counter:"
        '
        'txtHexWordCounterDfcp
        '
        Me.txtHexWordCounterDfcp.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordCounterDfcp.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordCounterDfcp.Name = "txtHexWordCounterDfcp"
        Me.txtHexWordCounterDfcp.ReadOnly = True
        Me.txtHexWordCounterDfcp.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordCounterDfcp.TabIndex = 5
        Me.txtHexWordCounterDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordCounterDfcp
        '
        Me.txtDecWordCounterDfcp.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordCounterDfcp.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordCounterDfcp.Name = "txtDecWordCounterDfcp"
        Me.txtDecWordCounterDfcp.ReadOnly = True
        Me.txtDecWordCounterDfcp.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordCounterDfcp.TabIndex = 3
        Me.txtDecWordCounterDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCounterDfcp
        '
        Me.txtCounterDfcp.Location = New System.Drawing.Point(66, 31)
        Me.txtCounterDfcp.MaxLength = 4
        Me.txtCounterDfcp.Name = "txtCounterDfcp"
        Me.txtCounterDfcp.Size = New System.Drawing.Size(50, 20)
        Me.txtCounterDfcp.TabIndex = 1
        Me.txtCounterDfcp.Text = "0"
        Me.txtCounterDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpRegisterDfcp
        '
        Me.grpRegisterDfcp.Controls.Add(Me.lblHexRegisterDfcp)
        Me.grpRegisterDfcp.Controls.Add(Me.lblDecRegisterDfcp)
        Me.grpRegisterDfcp.Controls.Add(Me.lblWordRegisterDfcp)
        Me.grpRegisterDfcp.Controls.Add(Me.lblRegisterDfcp)
        Me.grpRegisterDfcp.Controls.Add(Me.txtHexWordRegisterDfcp)
        Me.grpRegisterDfcp.Controls.Add(Me.txtDecWordRegisterDfcp)
        Me.grpRegisterDfcp.Controls.Add(Me.txtRegisterDfcp)
        Me.grpRegisterDfcp.Location = New System.Drawing.Point(6, 204)
        Me.grpRegisterDfcp.Name = "grpRegisterDfcp"
        Me.grpRegisterDfcp.Size = New System.Drawing.Size(565, 60)
        Me.grpRegisterDfcp.TabIndex = 3
        Me.grpRegisterDfcp.TabStop = False
        Me.grpRegisterDfcp.Text = "Register"
        '
        'lblHexRegisterDfcp
        '
        Me.lblHexRegisterDfcp.AutoSize = True
        Me.lblHexRegisterDfcp.Location = New System.Drawing.Point(451, 15)
        Me.lblHexRegisterDfcp.Name = "lblHexRegisterDfcp"
        Me.lblHexRegisterDfcp.Size = New System.Drawing.Size(26, 13)
        Me.lblHexRegisterDfcp.TabIndex = 6
        Me.lblHexRegisterDfcp.Text = "Hex"
        '
        'lblDecRegisterDfcp
        '
        Me.lblDecRegisterDfcp.AutoSize = True
        Me.lblDecRegisterDfcp.Location = New System.Drawing.Point(329, 15)
        Me.lblDecRegisterDfcp.Name = "lblDecRegisterDfcp"
        Me.lblDecRegisterDfcp.Size = New System.Drawing.Size(27, 13)
        Me.lblDecRegisterDfcp.TabIndex = 4
        Me.lblDecRegisterDfcp.Text = "Dec"
        '
        'lblWordRegisterDfcp
        '
        Me.lblWordRegisterDfcp.AutoSize = True
        Me.lblWordRegisterDfcp.Location = New System.Drawing.Point(250, 34)
        Me.lblWordRegisterDfcp.Name = "lblWordRegisterDfcp"
        Me.lblWordRegisterDfcp.Size = New System.Drawing.Size(36, 13)
        Me.lblWordRegisterDfcp.TabIndex = 2
        Me.lblWordRegisterDfcp.Text = "Word:"
        '
        'lblRegisterDfcp
        '
        Me.lblRegisterDfcp.AutoSize = True
        Me.lblRegisterDfcp.Location = New System.Drawing.Point(6, 34)
        Me.lblRegisterDfcp.Name = "lblRegisterDfcp"
        Me.lblRegisterDfcp.Size = New System.Drawing.Size(49, 13)
        Me.lblRegisterDfcp.TabIndex = 0
        Me.lblRegisterDfcp.Text = "Register:"
        '
        'txtHexWordRegisterDfcp
        '
        Me.txtHexWordRegisterDfcp.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordRegisterDfcp.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordRegisterDfcp.Name = "txtHexWordRegisterDfcp"
        Me.txtHexWordRegisterDfcp.ReadOnly = True
        Me.txtHexWordRegisterDfcp.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordRegisterDfcp.TabIndex = 5
        Me.txtHexWordRegisterDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordRegisterDfcp
        '
        Me.txtDecWordRegisterDfcp.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordRegisterDfcp.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordRegisterDfcp.Name = "txtDecWordRegisterDfcp"
        Me.txtDecWordRegisterDfcp.ReadOnly = True
        Me.txtDecWordRegisterDfcp.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordRegisterDfcp.TabIndex = 3
        Me.txtDecWordRegisterDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRegisterDfcp
        '
        Me.txtRegisterDfcp.Location = New System.Drawing.Point(66, 31)
        Me.txtRegisterDfcp.MaxLength = 4
        Me.txtRegisterDfcp.Name = "txtRegisterDfcp"
        Me.txtRegisterDfcp.Size = New System.Drawing.Size(50, 20)
        Me.txtRegisterDfcp.TabIndex = 1
        Me.txtRegisterDfcp.Text = "0"
        Me.txtRegisterDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpVirtualDfcp
        '
        Me.grpVirtualDfcp.Controls.Add(Me.lblBitVirtualDfcp)
        Me.grpVirtualDfcp.Controls.Add(Me.lblHexVirtualDfcp)
        Me.grpVirtualDfcp.Controls.Add(Me.lblDecVirtualDfcp)
        Me.grpVirtualDfcp.Controls.Add(Me.lblWordVirtualDfcp)
        Me.grpVirtualDfcp.Controls.Add(Me.lblVirtualDfcp)
        Me.grpVirtualDfcp.Controls.Add(Me.txtBitVirtualDfcp)
        Me.grpVirtualDfcp.Controls.Add(Me.txtHexWordVirtualDfcp)
        Me.grpVirtualDfcp.Controls.Add(Me.txtDecWordVirtualDfcp)
        Me.grpVirtualDfcp.Controls.Add(Me.txtVirtualDfcp)
        Me.grpVirtualDfcp.Location = New System.Drawing.Point(6, 138)
        Me.grpVirtualDfcp.Name = "grpVirtualDfcp"
        Me.grpVirtualDfcp.Size = New System.Drawing.Size(565, 60)
        Me.grpVirtualDfcp.TabIndex = 2
        Me.grpVirtualDfcp.TabStop = False
        Me.grpVirtualDfcp.Text = "Virtual Points"
        '
        'lblBitVirtualDfcp
        '
        Me.lblBitVirtualDfcp.AutoSize = True
        Me.lblBitVirtualDfcp.Location = New System.Drawing.Point(526, 15)
        Me.lblBitVirtualDfcp.Name = "lblBitVirtualDfcp"
        Me.lblBitVirtualDfcp.Size = New System.Drawing.Size(19, 13)
        Me.lblBitVirtualDfcp.TabIndex = 8
        Me.lblBitVirtualDfcp.Text = "Bit"
        '
        'lblHexVirtualDfcp
        '
        Me.lblHexVirtualDfcp.AutoSize = True
        Me.lblHexVirtualDfcp.Location = New System.Drawing.Point(451, 15)
        Me.lblHexVirtualDfcp.Name = "lblHexVirtualDfcp"
        Me.lblHexVirtualDfcp.Size = New System.Drawing.Size(26, 13)
        Me.lblHexVirtualDfcp.TabIndex = 6
        Me.lblHexVirtualDfcp.Text = "Hex"
        '
        'lblDecVirtualDfcp
        '
        Me.lblDecVirtualDfcp.AutoSize = True
        Me.lblDecVirtualDfcp.Location = New System.Drawing.Point(329, 15)
        Me.lblDecVirtualDfcp.Name = "lblDecVirtualDfcp"
        Me.lblDecVirtualDfcp.Size = New System.Drawing.Size(27, 13)
        Me.lblDecVirtualDfcp.TabIndex = 4
        Me.lblDecVirtualDfcp.Text = "Dec"
        '
        'lblWordVirtualDfcp
        '
        Me.lblWordVirtualDfcp.AutoSize = True
        Me.lblWordVirtualDfcp.Location = New System.Drawing.Point(250, 34)
        Me.lblWordVirtualDfcp.Name = "lblWordVirtualDfcp"
        Me.lblWordVirtualDfcp.Size = New System.Drawing.Size(36, 13)
        Me.lblWordVirtualDfcp.TabIndex = 2
        Me.lblWordVirtualDfcp.Text = "Word:"
        '
        'lblVirtualDfcp
        '
        Me.lblVirtualDfcp.AutoSize = True
        Me.lblVirtualDfcp.Location = New System.Drawing.Point(6, 34)
        Me.lblVirtualDfcp.Name = "lblVirtualDfcp"
        Me.lblVirtualDfcp.Size = New System.Drawing.Size(39, 13)
        Me.lblVirtualDfcp.TabIndex = 0
        Me.lblVirtualDfcp.Text = "Virtual:"
        '
        'txtBitVirtualDfcp
        '
        Me.txtBitVirtualDfcp.BackColor = System.Drawing.Color.Yellow
        Me.txtBitVirtualDfcp.Location = New System.Drawing.Point(521, 31)
        Me.txtBitVirtualDfcp.Name = "txtBitVirtualDfcp"
        Me.txtBitVirtualDfcp.ReadOnly = True
        Me.txtBitVirtualDfcp.Size = New System.Drawing.Size(37, 20)
        Me.txtBitVirtualDfcp.TabIndex = 7
        Me.txtBitVirtualDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHexWordVirtualDfcp
        '
        Me.txtHexWordVirtualDfcp.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordVirtualDfcp.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordVirtualDfcp.Name = "txtHexWordVirtualDfcp"
        Me.txtHexWordVirtualDfcp.ReadOnly = True
        Me.txtHexWordVirtualDfcp.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordVirtualDfcp.TabIndex = 5
        Me.txtHexWordVirtualDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordVirtualDfcp
        '
        Me.txtDecWordVirtualDfcp.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordVirtualDfcp.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordVirtualDfcp.Name = "txtDecWordVirtualDfcp"
        Me.txtDecWordVirtualDfcp.ReadOnly = True
        Me.txtDecWordVirtualDfcp.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordVirtualDfcp.TabIndex = 3
        Me.txtDecWordVirtualDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVirtualDfcp
        '
        Me.txtVirtualDfcp.Location = New System.Drawing.Point(66, 31)
        Me.txtVirtualDfcp.MaxLength = 4
        Me.txtVirtualDfcp.Name = "txtVirtualDfcp"
        Me.txtVirtualDfcp.Size = New System.Drawing.Size(50, 20)
        Me.txtVirtualDfcp.TabIndex = 1
        Me.txtVirtualDfcp.Text = "1"
        Me.txtVirtualDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpOutputDfcp
        '
        Me.grpOutputDfcp.Controls.Add(Me.lblHexOutputDfcp)
        Me.grpOutputDfcp.Controls.Add(Me.lblDecOutputDfcp)
        Me.grpOutputDfcp.Controls.Add(Me.lblWordOutputDfcp)
        Me.grpOutputDfcp.Controls.Add(Me.lblOutputDfcp)
        Me.grpOutputDfcp.Controls.Add(Me.txtHexWordOutputDfcp)
        Me.grpOutputDfcp.Controls.Add(Me.txtDecWordOutputDfcp)
        Me.grpOutputDfcp.Controls.Add(Me.txtOutputDfcp)
        Me.grpOutputDfcp.Location = New System.Drawing.Point(6, 72)
        Me.grpOutputDfcp.Name = "grpOutputDfcp"
        Me.grpOutputDfcp.Size = New System.Drawing.Size(565, 60)
        Me.grpOutputDfcp.TabIndex = 1
        Me.grpOutputDfcp.TabStop = False
        Me.grpOutputDfcp.Text = "Real Output"
        '
        'lblHexOutputDfcp
        '
        Me.lblHexOutputDfcp.AutoSize = True
        Me.lblHexOutputDfcp.Location = New System.Drawing.Point(451, 15)
        Me.lblHexOutputDfcp.Name = "lblHexOutputDfcp"
        Me.lblHexOutputDfcp.Size = New System.Drawing.Size(26, 13)
        Me.lblHexOutputDfcp.TabIndex = 6
        Me.lblHexOutputDfcp.Text = "Hex"
        '
        'lblDecOutputDfcp
        '
        Me.lblDecOutputDfcp.AutoSize = True
        Me.lblDecOutputDfcp.Location = New System.Drawing.Point(329, 15)
        Me.lblDecOutputDfcp.Name = "lblDecOutputDfcp"
        Me.lblDecOutputDfcp.Size = New System.Drawing.Size(27, 13)
        Me.lblDecOutputDfcp.TabIndex = 4
        Me.lblDecOutputDfcp.Text = "Dec"
        '
        'lblWordOutputDfcp
        '
        Me.lblWordOutputDfcp.AutoSize = True
        Me.lblWordOutputDfcp.Location = New System.Drawing.Point(250, 34)
        Me.lblWordOutputDfcp.Name = "lblWordOutputDfcp"
        Me.lblWordOutputDfcp.Size = New System.Drawing.Size(36, 13)
        Me.lblWordOutputDfcp.TabIndex = 2
        Me.lblWordOutputDfcp.Text = "Word:"
        '
        'lblOutputDfcp
        '
        Me.lblOutputDfcp.AutoSize = True
        Me.lblOutputDfcp.Location = New System.Drawing.Point(6, 34)
        Me.lblOutputDfcp.Name = "lblOutputDfcp"
        Me.lblOutputDfcp.Size = New System.Drawing.Size(42, 13)
        Me.lblOutputDfcp.TabIndex = 0
        Me.lblOutputDfcp.Text = "Output:"
        '
        'txtHexWordOutputDfcp
        '
        Me.txtHexWordOutputDfcp.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordOutputDfcp.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordOutputDfcp.Name = "txtHexWordOutputDfcp"
        Me.txtHexWordOutputDfcp.ReadOnly = True
        Me.txtHexWordOutputDfcp.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordOutputDfcp.TabIndex = 5
        Me.txtHexWordOutputDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordOutputDfcp
        '
        Me.txtDecWordOutputDfcp.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordOutputDfcp.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordOutputDfcp.Name = "txtDecWordOutputDfcp"
        Me.txtDecWordOutputDfcp.ReadOnly = True
        Me.txtDecWordOutputDfcp.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordOutputDfcp.TabIndex = 3
        Me.txtDecWordOutputDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOutputDfcp
        '
        Me.txtOutputDfcp.Location = New System.Drawing.Point(66, 31)
        Me.txtOutputDfcp.MaxLength = 3
        Me.txtOutputDfcp.Name = "txtOutputDfcp"
        Me.txtOutputDfcp.Size = New System.Drawing.Size(50, 20)
        Me.txtOutputDfcp.TabIndex = 1
        Me.txtOutputDfcp.Text = "1"
        Me.txtOutputDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpInputDfcp
        '
        Me.grpInputDfcp.Controls.Add(Me.lblHexInputDfcp)
        Me.grpInputDfcp.Controls.Add(Me.lblDecInputDfcp)
        Me.grpInputDfcp.Controls.Add(Me.lblWordInputDfcp)
        Me.grpInputDfcp.Controls.Add(Me.lblInputDfcp)
        Me.grpInputDfcp.Controls.Add(Me.txtHexWordInputDfcp)
        Me.grpInputDfcp.Controls.Add(Me.txtDecWordInputDfcp)
        Me.grpInputDfcp.Controls.Add(Me.txtInputDfcp)
        Me.grpInputDfcp.Location = New System.Drawing.Point(6, 6)
        Me.grpInputDfcp.Name = "grpInputDfcp"
        Me.grpInputDfcp.Size = New System.Drawing.Size(565, 60)
        Me.grpInputDfcp.TabIndex = 0
        Me.grpInputDfcp.TabStop = False
        Me.grpInputDfcp.Text = "Real Input"
        '
        'lblHexInputDfcp
        '
        Me.lblHexInputDfcp.AutoSize = True
        Me.lblHexInputDfcp.Location = New System.Drawing.Point(451, 15)
        Me.lblHexInputDfcp.Name = "lblHexInputDfcp"
        Me.lblHexInputDfcp.Size = New System.Drawing.Size(26, 13)
        Me.lblHexInputDfcp.TabIndex = 6
        Me.lblHexInputDfcp.Text = "Hex"
        '
        'lblDecInputDfcp
        '
        Me.lblDecInputDfcp.AutoSize = True
        Me.lblDecInputDfcp.Location = New System.Drawing.Point(329, 15)
        Me.lblDecInputDfcp.Name = "lblDecInputDfcp"
        Me.lblDecInputDfcp.Size = New System.Drawing.Size(27, 13)
        Me.lblDecInputDfcp.TabIndex = 4
        Me.lblDecInputDfcp.Text = "Dec"
        '
        'lblWordInputDfcp
        '
        Me.lblWordInputDfcp.AutoSize = True
        Me.lblWordInputDfcp.Location = New System.Drawing.Point(250, 34)
        Me.lblWordInputDfcp.Name = "lblWordInputDfcp"
        Me.lblWordInputDfcp.Size = New System.Drawing.Size(36, 13)
        Me.lblWordInputDfcp.TabIndex = 2
        Me.lblWordInputDfcp.Text = "Word:"
        '
        'lblInputDfcp
        '
        Me.lblInputDfcp.AutoSize = True
        Me.lblInputDfcp.Location = New System.Drawing.Point(6, 34)
        Me.lblInputDfcp.Name = "lblInputDfcp"
        Me.lblInputDfcp.Size = New System.Drawing.Size(34, 13)
        Me.lblInputDfcp.TabIndex = 0
        Me.lblInputDfcp.Text = "Input:"
        '
        'txtHexWordInputDfcp
        '
        Me.txtHexWordInputDfcp.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordInputDfcp.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordInputDfcp.Name = "txtHexWordInputDfcp"
        Me.txtHexWordInputDfcp.ReadOnly = True
        Me.txtHexWordInputDfcp.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordInputDfcp.TabIndex = 5
        Me.txtHexWordInputDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordInputDfcp
        '
        Me.txtDecWordInputDfcp.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordInputDfcp.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordInputDfcp.Name = "txtDecWordInputDfcp"
        Me.txtDecWordInputDfcp.ReadOnly = True
        Me.txtDecWordInputDfcp.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordInputDfcp.TabIndex = 3
        Me.txtDecWordInputDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtInputDfcp
        '
        Me.txtInputDfcp.Location = New System.Drawing.Point(66, 31)
        Me.txtInputDfcp.MaxLength = 3
        Me.txtInputDfcp.Name = "txtInputDfcp"
        Me.txtInputDfcp.Size = New System.Drawing.Size(50, 20)
        Me.txtInputDfcp.TabIndex = 1
        Me.txtInputDfcp.Text = "1"
        Me.txtInputDfcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tpgDfts
        '
        Me.tpgDfts.Controls.Add(Me.grpOutputDfts)
        Me.tpgDfts.Controls.Add(Me.grpInputDfts)
        Me.tpgDfts.Location = New System.Drawing.Point(4, 22)
        Me.tpgDfts.Name = "tpgDfts"
        Me.tpgDfts.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgDfts.Size = New System.Drawing.Size(577, 408)
        Me.tpgDfts.TabIndex = 3
        Me.tpgDfts.Text = "DFTS"
        Me.tpgDfts.UseVisualStyleBackColor = True
        '
        'grpOutputDfts
        '
        Me.grpOutputDfts.Controls.Add(Me.lblHexOutputDfts)
        Me.grpOutputDfts.Controls.Add(Me.lblDecOutputDfts)
        Me.grpOutputDfts.Controls.Add(Me.lblWordOutputDfts)
        Me.grpOutputDfts.Controls.Add(Me.lblOutputDfts)
        Me.grpOutputDfts.Controls.Add(Me.txtHexWordOutputDfts)
        Me.grpOutputDfts.Controls.Add(Me.txtDecWordOutputDfts)
        Me.grpOutputDfts.Controls.Add(Me.txtOutputDfts)
        Me.grpOutputDfts.Location = New System.Drawing.Point(6, 72)
        Me.grpOutputDfts.Name = "grpOutputDfts"
        Me.grpOutputDfts.Size = New System.Drawing.Size(565, 60)
        Me.grpOutputDfts.TabIndex = 1
        Me.grpOutputDfts.TabStop = False
        Me.grpOutputDfts.Text = "Real Output"
        '
        'lblHexOutputDfts
        '
        Me.lblHexOutputDfts.AutoSize = True
        Me.lblHexOutputDfts.Location = New System.Drawing.Point(451, 15)
        Me.lblHexOutputDfts.Name = "lblHexOutputDfts"
        Me.lblHexOutputDfts.Size = New System.Drawing.Size(26, 13)
        Me.lblHexOutputDfts.TabIndex = 6
        Me.lblHexOutputDfts.Text = "Hex"
        '
        'lblDecOutputDfts
        '
        Me.lblDecOutputDfts.AutoSize = True
        Me.lblDecOutputDfts.Location = New System.Drawing.Point(329, 15)
        Me.lblDecOutputDfts.Name = "lblDecOutputDfts"
        Me.lblDecOutputDfts.Size = New System.Drawing.Size(27, 13)
        Me.lblDecOutputDfts.TabIndex = 4
        Me.lblDecOutputDfts.Text = "Dec"
        '
        'lblWordOutputDfts
        '
        Me.lblWordOutputDfts.AutoSize = True
        Me.lblWordOutputDfts.Location = New System.Drawing.Point(250, 34)
        Me.lblWordOutputDfts.Name = "lblWordOutputDfts"
        Me.lblWordOutputDfts.Size = New System.Drawing.Size(36, 13)
        Me.lblWordOutputDfts.TabIndex = 2
        Me.lblWordOutputDfts.Text = "Word:"
        '
        'lblOutputDfts
        '
        Me.lblOutputDfts.AutoSize = True
        Me.lblOutputDfts.Location = New System.Drawing.Point(6, 34)
        Me.lblOutputDfts.Name = "lblOutputDfts"
        Me.lblOutputDfts.Size = New System.Drawing.Size(42, 13)
        Me.lblOutputDfts.TabIndex = 0
        Me.lblOutputDfts.Text = "Output:"
        '
        'txtHexWordOutputDfts
        '
        Me.txtHexWordOutputDfts.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordOutputDfts.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordOutputDfts.Name = "txtHexWordOutputDfts"
        Me.txtHexWordOutputDfts.ReadOnly = True
        Me.txtHexWordOutputDfts.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordOutputDfts.TabIndex = 5
        Me.txtHexWordOutputDfts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordOutputDfts
        '
        Me.txtDecWordOutputDfts.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordOutputDfts.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordOutputDfts.Name = "txtDecWordOutputDfts"
        Me.txtDecWordOutputDfts.ReadOnly = True
        Me.txtDecWordOutputDfts.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordOutputDfts.TabIndex = 3
        Me.txtDecWordOutputDfts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOutputDfts
        '
        Me.txtOutputDfts.Location = New System.Drawing.Point(66, 31)
        Me.txtOutputDfts.MaxLength = 3
        Me.txtOutputDfts.Name = "txtOutputDfts"
        Me.txtOutputDfts.Size = New System.Drawing.Size(50, 20)
        Me.txtOutputDfts.TabIndex = 1
        Me.txtOutputDfts.Text = "1"
        Me.txtOutputDfts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpInputDfts
        '
        Me.grpInputDfts.Controls.Add(Me.lblHexInputDfts)
        Me.grpInputDfts.Controls.Add(Me.lblDecInputDfts)
        Me.grpInputDfts.Controls.Add(Me.lblWordInputDfts)
        Me.grpInputDfts.Controls.Add(Me.lblInputDfts)
        Me.grpInputDfts.Controls.Add(Me.txtHexWordInputDfts)
        Me.grpInputDfts.Controls.Add(Me.txtDecWordInputDfts)
        Me.grpInputDfts.Controls.Add(Me.txtInputDfts)
        Me.grpInputDfts.Location = New System.Drawing.Point(6, 6)
        Me.grpInputDfts.Name = "grpInputDfts"
        Me.grpInputDfts.Size = New System.Drawing.Size(565, 60)
        Me.grpInputDfts.TabIndex = 0
        Me.grpInputDfts.TabStop = False
        Me.grpInputDfts.Text = "Real Input"
        '
        'lblHexInputDfts
        '
        Me.lblHexInputDfts.AutoSize = True
        Me.lblHexInputDfts.Location = New System.Drawing.Point(451, 15)
        Me.lblHexInputDfts.Name = "lblHexInputDfts"
        Me.lblHexInputDfts.Size = New System.Drawing.Size(26, 13)
        Me.lblHexInputDfts.TabIndex = 6
        Me.lblHexInputDfts.Text = "Hex"
        '
        'lblDecInputDfts
        '
        Me.lblDecInputDfts.AutoSize = True
        Me.lblDecInputDfts.Location = New System.Drawing.Point(329, 15)
        Me.lblDecInputDfts.Name = "lblDecInputDfts"
        Me.lblDecInputDfts.Size = New System.Drawing.Size(27, 13)
        Me.lblDecInputDfts.TabIndex = 4
        Me.lblDecInputDfts.Text = "Dec"
        '
        'lblWordInputDfts
        '
        Me.lblWordInputDfts.AutoSize = True
        Me.lblWordInputDfts.Location = New System.Drawing.Point(250, 34)
        Me.lblWordInputDfts.Name = "lblWordInputDfts"
        Me.lblWordInputDfts.Size = New System.Drawing.Size(36, 13)
        Me.lblWordInputDfts.TabIndex = 2
        Me.lblWordInputDfts.Text = "Word:"
        '
        'lblInputDfts
        '
        Me.lblInputDfts.AutoSize = True
        Me.lblInputDfts.Location = New System.Drawing.Point(6, 34)
        Me.lblInputDfts.Name = "lblInputDfts"
        Me.lblInputDfts.Size = New System.Drawing.Size(34, 13)
        Me.lblInputDfts.TabIndex = 0
        Me.lblInputDfts.Text = "Input:"
        '
        'txtHexWordInputDfts
        '
        Me.txtHexWordInputDfts.BackColor = System.Drawing.Color.Cyan
        Me.txtHexWordInputDfts.Location = New System.Drawing.Point(415, 31)
        Me.txtHexWordInputDfts.Name = "txtHexWordInputDfts"
        Me.txtHexWordInputDfts.ReadOnly = True
        Me.txtHexWordInputDfts.Size = New System.Drawing.Size(100, 20)
        Me.txtHexWordInputDfts.TabIndex = 5
        Me.txtHexWordInputDfts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDecWordInputDfts
        '
        Me.txtDecWordInputDfts.BackColor = System.Drawing.Color.Yellow
        Me.txtDecWordInputDfts.Location = New System.Drawing.Point(296, 31)
        Me.txtDecWordInputDfts.Name = "txtDecWordInputDfts"
        Me.txtDecWordInputDfts.ReadOnly = True
        Me.txtDecWordInputDfts.Size = New System.Drawing.Size(100, 20)
        Me.txtDecWordInputDfts.TabIndex = 3
        Me.txtDecWordInputDfts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtInputDfts
        '
        Me.txtInputDfts.Location = New System.Drawing.Point(66, 31)
        Me.txtInputDfts.MaxLength = 3
        Me.txtInputDfts.Name = "txtInputDfts"
        Me.txtInputDfts.Size = New System.Drawing.Size(50, 20)
        Me.txtInputDfts.TabIndex = 1
        Me.txtInputDfts.Text = "1"
        Me.txtInputDfts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tpgDfcpDfck2
        '
        Me.tpgDfcpDfck2.Controls.Add(Me.grpResultDfck2)
        Me.tpgDfcpDfck2.Controls.Add(Me.grpIdDfck2)
        Me.tpgDfcpDfck2.Location = New System.Drawing.Point(4, 22)
        Me.tpgDfcpDfck2.Name = "tpgDfcpDfck2"
        Me.tpgDfcpDfck2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgDfcpDfck2.Size = New System.Drawing.Size(577, 408)
        Me.tpgDfcpDfck2.TabIndex = 4
        Me.tpgDfcpDfck2.Text = "DFCP/DFCK2"
        Me.tpgDfcpDfck2.UseVisualStyleBackColor = True
        '
        'grpResultDfck2
        '
        Me.grpResultDfck2.Controls.Add(Me.optHexDfck2)
        Me.grpResultDfck2.Controls.Add(Me.optDecDfck2)
        Me.grpResultDfck2.Controls.Add(Me.grpAscii)
        Me.grpResultDfck2.Controls.Add(Me.grpTimeSlot)
        Me.grpResultDfck2.Location = New System.Drawing.Point(6, 72)
        Me.grpResultDfck2.Name = "grpResultDfck2"
        Me.grpResultDfck2.Size = New System.Drawing.Size(565, 330)
        Me.grpResultDfck2.TabIndex = 1
        Me.grpResultDfck2.TabStop = False
        Me.grpResultDfck2.Text = "Time slots and description lines"
        '
        'optHexDfck2
        '
        Me.optHexDfck2.AutoSize = True
        Me.optHexDfck2.Location = New System.Drawing.Point(158, 225)
        Me.optHexDfck2.Name = "optHexDfck2"
        Me.optHexDfck2.Size = New System.Drawing.Size(118, 17)
        Me.optHexDfck2.TabIndex = 3
        Me.optHexDfck2.TabStop = True
        Me.optHexDfck2.Text = "Hexadecimal format"
        Me.optHexDfck2.UseVisualStyleBackColor = True
        '
        'optDecDfck2
        '
        Me.optDecDfck2.AutoSize = True
        Me.optDecDfck2.Location = New System.Drawing.Point(158, 202)
        Me.optDecDfck2.Name = "optDecDfck2"
        Me.optDecDfck2.Size = New System.Drawing.Size(95, 17)
        Me.optDecDfck2.TabIndex = 2
        Me.optDecDfck2.TabStop = True
        Me.optDecDfck2.Text = "Decimal format"
        Me.optDecDfck2.UseVisualStyleBackColor = True
        '
        'grpAscii
        '
        Me.grpAscii.Controls.Add(Me.lblDecHexDfck2a)
        Me.grpAscii.Controls.Add(Me.lblDecHexDfck2b)
        Me.grpAscii.Controls.Add(Me.lblResetDfck2)
        Me.grpAscii.Controls.Add(Me.lblModeDfck2)
        Me.grpAscii.Controls.Add(Me.txtResetDfck2)
        Me.grpAscii.Controls.Add(Me.txtModeDfck2)
        Me.grpAscii.Controls.Add(Me.dgvAscii)
        Me.grpAscii.Location = New System.Drawing.Point(151, 19)
        Me.grpAscii.Name = "grpAscii"
        Me.grpAscii.Size = New System.Drawing.Size(400, 142)
        Me.grpAscii.TabIndex = 1
        Me.grpAscii.TabStop = False
        Me.grpAscii.Text = "Description (ASCII)"
        '
        'lblDecHexDfck2a
        '
        Me.lblDecHexDfck2a.AutoSize = True
        Me.lblDecHexDfck2a.Location = New System.Drawing.Point(176, 94)
        Me.lblDecHexDfck2a.Name = "lblDecHexDfck2a"
        Me.lblDecHexDfck2a.Size = New System.Drawing.Size(27, 13)
        Me.lblDecHexDfck2a.TabIndex = 3
        Me.lblDecHexDfck2a.Text = "Dec"
        '
        'lblDecHexDfck2b
        '
        Me.lblDecHexDfck2b.AutoSize = True
        Me.lblDecHexDfck2b.Location = New System.Drawing.Point(294, 94)
        Me.lblDecHexDfck2b.Name = "lblDecHexDfck2b"
        Me.lblDecHexDfck2b.Size = New System.Drawing.Size(27, 13)
        Me.lblDecHexDfck2b.TabIndex = 6
        Me.lblDecHexDfck2b.Text = "Dec"
        '
        'lblResetDfck2
        '
        Me.lblResetDfck2.AutoSize = True
        Me.lblResetDfck2.Location = New System.Drawing.Point(226, 113)
        Me.lblResetDfck2.Name = "lblResetDfck2"
        Me.lblResetDfck2.Size = New System.Drawing.Size(35, 13)
        Me.lblResetDfck2.TabIndex = 4
        Me.lblResetDfck2.Text = "Reset"
        '
        'lblModeDfck2
        '
        Me.lblModeDfck2.AutoSize = True
        Me.lblModeDfck2.Location = New System.Drawing.Point(16, 113)
        Me.lblModeDfck2.Name = "lblModeDfck2"
        Me.lblModeDfck2.Size = New System.Drawing.Size(113, 13)
        Me.lblModeDfck2.TabIndex = 1
        Me.lblModeDfck2.Text = "Mode (Auto, ON, OFF)"
        '
        'txtResetDfck2
        '
        Me.txtResetDfck2.BackColor = System.Drawing.Color.Yellow
        Me.txtResetDfck2.Location = New System.Drawing.Point(286, 110)
        Me.txtResetDfck2.MaxLength = 2
        Me.txtResetDfck2.Name = "txtResetDfck2"
        Me.txtResetDfck2.ReadOnly = True
        Me.txtResetDfck2.Size = New System.Drawing.Size(50, 20)
        Me.txtResetDfck2.TabIndex = 5
        Me.txtResetDfck2.TabStop = False
        Me.txtResetDfck2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtModeDfck2
        '
        Me.txtModeDfck2.BackColor = System.Drawing.Color.Yellow
        Me.txtModeDfck2.Location = New System.Drawing.Point(170, 110)
        Me.txtModeDfck2.MaxLength = 1
        Me.txtModeDfck2.Name = "txtModeDfck2"
        Me.txtModeDfck2.ReadOnly = True
        Me.txtModeDfck2.Size = New System.Drawing.Size(50, 20)
        Me.txtModeDfck2.TabIndex = 2
        Me.txtModeDfck2.TabStop = False
        Me.txtModeDfck2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dgvAscii
        '
        Me.dgvAscii.AllowUserToAddRows = False
        Me.dgvAscii.AllowUserToDeleteRows = False
        Me.dgvAscii.AllowUserToResizeColumns = False
        Me.dgvAscii.AllowUserToResizeRows = False
        Me.dgvAscii.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvAscii.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvAscii.ColumnHeadersHeight = 25
        Me.dgvAscii.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvAscii.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvAscii.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgvAscii.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAscii.Location = New System.Drawing.Point(7, 16)
        Me.dgvAscii.MultiSelect = False
        Me.dgvAscii.Name = "dgvAscii"
        Me.dgvAscii.RowHeadersWidth = 60
        Me.dgvAscii.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvAscii.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvAscii.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvAscii.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvAscii.ShowCellErrors = False
        Me.dgvAscii.ShowCellToolTips = False
        Me.dgvAscii.ShowEditingIcon = False
        Me.dgvAscii.ShowRowErrors = False
        Me.dgvAscii.Size = New System.Drawing.Size(384, 70)
        Me.dgvAscii.TabIndex = 0
        Me.dgvAscii.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn1.HeaderText = "Chr 1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 40
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn2.HeaderText = "Chr 2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 40
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column3.HeaderText = "Chr 3"
        Me.Column3.Name = "Column3"
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 40
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column4.HeaderText = "Chr 4"
        Me.Column4.Name = "Column4"
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.Width = 40
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column5.HeaderText = "Chr 5"
        Me.Column5.Name = "Column5"
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 40
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column6.HeaderText = "Chr 6"
        Me.Column6.Name = "Column6"
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 40
        '
        'Column7
        '
        Me.Column7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column7.HeaderText = "Chr 7"
        Me.Column7.Name = "Column7"
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column7.Width = 40
        '
        'Column8
        '
        Me.Column8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column8.HeaderText = "Chr 8"
        Me.Column8.Name = "Column8"
        Me.Column8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 40
        '
        'grpTimeSlot
        '
        Me.grpTimeSlot.Controls.Add(Me.dgvTimeSlot)
        Me.grpTimeSlot.Location = New System.Drawing.Point(6, 19)
        Me.grpTimeSlot.Name = "grpTimeSlot"
        Me.grpTimeSlot.Size = New System.Drawing.Size(139, 300)
        Me.grpTimeSlot.TabIndex = 0
        Me.grpTimeSlot.TabStop = False
        Me.grpTimeSlot.Text = "Time slot"
        '
        'dgvTimeSlot
        '
        Me.dgvTimeSlot.AllowUserToAddRows = False
        Me.dgvTimeSlot.AllowUserToDeleteRows = False
        Me.dgvTimeSlot.AllowUserToResizeColumns = False
        Me.dgvTimeSlot.AllowUserToResizeRows = False
        Me.dgvTimeSlot.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvTimeSlot.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvTimeSlot.ColumnHeadersHeight = 25
        Me.dgvTimeSlot.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvTimeSlot.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTimeSlot.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvTimeSlot.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvTimeSlot.Location = New System.Drawing.Point(7, 16)
        Me.dgvTimeSlot.MultiSelect = False
        Me.dgvTimeSlot.Name = "dgvTimeSlot"
        Me.dgvTimeSlot.RowHeadersWidth = 30
        Me.dgvTimeSlot.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTimeSlot.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvTimeSlot.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvTimeSlot.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvTimeSlot.ShowCellErrors = False
        Me.dgvTimeSlot.ShowCellToolTips = False
        Me.dgvTimeSlot.ShowEditingIcon = False
        Me.dgvTimeSlot.ShowRowErrors = False
        Me.dgvTimeSlot.Size = New System.Drawing.Size(126, 279)
        Me.dgvTimeSlot.TabIndex = 0
        Me.dgvTimeSlot.TabStop = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column1.HeaderText = "ON"
        Me.Column1.MaxInputLength = 2
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 40
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column2.HeaderText = "OFF"
        Me.Column2.MaxInputLength = 2
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 40
        '
        'grpIdDfck2
        '
        Me.grpIdDfck2.Controls.Add(Me.lblZoneDfck2)
        Me.grpIdDfck2.Controls.Add(Me.lblIdDfck2)
        Me.grpIdDfck2.Controls.Add(Me.txtZoneDfck2)
        Me.grpIdDfck2.Controls.Add(Me.txtIdDfck2)
        Me.grpIdDfck2.Location = New System.Drawing.Point(6, 6)
        Me.grpIdDfck2.Name = "grpIdDfck2"
        Me.grpIdDfck2.Size = New System.Drawing.Size(565, 60)
        Me.grpIdDfck2.TabIndex = 0
        Me.grpIdDfck2.TabStop = False
        Me.grpIdDfck2.Text = "DFCK2 ID and Zone"
        '
        'lblZoneDfck2
        '
        Me.lblZoneDfck2.AutoSize = True
        Me.lblZoneDfck2.Location = New System.Drawing.Point(122, 34)
        Me.lblZoneDfck2.Name = "lblZoneDfck2"
        Me.lblZoneDfck2.Size = New System.Drawing.Size(35, 13)
        Me.lblZoneDfck2.TabIndex = 2
        Me.lblZoneDfck2.Text = "Zone:"
        '
        'lblIdDfck2
        '
        Me.lblIdDfck2.AutoSize = True
        Me.lblIdDfck2.Location = New System.Drawing.Point(6, 34)
        Me.lblIdDfck2.Name = "lblIdDfck2"
        Me.lblIdDfck2.Size = New System.Drawing.Size(21, 13)
        Me.lblIdDfck2.TabIndex = 0
        Me.lblIdDfck2.Text = "ID:"
        '
        'txtZoneDfck2
        '
        Me.txtZoneDfck2.Location = New System.Drawing.Point(182, 31)
        Me.txtZoneDfck2.MaxLength = 2
        Me.txtZoneDfck2.Name = "txtZoneDfck2"
        Me.txtZoneDfck2.Size = New System.Drawing.Size(50, 20)
        Me.txtZoneDfck2.TabIndex = 3
        Me.txtZoneDfck2.Text = "1"
        Me.txtZoneDfck2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIdDfck2
        '
        Me.txtIdDfck2.Location = New System.Drawing.Point(66, 31)
        Me.txtIdDfck2.MaxLength = 1
        Me.txtIdDfck2.Name = "txtIdDfck2"
        Me.txtIdDfck2.Size = New System.Drawing.Size(50, 20)
        Me.txtIdDfck2.TabIndex = 1
        Me.txtIdDfck2.Text = "1"
        Me.txtIdDfck2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tpgDfcpDfcl
        '
        Me.tpgDfcpDfcl.Controls.Add(Me.grpResultDfcl)
        Me.tpgDfcpDfcl.Controls.Add(Me.grpIdDfcl)
        Me.tpgDfcpDfcl.Location = New System.Drawing.Point(4, 22)
        Me.tpgDfcpDfcl.Name = "tpgDfcpDfcl"
        Me.tpgDfcpDfcl.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgDfcpDfcl.Size = New System.Drawing.Size(577, 408)
        Me.tpgDfcpDfcl.TabIndex = 5
        Me.tpgDfcpDfcl.Text = "DFCP/DFCL"
        Me.tpgDfcpDfcl.UseVisualStyleBackColor = True
        '
        'grpResultDfcl
        '
        Me.grpResultDfcl.Controls.Add(Me.grpDescription)
        Me.grpResultDfcl.Controls.Add(Me.grpOperation)
        Me.grpResultDfcl.Controls.Add(Me.grpSetPoint)
        Me.grpResultDfcl.Controls.Add(Me.optHexDfcl)
        Me.grpResultDfcl.Controls.Add(Me.optDecDfcl)
        Me.grpResultDfcl.Location = New System.Drawing.Point(6, 72)
        Me.grpResultDfcl.Name = "grpResultDfcl"
        Me.grpResultDfcl.Size = New System.Drawing.Size(565, 331)
        Me.grpResultDfcl.TabIndex = 1
        Me.grpResultDfcl.TabStop = False
        Me.grpResultDfcl.Text = "Time slots and description lines"
        '
        'grpDescription
        '
        Me.grpDescription.Controls.Add(Me.dgvDescription)
        Me.grpDescription.Location = New System.Drawing.Point(6, 237)
        Me.grpDescription.Name = "grpDescription"
        Me.grpDescription.Size = New System.Drawing.Size(555, 70)
        Me.grpDescription.TabIndex = 2
        Me.grpDescription.TabStop = False
        Me.grpDescription.Text = "Description (ASCII)"
        '
        'dgvDescription
        '
        Me.dgvDescription.AllowUserToAddRows = False
        Me.dgvDescription.AllowUserToDeleteRows = False
        Me.dgvDescription.AllowUserToResizeColumns = False
        Me.dgvDescription.AllowUserToResizeRows = False
        Me.dgvDescription.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvDescription.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvDescription.ColumnHeadersHeight = 25
        Me.dgvDescription.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvDescription.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.Column9, Me.Column10, Me.Column11, Me.Column12})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvDescription.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgvDescription.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvDescription.Location = New System.Drawing.Point(7, 16)
        Me.dgvDescription.MultiSelect = False
        Me.dgvDescription.Name = "dgvDescription"
        Me.dgvDescription.RowHeadersWidth = 60
        Me.dgvDescription.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvDescription.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvDescription.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvDescription.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvDescription.ShowCellErrors = False
        Me.dgvDescription.ShowCellToolTips = False
        Me.dgvDescription.ShowEditingIcon = False
        Me.dgvDescription.ShowRowErrors = False
        Me.dgvDescription.Size = New System.Drawing.Size(541, 45)
        Me.dgvDescription.TabIndex = 0
        Me.dgvDescription.TabStop = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn15.HeaderText = "Chr 1"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn15.Width = 40
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn16.HeaderText = "Chr 2"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn16.Width = 40
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn17.HeaderText = "Chr 3"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn17.Width = 40
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn18.HeaderText = "Chr 4"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn18.Width = 40
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn19.HeaderText = "Chr 5"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn19.Width = 40
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn20.HeaderText = "Chr6"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn20.Width = 40
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn21.HeaderText = "Chr 7"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn21.Width = 40
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn22.HeaderText = "Chr 8"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn22.Width = 40
        '
        'Column9
        '
        Me.Column9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column9.HeaderText = "Chr 9"
        Me.Column9.Name = "Column9"
        Me.Column9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column9.Width = 40
        '
        'Column10
        '
        Me.Column10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column10.HeaderText = "Chr10"
        Me.Column10.Name = "Column10"
        Me.Column10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Width = 40
        '
        'Column11
        '
        Me.Column11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column11.HeaderText = "Chr11"
        Me.Column11.Name = "Column11"
        Me.Column11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column11.Width = 40
        '
        'Column12
        '
        Me.Column12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column12.HeaderText = "Chr12"
        Me.Column12.Name = "Column12"
        Me.Column12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column12.Width = 40
        '
        'grpOperation
        '
        Me.grpOperation.Controls.Add(Me.dgvOperation)
        Me.grpOperation.Location = New System.Drawing.Point(6, 121)
        Me.grpOperation.Name = "grpOperation"
        Me.grpOperation.Size = New System.Drawing.Size(555, 110)
        Me.grpOperation.TabIndex = 1
        Me.grpOperation.TabStop = False
        Me.grpOperation.Text = "Time Table"
        '
        'dgvOperation
        '
        Me.dgvOperation.AllowUserToAddRows = False
        Me.dgvOperation.AllowUserToDeleteRows = False
        Me.dgvOperation.AllowUserToResizeColumns = False
        Me.dgvOperation.AllowUserToResizeRows = False
        Me.dgvOperation.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvOperation.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvOperation.ColumnHeadersHeight = 25
        Me.dgvOperation.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvOperation.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.Column13, Me.Column14, Me.Column15, Me.Column16})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvOperation.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvOperation.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvOperation.Location = New System.Drawing.Point(7, 16)
        Me.dgvOperation.MultiSelect = False
        Me.dgvOperation.Name = "dgvOperation"
        Me.dgvOperation.RowHeadersWidth = 60
        Me.dgvOperation.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvOperation.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgvOperation.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvOperation.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvOperation.ShowCellErrors = False
        Me.dgvOperation.ShowCellToolTips = False
        Me.dgvOperation.ShowEditingIcon = False
        Me.dgvOperation.ShowRowErrors = False
        Me.dgvOperation.Size = New System.Drawing.Size(541, 86)
        Me.dgvOperation.TabIndex = 0
        Me.dgvOperation.TabStop = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn9.HeaderText = "SunW"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 40
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn10.HeaderText = "SunS"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Width = 40
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn11.HeaderText = "MonW"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Width = 40
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn12.HeaderText = "MonS"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Width = 40
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn13.HeaderText = "TueW"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.Width = 40
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn14.HeaderText = "TueS"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn14.Width = 40
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "WedW"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 40
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "WedS"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 40
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "ThuW"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 40
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "ThuS"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 40
        '
        'Column13
        '
        Me.Column13.HeaderText = "FriW"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 40
        '
        'Column14
        '
        Me.Column14.HeaderText = "FriS"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 40
        '
        'Column15
        '
        Me.Column15.HeaderText = "SatW"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 40
        '
        'Column16
        '
        Me.Column16.HeaderText = "SatS"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 40
        '
        'grpSetPoint
        '
        Me.grpSetPoint.Controls.Add(Me.lblDecHexDfcla)
        Me.grpSetPoint.Controls.Add(Me.lblDecHexDfclb)
        Me.grpSetPoint.Controls.Add(Me.lblResetDfcl)
        Me.grpSetPoint.Controls.Add(Me.lblSeasonDfcl)
        Me.grpSetPoint.Controls.Add(Me.txtResetDfcl)
        Me.grpSetPoint.Controls.Add(Me.txtSeasonDfcl)
        Me.grpSetPoint.Controls.Add(Me.dgvSetPoint)
        Me.grpSetPoint.Location = New System.Drawing.Point(6, 19)
        Me.grpSetPoint.Name = "grpSetPoint"
        Me.grpSetPoint.Size = New System.Drawing.Size(555, 96)
        Me.grpSetPoint.TabIndex = 0
        Me.grpSetPoint.TabStop = False
        Me.grpSetPoint.Text = "Set Point Table"
        '
        'lblDecHexDfcla
        '
        Me.lblDecHexDfcla.AutoSize = True
        Me.lblDecHexDfcla.Location = New System.Drawing.Point(371, 29)
        Me.lblDecHexDfcla.Name = "lblDecHexDfcla"
        Me.lblDecHexDfcla.Size = New System.Drawing.Size(27, 13)
        Me.lblDecHexDfcla.TabIndex = 3
        Me.lblDecHexDfcla.Text = "Dec"
        '
        'lblDecHexDfclb
        '
        Me.lblDecHexDfclb.AutoSize = True
        Me.lblDecHexDfclb.Location = New System.Drawing.Point(489, 29)
        Me.lblDecHexDfclb.Name = "lblDecHexDfclb"
        Me.lblDecHexDfclb.Size = New System.Drawing.Size(27, 13)
        Me.lblDecHexDfclb.TabIndex = 6
        Me.lblDecHexDfclb.Text = "Dec"
        '
        'lblResetDfcl
        '
        Me.lblResetDfcl.AutoSize = True
        Me.lblResetDfcl.Location = New System.Drawing.Point(440, 48)
        Me.lblResetDfcl.Name = "lblResetDfcl"
        Me.lblResetDfcl.Size = New System.Drawing.Size(35, 13)
        Me.lblResetDfcl.TabIndex = 4
        Me.lblResetDfcl.Text = "Reset"
        '
        'lblSeasonDfcl
        '
        Me.lblSeasonDfcl.AutoSize = True
        Me.lblSeasonDfcl.Location = New System.Drawing.Point(316, 48)
        Me.lblSeasonDfcl.Name = "lblSeasonDfcl"
        Me.lblSeasonDfcl.Size = New System.Drawing.Size(43, 13)
        Me.lblSeasonDfcl.TabIndex = 1
        Me.lblSeasonDfcl.Text = "Season"
        '
        'txtResetDfcl
        '
        Me.txtResetDfcl.BackColor = System.Drawing.Color.Yellow
        Me.txtResetDfcl.Location = New System.Drawing.Point(481, 45)
        Me.txtResetDfcl.MaxLength = 2
        Me.txtResetDfcl.Name = "txtResetDfcl"
        Me.txtResetDfcl.ReadOnly = True
        Me.txtResetDfcl.Size = New System.Drawing.Size(50, 20)
        Me.txtResetDfcl.TabIndex = 5
        Me.txtResetDfcl.TabStop = False
        Me.txtResetDfcl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSeasonDfcl
        '
        Me.txtSeasonDfcl.BackColor = System.Drawing.Color.Yellow
        Me.txtSeasonDfcl.Location = New System.Drawing.Point(365, 45)
        Me.txtSeasonDfcl.MaxLength = 1
        Me.txtSeasonDfcl.Name = "txtSeasonDfcl"
        Me.txtSeasonDfcl.ReadOnly = True
        Me.txtSeasonDfcl.Size = New System.Drawing.Size(50, 20)
        Me.txtSeasonDfcl.TabIndex = 2
        Me.txtSeasonDfcl.TabStop = False
        Me.txtSeasonDfcl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dgvSetPoint
        '
        Me.dgvSetPoint.AllowUserToAddRows = False
        Me.dgvSetPoint.AllowUserToDeleteRows = False
        Me.dgvSetPoint.AllowUserToResizeColumns = False
        Me.dgvSetPoint.AllowUserToResizeRows = False
        Me.dgvSetPoint.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSetPoint.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.dgvSetPoint.ColumnHeadersHeight = 25
        Me.dgvSetPoint.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSetPoint.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSetPoint.DefaultCellStyle = DataGridViewCellStyle14
        Me.dgvSetPoint.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvSetPoint.Location = New System.Drawing.Point(7, 16)
        Me.dgvSetPoint.MultiSelect = False
        Me.dgvSetPoint.Name = "dgvSetPoint"
        Me.dgvSetPoint.RowHeadersWidth = 60
        Me.dgvSetPoint.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSetPoint.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.dgvSetPoint.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvSetPoint.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvSetPoint.ShowCellErrors = False
        Me.dgvSetPoint.ShowCellToolTips = False
        Me.dgvSetPoint.ShowEditingIcon = False
        Me.dgvSetPoint.ShowRowErrors = False
        Me.dgvSetPoint.Size = New System.Drawing.Size(303, 70)
        Me.dgvSetPoint.TabIndex = 0
        Me.dgvSetPoint.TabStop = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn3.HeaderText = "T1"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 40
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn4.HeaderText = "T2"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 40
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn5.HeaderText = "T3"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 40
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn6.HeaderText = "T4"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 40
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn7.HeaderText = "T5"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 40
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn8.HeaderText = "T0"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 40
        '
        'optHexDfcl
        '
        Me.optHexDfcl.AutoSize = True
        Me.optHexDfcl.Location = New System.Drawing.Point(274, 311)
        Me.optHexDfcl.Name = "optHexDfcl"
        Me.optHexDfcl.Size = New System.Drawing.Size(118, 17)
        Me.optHexDfcl.TabIndex = 4
        Me.optHexDfcl.Text = "Hexadecimal format"
        Me.optHexDfcl.UseVisualStyleBackColor = True
        '
        'optDecDfcl
        '
        Me.optDecDfcl.AutoSize = True
        Me.optDecDfcl.Location = New System.Drawing.Point(169, 311)
        Me.optDecDfcl.Name = "optDecDfcl"
        Me.optDecDfcl.Size = New System.Drawing.Size(95, 17)
        Me.optDecDfcl.TabIndex = 3
        Me.optDecDfcl.Text = "Decimal format"
        Me.optDecDfcl.UseVisualStyleBackColor = True
        '
        'grpIdDfcl
        '
        Me.grpIdDfcl.Controls.Add(Me.lblPointDfcl)
        Me.grpIdDfcl.Controls.Add(Me.lblZoneDfcl)
        Me.grpIdDfcl.Controls.Add(Me.txtPointDfcl)
        Me.grpIdDfcl.Controls.Add(Me.lblIdDfcl)
        Me.grpIdDfcl.Controls.Add(Me.txtZoneDfcl)
        Me.grpIdDfcl.Controls.Add(Me.txtIdDfcl)
        Me.grpIdDfcl.Location = New System.Drawing.Point(6, 6)
        Me.grpIdDfcl.Name = "grpIdDfcl"
        Me.grpIdDfcl.Size = New System.Drawing.Size(565, 60)
        Me.grpIdDfcl.TabIndex = 0
        Me.grpIdDfcl.TabStop = False
        Me.grpIdDfcl.Text = "DFCL ID and Zone"
        '
        'lblPointDfcl
        '
        Me.lblPointDfcl.AutoSize = True
        Me.lblPointDfcl.Location = New System.Drawing.Point(238, 34)
        Me.lblPointDfcl.Name = "lblPointDfcl"
        Me.lblPointDfcl.Size = New System.Drawing.Size(53, 13)
        Me.lblPointDfcl.TabIndex = 4
        Me.lblPointDfcl.Text = "Timestep:"
        '
        'lblZoneDfcl
        '
        Me.lblZoneDfcl.AutoSize = True
        Me.lblZoneDfcl.Location = New System.Drawing.Point(122, 34)
        Me.lblZoneDfcl.Name = "lblZoneDfcl"
        Me.lblZoneDfcl.Size = New System.Drawing.Size(35, 13)
        Me.lblZoneDfcl.TabIndex = 2
        Me.lblZoneDfcl.Text = "Zone:"
        '
        'txtPointDfcl
        '
        Me.txtPointDfcl.Location = New System.Drawing.Point(298, 31)
        Me.txtPointDfcl.MaxLength = 2
        Me.txtPointDfcl.Name = "txtPointDfcl"
        Me.txtPointDfcl.Size = New System.Drawing.Size(50, 20)
        Me.txtPointDfcl.TabIndex = 5
        Me.txtPointDfcl.Text = "1"
        Me.txtPointDfcl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblIdDfcl
        '
        Me.lblIdDfcl.AutoSize = True
        Me.lblIdDfcl.Location = New System.Drawing.Point(6, 34)
        Me.lblIdDfcl.Name = "lblIdDfcl"
        Me.lblIdDfcl.Size = New System.Drawing.Size(21, 13)
        Me.lblIdDfcl.TabIndex = 0
        Me.lblIdDfcl.Text = "ID:"
        '
        'txtZoneDfcl
        '
        Me.txtZoneDfcl.Location = New System.Drawing.Point(182, 31)
        Me.txtZoneDfcl.MaxLength = 2
        Me.txtZoneDfcl.Name = "txtZoneDfcl"
        Me.txtZoneDfcl.Size = New System.Drawing.Size(50, 20)
        Me.txtZoneDfcl.TabIndex = 3
        Me.txtZoneDfcl.Text = "1"
        Me.txtZoneDfcl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIdDfcl
        '
        Me.txtIdDfcl.Location = New System.Drawing.Point(66, 31)
        Me.txtIdDfcl.MaxLength = 2
        Me.txtIdDfcl.Name = "txtIdDfcl"
        Me.txtIdDfcl.Size = New System.Drawing.Size(50, 20)
        Me.txtIdDfcl.TabIndex = 1
        Me.txtIdDfcl.Text = "1"
        Me.txtIdDfcl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFinder})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(605, 24)
        Me.mnuMain.TabIndex = 1
        Me.mnuMain.Text = "MenuStrip1"
        '
        'mnuFinder
        '
        Me.mnuFinder.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuFinderWord, Me.smnuFinderSource, Me.smnu_Finder_Sep1, Me.smnuFinderExit})
        Me.mnuFinder.Name = "mnuFinder"
        Me.mnuFinder.Size = New System.Drawing.Size(49, 20)
        Me.mnuFinder.Text = "&Finder"
        '
        'smnuFinderWord
        '
        Me.smnuFinderWord.Checked = True
        Me.smnuFinderWord.CheckState = System.Windows.Forms.CheckState.Checked
        Me.smnuFinderWord.Name = "smnuFinderWord"
        Me.smnuFinderWord.Size = New System.Drawing.Size(107, 22)
        Me.smnuFinderWord.Text = "Word"
        '
        'smnuFinderSource
        '
        Me.smnuFinderSource.Name = "smnuFinderSource"
        Me.smnuFinderSource.Size = New System.Drawing.Size(107, 22)
        Me.smnuFinderSource.Text = "&Source"
        '
        'smnu_Finder_Sep1
        '
        Me.smnu_Finder_Sep1.Name = "smnu_Finder_Sep1"
        Me.smnu_Finder_Sep1.Size = New System.Drawing.Size(104, 6)
        '
        'smnuFinderExit
        '
        Me.smnuFinderExit.Name = "smnuFinderExit"
        Me.smnuFinderExit.Size = New System.Drawing.Size(107, 22)
        Me.smnuFinderExit.Text = "&Exit"
        '
        'frmWordFinder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 465)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.tabDevice)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWordFinder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Word Finder"
        Me.tabDevice.ResumeLayout(False)
        Me.tpgMcpxt.ResumeLayout(False)
        Me.grpCounterMcpxt.ResumeLayout(False)
        Me.grpCounterMcpxt.PerformLayout()
        Me.grpRegisterMcpxt.ResumeLayout(False)
        Me.grpRegisterMcpxt.PerformLayout()
        Me.grpVirtualMcpxt.ResumeLayout(False)
        Me.grpVirtualMcpxt.PerformLayout()
        Me.grpOutputMcpxt.ResumeLayout(False)
        Me.grpOutputMcpxt.PerformLayout()
        Me.grpInputMcpxt.ResumeLayout(False)
        Me.grpInputMcpxt.PerformLayout()
        Me.tpgMcpplus.ResumeLayout(False)
        Me.grpOutputMcpplus.ResumeLayout(False)
        Me.grpOutputMcpplus.PerformLayout()
        Me.grpInputMcpplus.ResumeLayout(False)
        Me.grpInputMcpplus.PerformLayout()
        Me.grpCounterMcpplus.ResumeLayout(False)
        Me.grpCounterMcpplus.PerformLayout()
        Me.grpVirtualMcpplus.ResumeLayout(False)
        Me.grpVirtualMcpplus.PerformLayout()
        Me.grpCounterInputMcpplus.ResumeLayout(False)
        Me.grpCounterInputMcpplus.PerformLayout()
        Me.grpAnalogInputMcpplus.ResumeLayout(False)
        Me.grpAnalogInputMcpplus.PerformLayout()
        Me.tpgDfcp.ResumeLayout(False)
        Me.grpCounterDfcp.ResumeLayout(False)
        Me.grpCounterDfcp.PerformLayout()
        Me.grpRegisterDfcp.ResumeLayout(False)
        Me.grpRegisterDfcp.PerformLayout()
        Me.grpVirtualDfcp.ResumeLayout(False)
        Me.grpVirtualDfcp.PerformLayout()
        Me.grpOutputDfcp.ResumeLayout(False)
        Me.grpOutputDfcp.PerformLayout()
        Me.grpInputDfcp.ResumeLayout(False)
        Me.grpInputDfcp.PerformLayout()
        Me.tpgDfts.ResumeLayout(False)
        Me.grpOutputDfts.ResumeLayout(False)
        Me.grpOutputDfts.PerformLayout()
        Me.grpInputDfts.ResumeLayout(False)
        Me.grpInputDfts.PerformLayout()
        Me.tpgDfcpDfck2.ResumeLayout(False)
        Me.grpResultDfck2.ResumeLayout(False)
        Me.grpResultDfck2.PerformLayout()
        Me.grpAscii.ResumeLayout(False)
        Me.grpAscii.PerformLayout()
        CType(Me.dgvAscii, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTimeSlot.ResumeLayout(False)
        CType(Me.dgvTimeSlot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpIdDfck2.ResumeLayout(False)
        Me.grpIdDfck2.PerformLayout()
        Me.tpgDfcpDfcl.ResumeLayout(False)
        Me.grpResultDfcl.ResumeLayout(False)
        Me.grpResultDfcl.PerformLayout()
        Me.grpDescription.ResumeLayout(False)
        CType(Me.dgvDescription, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpOperation.ResumeLayout(False)
        CType(Me.dgvOperation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSetPoint.ResumeLayout(False)
        Me.grpSetPoint.PerformLayout()
        CType(Me.dgvSetPoint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpIdDfcl.ResumeLayout(False)
        Me.grpIdDfcl.PerformLayout()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
