<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class PneumSwitches
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = PnMDIForm
		PnMDIForm.Show()
	End Sub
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
	Public WithEvents _rbAPFVolt_1 As System.Windows.Forms.RadioButton
	Public WithEvents _rbAPFVolt_0 As System.Windows.Forms.RadioButton
	Public WithEvents chkAPFCable As System.Windows.Forms.CheckBox
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents APFOptions As System.Windows.Forms.GroupBox
	Public WithEvents SinkProx As AxEditLib.AxfpLongInteger
	Public WithEvents SourceProx As AxEditLib.AxfpLongInteger
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents ProximitySensors As System.Windows.Forms.GroupBox
	Public WithEvents SwitchInfo As System.Windows.Forms.Button
	Public WithEvents SwitchSelection As System.Windows.Forms.ComboBox
	Public WithEvents LeadTypes As System.Windows.Forms.ComboBox
	Public WithEvents SwitchesAdded As System.Windows.Forms.ListBox
	Public WithEvents AddSwitch As System.Windows.Forms.Button
	Public WithEvents RemoveSwitch As System.Windows.Forms.Button
	Public WithEvents SingleReedMagnet As System.Windows.Forms.RadioButton
	Public WithEvents SingleHallMagnet As System.Windows.Forms.RadioButton
	Public WithEvents DualReedMagnet As System.Windows.Forms.RadioButton
	Public WithEvents DualHallMagnet As System.Windows.Forms.RadioButton
	Public WithEvents NoMagnet As System.Windows.Forms.RadioButton
	Public WithEvents Magnets As System.Windows.Forms.GroupBox
	Public WithEvents PriceAdj As AxEditLib.AxfpDoubleSingle
	Public WithEvents IsSpecial As System.Windows.Forms.CheckBox
	Public WithEvents PriceDescr As System.Windows.Forms.TextBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents ModStandard As System.Windows.Forms.GroupBox
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents Switches As System.Windows.Forms.Label
	Public WithEvents withalbl As System.Windows.Forms.Label
	Public WithEvents rbAPFVolt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PneumSwitches))
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.ProximitySensors = New System.Windows.Forms.GroupBox
Me.SinkProx = New AxEditLib.AxfpLongInteger
Me.SourceProx = New AxEditLib.AxfpLongInteger
Me.Label2 = New System.Windows.Forms.Label
Me.Label1 = New System.Windows.Forms.Label
Me.SwitchSelection = New System.Windows.Forms.ComboBox
Me.LeadTypes = New System.Windows.Forms.ComboBox
Me.SwitchesAdded = New System.Windows.Forms.ListBox
Me.AddSwitch = New System.Windows.Forms.Button
Me.RemoveSwitch = New System.Windows.Forms.Button
Me.DualReedMagnet = New System.Windows.Forms.RadioButton
Me.DualHallMagnet = New System.Windows.Forms.RadioButton
Me.IsSpecial = New System.Windows.Forms.CheckBox
Me.APFOptions = New System.Windows.Forms.GroupBox
Me._rbAPFVolt_1 = New System.Windows.Forms.RadioButton
Me._rbAPFVolt_0 = New System.Windows.Forms.RadioButton
Me.chkAPFCable = New System.Windows.Forms.CheckBox
Me.Label8 = New System.Windows.Forms.Label
Me.SwitchInfo = New System.Windows.Forms.Button
Me.Magnets = New System.Windows.Forms.GroupBox
Me.SingleReedMagnet = New System.Windows.Forms.RadioButton
Me.SingleHallMagnet = New System.Windows.Forms.RadioButton
Me.NoMagnet = New System.Windows.Forms.RadioButton
Me.ModStandard = New System.Windows.Forms.GroupBox
Me.PriceAdj = New AxEditLib.AxfpDoubleSingle
Me.PriceDescr = New System.Windows.Forms.TextBox
Me.Label3 = New System.Windows.Forms.Label
Me.Label4 = New System.Windows.Forms.Label
Me.Label5 = New System.Windows.Forms.Label
Me.Label7 = New System.Windows.Forms.Label
Me.Label6 = New System.Windows.Forms.Label
Me.Line1 = New System.Windows.Forms.Label
Me.Switches = New System.Windows.Forms.Label
Me.withalbl = New System.Windows.Forms.Label
Me.rbAPFVolt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
Me.ProximitySensors.SuspendLayout()
CType(Me.SinkProx, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.SourceProx, System.ComponentModel.ISupportInitialize).BeginInit()
Me.APFOptions.SuspendLayout()
Me.Magnets.SuspendLayout()
Me.ModStandard.SuspendLayout()
CType(Me.PriceAdj, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.rbAPFVolt, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'ProximitySensors
'
Me.ProximitySensors.BackColor = System.Drawing.Color.White
Me.ProximitySensors.Controls.Add(Me.SinkProx)
Me.ProximitySensors.Controls.Add(Me.SourceProx)
Me.ProximitySensors.Controls.Add(Me.Label2)
Me.ProximitySensors.Controls.Add(Me.Label1)
Me.ProximitySensors.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.ProximitySensors.ForeColor = System.Drawing.Color.Blue
Me.ProximitySensors.Location = New System.Drawing.Point(9, 290)
Me.ProximitySensors.Name = "ProximitySensors"
Me.ProximitySensors.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ProximitySensors.Size = New System.Drawing.Size(277, 100)
Me.ProximitySensors.TabIndex = 18
Me.ProximitySensors.TabStop = False
Me.ProximitySensors.Text = "Proximity Sensors"
Me.ToolTip1.SetToolTip(Me.ProximitySensors, "Signal is taken away when triggered")
'
'SinkProx
'
Me.SinkProx.Location = New System.Drawing.Point(11, 30)
Me.SinkProx.Name = "SinkProx"
Me.SinkProx.OcxState = CType(resources.GetObject("SinkProx.OcxState"), System.Windows.Forms.AxHost.State)
Me.SinkProx.Size = New System.Drawing.Size(29, 20)
Me.SinkProx.TabIndex = 25
'
'SourceProx
'
Me.SourceProx.Location = New System.Drawing.Point(11, 57)
Me.SourceProx.Name = "SourceProx"
Me.SourceProx.OcxState = CType(resources.GetObject("SourceProx.OcxState"), System.Windows.Forms.AxHost.State)
Me.SourceProx.Size = New System.Drawing.Size(29, 20)
Me.SourceProx.TabIndex = 26
'
'Label2
'
Me.Label2.BackColor = System.Drawing.Color.White
Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label2.Location = New System.Drawing.Point(47, 62)
Me.Label2.Name = "Label2"
Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label2.Size = New System.Drawing.Size(204, 17)
Me.Label2.TabIndex = 9
Me.Label2.Text = "Sourcing Proximity Sensor"
'
'Label1
'
Me.Label1.BackColor = System.Drawing.Color.White
Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label1.Location = New System.Drawing.Point(46, 33)
Me.Label1.Name = "Label1"
Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label1.Size = New System.Drawing.Size(180, 21)
Me.Label1.TabIndex = 8
Me.Label1.Text = "Sinking Proximity Sensor"
Me.ToolTip1.SetToolTip(Me.Label1, "Signal is sent when triggered")
'
'SwitchSelection
'
Me.SwitchSelection.BackColor = System.Drawing.SystemColors.Window
Me.SwitchSelection.Cursor = System.Windows.Forms.Cursors.Default
Me.SwitchSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.SwitchSelection.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.SwitchSelection.ForeColor = System.Drawing.SystemColors.WindowText
Me.SwitchSelection.Items.AddRange(New Object() {"Reed Switch - Form C", "Reed Switch - Form A", "AC Triac", "Hall-Effect - Sinking", "Hall-Effect - Sourcing"})
Me.SwitchSelection.Location = New System.Drawing.Point(9, 40)
Me.SwitchSelection.Name = "SwitchSelection"
Me.SwitchSelection.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.SwitchSelection.Size = New System.Drawing.Size(157, 22)
Me.SwitchSelection.TabIndex = 0
Me.ToolTip1.SetToolTip(Me.SwitchSelection, "Need to select a switch type and a lead type")
'
'LeadTypes
'
Me.LeadTypes.BackColor = System.Drawing.SystemColors.Window
Me.LeadTypes.Cursor = System.Windows.Forms.Cursors.Default
Me.LeadTypes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.LeadTypes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.LeadTypes.ForeColor = System.Drawing.SystemColors.WindowText
Me.LeadTypes.Items.AddRange(New Object() {"5 m Lead", "5 m Lead QD"})
Me.LeadTypes.Location = New System.Drawing.Point(210, 40)
Me.LeadTypes.Name = "LeadTypes"
Me.LeadTypes.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.LeadTypes.Size = New System.Drawing.Size(146, 22)
Me.LeadTypes.TabIndex = 1
Me.ToolTip1.SetToolTip(Me.LeadTypes, "Lead types")
'
'SwitchesAdded
'
Me.SwitchesAdded.BackColor = System.Drawing.SystemColors.Window
Me.SwitchesAdded.Cursor = System.Windows.Forms.Cursors.Default
Me.SwitchesAdded.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.SwitchesAdded.ForeColor = System.Drawing.SystemColors.WindowText
Me.SwitchesAdded.ItemHeight = 14
Me.SwitchesAdded.Location = New System.Drawing.Point(9, 78)
Me.SwitchesAdded.Name = "SwitchesAdded"
Me.SwitchesAdded.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.SwitchesAdded.Size = New System.Drawing.Size(412, 74)
Me.SwitchesAdded.Sorted = False
Me.SwitchesAdded.TabIndex = 2
Me.ToolTip1.SetToolTip(Me.SwitchesAdded, "Switches which are added to system")
'
'AddSwitch
'
Me.AddSwitch.BackColor = System.Drawing.Color.LightGray
Me.AddSwitch.Cursor = System.Windows.Forms.Cursors.Default
Me.AddSwitch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.AddSwitch.ForeColor = System.Drawing.SystemColors.ControlText
Me.AddSwitch.Location = New System.Drawing.Point(371, 29)
Me.AddSwitch.Name = "AddSwitch"
Me.AddSwitch.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.AddSwitch.Size = New System.Drawing.Size(99, 43)
Me.AddSwitch.TabIndex = 14
Me.AddSwitch.Text = "Add Switch"
Me.ToolTip1.SetToolTip(Me.AddSwitch, "Press repeatedly to get multiple switches of selected options")
Me.AddSwitch.UseVisualStyleBackColor = False
'
'RemoveSwitch
'
Me.RemoveSwitch.BackColor = System.Drawing.Color.LightGray
Me.RemoveSwitch.Cursor = System.Windows.Forms.Cursors.Default
Me.RemoveSwitch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.RemoveSwitch.ForeColor = System.Drawing.SystemColors.ControlText
Me.RemoveSwitch.Location = New System.Drawing.Point(476, 78)
Me.RemoveSwitch.Name = "RemoveSwitch"
Me.RemoveSwitch.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.RemoveSwitch.Size = New System.Drawing.Size(99, 41)
Me.RemoveSwitch.TabIndex = 13
Me.RemoveSwitch.Text = "Remove Switch"
Me.ToolTip1.SetToolTip(Me.RemoveSwitch, "Highlight an added switch and press to remove")
Me.RemoveSwitch.UseVisualStyleBackColor = False
'
'DualReedMagnet
'
Me.DualReedMagnet.BackColor = System.Drawing.Color.White
Me.DualReedMagnet.Cursor = System.Windows.Forms.Cursors.Default
Me.DualReedMagnet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.DualReedMagnet.ForeColor = System.Drawing.SystemColors.ControlText
Me.DualReedMagnet.Location = New System.Drawing.Point(8, 62)
Me.DualReedMagnet.Name = "DualReedMagnet"
Me.DualReedMagnet.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.DualReedMagnet.Size = New System.Drawing.Size(240, 21)
Me.DualReedMagnet.TabIndex = 5
Me.DualReedMagnet.TabStop = True
Me.DualReedMagnet.Text = "Dual Reed Magnet"
Me.ToolTip1.SetToolTip(Me.DualReedMagnet, "Allows switches on both sides of actuator")
Me.DualReedMagnet.UseVisualStyleBackColor = False
'
'DualHallMagnet
'
Me.DualHallMagnet.BackColor = System.Drawing.Color.White
Me.DualHallMagnet.Cursor = System.Windows.Forms.Cursors.Default
Me.DualHallMagnet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.DualHallMagnet.ForeColor = System.Drawing.SystemColors.ControlText
Me.DualHallMagnet.Location = New System.Drawing.Point(8, 84)
Me.DualHallMagnet.Name = "DualHallMagnet"
Me.DualHallMagnet.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.DualHallMagnet.Size = New System.Drawing.Size(238, 21)
Me.DualHallMagnet.TabIndex = 6
Me.DualHallMagnet.TabStop = True
Me.DualHallMagnet.Text = "Dual Hall Magnet"
Me.ToolTip1.SetToolTip(Me.DualHallMagnet, "Allows switches on both sides of actuator")
Me.DualHallMagnet.UseVisualStyleBackColor = False
'
'IsSpecial
'
Me.IsSpecial.BackColor = System.Drawing.Color.White
Me.IsSpecial.Cursor = System.Windows.Forms.Cursors.Default
Me.IsSpecial.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.IsSpecial.ForeColor = System.Drawing.SystemColors.ControlText
Me.IsSpecial.Location = New System.Drawing.Point(6, 17)
Me.IsSpecial.Name = "IsSpecial"
Me.IsSpecial.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.IsSpecial.Size = New System.Drawing.Size(243, 17)
Me.IsSpecial.TabIndex = 10
Me.IsSpecial.Text = "Is this a Modified Standard?"
Me.ToolTip1.SetToolTip(Me.IsSpecial, "Extra holes, brakes, etc")
Me.IsSpecial.UseVisualStyleBackColor = False
'
'APFOptions
'
Me.APFOptions.BackColor = System.Drawing.Color.White
Me.APFOptions.Controls.Add(Me._rbAPFVolt_1)
Me.APFOptions.Controls.Add(Me._rbAPFVolt_0)
Me.APFOptions.Controls.Add(Me.chkAPFCable)
Me.APFOptions.Controls.Add(Me.Label8)
Me.APFOptions.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.APFOptions.ForeColor = System.Drawing.Color.Blue
Me.APFOptions.Location = New System.Drawing.Point(296, 154)
Me.APFOptions.Name = "APFOptions"
Me.APFOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.APFOptions.Size = New System.Drawing.Size(273, 105)
Me.APFOptions.TabIndex = 28
Me.APFOptions.TabStop = False
Me.APFOptions.Text = "APF Options"
Me.APFOptions.Visible = False
'
'_rbAPFVolt_1
'
Me._rbAPFVolt_1.BackColor = System.Drawing.Color.White
Me._rbAPFVolt_1.Cursor = System.Windows.Forms.Cursors.Default
Me._rbAPFVolt_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._rbAPFVolt_1.ForeColor = System.Drawing.SystemColors.ControlText
Me.rbAPFVolt.SetIndex(Me._rbAPFVolt_1, CType(1, Short))
Me._rbAPFVolt_1.Location = New System.Drawing.Point(32, 80)
Me._rbAPFVolt_1.Name = "_rbAPFVolt_1"
Me._rbAPFVolt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._rbAPFVolt_1.Size = New System.Drawing.Size(217, 17)
Me._rbAPFVolt_1.TabIndex = 31
Me._rbAPFVolt_1.TabStop = True
Me._rbAPFVolt_1.Text = "-10 to 10 Volt Output"
Me._rbAPFVolt_1.UseVisualStyleBackColor = False
'
'_rbAPFVolt_0
'
Me._rbAPFVolt_0.BackColor = System.Drawing.Color.White
Me._rbAPFVolt_0.Checked = True
Me._rbAPFVolt_0.Cursor = System.Windows.Forms.Cursors.Default
Me._rbAPFVolt_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._rbAPFVolt_0.ForeColor = System.Drawing.SystemColors.ControlText
Me.rbAPFVolt.SetIndex(Me._rbAPFVolt_0, CType(0, Short))
Me._rbAPFVolt_0.Location = New System.Drawing.Point(32, 57)
Me._rbAPFVolt_0.Name = "_rbAPFVolt_0"
Me._rbAPFVolt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._rbAPFVolt_0.Size = New System.Drawing.Size(233, 17)
Me._rbAPFVolt_0.TabIndex = 30
Me._rbAPFVolt_0.TabStop = True
Me._rbAPFVolt_0.Text = "0 - 10 Volt Output"
Me._rbAPFVolt_0.UseVisualStyleBackColor = False
'
'chkAPFCable
'
Me.chkAPFCable.BackColor = System.Drawing.Color.White
Me.chkAPFCable.Checked = True
Me.chkAPFCable.CheckState = System.Windows.Forms.CheckState.Checked
Me.chkAPFCable.Cursor = System.Windows.Forms.Cursors.Default
Me.chkAPFCable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.chkAPFCable.ForeColor = System.Drawing.SystemColors.ControlText
Me.chkAPFCable.Location = New System.Drawing.Point(13, 18)
Me.chkAPFCable.Name = "chkAPFCable"
Me.chkAPFCable.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.chkAPFCable.Size = New System.Drawing.Size(89, 17)
Me.chkAPFCable.TabIndex = 29
Me.chkAPFCable.Text = "APF Cable"
Me.chkAPFCable.UseVisualStyleBackColor = False
'
'Label8
'
Me.Label8.BackColor = System.Drawing.Color.White
Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label8.Location = New System.Drawing.Point(15, 38)
Me.Label8.Name = "Label8"
Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label8.Size = New System.Drawing.Size(105, 17)
Me.Label8.TabIndex = 32
Me.Label8.Text = "Select Output Voltage"
'
'SwitchInfo
'
Me.SwitchInfo.BackColor = System.Drawing.Color.LightGray
Me.SwitchInfo.Cursor = System.Windows.Forms.Cursors.Default
Me.SwitchInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.SwitchInfo.ForeColor = System.Drawing.SystemColors.ControlText
Me.SwitchInfo.Location = New System.Drawing.Point(476, 29)
Me.SwitchInfo.Name = "SwitchInfo"
Me.SwitchInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.SwitchInfo.Size = New System.Drawing.Size(99, 43)
Me.SwitchInfo.TabIndex = 15
Me.SwitchInfo.Text = "Switch Specs"
Me.SwitchInfo.UseVisualStyleBackColor = False
'
'Magnets
'
Me.Magnets.BackColor = System.Drawing.Color.White
Me.Magnets.Controls.Add(Me.SingleReedMagnet)
Me.Magnets.Controls.Add(Me.SingleHallMagnet)
Me.Magnets.Controls.Add(Me.DualReedMagnet)
Me.Magnets.Controls.Add(Me.DualHallMagnet)
Me.Magnets.Controls.Add(Me.NoMagnet)
Me.Magnets.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Magnets.ForeColor = System.Drawing.Color.Blue
Me.Magnets.Location = New System.Drawing.Point(9, 154)
Me.Magnets.Name = "Magnets"
Me.Magnets.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Magnets.Size = New System.Drawing.Size(277, 130)
Me.Magnets.TabIndex = 12
Me.Magnets.TabStop = False
Me.Magnets.Text = "Magnets"
'
'SingleReedMagnet
'
Me.SingleReedMagnet.BackColor = System.Drawing.Color.White
Me.SingleReedMagnet.Cursor = System.Windows.Forms.Cursors.Default
Me.SingleReedMagnet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.SingleReedMagnet.ForeColor = System.Drawing.SystemColors.ControlText
Me.SingleReedMagnet.Location = New System.Drawing.Point(8, 18)
Me.SingleReedMagnet.Name = "SingleReedMagnet"
Me.SingleReedMagnet.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.SingleReedMagnet.Size = New System.Drawing.Size(239, 21)
Me.SingleReedMagnet.TabIndex = 3
Me.SingleReedMagnet.TabStop = True
Me.SingleReedMagnet.Text = "Single Reed Magnet"
Me.SingleReedMagnet.UseVisualStyleBackColor = False
'
'SingleHallMagnet
'
Me.SingleHallMagnet.BackColor = System.Drawing.Color.White
Me.SingleHallMagnet.Cursor = System.Windows.Forms.Cursors.Default
Me.SingleHallMagnet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.SingleHallMagnet.ForeColor = System.Drawing.SystemColors.ControlText
Me.SingleHallMagnet.Location = New System.Drawing.Point(8, 40)
Me.SingleHallMagnet.Name = "SingleHallMagnet"
Me.SingleHallMagnet.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.SingleHallMagnet.Size = New System.Drawing.Size(237, 21)
Me.SingleHallMagnet.TabIndex = 4
Me.SingleHallMagnet.TabStop = True
Me.SingleHallMagnet.Text = "Single Hall Magnet"
Me.SingleHallMagnet.UseVisualStyleBackColor = False
'
'NoMagnet
'
Me.NoMagnet.BackColor = System.Drawing.Color.White
Me.NoMagnet.Cursor = System.Windows.Forms.Cursors.Default
Me.NoMagnet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.NoMagnet.ForeColor = System.Drawing.SystemColors.ControlText
Me.NoMagnet.Location = New System.Drawing.Point(8, 105)
Me.NoMagnet.Name = "NoMagnet"
Me.NoMagnet.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.NoMagnet.Size = New System.Drawing.Size(232, 21)
Me.NoMagnet.TabIndex = 7
Me.NoMagnet.TabStop = True
Me.NoMagnet.Text = "None"
Me.NoMagnet.UseVisualStyleBackColor = False
'
'ModStandard
'
Me.ModStandard.BackColor = System.Drawing.Color.White
Me.ModStandard.Controls.Add(Me.PriceAdj)
Me.ModStandard.Controls.Add(Me.IsSpecial)
Me.ModStandard.Controls.Add(Me.PriceDescr)
Me.ModStandard.Controls.Add(Me.Label3)
Me.ModStandard.Controls.Add(Me.Label4)
Me.ModStandard.Controls.Add(Me.Label5)
Me.ModStandard.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.ModStandard.ForeColor = System.Drawing.Color.Blue
Me.ModStandard.Location = New System.Drawing.Point(296, 265)
Me.ModStandard.Name = "ModStandard"
Me.ModStandard.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ModStandard.Size = New System.Drawing.Size(276, 167)
Me.ModStandard.TabIndex = 19
Me.ModStandard.TabStop = False
Me.ModStandard.Text = "Modified Standard"
'
'PriceAdj
'
Me.PriceAdj.Location = New System.Drawing.Point(23, 43)
Me.PriceAdj.Name = "PriceAdj"
Me.PriceAdj.OcxState = CType(resources.GetObject("PriceAdj.OcxState"), System.Windows.Forms.AxHost.State)
Me.PriceAdj.Size = New System.Drawing.Size(64, 22)
Me.PriceAdj.TabIndex = 27
'
'PriceDescr
'
Me.PriceDescr.AcceptsReturn = True
Me.PriceDescr.BackColor = System.Drawing.SystemColors.Window
Me.PriceDescr.Cursor = System.Windows.Forms.Cursors.IBeam
Me.PriceDescr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.PriceDescr.ForeColor = System.Drawing.SystemColors.WindowText
Me.PriceDescr.Location = New System.Drawing.Point(21, 86)
Me.PriceDescr.MaxLength = 0
Me.PriceDescr.Multiline = True
Me.PriceDescr.Name = "PriceDescr"
Me.PriceDescr.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.PriceDescr.Size = New System.Drawing.Size(211, 67)
Me.PriceDescr.TabIndex = 11
'
'Label3
'
Me.Label3.BackColor = System.Drawing.Color.White
Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label3.Location = New System.Drawing.Point(99, 43)
Me.Label3.Name = "Label3"
Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label3.Size = New System.Drawing.Size(159, 16)
Me.Label3.TabIndex = 22
Me.Label3.Text = "Price Adjustment"
'
'Label4
'
Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label4.Location = New System.Drawing.Point(10, 45)
Me.Label4.Name = "Label4"
Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label4.Size = New System.Drawing.Size(7, 12)
Me.Label4.TabIndex = 21
Me.Label4.Text = "$"
'
'Label5
'
Me.Label5.BackColor = System.Drawing.Color.White
Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label5.Location = New System.Drawing.Point(15, 70)
Me.Label5.Name = "Label5"
Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label5.Size = New System.Drawing.Size(113, 16)
Me.Label5.TabIndex = 20
Me.Label5.Text = "Description"
'
'Label7
'
Me.Label7.BackColor = System.Drawing.Color.White
Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label7.Location = New System.Drawing.Point(207, 26)
Me.Label7.Name = "Label7"
Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label7.Size = New System.Drawing.Size(58, 12)
Me.Label7.TabIndex = 24
Me.Label7.Text = "Leads"
'
'Label6
'
Me.Label6.BackColor = System.Drawing.Color.White
Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label6.Location = New System.Drawing.Point(6, 26)
Me.Label6.Name = "Label6"
Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label6.Size = New System.Drawing.Size(66, 15)
Me.Label6.TabIndex = 23
Me.Label6.Text = "Switches"
'
'Line1
'
Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
Me.Line1.Location = New System.Drawing.Point(0, 20)
Me.Line1.Name = "Line1"
Me.Line1.Size = New System.Drawing.Size(591, 1)
Me.Line1.TabIndex = 29
'
'Switches
'
Me.Switches.BackColor = System.Drawing.Color.White
Me.Switches.Cursor = System.Windows.Forms.Cursors.Default
Me.Switches.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Switches.ForeColor = System.Drawing.SystemColors.ControlText
Me.Switches.Location = New System.Drawing.Point(7, 2)
Me.Switches.Name = "Switches"
Me.Switches.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Switches.Size = New System.Drawing.Size(120, 16)
Me.Switches.TabIndex = 17
Me.Switches.Text = "Switches"
'
'withalbl
'
Me.withalbl.BackColor = System.Drawing.Color.White
Me.withalbl.Cursor = System.Windows.Forms.Cursors.Default
Me.withalbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.withalbl.ForeColor = System.Drawing.SystemColors.ControlText
Me.withalbl.Location = New System.Drawing.Point(172, 43)
Me.withalbl.Name = "withalbl"
Me.withalbl.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.withalbl.Size = New System.Drawing.Size(35, 19)
Me.withalbl.TabIndex = 16
Me.withalbl.Text = "with a"
'
'PneumSwitches
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.White
Me.ClientSize = New System.Drawing.Size(584, 431)
Me.ControlBox = False
Me.Controls.Add(Me.APFOptions)
Me.Controls.Add(Me.ProximitySensors)
Me.Controls.Add(Me.SwitchInfo)
Me.Controls.Add(Me.SwitchSelection)
Me.Controls.Add(Me.LeadTypes)
Me.Controls.Add(Me.SwitchesAdded)
Me.Controls.Add(Me.AddSwitch)
Me.Controls.Add(Me.RemoveSwitch)
Me.Controls.Add(Me.Magnets)
Me.Controls.Add(Me.ModStandard)
Me.Controls.Add(Me.Label7)
Me.Controls.Add(Me.Label6)
Me.Controls.Add(Me.Line1)
Me.Controls.Add(Me.Switches)
Me.Controls.Add(Me.withalbl)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.Location = New System.Drawing.Point(3, 22)
Me.MaximizeBox = False
Me.MaximumSize = New System.Drawing.Size(590, 463)
Me.MinimizeBox = False
Me.Name = "PneumSwitches"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Text = "Switches and Sensors"
Me.ProximitySensors.ResumeLayout(False)
CType(Me.SinkProx, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.SourceProx, System.ComponentModel.ISupportInitialize).EndInit()
Me.APFOptions.ResumeLayout(False)
Me.Magnets.ResumeLayout(False)
Me.ModStandard.ResumeLayout(False)
Me.ModStandard.PerformLayout()
CType(Me.PriceAdj, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.rbAPFVolt, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)

End Sub
#End Region 
End Class
