<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class PneumAcc
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	Public WithEvents chkAPF As System.Windows.Forms.CheckBox
	Public WithEvents frmAPF As System.Windows.Forms.GroupBox
	Public WithEvents ShockSpecs As System.Windows.Forms.Button
	Public WithEvents LightDuty As System.Windows.Forms.RadioButton
	Public WithEvents NoShocks As System.Windows.Forms.RadioButton
	Public WithEvents Rigid As System.Windows.Forms.Label
	Public WithEvents Adjustable As System.Windows.Forms.Label
	Public WithEvents ShockQuantity As System.Windows.Forms.GroupBox
	Public WithEvents ShockHardware As System.Windows.Forms.RadioButton
	Public WithEvents AlignmentNeeded As System.Windows.Forms.CheckBox
	Public WithEvents EnergyBar As AxARProgBarCtrl.AxARProgressBar
	Public WithEvents None As AxARProgBarCtrl.AxARProgressBar
	Public WithEvents InternalUsage As System.Windows.Forms.Label
	Public WithEvents TellNoShocks As System.Windows.Forms.Label
	Public WithEvents Shockslbl As System.Windows.Forms.Label
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents ShockLbl As System.Windows.Forms.Label
	Public WithEvents Percentnone As System.Windows.Forms.Label
	Public WithEvents ExceedsCapacity As System.Windows.Forms.Label
	Public WithEvents CushionMessage As System.Windows.Forms.Label
	Public WithEvents UseShocks As System.Windows.Forms.Label
	Public WithEvents CushionMoment As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.Panel
	Public WithEvents MetricOption As System.Windows.Forms.CheckBox
	Public WithEvents SingleEnd As System.Windows.Forms.CheckBox
	Public WithEvents ParallelOption As System.Windows.Forms.RadioButton
	Public WithEvents TaperOption As System.Windows.Forms.RadioButton
	Public WithEvents MetricPort As System.Windows.Forms.GroupBox
	Public WithEvents FloatMount As System.Windows.Forms.CheckBox
	Public WithEvents RightPort As System.Windows.Forms.CheckBox
	Public WithEvents LeftPort As System.Windows.Forms.CheckBox
	Public WithEvents Ports As System.Windows.Forms.GroupBox
	Public WithEvents TubeSupport As System.Windows.Forms.Label
	Public WithEvents FootMounts As System.Windows.Forms.Label
	Public WithEvents AdditionalTNuts As System.Windows.Forms.Label
	Public WithEvents MP As System.Windows.Forms.Label
	Public WithEvents IncludedPlates As System.Windows.Forms.Label
	Public WithEvents ChosenActuator As System.Windows.Forms.Label
	Public WithEvents DisplayTNuts As System.Windows.Forms.Label
	Public WithEvents DisplaySupports As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PneumAcc))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LightDuty = New System.Windows.Forms.RadioButton
        Me.AlignmentNeeded = New System.Windows.Forms.CheckBox
        Me.SingleEnd = New System.Windows.Forms.CheckBox
        Me.FloatMount = New System.Windows.Forms.CheckBox
        Me.TubeSupport = New System.Windows.Forms.Label
        Me.FootMounts = New System.Windows.Forms.Label
        Me.AdditionalTNuts = New System.Windows.Forms.Label
        Me.IncludedPlates = New System.Windows.Forms.Label
        Me.DisplayTNuts = New System.Windows.Forms.Label
        Me.DisplaySupports = New System.Windows.Forms.Label
        Me.frmAPF = New System.Windows.Forms.GroupBox
        Me.chkAPF = New System.Windows.Forms.CheckBox
        Me.Frame1 = New System.Windows.Forms.Panel
        Me.ShockSpecs = New System.Windows.Forms.Button
        Me.NoShocks = New System.Windows.Forms.RadioButton
        Me.ShockQuantity = New System.Windows.Forms.GroupBox
        Me.Rigid = New System.Windows.Forms.Label
        Me.AdjQuantity2 = New System.Windows.Forms.TextBox
        Me.RigidQuantity2 = New System.Windows.Forms.TextBox
        Me.Adjustable = New System.Windows.Forms.Label
        Me.ShockHardware = New System.Windows.Forms.RadioButton
        Me.EnergyBar = New AxARProgBarCtrl.AxARProgressBar
        Me.None = New AxARProgBarCtrl.AxARProgressBar
        Me.InternalUsage = New System.Windows.Forms.Label
        Me.TellNoShocks = New System.Windows.Forms.Label
        Me.Shockslbl = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.ShockLbl = New System.Windows.Forms.Label
        Me.Percentnone = New System.Windows.Forms.Label
        Me.ExceedsCapacity = New System.Windows.Forms.Label
        Me.CushionMessage = New System.Windows.Forms.Label
        Me.UseShocks = New System.Windows.Forms.Label
        Me.CushionMoment = New System.Windows.Forms.Label
        Me.MetricOption = New System.Windows.Forms.CheckBox
        Me.MetricPort = New System.Windows.Forms.GroupBox
        Me.ParallelOption = New System.Windows.Forms.RadioButton
        Me.TaperOption = New System.Windows.Forms.RadioButton
        Me.Ports = New System.Windows.Forms.GroupBox
        Me.RightPort = New System.Windows.Forms.CheckBox
        Me.LeftPort = New System.Windows.Forms.CheckBox
        Me.MP = New System.Windows.Forms.Label
        Me.ChosenActuator = New System.Windows.Forms.Label
        Me.MXPorts = New System.Windows.Forms.GroupBox
        Me.MetrTaperButton = New System.Windows.Forms.RadioButton
        Me.MetrParButton = New System.Windows.Forms.RadioButton
        Me.NPTButton = New System.Windows.Forms.RadioButton
        Me.QtyTube2 = New System.Windows.Forms.TextBox
        Me.MountPlates2 = New System.Windows.Forms.TextBox
        Me.TNuts2 = New System.Windows.Forms.TextBox
        Me.QtyFoot2 = New System.Windows.Forms.TextBox
        Me.frmAPF.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.ShockQuantity.SuspendLayout()
        CType(Me.EnergyBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.None, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MetricPort.SuspendLayout()
        Me.Ports.SuspendLayout()
        Me.MXPorts.SuspendLayout()
        Me.SuspendLayout()
        '
        'LightDuty
        '
        Me.LightDuty.BackColor = System.Drawing.Color.White
        Me.LightDuty.Cursor = System.Windows.Forms.Cursors.Default
        Me.LightDuty.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LightDuty.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LightDuty.Location = New System.Drawing.Point(6, 104)
        Me.LightDuty.Name = "LightDuty"
        Me.LightDuty.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LightDuty.Size = New System.Drawing.Size(255, 21)
        Me.LightDuty.TabIndex = 31
        Me.LightDuty.TabStop = True
        Me.LightDuty.Text = "Light/Heavy Duty Shocks (No Cushions)"
        Me.ToolTip1.SetToolTip(Me.LightDuty, "Software selects light or heavy based on application")
        Me.LightDuty.UseVisualStyleBackColor = False
        '
        'AlignmentNeeded
        '
        Me.AlignmentNeeded.BackColor = System.Drawing.Color.White
        Me.AlignmentNeeded.Cursor = System.Windows.Forms.Cursors.Default
        Me.AlignmentNeeded.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlignmentNeeded.ForeColor = System.Drawing.Color.Red
        Me.AlignmentNeeded.Location = New System.Drawing.Point(10, 203)
        Me.AlignmentNeeded.Name = "AlignmentNeeded"
        Me.AlignmentNeeded.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlignmentNeeded.Size = New System.Drawing.Size(508, 15)
        Me.AlignmentNeeded.TabIndex = 23
        Me.AlignmentNeeded.Text = "User will mount shock aligned with load's center of gravity"
        Me.ToolTip1.SetToolTip(Me.AlignmentNeeded, "A moment is being caused by the load being stopped with shocks")
        Me.AlignmentNeeded.UseVisualStyleBackColor = False
        Me.AlignmentNeeded.Visible = False
        '
        'SingleEnd
        '
        Me.SingleEnd.BackColor = System.Drawing.Color.White
        Me.SingleEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.SingleEnd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleEnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SingleEnd.Location = New System.Drawing.Point(29, 150)
        Me.SingleEnd.Name = "SingleEnd"
        Me.SingleEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SingleEnd.Size = New System.Drawing.Size(184, 16)
        Me.SingleEnd.TabIndex = 1
        Me.SingleEnd.Text = "Single End Porting"
        Me.ToolTip1.SetToolTip(Me.SingleEnd, "Allows air hookup on only one end")
        Me.SingleEnd.UseVisualStyleBackColor = False
        '
        'FloatMount
        '
        Me.FloatMount.BackColor = System.Drawing.Color.White
        Me.FloatMount.Cursor = System.Windows.Forms.Cursors.Default
        Me.FloatMount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FloatMount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FloatMount.Location = New System.Drawing.Point(29, 130)
        Me.FloatMount.Name = "FloatMount"
        Me.FloatMount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FloatMount.Size = New System.Drawing.Size(174, 16)
        Me.FloatMount.TabIndex = 0
        Me.FloatMount.Text = "Float Mount"
        Me.ToolTip1.SetToolTip(Me.FloatMount, "Compensates for non-parallelism")
        Me.FloatMount.UseVisualStyleBackColor = False
        '
        'TubeSupport
        '
        Me.TubeSupport.BackColor = System.Drawing.Color.White
        Me.TubeSupport.Cursor = System.Windows.Forms.Cursors.Default
        Me.TubeSupport.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TubeSupport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TubeSupport.Location = New System.Drawing.Point(52, 35)
        Me.TubeSupport.Name = "TubeSupport"
        Me.TubeSupport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TubeSupport.Size = New System.Drawing.Size(186, 16)
        Me.TubeSupport.TabIndex = 16
        Me.TubeSupport.Text = "Tube Support(s)"
        Me.ToolTip1.SetToolTip(Me.TubeSupport, "Help prevent deflection")
        '
        'FootMounts
        '
        Me.FootMounts.BackColor = System.Drawing.Color.White
        Me.FootMounts.Cursor = System.Windows.Forms.Cursors.Default
        Me.FootMounts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FootMounts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FootMounts.Location = New System.Drawing.Point(51, 60)
        Me.FootMounts.Name = "FootMounts"
        Me.FootMounts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FootMounts.Size = New System.Drawing.Size(138, 16)
        Me.FootMounts.TabIndex = 15
        Me.FootMounts.Text = "Foot Mount Bracket(s)"
        Me.ToolTip1.SetToolTip(Me.FootMounts, "Support actuator at the heads")
        '
        'AdditionalTNuts
        '
        Me.AdditionalTNuts.BackColor = System.Drawing.Color.White
        Me.AdditionalTNuts.Cursor = System.Windows.Forms.Cursors.Default
        Me.AdditionalTNuts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdditionalTNuts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AdditionalTNuts.Location = New System.Drawing.Point(52, 86)
        Me.AdditionalTNuts.Name = "AdditionalTNuts"
        Me.AdditionalTNuts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AdditionalTNuts.Size = New System.Drawing.Size(149, 16)
        Me.AdditionalTNuts.TabIndex = 14
        Me.AdditionalTNuts.Text = "T-Nuts "
        Me.ToolTip1.SetToolTip(Me.AdditionalTNuts, "Mounted in slots underneat the actuator for support")
        '
        'IncludedPlates
        '
        Me.IncludedPlates.BackColor = System.Drawing.Color.White
        Me.IncludedPlates.Cursor = System.Windows.Forms.Cursors.Default
        Me.IncludedPlates.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncludedPlates.ForeColor = System.Drawing.Color.Red
        Me.IncludedPlates.Location = New System.Drawing.Point(236, 111)
        Me.IncludedPlates.Name = "IncludedPlates"
        Me.IncludedPlates.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IncludedPlates.Size = New System.Drawing.Size(136, 15)
        Me.IncludedPlates.TabIndex = 12
        Me.IncludedPlates.Text = "Label1"
        Me.ToolTip1.SetToolTip(Me.IncludedPlates, "Needed to prevent deflection because of heavy loads")
        '
        'DisplayTNuts
        '
        Me.DisplayTNuts.BackColor = System.Drawing.Color.White
        Me.DisplayTNuts.Cursor = System.Windows.Forms.Cursors.Default
        Me.DisplayTNuts.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayTNuts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisplayTNuts.Location = New System.Drawing.Point(236, 88)
        Me.DisplayTNuts.Name = "DisplayTNuts"
        Me.DisplayTNuts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisplayTNuts.Size = New System.Drawing.Size(131, 15)
        Me.DisplayTNuts.TabIndex = 10
        Me.DisplayTNuts.Text = "Label1"
        Me.ToolTip1.SetToolTip(Me.DisplayTNuts, "Included in Price")
        '
        'DisplaySupports
        '
        Me.DisplaySupports.BackColor = System.Drawing.Color.White
        Me.DisplaySupports.Cursor = System.Windows.Forms.Cursors.Default
        Me.DisplaySupports.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplaySupports.ForeColor = System.Drawing.Color.Red
        Me.DisplaySupports.Location = New System.Drawing.Point(236, 36)
        Me.DisplaySupports.Name = "DisplaySupports"
        Me.DisplaySupports.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisplaySupports.Size = New System.Drawing.Size(136, 15)
        Me.DisplaySupports.TabIndex = 9
        Me.DisplaySupports.Text = "Label1"
        Me.ToolTip1.SetToolTip(Me.DisplaySupports, "Needed to prevent deflection because of heavy loads")
        '
        'frmAPF
        '
        Me.frmAPF.BackColor = System.Drawing.Color.White
        Me.frmAPF.Controls.Add(Me.chkAPF)
        Me.frmAPF.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAPF.ForeColor = System.Drawing.Color.Blue
        Me.frmAPF.Location = New System.Drawing.Point(16, 168)
        Me.frmAPF.Name = "frmAPF"
        Me.frmAPF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAPF.Size = New System.Drawing.Size(281, 49)
        Me.frmAPF.TabIndex = 43
        Me.frmAPF.TabStop = False
        Me.frmAPF.Text = "Absolute Position Feedback"
        Me.frmAPF.Visible = False
        '
        'chkAPF
        '
        Me.chkAPF.BackColor = System.Drawing.Color.White
        Me.chkAPF.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAPF.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAPF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAPF.Location = New System.Drawing.Point(32, 16)
        Me.chkAPF.Name = "chkAPF"
        Me.chkAPF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAPF.Size = New System.Drawing.Size(177, 25)
        Me.chkAPF.TabIndex = 44
        Me.chkAPF.Text = "APF Option"
        Me.chkAPF.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.Controls.Add(Me.ShockSpecs)
        Me.Frame1.Controls.Add(Me.LightDuty)
        Me.Frame1.Controls.Add(Me.NoShocks)
        Me.Frame1.Controls.Add(Me.ShockQuantity)
        Me.Frame1.Controls.Add(Me.ShockHardware)
        Me.Frame1.Controls.Add(Me.AlignmentNeeded)
        Me.Frame1.Controls.Add(Me.EnergyBar)
        Me.Frame1.Controls.Add(Me.None)
        Me.Frame1.Controls.Add(Me.InternalUsage)
        Me.Frame1.Controls.Add(Me.TellNoShocks)
        Me.Frame1.Controls.Add(Me.Shockslbl)
        Me.Frame1.Controls.Add(Me.Line2)
        Me.Frame1.Controls.Add(Me.ShockLbl)
        Me.Frame1.Controls.Add(Me.Percentnone)
        Me.Frame1.Controls.Add(Me.ExceedsCapacity)
        Me.Frame1.Controls.Add(Me.CushionMessage)
        Me.Frame1.Controls.Add(Me.UseShocks)
        Me.Frame1.Controls.Add(Me.CushionMoment)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(0, 216)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(625, 233)
        Me.Frame1.TabIndex = 21
        Me.Frame1.Text = "Frame1"
        '
        'ShockSpecs
        '
        Me.ShockSpecs.BackColor = System.Drawing.SystemColors.Control
        Me.ShockSpecs.Cursor = System.Windows.Forms.Cursors.Default
        Me.ShockSpecs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShockSpecs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ShockSpecs.Location = New System.Drawing.Point(298, 62)
        Me.ShockSpecs.Name = "ShockSpecs"
        Me.ShockSpecs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShockSpecs.Size = New System.Drawing.Size(308, 26)
        Me.ShockSpecs.TabIndex = 33
        Me.ShockSpecs.Text = "Shock Sizing Requirements"
        Me.ShockSpecs.UseVisualStyleBackColor = False
        '
        'NoShocks
        '
        Me.NoShocks.BackColor = System.Drawing.Color.White
        Me.NoShocks.Cursor = System.Windows.Forms.Cursors.Default
        Me.NoShocks.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoShocks.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NoShocks.Location = New System.Drawing.Point(6, 149)
        Me.NoShocks.Name = "NoShocks"
        Me.NoShocks.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NoShocks.Size = New System.Drawing.Size(274, 31)
        Me.NoShocks.TabIndex = 30
        Me.NoShocks.TabStop = True
        Me.NoShocks.Text = "No shocks or hardware (Cushions when available)"
        Me.NoShocks.UseVisualStyleBackColor = False
        '
        'ShockQuantity
        '
        Me.ShockQuantity.BackColor = System.Drawing.Color.White
        Me.ShockQuantity.Controls.Add(Me.Rigid)
        Me.ShockQuantity.Controls.Add(Me.AdjQuantity2)
        Me.ShockQuantity.Controls.Add(Me.RigidQuantity2)
        Me.ShockQuantity.Controls.Add(Me.Adjustable)
        Me.ShockQuantity.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShockQuantity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ShockQuantity.Location = New System.Drawing.Point(10, 28)
        Me.ShockQuantity.Name = "ShockQuantity"
        Me.ShockQuantity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShockQuantity.Size = New System.Drawing.Size(246, 67)
        Me.ShockQuantity.TabIndex = 25
        Me.ShockQuantity.TabStop = False
        Me.ShockQuantity.Text = "Quantity"
        '
        'Rigid
        '
        Me.Rigid.BackColor = System.Drawing.Color.White
        Me.Rigid.Cursor = System.Windows.Forms.Cursors.Default
        Me.Rigid.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rigid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Rigid.Location = New System.Drawing.Point(56, 24)
        Me.Rigid.Name = "Rigid"
        Me.Rigid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rigid.Size = New System.Drawing.Size(172, 20)
        Me.Rigid.TabIndex = 29
        Me.Rigid.Text = "Rigid Mounting"
        '
        'AdjQuantity2
        '
        Me.AdjQuantity2.Location = New System.Drawing.Point(18, 36)
        Me.AdjQuantity2.Name = "AdjQuantity2"
        Me.AdjQuantity2.Size = New System.Drawing.Size(25, 20)
        Me.AdjQuantity2.TabIndex = 46
        '
        'RigidQuantity2
        '
        Me.RigidQuantity2.Location = New System.Drawing.Point(18, 15)
        Me.RigidQuantity2.Name = "RigidQuantity2"
        Me.RigidQuantity2.Size = New System.Drawing.Size(25, 20)
        Me.RigidQuantity2.TabIndex = 47
        '
        'Adjustable
        '
        Me.Adjustable.BackColor = System.Drawing.Color.White
        Me.Adjustable.Cursor = System.Windows.Forms.Cursors.Default
        Me.Adjustable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adjustable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Adjustable.Location = New System.Drawing.Point(56, 42)
        Me.Adjustable.Name = "Adjustable"
        Me.Adjustable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Adjustable.Size = New System.Drawing.Size(144, 18)
        Me.Adjustable.TabIndex = 28
        Me.Adjustable.Text = "Adjustable Mounting"
        '
        'ShockHardware
        '
        Me.ShockHardware.BackColor = System.Drawing.Color.White
        Me.ShockHardware.Cursor = System.Windows.Forms.Cursors.Default
        Me.ShockHardware.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShockHardware.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ShockHardware.Location = New System.Drawing.Point(6, 128)
        Me.ShockHardware.Name = "ShockHardware"
        Me.ShockHardware.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShockHardware.Size = New System.Drawing.Size(234, 19)
        Me.ShockHardware.TabIndex = 24
        Me.ShockHardware.TabStop = True
        Me.ShockHardware.Text = "Shock Hardware Only (No Cushions)"
        Me.ShockHardware.UseVisualStyleBackColor = False
        '
        'EnergyBar
        '
        Me.EnergyBar.Enabled = True
        Me.EnergyBar.Location = New System.Drawing.Point(304, 65)
        Me.EnergyBar.Name = "EnergyBar"
        Me.EnergyBar.OcxState = CType(resources.GetObject("EnergyBar.OcxState"), System.Windows.Forms.AxHost.State)
        Me.EnergyBar.Size = New System.Drawing.Size(258, 19)
        Me.EnergyBar.TabIndex = 22
        '
        'None
        '
        Me.None.Enabled = True
        Me.None.Location = New System.Drawing.Point(301, 111)
        Me.None.Name = "None"
        Me.None.OcxState = CType(resources.GetObject("None.OcxState"), System.Windows.Forms.AxHost.State)
        Me.None.Size = New System.Drawing.Size(255, 18)
        Me.None.TabIndex = 32
        '
        'InternalUsage
        '
        Me.InternalUsage.BackColor = System.Drawing.Color.White
        Me.InternalUsage.Cursor = System.Windows.Forms.Cursors.Default
        Me.InternalUsage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InternalUsage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InternalUsage.Location = New System.Drawing.Point(287, 92)
        Me.InternalUsage.Name = "InternalUsage"
        Me.InternalUsage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InternalUsage.Size = New System.Drawing.Size(180, 19)
        Me.InternalUsage.TabIndex = 42
        Me.InternalUsage.Text = "Cushion Usage"
        '
        'TellNoShocks
        '
        Me.TellNoShocks.BackColor = System.Drawing.Color.White
        Me.TellNoShocks.Cursor = System.Windows.Forms.Cursors.Default
        Me.TellNoShocks.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellNoShocks.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TellNoShocks.Location = New System.Drawing.Point(289, 42)
        Me.TellNoShocks.Name = "TellNoShocks"
        Me.TellNoShocks.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TellNoShocks.Size = New System.Drawing.Size(296, 17)
        Me.TellNoShocks.TabIndex = 41
        Me.TellNoShocks.Text = "No Fenlenex shocks met application parameters"
        '
        'Shockslbl
        '
        Me.Shockslbl.BackColor = System.Drawing.Color.White
        Me.Shockslbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Shockslbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shockslbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Shockslbl.Location = New System.Drawing.Point(0, 0)
        Me.Shockslbl.Name = "Shockslbl"
        Me.Shockslbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Shockslbl.Size = New System.Drawing.Size(143, 29)
        Me.Shockslbl.TabIndex = 40
        Me.Shockslbl.Text = "Shocks"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(1, 21)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(582, 1)
        Me.Line2.TabIndex = 43
        '
        'ShockLbl
        '
        Me.ShockLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ShockLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ShockLbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShockLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ShockLbl.Location = New System.Drawing.Point(288, 42)
        Me.ShockLbl.Name = "ShockLbl"
        Me.ShockLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShockLbl.Size = New System.Drawing.Size(79, 19)
        Me.ShockLbl.TabIndex = 39
        Me.ShockLbl.Text = "Shock Usage"
        '
        'Percentnone
        '
        Me.Percentnone.BackColor = System.Drawing.Color.White
        Me.Percentnone.Cursor = System.Windows.Forms.Cursors.Default
        Me.Percentnone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Percentnone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Percentnone.Location = New System.Drawing.Point(565, 102)
        Me.Percentnone.Name = "Percentnone"
        Me.Percentnone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Percentnone.Size = New System.Drawing.Size(45, 14)
        Me.Percentnone.TabIndex = 38
        '
        'ExceedsCapacity
        '
        Me.ExceedsCapacity.BackColor = System.Drawing.Color.White
        Me.ExceedsCapacity.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExceedsCapacity.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExceedsCapacity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExceedsCapacity.Location = New System.Drawing.Point(317, 129)
        Me.ExceedsCapacity.Name = "ExceedsCapacity"
        Me.ExceedsCapacity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExceedsCapacity.Size = New System.Drawing.Size(294, 16)
        Me.ExceedsCapacity.TabIndex = 37
        Me.ExceedsCapacity.Text = "Exceeds cushion capacity, shock is needed"
        '
        'CushionMessage
        '
        Me.CushionMessage.AutoSize = True
        Me.CushionMessage.BackColor = System.Drawing.Color.White
        Me.CushionMessage.Cursor = System.Windows.Forms.Cursors.Default
        Me.CushionMessage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CushionMessage.ForeColor = System.Drawing.Color.Blue
        Me.CushionMessage.Location = New System.Drawing.Point(330, 150)
        Me.CushionMessage.Name = "CushionMessage"
        Me.CushionMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CushionMessage.Size = New System.Drawing.Size(276, 28)
        Me.CushionMessage.TabIndex = 36
        Me.CushionMessage.Text = "Cushion's needle valve and hard stop (if used) must be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a" & _
            "djusted for bounce free operation"
        '
        'UseShocks
        '
        Me.UseShocks.BackColor = System.Drawing.Color.White
        Me.UseShocks.Cursor = System.Windows.Forms.Cursors.Default
        Me.UseShocks.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UseShocks.ForeColor = System.Drawing.Color.Blue
        Me.UseShocks.Location = New System.Drawing.Point(286, 26)
        Me.UseShocks.Name = "UseShocks"
        Me.UseShocks.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UseShocks.Size = New System.Drawing.Size(295, 19)
        Me.UseShocks.TabIndex = 35
        Me.UseShocks.Text = "Shocks are recommended for this application"
        '
        'CushionMoment
        '
        Me.CushionMoment.AutoSize = True
        Me.CushionMoment.BackColor = System.Drawing.Color.White
        Me.CushionMoment.Cursor = System.Windows.Forms.Cursors.Default
        Me.CushionMoment.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CushionMoment.ForeColor = System.Drawing.Color.Red
        Me.CushionMoment.Location = New System.Drawing.Point(14, 187)
        Me.CushionMoment.Name = "CushionMoment"
        Me.CushionMoment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CushionMoment.Size = New System.Drawing.Size(413, 14)
        Me.CushionMoment.TabIndex = 34
        Me.CushionMoment.Text = "Deceleration with the cushion causes a moment greater than actuator specification" & _
            "s"
        '
        'MetricOption
        '
        Me.MetricOption.BackColor = System.Drawing.Color.White
        Me.MetricOption.Cursor = System.Windows.Forms.Cursors.Default
        Me.MetricOption.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetricOption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MetricOption.Location = New System.Drawing.Point(379, 102)
        Me.MetricOption.Name = "MetricOption"
        Me.MetricOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MetricOption.Size = New System.Drawing.Size(117, 17)
        Me.MetricOption.TabIndex = 4
        Me.MetricOption.Text = "Metric Actuator"
        Me.MetricOption.UseVisualStyleBackColor = False
        '
        'MetricPort
        '
        Me.MetricPort.BackColor = System.Drawing.Color.White
        Me.MetricPort.Controls.Add(Me.ParallelOption)
        Me.MetricPort.Controls.Add(Me.TaperOption)
        Me.MetricPort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetricPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MetricPort.Location = New System.Drawing.Point(415, 118)
        Me.MetricPort.Name = "MetricPort"
        Me.MetricPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MetricPort.Size = New System.Drawing.Size(193, 66)
        Me.MetricPort.TabIndex = 8
        Me.MetricPort.TabStop = False
        Me.MetricPort.Text = "Port Options"
        '
        'ParallelOption
        '
        Me.ParallelOption.BackColor = System.Drawing.Color.White
        Me.ParallelOption.Cursor = System.Windows.Forms.Cursors.Default
        Me.ParallelOption.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParallelOption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ParallelOption.Location = New System.Drawing.Point(13, 43)
        Me.ParallelOption.Name = "ParallelOption"
        Me.ParallelOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ParallelOption.Size = New System.Drawing.Size(132, 21)
        Me.ParallelOption.TabIndex = 6
        Me.ParallelOption.TabStop = True
        Me.ParallelOption.Text = "Parallel Ports"
        Me.ParallelOption.UseVisualStyleBackColor = False
        '
        'TaperOption
        '
        Me.TaperOption.BackColor = System.Drawing.Color.White
        Me.TaperOption.Cursor = System.Windows.Forms.Cursors.Default
        Me.TaperOption.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaperOption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TaperOption.Location = New System.Drawing.Point(12, 22)
        Me.TaperOption.Name = "TaperOption"
        Me.TaperOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TaperOption.Size = New System.Drawing.Size(127, 16)
        Me.TaperOption.TabIndex = 5
        Me.TaperOption.TabStop = True
        Me.TaperOption.Text = "Tapered Ports"
        Me.TaperOption.UseVisualStyleBackColor = False
        '
        'Ports
        '
        Me.Ports.BackColor = System.Drawing.Color.White
        Me.Ports.Controls.Add(Me.RightPort)
        Me.Ports.Controls.Add(Me.LeftPort)
        Me.Ports.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ports.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ports.Location = New System.Drawing.Point(407, 30)
        Me.Ports.Name = "Ports"
        Me.Ports.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Ports.Size = New System.Drawing.Size(210, 64)
        Me.Ports.TabIndex = 7
        Me.Ports.TabStop = False
        Me.Ports.Text = "4 Port Head"
        '
        'RightPort
        '
        Me.RightPort.BackColor = System.Drawing.Color.White
        Me.RightPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightPort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RightPort.Location = New System.Drawing.Point(21, 40)
        Me.RightPort.Name = "RightPort"
        Me.RightPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RightPort.Size = New System.Drawing.Size(159, 22)
        Me.RightPort.TabIndex = 3
        Me.RightPort.Text = "Right End"
        Me.RightPort.UseVisualStyleBackColor = False
        '
        'LeftPort
        '
        Me.LeftPort.BackColor = System.Drawing.Color.White
        Me.LeftPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.LeftPort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LeftPort.Location = New System.Drawing.Point(21, 17)
        Me.LeftPort.Name = "LeftPort"
        Me.LeftPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LeftPort.Size = New System.Drawing.Size(129, 25)
        Me.LeftPort.TabIndex = 2
        Me.LeftPort.Text = "Left End"
        Me.LeftPort.UseVisualStyleBackColor = False
        '
        'MP
        '
        Me.MP.AutoSize = True
        Me.MP.BackColor = System.Drawing.Color.White
        Me.MP.Cursor = System.Windows.Forms.Cursors.Default
        Me.MP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MP.Location = New System.Drawing.Point(54, 109)
        Me.MP.Name = "MP"
        Me.MP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MP.Size = New System.Drawing.Size(82, 14)
        Me.MP.TabIndex = 13
        Me.MP.Text = "Mounting Plates"
        '
        'ChosenActuator
        '
        Me.ChosenActuator.BackColor = System.Drawing.Color.White
        Me.ChosenActuator.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChosenActuator.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChosenActuator.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChosenActuator.Location = New System.Drawing.Point(7, 6)
        Me.ChosenActuator.Name = "ChosenActuator"
        Me.ChosenActuator.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChosenActuator.Size = New System.Drawing.Size(559, 22)
        Me.ChosenActuator.TabIndex = 11
        Me.ChosenActuator.Text = "Label1"
        '
        'MXPorts
        '
        Me.MXPorts.Controls.Add(Me.MetrTaperButton)
        Me.MXPorts.Controls.Add(Me.MetrParButton)
        Me.MXPorts.Controls.Add(Me.NPTButton)
        Me.MXPorts.Location = New System.Drawing.Point(407, 102)
        Me.MXPorts.Name = "MXPorts"
        Me.MXPorts.Size = New System.Drawing.Size(210, 107)
        Me.MXPorts.TabIndex = 44
        Me.MXPorts.TabStop = False
        Me.MXPorts.Text = "Ports"
        '
        'MetrTaperButton
        '
        Me.MetrTaperButton.AutoSize = True
        Me.MetrTaperButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetrTaperButton.Location = New System.Drawing.Point(8, 74)
        Me.MetrTaperButton.Name = "MetrTaperButton"
        Me.MetrTaperButton.Size = New System.Drawing.Size(180, 18)
        Me.MetrTaperButton.TabIndex = 2
        Me.MetrTaperButton.Text = "Metric Taper, (Rc/BST) Dual End"
        Me.MetrTaperButton.UseVisualStyleBackColor = True
        '
        'MetrParButton
        '
        Me.MetrParButton.AutoSize = True
        Me.MetrParButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetrParButton.Location = New System.Drawing.Point(8, 48)
        Me.MetrParButton.Name = "MetrParButton"
        Me.MetrParButton.Size = New System.Drawing.Size(202, 18)
        Me.MetrParButton.TabIndex = 1
        Me.MetrParButton.Text = "Metric Parallel, (ISO-G/BSP) Dual End"
        Me.MetrParButton.UseVisualStyleBackColor = True
        '
        'NPTButton
        '
        Me.NPTButton.AutoSize = True
        Me.NPTButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NPTButton.Location = New System.Drawing.Point(8, 22)
        Me.NPTButton.Name = "NPTButton"
        Me.NPTButton.Size = New System.Drawing.Size(44, 18)
        Me.NPTButton.TabIndex = 0
        Me.NPTButton.Text = "NPT"
        Me.NPTButton.UseVisualStyleBackColor = True
        '
        'QtyTube2
        '
        Me.QtyTube2.Location = New System.Drawing.Point(20, 29)
        Me.QtyTube2.Name = "QtyTube2"
        Me.QtyTube2.Size = New System.Drawing.Size(25, 22)
        Me.QtyTube2.TabIndex = 45
        '
        'MountPlates2
        '
        Me.MountPlates2.Location = New System.Drawing.Point(20, 106)
        Me.MountPlates2.Name = "MountPlates2"
        Me.MountPlates2.Size = New System.Drawing.Size(25, 22)
        Me.MountPlates2.TabIndex = 48
        '
        'TNuts2
        '
        Me.TNuts2.Location = New System.Drawing.Point(20, 81)
        Me.TNuts2.Name = "TNuts2"
        Me.TNuts2.Size = New System.Drawing.Size(25, 22)
        Me.TNuts2.TabIndex = 49
        '
        'QtyFoot2
        '
        Me.QtyFoot2.Location = New System.Drawing.Point(20, 55)
        Me.QtyFoot2.Name = "QtyFoot2"
        Me.QtyFoot2.Size = New System.Drawing.Size(25, 22)
        Me.QtyFoot2.TabIndex = 50
        '
        'PneumAcc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(627, 450)
        Me.ControlBox = False
        Me.Controls.Add(Me.QtyFoot2)
        Me.Controls.Add(Me.TNuts2)
        Me.Controls.Add(Me.MountPlates2)
        Me.Controls.Add(Me.QtyTube2)
        Me.Controls.Add(Me.MXPorts)
        Me.Controls.Add(Me.frmAPF)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.MetricOption)
        Me.Controls.Add(Me.SingleEnd)
        Me.Controls.Add(Me.MetricPort)
        Me.Controls.Add(Me.FloatMount)
        Me.Controls.Add(Me.Ports)
        Me.Controls.Add(Me.TubeSupport)
        Me.Controls.Add(Me.FootMounts)
        Me.Controls.Add(Me.AdditionalTNuts)
        Me.Controls.Add(Me.MP)
        Me.Controls.Add(Me.IncludedPlates)
        Me.Controls.Add(Me.ChosenActuator)
        Me.Controls.Add(Me.DisplayTNuts)
        Me.Controls.Add(Me.DisplaySupports)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(633, 482)
        Me.MinimizeBox = False
        Me.Name = "PneumAcc"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Pneumatic Hardware Accessories"
        Me.frmAPF.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ShockQuantity.ResumeLayout(False)
        Me.ShockQuantity.PerformLayout()
        CType(Me.EnergyBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.None, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MetricPort.ResumeLayout(False)
        Me.Ports.ResumeLayout(False)
        Me.MXPorts.ResumeLayout(False)
        Me.MXPorts.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
    Friend WithEvents MXPorts As System.Windows.Forms.GroupBox
    Friend WithEvents MetrTaperButton As System.Windows.Forms.RadioButton
    Friend WithEvents MetrParButton As System.Windows.Forms.RadioButton
    Friend WithEvents NPTButton As System.Windows.Forms.RadioButton
    Public WithEvents QtyTube2 As System.Windows.Forms.TextBox
    Public WithEvents TNuts2 As System.Windows.Forms.TextBox
    Public WithEvents QtyFoot2 As System.Windows.Forms.TextBox
    Public WithEvents AdjQuantity2 As System.Windows.Forms.TextBox
    Public WithEvents RigidQuantity2 As System.Windows.Forms.TextBox
    Public WithEvents MountPlates2 As System.Windows.Forms.TextBox
#End Region 
End Class
