<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class AllBasPrf
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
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
	Public WithEvents Profile As AxMSChart20Lib.AxMSChart
	Public WithEvents View As System.Windows.Forms.Button
	Public WithEvents Cancel As System.Windows.Forms.Button
	Public WithEvents Done As System.Windows.Forms.Button
	Public WithEvents Forward As AxEditLib.AxfpBoolean
	Public WithEvents Reverse As AxEditLib.AxfpBoolean
	Public WithEvents DirectionFrame As System.Windows.Forms.GroupBox
	Public WithEvents UsePrevious As System.Windows.Forms.RadioButton
	Public WithEvents EditPrevious As System.Windows.Forms.RadioButton
	Public WithEvents Loads As System.Windows.Forms.GroupBox
    Public WithEvents BySpeed As System.Windows.Forms.RadioButton
	Public WithEvents ByTime As System.Windows.Forms.RadioButton
	Public WithEvents _MethodTime_2 As System.Windows.Forms.RadioButton
	Public WithEvents _MethodTime_1 As System.Windows.Forms.RadioButton
	Public WithEvents _MethodTime_0 As System.Windows.Forms.RadioButton
	Public WithEvents AccDecTime As AxEditLib.AxfpDoubleSingle
	Public WithEvents MoveTimelbl As System.Windows.Forms.Label
	Public WithEvents _TimeUnit_1 As System.Windows.Forms.Label
	Public WithEvents _TimeUnit_0 As System.Windows.Forms.Label
	Public WithEvents TimeFrame As System.Windows.Forms.GroupBox
	Public WithEvents _MethodSpeed_0 As System.Windows.Forms.RadioButton
	Public WithEvents _MethodSpeed_1 As System.Windows.Forms.RadioButton
	Public WithEvents _MethodSpeed_2 As System.Windows.Forms.RadioButton
	Public WithEvents MaxVel As AxEditLib.AxfpDoubleSingle
	Public WithEvents ConstantVel As AxEditLib.AxfpDoubleSingle
	Public WithEvents _VelocityUnit_0 As System.Windows.Forms.Label
	Public WithEvents MaxSpeedlbl As System.Windows.Forms.Label
	Public WithEvents _LengthUnit_1 As System.Windows.Forms.Label
    Public WithEvents SpeedFrame As System.Windows.Forms.GroupBox
	Public WithEvents MethodFrame As System.Windows.Forms.GroupBox
	Public WithEvents PressureAvail2 As AxEditLib.AxfpDoubleSingle
    Public WithEvents msgPressure As System.Windows.Forms.Label
    Public WithEvents PressureUnit As System.Windows.Forms.Label
    Public WithEvents _LengthUnit_2 As System.Windows.Forms.Label
    Public WithEvents Distance As System.Windows.Forms.Label
    Public WithEvents DistanceAvailable As System.Windows.Forms.Label
    Public WithEvents _VelocityUnit_2 As System.Windows.Forms.Label
    Public WithEvents PrevVelocity As System.Windows.Forms.Label
    Public WithEvents PreviousMotion As System.Windows.Forms.Label
    Public WithEvents AccelUnit As System.Windows.Forms.Label
    Public WithEvents MaxAccel As System.Windows.Forms.Label
    Public WithEvents _VelocityUnit_1 As System.Windows.Forms.Label
    Public WithEvents MaxSpeed As System.Windows.Forms.Label
    Public WithEvents _TimeUnit_2 As System.Windows.Forms.Label
    Public WithEvents TotalTime As System.Windows.Forms.Label
    Public WithEvents _LengthUnit_0 As System.Windows.Forms.Label
    Public WithEvents MaxAccellbl As System.Windows.Forms.Label
    Public WithEvents Speedlbl As System.Windows.Forms.Label
    Public WithEvents TotalTimelbl As System.Windows.Forms.Label
    Public WithEvents MoveDist As System.Windows.Forms.Label
    Public WithEvents LengthUnit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents MethodSpeed As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents MethodTime As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents TimeUnit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents VelocityUnit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AllBasPrf))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.View = New System.Windows.Forms.Button
        Me.UsePrevious = New System.Windows.Forms.RadioButton
        Me.EditPrevious = New System.Windows.Forms.RadioButton
        Me.Cancel = New System.Windows.Forms.Button
        Me.Done = New System.Windows.Forms.Button
        Me.DirectionFrame = New System.Windows.Forms.GroupBox
        Me.Reverse2 = New System.Windows.Forms.RadioButton
        Me.Forward2 = New System.Windows.Forms.RadioButton
        Me.Forward = New AxEditLib.AxfpBoolean
        Me.Reverse = New AxEditLib.AxfpBoolean
        Me.Loads = New System.Windows.Forms.GroupBox
        Me.MethodFrame = New System.Windows.Forms.GroupBox
        Me.BySpeed = New System.Windows.Forms.RadioButton
        Me.ByTime = New System.Windows.Forms.RadioButton
        Me.TimeFrame = New System.Windows.Forms.GroupBox
        Me.MoveTime = New System.Windows.Forms.TextBox
        Me._MethodTime_2 = New System.Windows.Forms.RadioButton
        Me._MethodTime_1 = New System.Windows.Forms.RadioButton
        Me._MethodTime_0 = New System.Windows.Forms.RadioButton
        Me.AccDecTime = New AxEditLib.AxfpDoubleSingle
        Me.MoveTimelbl = New System.Windows.Forms.Label
        Me._TimeUnit_1 = New System.Windows.Forms.Label
        Me._TimeUnit_0 = New System.Windows.Forms.Label
        Me.SpeedFrame = New System.Windows.Forms.GroupBox
        Me._MethodSpeed_0 = New System.Windows.Forms.RadioButton
        Me._MethodSpeed_1 = New System.Windows.Forms.RadioButton
        Me._MethodSpeed_2 = New System.Windows.Forms.RadioButton
        Me.MaxVel = New AxEditLib.AxfpDoubleSingle
        Me.ConstantVel = New AxEditLib.AxfpDoubleSingle
        Me._VelocityUnit_0 = New System.Windows.Forms.Label
        Me.MaxSpeedlbl = New System.Windows.Forms.Label
        Me._LengthUnit_1 = New System.Windows.Forms.Label
        Me.PressureAvail2 = New AxEditLib.AxfpDoubleSingle
        Me.msgPressure = New System.Windows.Forms.Label
        Me.PressureUnit = New System.Windows.Forms.Label
        Me._LengthUnit_2 = New System.Windows.Forms.Label
        Me.Distance = New System.Windows.Forms.Label
        Me.DistanceAvailable = New System.Windows.Forms.Label
        Me._VelocityUnit_2 = New System.Windows.Forms.Label
        Me.PrevVelocity = New System.Windows.Forms.Label
        Me.PreviousMotion = New System.Windows.Forms.Label
        Me.AccelUnit = New System.Windows.Forms.Label
        Me.MaxAccel = New System.Windows.Forms.Label
        Me._VelocityUnit_1 = New System.Windows.Forms.Label
        Me.MaxSpeed = New System.Windows.Forms.Label
        Me._TimeUnit_2 = New System.Windows.Forms.Label
        Me.TotalTime = New System.Windows.Forms.Label
        Me._LengthUnit_0 = New System.Windows.Forms.Label
        Me.MaxAccellbl = New System.Windows.Forms.Label
        Me.Speedlbl = New System.Windows.Forms.Label
        Me.TotalTimelbl = New System.Windows.Forms.Label
        Me.MoveDist = New System.Windows.Forms.Label
        Me.LengthUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MethodSpeed = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.MethodTime = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.TimeUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.VelocityUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.PressureAvail = New System.Windows.Forms.TextBox
        Me.MoveDistance = New System.Windows.Forms.TextBox
        Me.Profile = New AxMSChart20Lib.AxMSChart
        Me.DirectionFrame.SuspendLayout()
        CType(Me.Forward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reverse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Loads.SuspendLayout()
        Me.MethodFrame.SuspendLayout()
        Me.TimeFrame.SuspendLayout()
        CType(Me.AccDecTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpeedFrame.SuspendLayout()
        CType(Me.MaxVel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConstantVel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PressureAvail2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MethodSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MethodTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelocityUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Profile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'View
        '
        Me.View.BackColor = System.Drawing.Color.LightGray
        Me.View.Cursor = System.Windows.Forms.Cursors.Default
        Me.View.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View.ForeColor = System.Drawing.SystemColors.ControlText
        Me.View.Location = New System.Drawing.Point(475, 329)
        Me.View.Name = "View"
        Me.View.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.View.Size = New System.Drawing.Size(84, 42)
        Me.View.TabIndex = 7
        Me.View.Text = "View Profile"
        Me.ToolTip1.SetToolTip(Me.View, "Shows what the move will look like")
        Me.View.UseVisualStyleBackColor = False
        '
        'UsePrevious
        '
        Me.UsePrevious.BackColor = System.Drawing.Color.White
        Me.UsePrevious.Checked = True
        Me.UsePrevious.Cursor = System.Windows.Forms.Cursors.Default
        Me.UsePrevious.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsePrevious.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UsePrevious.Location = New System.Drawing.Point(15, 14)
        Me.UsePrevious.Name = "UsePrevious"
        Me.UsePrevious.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UsePrevious.Size = New System.Drawing.Size(228, 29)
        Me.UsePrevious.TabIndex = 15
        Me.UsePrevious.TabStop = True
        Me.UsePrevious.Text = "Use Previous Loads and Forces"
        Me.ToolTip1.SetToolTip(Me.UsePrevious, "This will use the previous motion's loads and forces")
        Me.UsePrevious.UseVisualStyleBackColor = False
        '
        'EditPrevious
        '
        Me.EditPrevious.BackColor = System.Drawing.Color.White
        Me.EditPrevious.Cursor = System.Windows.Forms.Cursors.Default
        Me.EditPrevious.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditPrevious.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EditPrevious.Location = New System.Drawing.Point(13, 39)
        Me.EditPrevious.Name = "EditPrevious"
        Me.EditPrevious.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditPrevious.Size = New System.Drawing.Size(230, 24)
        Me.EditPrevious.TabIndex = 16
        Me.EditPrevious.Text = "Edit or Add Load and Forces"
        Me.ToolTip1.SetToolTip(Me.EditPrevious, "Edit or add loads and forces")
        Me.EditPrevious.UseVisualStyleBackColor = False
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.Color.LightGray
        Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cancel.Location = New System.Drawing.Point(373, 329)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cancel.Size = New System.Drawing.Size(91, 42)
        Me.Cancel.TabIndex = 6
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = False
        '
        'Done
        '
        Me.Done.BackColor = System.Drawing.Color.LightGray
        Me.Done.Cursor = System.Windows.Forms.Cursors.Default
        Me.Done.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Done.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Done.Location = New System.Drawing.Point(279, 329)
        Me.Done.Name = "Done"
        Me.Done.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Done.Size = New System.Drawing.Size(82, 42)
        Me.Done.TabIndex = 5
        Me.Done.Text = "Done"
        Me.Done.UseVisualStyleBackColor = False
        '
        'DirectionFrame
        '
        Me.DirectionFrame.BackColor = System.Drawing.Color.White
        Me.DirectionFrame.Controls.Add(Me.Reverse2)
        Me.DirectionFrame.Controls.Add(Me.Forward2)
        Me.DirectionFrame.Controls.Add(Me.Forward)
        Me.DirectionFrame.Controls.Add(Me.Reverse)
        Me.DirectionFrame.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectionFrame.ForeColor = System.Drawing.Color.Blue
        Me.DirectionFrame.Location = New System.Drawing.Point(13, 9)
        Me.DirectionFrame.Name = "DirectionFrame"
        Me.DirectionFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DirectionFrame.Size = New System.Drawing.Size(254, 51)
        Me.DirectionFrame.TabIndex = 34
        Me.DirectionFrame.TabStop = False
        Me.DirectionFrame.Text = "Direction"
        '
        'Reverse2
        '
        Me.Reverse2.AutoSize = True
        Me.Reverse2.Location = New System.Drawing.Point(136, 19)
        Me.Reverse2.Name = "Reverse2"
        Me.Reverse2.Size = New System.Drawing.Size(71, 18)
        Me.Reverse2.TabIndex = 11
        Me.Reverse2.Text = "Reverse"
        Me.Reverse2.UseVisualStyleBackColor = True
        '
        'Forward2
        '
        Me.Forward2.AutoSize = True
        Me.Forward2.Checked = True
        Me.Forward2.Location = New System.Drawing.Point(11, 19)
        Me.Forward2.Name = "Forward2"
        Me.Forward2.Size = New System.Drawing.Size(71, 18)
        Me.Forward2.TabIndex = 10
        Me.Forward2.TabStop = True
        Me.Forward2.Text = "Forward"
        Me.Forward2.UseVisualStyleBackColor = True
        '
        'Forward
        '
        Me.Forward.Location = New System.Drawing.Point(9, 11)
        Me.Forward.Name = "Forward"
        Me.Forward.OcxState = CType(resources.GetObject("Forward.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Forward.Size = New System.Drawing.Size(119, 35)
        Me.Forward.TabIndex = 8
        Me.Forward.Visible = False
        '
        'Reverse
        '
        Me.Reverse.Location = New System.Drawing.Point(136, 14)
        Me.Reverse.Name = "Reverse"
        Me.Reverse.OcxState = CType(resources.GetObject("Reverse.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Reverse.Size = New System.Drawing.Size(106, 32)
        Me.Reverse.TabIndex = 9
        Me.Reverse.Visible = False
        '
        'Loads
        '
        Me.Loads.BackColor = System.Drawing.Color.White
        Me.Loads.Controls.Add(Me.UsePrevious)
        Me.Loads.Controls.Add(Me.EditPrevious)
        Me.Loads.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loads.ForeColor = System.Drawing.Color.Blue
        Me.Loads.Location = New System.Drawing.Point(11, 305)
        Me.Loads.Name = "Loads"
        Me.Loads.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Loads.Size = New System.Drawing.Size(254, 68)
        Me.Loads.TabIndex = 31
        Me.Loads.TabStop = False
        Me.Loads.Text = "Loads and Forces"
        '
        'MethodFrame
        '
        Me.MethodFrame.BackColor = System.Drawing.Color.White
        Me.MethodFrame.Controls.Add(Me.BySpeed)
        Me.MethodFrame.Controls.Add(Me.ByTime)
        Me.MethodFrame.Controls.Add(Me.TimeFrame)
        Me.MethodFrame.Controls.Add(Me.SpeedFrame)
        Me.MethodFrame.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MethodFrame.ForeColor = System.Drawing.Color.Blue
        Me.MethodFrame.Location = New System.Drawing.Point(13, 118)
        Me.MethodFrame.Name = "MethodFrame"
        Me.MethodFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MethodFrame.Size = New System.Drawing.Size(255, 180)
        Me.MethodFrame.TabIndex = 17
        Me.MethodFrame.TabStop = False
        Me.MethodFrame.Text = " Method "
        '
        'BySpeed
        '
        Me.BySpeed.BackColor = System.Drawing.Color.White
        Me.BySpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.BySpeed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BySpeed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BySpeed.Location = New System.Drawing.Point(14, 15)
        Me.BySpeed.Name = "BySpeed"
        Me.BySpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BySpeed.Size = New System.Drawing.Size(87, 18)
        Me.BySpeed.TabIndex = 10
        Me.BySpeed.Text = "By Speed"
        Me.BySpeed.UseVisualStyleBackColor = False
        '
        'ByTime
        '
        Me.ByTime.BackColor = System.Drawing.Color.White
        Me.ByTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.ByTime.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ByTime.Location = New System.Drawing.Point(142, 15)
        Me.ByTime.Name = "ByTime"
        Me.ByTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ByTime.Size = New System.Drawing.Size(90, 18)
        Me.ByTime.TabIndex = 11
        Me.ByTime.Text = "By Time"
        Me.ByTime.UseVisualStyleBackColor = False
        '
        'TimeFrame
        '
        Me.TimeFrame.BackColor = System.Drawing.Color.White
        Me.TimeFrame.Controls.Add(Me.MoveTime)
        Me.TimeFrame.Controls.Add(Me._MethodTime_2)
        Me.TimeFrame.Controls.Add(Me._MethodTime_1)
        Me.TimeFrame.Controls.Add(Me._MethodTime_0)
        Me.TimeFrame.Controls.Add(Me.AccDecTime)
        Me.TimeFrame.Controls.Add(Me.MoveTimelbl)
        Me.TimeFrame.Controls.Add(Me._TimeUnit_1)
        Me.TimeFrame.Controls.Add(Me._TimeUnit_0)
        Me.TimeFrame.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeFrame.ForeColor = System.Drawing.Color.Blue
        Me.TimeFrame.Location = New System.Drawing.Point(16, 35)
        Me.TimeFrame.Name = "TimeFrame"
        Me.TimeFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeFrame.Size = New System.Drawing.Size(221, 132)
        Me.TimeFrame.TabIndex = 45
        Me.TimeFrame.TabStop = False
        Me.TimeFrame.Text = " Time "
        '
        'MoveTime
        '
        Me.MoveTime.Location = New System.Drawing.Point(120, 17)
        Me.MoveTime.Name = "MoveTime"
        Me.MoveTime.Size = New System.Drawing.Size(59, 20)
        Me.MoveTime.TabIndex = 48
        '
        '_MethodTime_2
        '
        Me._MethodTime_2.BackColor = System.Drawing.Color.White
        Me._MethodTime_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._MethodTime_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MethodTime_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MethodTime.SetIndex(Me._MethodTime_2, CType(2, Short))
        Me._MethodTime_2.Location = New System.Drawing.Point(34, 81)
        Me._MethodTime_2.Name = "_MethodTime_2"
        Me._MethodTime_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MethodTime_2.Size = New System.Drawing.Size(168, 18)
        Me._MethodTime_2.TabIndex = 14
        Me._MethodTime_2.Text = "Accel/Decel Time"
        Me._MethodTime_2.UseVisualStyleBackColor = False
        Me._MethodTime_2.Visible = False
        '
        '_MethodTime_1
        '
        Me._MethodTime_1.BackColor = System.Drawing.Color.White
        Me._MethodTime_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._MethodTime_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MethodTime_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MethodTime.SetIndex(Me._MethodTime_1, CType(1, Short))
        Me._MethodTime_1.Location = New System.Drawing.Point(34, 63)
        Me._MethodTime_1.Name = "_MethodTime_1"
        Me._MethodTime_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MethodTime_1.Size = New System.Drawing.Size(129, 16)
        Me._MethodTime_1.TabIndex = 13
        Me._MethodTime_1.Text = "Triangle Profile"
        Me._MethodTime_1.UseVisualStyleBackColor = False
        Me._MethodTime_1.Visible = False
        '
        '_MethodTime_0
        '
        Me._MethodTime_0.BackColor = System.Drawing.Color.White
        Me._MethodTime_0.Checked = True
        Me._MethodTime_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._MethodTime_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MethodTime_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MethodTime.SetIndex(Me._MethodTime_0, CType(0, Short))
        Me._MethodTime_0.Location = New System.Drawing.Point(34, 43)
        Me._MethodTime_0.Name = "_MethodTime_0"
        Me._MethodTime_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MethodTime_0.Size = New System.Drawing.Size(128, 20)
        Me._MethodTime_0.TabIndex = 12
        Me._MethodTime_0.TabStop = True
        Me._MethodTime_0.Text = "Trapezoidal Profile"
        Me._MethodTime_0.UseVisualStyleBackColor = False
        Me._MethodTime_0.Visible = False
        '
        'AccDecTime
        '
        Me.AccDecTime.Location = New System.Drawing.Point(82, 103)
        Me.AccDecTime.Name = "AccDecTime"
        Me.AccDecTime.OcxState = CType(resources.GetObject("AccDecTime.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AccDecTime.Size = New System.Drawing.Size(60, 19)
        Me.AccDecTime.TabIndex = 2
        Me.AccDecTime.Visible = False
        '
        'MoveTimelbl
        '
        Me.MoveTimelbl.AutoSize = True
        Me.MoveTimelbl.BackColor = System.Drawing.Color.White
        Me.MoveTimelbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.MoveTimelbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveTimelbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MoveTimelbl.Location = New System.Drawing.Point(11, 19)
        Me.MoveTimelbl.Name = "MoveTimelbl"
        Me.MoveTimelbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MoveTimelbl.Size = New System.Drawing.Size(58, 14)
        Me.MoveTimelbl.TabIndex = 19
        Me.MoveTimelbl.Text = "Move Time"
        '
        '_TimeUnit_1
        '
        Me._TimeUnit_1.BackColor = System.Drawing.Color.White
        Me._TimeUnit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeUnit_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeUnit.SetIndex(Me._TimeUnit_1, CType(1, Short))
        Me._TimeUnit_1.Location = New System.Drawing.Point(188, 19)
        Me._TimeUnit_1.Name = "_TimeUnit_1"
        Me._TimeUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeUnit_1.Size = New System.Drawing.Size(29, 14)
        Me._TimeUnit_1.TabIndex = 47
        Me._TimeUnit_1.Text = "Sec."
        '
        '_TimeUnit_0
        '
        Me._TimeUnit_0.BackColor = System.Drawing.Color.White
        Me._TimeUnit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeUnit_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeUnit.SetIndex(Me._TimeUnit_0, CType(0, Short))
        Me._TimeUnit_0.Location = New System.Drawing.Point(147, 102)
        Me._TimeUnit_0.Name = "_TimeUnit_0"
        Me._TimeUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeUnit_0.Size = New System.Drawing.Size(32, 14)
        Me._TimeUnit_0.TabIndex = 46
        Me._TimeUnit_0.Text = "Sec."
        Me._TimeUnit_0.Visible = False
        '
        'SpeedFrame
        '
        Me.SpeedFrame.BackColor = System.Drawing.Color.White
        Me.SpeedFrame.Controls.Add(Me._MethodSpeed_0)
        Me.SpeedFrame.Controls.Add(Me._MethodSpeed_1)
        Me.SpeedFrame.Controls.Add(Me._MethodSpeed_2)
        Me.SpeedFrame.Controls.Add(Me.MaxVel)
        Me.SpeedFrame.Controls.Add(Me.ConstantVel)
        Me.SpeedFrame.Controls.Add(Me._VelocityUnit_0)
        Me.SpeedFrame.Controls.Add(Me.MaxSpeedlbl)
        Me.SpeedFrame.Controls.Add(Me._LengthUnit_1)
        Me.SpeedFrame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedFrame.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SpeedFrame.Location = New System.Drawing.Point(16, 35)
        Me.SpeedFrame.Name = "SpeedFrame"
        Me.SpeedFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedFrame.Size = New System.Drawing.Size(221, 132)
        Me.SpeedFrame.TabIndex = 38
        Me.SpeedFrame.TabStop = False
        Me.SpeedFrame.Text = " Speed "
        '
        '_MethodSpeed_0
        '
        Me._MethodSpeed_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MethodSpeed_0.Checked = True
        Me._MethodSpeed_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._MethodSpeed_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MethodSpeed_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MethodSpeed.SetIndex(Me._MethodSpeed_0, CType(0, Short))
        Me._MethodSpeed_0.Location = New System.Drawing.Point(34, 43)
        Me._MethodSpeed_0.Name = "_MethodSpeed_0"
        Me._MethodSpeed_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MethodSpeed_0.Size = New System.Drawing.Size(157, 14)
        Me._MethodSpeed_0.TabIndex = 41
        Me._MethodSpeed_0.TabStop = True
        Me._MethodSpeed_0.Text = "Trapezoidal Profile"
        Me._MethodSpeed_0.UseVisualStyleBackColor = False
        Me._MethodSpeed_0.Visible = False
        '
        '_MethodSpeed_1
        '
        Me._MethodSpeed_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MethodSpeed_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._MethodSpeed_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MethodSpeed_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MethodSpeed.SetIndex(Me._MethodSpeed_1, CType(1, Short))
        Me._MethodSpeed_1.Location = New System.Drawing.Point(34, 62)
        Me._MethodSpeed_1.Name = "_MethodSpeed_1"
        Me._MethodSpeed_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MethodSpeed_1.Size = New System.Drawing.Size(162, 14)
        Me._MethodSpeed_1.TabIndex = 40
        Me._MethodSpeed_1.TabStop = True
        Me._MethodSpeed_1.Text = "Triangle Profile"
        Me._MethodSpeed_1.UseVisualStyleBackColor = False
        Me._MethodSpeed_1.Visible = False
        '
        '_MethodSpeed_2
        '
        Me._MethodSpeed_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MethodSpeed_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._MethodSpeed_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MethodSpeed_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MethodSpeed.SetIndex(Me._MethodSpeed_2, CType(2, Short))
        Me._MethodSpeed_2.Location = New System.Drawing.Point(34, 81)
        Me._MethodSpeed_2.Name = "_MethodSpeed_2"
        Me._MethodSpeed_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MethodSpeed_2.Size = New System.Drawing.Size(164, 14)
        Me._MethodSpeed_2.TabIndex = 39
        Me._MethodSpeed_2.TabStop = True
        Me._MethodSpeed_2.Text = "Constant Speed Distance"
        Me._MethodSpeed_2.UseVisualStyleBackColor = False
        Me._MethodSpeed_2.Visible = False
        '
        'MaxVel
        '
        Me.MaxVel.Location = New System.Drawing.Point(84, 16)
        Me.MaxVel.Name = "MaxVel"
        Me.MaxVel.OcxState = CType(resources.GetObject("MaxVel.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MaxVel.Size = New System.Drawing.Size(60, 19)
        Me.MaxVel.TabIndex = 3
        '
        'ConstantVel
        '
        Me.ConstantVel.Location = New System.Drawing.Point(82, 100)
        Me.ConstantVel.Name = "ConstantVel"
        Me.ConstantVel.OcxState = CType(resources.GetObject("ConstantVel.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ConstantVel.Size = New System.Drawing.Size(60, 19)
        Me.ConstantVel.TabIndex = 4
        Me.ConstantVel.Visible = False
        '
        '_VelocityUnit_0
        '
        Me._VelocityUnit_0.BackColor = System.Drawing.Color.White
        Me._VelocityUnit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._VelocityUnit_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._VelocityUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VelocityUnit.SetIndex(Me._VelocityUnit_0, CType(0, Short))
        Me._VelocityUnit_0.Location = New System.Drawing.Point(153, 19)
        Me._VelocityUnit_0.Name = "_VelocityUnit_0"
        Me._VelocityUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._VelocityUnit_0.Size = New System.Drawing.Size(49, 16)
        Me._VelocityUnit_0.TabIndex = 44
        Me._VelocityUnit_0.Text = "in/sec"
        '
        'MaxSpeedlbl
        '
        Me.MaxSpeedlbl.BackColor = System.Drawing.Color.White
        Me.MaxSpeedlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaxSpeedlbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxSpeedlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaxSpeedlbl.Location = New System.Drawing.Point(13, 19)
        Me.MaxSpeedlbl.Name = "MaxSpeedlbl"
        Me.MaxSpeedlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaxSpeedlbl.Size = New System.Drawing.Size(67, 13)
        Me.MaxSpeedlbl.TabIndex = 43
        Me.MaxSpeedlbl.Text = "Max Speed"
        '
        '_LengthUnit_1
        '
        Me._LengthUnit_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LengthUnit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LengthUnit_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LengthUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LengthUnit.SetIndex(Me._LengthUnit_1, CType(1, Short))
        Me._LengthUnit_1.Location = New System.Drawing.Point(147, 102)
        Me._LengthUnit_1.Name = "_LengthUnit_1"
        Me._LengthUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LengthUnit_1.Size = New System.Drawing.Size(35, 16)
        Me._LengthUnit_1.TabIndex = 42
        Me._LengthUnit_1.Text = "in."
        Me._LengthUnit_1.Visible = False
        '
        'PressureAvail2
        '
        Me.PressureAvail2.Location = New System.Drawing.Point(435, 381)
        Me.PressureAvail2.Name = "PressureAvail2"
        Me.PressureAvail2.OcxState = CType(resources.GetObject("PressureAvail2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.PressureAvail2.Size = New System.Drawing.Size(51, 20)
        Me.PressureAvail2.TabIndex = 49
        Me.PressureAvail2.Visible = False
        '
        'msgPressure
        '
        Me.msgPressure.AutoSize = True
        Me.msgPressure.BackColor = System.Drawing.Color.White
        Me.msgPressure.Cursor = System.Windows.Forms.Cursors.Default
        Me.msgPressure.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgPressure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.msgPressure.Location = New System.Drawing.Point(20, 384)
        Me.msgPressure.Name = "msgPressure"
        Me.msgPressure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.msgPressure.Size = New System.Drawing.Size(190, 14)
        Me.msgPressure.TabIndex = 51
        Me.msgPressure.Text = "Pressure Available at Port of Actuator"
        '
        'PressureUnit
        '
        Me.PressureUnit.BackColor = System.Drawing.Color.White
        Me.PressureUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.PressureUnit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PressureUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PressureUnit.Location = New System.Drawing.Point(293, 383)
        Me.PressureUnit.Name = "PressureUnit"
        Me.PressureUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PressureUnit.Size = New System.Drawing.Size(37, 18)
        Me.PressureUnit.TabIndex = 50
        Me.PressureUnit.Text = "psi"
        '
        '_LengthUnit_2
        '
        Me._LengthUnit_2.BackColor = System.Drawing.Color.White
        Me._LengthUnit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LengthUnit_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LengthUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LengthUnit.SetIndex(Me._LengthUnit_2, CType(2, Short))
        Me._LengthUnit_2.Location = New System.Drawing.Point(224, 98)
        Me._LengthUnit_2.Name = "_LengthUnit_2"
        Me._LengthUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LengthUnit_2.Size = New System.Drawing.Size(16, 18)
        Me._LengthUnit_2.TabIndex = 37
        Me._LengthUnit_2.Text = "in"
        '
        'Distance
        '
        Me.Distance.BackColor = System.Drawing.Color.White
        Me.Distance.Cursor = System.Windows.Forms.Cursors.Default
        Me.Distance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Distance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Distance.Location = New System.Drawing.Point(152, 100)
        Me.Distance.Name = "Distance"
        Me.Distance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Distance.Size = New System.Drawing.Size(62, 15)
        Me.Distance.TabIndex = 36
        Me.Distance.Text = "0.00"
        '
        'DistanceAvailable
        '
        Me.DistanceAvailable.AutoSize = True
        Me.DistanceAvailable.BackColor = System.Drawing.Color.White
        Me.DistanceAvailable.Cursor = System.Windows.Forms.Cursors.Default
        Me.DistanceAvailable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistanceAvailable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DistanceAvailable.Location = New System.Drawing.Point(13, 99)
        Me.DistanceAvailable.Name = "DistanceAvailable"
        Me.DistanceAvailable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DistanceAvailable.Size = New System.Drawing.Size(108, 14)
        Me.DistanceAvailable.TabIndex = 35
        Me.DistanceAvailable.Text = "Moveable Distance - "
        '
        '_VelocityUnit_2
        '
        Me._VelocityUnit_2.BackColor = System.Drawing.Color.White
        Me._VelocityUnit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._VelocityUnit_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._VelocityUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VelocityUnit.SetIndex(Me._VelocityUnit_2, CType(2, Short))
        Me._VelocityUnit_2.Location = New System.Drawing.Point(499, 295)
        Me._VelocityUnit_2.Name = "_VelocityUnit_2"
        Me._VelocityUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._VelocityUnit_2.Size = New System.Drawing.Size(50, 16)
        Me._VelocityUnit_2.TabIndex = 30
        Me._VelocityUnit_2.Text = "in/s"
        '
        'PrevVelocity
        '
        Me.PrevVelocity.BackColor = System.Drawing.Color.White
        Me.PrevVelocity.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrevVelocity.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrevVelocity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrevVelocity.Location = New System.Drawing.Point(454, 296)
        Me.PrevVelocity.Name = "PrevVelocity"
        Me.PrevVelocity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PrevVelocity.Size = New System.Drawing.Size(41, 17)
        Me.PrevVelocity.TabIndex = 33
        Me.PrevVelocity.Text = "0"
        '
        'PreviousMotion
        '
        Me.PreviousMotion.BackColor = System.Drawing.Color.White
        Me.PreviousMotion.Cursor = System.Windows.Forms.Cursors.Default
        Me.PreviousMotion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousMotion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PreviousMotion.Location = New System.Drawing.Point(281, 297)
        Me.PreviousMotion.Name = "PreviousMotion"
        Me.PreviousMotion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PreviousMotion.Size = New System.Drawing.Size(155, 29)
        Me.PreviousMotion.TabIndex = 32
        Me.PreviousMotion.Text = "Previous Motion's Final Velocity"
        '
        'AccelUnit
        '
        Me.AccelUnit.BackColor = System.Drawing.Color.White
        Me.AccelUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.AccelUnit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccelUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AccelUnit.Location = New System.Drawing.Point(498, 273)
        Me.AccelUnit.Name = "AccelUnit"
        Me.AccelUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AccelUnit.Size = New System.Drawing.Size(48, 20)
        Me.AccelUnit.TabIndex = 29
        Me.AccelUnit.Text = "in/s^2"
        '
        'MaxAccel
        '
        Me.MaxAccel.BackColor = System.Drawing.Color.White
        Me.MaxAccel.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaxAccel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxAccel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaxAccel.Location = New System.Drawing.Point(453, 274)
        Me.MaxAccel.Name = "MaxAccel"
        Me.MaxAccel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaxAccel.Size = New System.Drawing.Size(54, 17)
        Me.MaxAccel.TabIndex = 28
        Me.MaxAccel.Text = "2.3"
        '
        '_VelocityUnit_1
        '
        Me._VelocityUnit_1.BackColor = System.Drawing.Color.White
        Me._VelocityUnit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._VelocityUnit_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._VelocityUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VelocityUnit.SetIndex(Me._VelocityUnit_1, CType(1, Short))
        Me._VelocityUnit_1.Location = New System.Drawing.Point(498, 252)
        Me._VelocityUnit_1.Name = "_VelocityUnit_1"
        Me._VelocityUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._VelocityUnit_1.Size = New System.Drawing.Size(42, 17)
        Me._VelocityUnit_1.TabIndex = 27
        Me._VelocityUnit_1.Text = "in/s"
        '
        'MaxSpeed
        '
        Me.MaxSpeed.BackColor = System.Drawing.Color.White
        Me.MaxSpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaxSpeed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxSpeed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaxSpeed.Location = New System.Drawing.Point(453, 253)
        Me.MaxSpeed.Name = "MaxSpeed"
        Me.MaxSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaxSpeed.Size = New System.Drawing.Size(56, 13)
        Me.MaxSpeed.TabIndex = 26
        Me.MaxSpeed.Text = "14"
        '
        '_TimeUnit_2
        '
        Me._TimeUnit_2.BackColor = System.Drawing.Color.White
        Me._TimeUnit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeUnit_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeUnit.SetIndex(Me._TimeUnit_2, CType(2, Short))
        Me._TimeUnit_2.Location = New System.Drawing.Point(498, 232)
        Me._TimeUnit_2.Name = "_TimeUnit_2"
        Me._TimeUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeUnit_2.Size = New System.Drawing.Size(46, 12)
        Me._TimeUnit_2.TabIndex = 25
        Me._TimeUnit_2.Text = "s"
        '
        'TotalTime
        '
        Me.TotalTime.BackColor = System.Drawing.Color.White
        Me.TotalTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.TotalTime.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TotalTime.Location = New System.Drawing.Point(453, 232)
        Me.TotalTime.Name = "TotalTime"
        Me.TotalTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TotalTime.Size = New System.Drawing.Size(55, 11)
        Me.TotalTime.TabIndex = 24
        Me.TotalTime.Text = "24"
        '
        '_LengthUnit_0
        '
        Me._LengthUnit_0.BackColor = System.Drawing.Color.White
        Me._LengthUnit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LengthUnit_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LengthUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LengthUnit.SetIndex(Me._LengthUnit_0, CType(0, Short))
        Me._LengthUnit_0.Location = New System.Drawing.Point(223, 78)
        Me._LengthUnit_0.Name = "_LengthUnit_0"
        Me._LengthUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LengthUnit_0.Size = New System.Drawing.Size(16, 18)
        Me._LengthUnit_0.TabIndex = 23
        Me._LengthUnit_0.Text = "in"
        '
        'MaxAccellbl
        '
        Me.MaxAccellbl.BackColor = System.Drawing.Color.White
        Me.MaxAccellbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaxAccellbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxAccellbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaxAccellbl.Location = New System.Drawing.Point(282, 275)
        Me.MaxAccellbl.Name = "MaxAccellbl"
        Me.MaxAccellbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaxAccellbl.Size = New System.Drawing.Size(145, 17)
        Me.MaxAccellbl.TabIndex = 22
        Me.MaxAccellbl.Text = "Max Acceleration"
        '
        'Speedlbl
        '
        Me.Speedlbl.BackColor = System.Drawing.Color.White
        Me.Speedlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Speedlbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Speedlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Speedlbl.Location = New System.Drawing.Point(282, 253)
        Me.Speedlbl.Name = "Speedlbl"
        Me.Speedlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speedlbl.Size = New System.Drawing.Size(145, 17)
        Me.Speedlbl.TabIndex = 21
        Me.Speedlbl.Text = "Max Speed"
        '
        'TotalTimelbl
        '
        Me.TotalTimelbl.BackColor = System.Drawing.Color.White
        Me.TotalTimelbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.TotalTimelbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTimelbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TotalTimelbl.Location = New System.Drawing.Point(282, 231)
        Me.TotalTimelbl.Name = "TotalTimelbl"
        Me.TotalTimelbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TotalTimelbl.Size = New System.Drawing.Size(145, 17)
        Me.TotalTimelbl.TabIndex = 20
        Me.TotalTimelbl.Text = "Total Move Time"
        '
        'MoveDist
        '
        Me.MoveDist.AutoSize = True
        Me.MoveDist.BackColor = System.Drawing.Color.White
        Me.MoveDist.Cursor = System.Windows.Forms.Cursors.Default
        Me.MoveDist.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveDist.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MoveDist.Location = New System.Drawing.Point(13, 80)
        Me.MoveDist.Name = "MoveDist"
        Me.MoveDist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MoveDist.Size = New System.Drawing.Size(78, 14)
        Me.MoveDist.TabIndex = 18
        Me.MoveDist.Text = "Move Distance"
        '
        'LengthUnit
        '
        '
        'MethodSpeed
        '
        '
        'MethodTime
        '
        '
        'TimeUnit
        '
        '
        'VelocityUnit
        '
        '
        'PressureAvail
        '
        Me.PressureAvail.Location = New System.Drawing.Point(216, 378)
        Me.PressureAvail.Name = "PressureAvail"
        Me.PressureAvail.Size = New System.Drawing.Size(60, 20)
        Me.PressureAvail.TabIndex = 52
        Me.PressureAvail.Text = "0"
        Me.PressureAvail.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MoveDistance
        '
        Me.MoveDistance.Location = New System.Drawing.Point(129, 76)
        Me.MoveDistance.Name = "MoveDistance"
        Me.MoveDistance.Size = New System.Drawing.Size(69, 20)
        Me.MoveDistance.TabIndex = 53
        '
        'Profile
        '
        Me.Profile.DataSource = Nothing
        Me.Profile.Location = New System.Drawing.Point(281, 12)
        Me.Profile.Name = "Profile"
        Me.Profile.OcxState = CType(resources.GetObject("Profile.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Profile.Size = New System.Drawing.Size(284, 219)
        Me.Profile.TabIndex = 48
        '
        'AllBasPrf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(568, 407)
        Me.ControlBox = False
        Me.Controls.Add(Me.MoveDistance)
        Me.Controls.Add(Me.PressureAvail)
        Me.Controls.Add(Me.Profile)
        Me.Controls.Add(Me.View)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.Done)
        Me.Controls.Add(Me.DirectionFrame)
        Me.Controls.Add(Me.Loads)
        Me.Controls.Add(Me.MethodFrame)
        Me.Controls.Add(Me.PressureAvail2)
        Me.Controls.Add(Me.msgPressure)
        Me.Controls.Add(Me.PressureUnit)
        Me.Controls.Add(Me._LengthUnit_2)
        Me.Controls.Add(Me.Distance)
        Me.Controls.Add(Me.DistanceAvailable)
        Me.Controls.Add(Me._VelocityUnit_2)
        Me.Controls.Add(Me.PrevVelocity)
        Me.Controls.Add(Me.PreviousMotion)
        Me.Controls.Add(Me.AccelUnit)
        Me.Controls.Add(Me.MaxAccel)
        Me.Controls.Add(Me._VelocityUnit_1)
        Me.Controls.Add(Me.MaxSpeed)
        Me.Controls.Add(Me._TimeUnit_2)
        Me.Controls.Add(Me.TotalTime)
        Me.Controls.Add(Me._LengthUnit_0)
        Me.Controls.Add(Me.MaxAccellbl)
        Me.Controls.Add(Me.Speedlbl)
        Me.Controls.Add(Me.TotalTimelbl)
        Me.Controls.Add(Me.MoveDist)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(18, 130)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AllBasPrf"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add/Edit Profile"
        Me.DirectionFrame.ResumeLayout(False)
        Me.DirectionFrame.PerformLayout()
        CType(Me.Forward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Reverse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Loads.ResumeLayout(False)
        Me.MethodFrame.ResumeLayout(False)
        Me.TimeFrame.ResumeLayout(False)
        Me.TimeFrame.PerformLayout()
        CType(Me.AccDecTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpeedFrame.ResumeLayout(False)
        CType(Me.MaxVel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConstantVel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PressureAvail2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MethodSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MethodTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelocityUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Profile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PressureAvail As System.Windows.Forms.TextBox
    Friend WithEvents MoveDistance As System.Windows.Forms.TextBox
    Friend WithEvents MoveTime As System.Windows.Forms.TextBox
    Friend WithEvents Reverse2 As System.Windows.Forms.RadioButton
    Friend WithEvents Forward2 As System.Windows.Forms.RadioButton
#End Region
End Class
