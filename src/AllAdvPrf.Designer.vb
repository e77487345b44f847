<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AllAdvPrf
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        Me.MdiParent = Global.PneumSize.PnMDIForm
        Global.PneumSize.PnMDIForm.Show()

	End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    Public WithEvents Profile As AxMSChart20Lib.AxMSChart
    Public WithEvents AddDwell As System.Windows.Forms.Button
    Public WithEvents PrData As System.Windows.Forms.ListView
    Public WithEvents EditLoad As System.Windows.Forms.Button
    Public WithEvents EditMotion As System.Windows.Forms.Button
    Public WithEvents AddVel As System.Windows.Forms.Button
    Public WithEvents NumberCycles As AxEditLib.AxfpLongInteger
    Public WithEvents CyclesLb As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents SegmentLegend As System.Windows.Forms.Label
    Public WithEvents ProfileLegend As System.Windows.Forms.Label
    Public WithEvents SelectedLegend As System.Windows.Forms.Label
    Public WithEvents WarnMotion As System.Windows.Forms.Label
    Public WithEvents Segments As System.Windows.Forms.Label
    Public WithEvents AccelValue As System.Windows.Forms.Label
    Public WithEvents SpeedValue As System.Windows.Forms.Label
    Public WithEvents AccUnit As System.Windows.Forms.Label
    Public WithEvents VelocityUnit As System.Windows.Forms.Label
    Public WithEvents MaxAccel As System.Windows.Forms.Label
    Public WithEvents MaxSpeed As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AllAdvPrf))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.AddDwell = New System.Windows.Forms.Button()
        Me.EditLoad = New System.Windows.Forms.Button()
        Me.EditMotion = New System.Windows.Forms.Button()
        Me.AddVel = New System.Windows.Forms.Button()
        Me.CyclesLb = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Profile = New AxMSChart20Lib.AxMSChart()
        Me.PrData = New System.Windows.Forms.ListView()
        Me.mnuContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteSegmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertSegmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BreakApartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopySegToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteB4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteAfterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumberCycles = New AxEditLib.AxfpLongInteger()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.SegmentLegend = New System.Windows.Forms.Label()
        Me.ProfileLegend = New System.Windows.Forms.Label()
        Me.SelectedLegend = New System.Windows.Forms.Label()
        Me.WarnMotion = New System.Windows.Forms.Label()
        Me.Segments = New System.Windows.Forms.Label()
        Me.AccelValue = New System.Windows.Forms.Label()
        Me.SpeedValue = New System.Windows.Forms.Label()
        Me.AccUnit = New System.Windows.Forms.Label()
        Me.VelocityUnit = New System.Windows.Forms.Label()
        Me.MaxAccel = New System.Windows.Forms.Label()
        Me.MaxSpeed = New System.Windows.Forms.Label()
        Me.NumberCycles2 = New System.Windows.Forms.TextBox()
        Me.ZedGraphControl1 = New ZedGraph.ZedGraphControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.Profile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuContext.SuspendLayout()
        CType(Me.NumberCycles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AddDwell
        '
        Me.AddDwell.BackColor = System.Drawing.Color.LightGray
        Me.AddDwell.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddDwell.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddDwell.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AddDwell.Location = New System.Drawing.Point(524, 77)
        Me.AddDwell.Name = "AddDwell"
        Me.AddDwell.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddDwell.Size = New System.Drawing.Size(97, 33)
        Me.AddDwell.TabIndex = 14
        Me.AddDwell.Text = "Add Dwell"
        Me.ToolTip1.SetToolTip(Me.AddDwell, "Add a dwell time")
        Me.AddDwell.UseVisualStyleBackColor = False
        '
        'EditLoad
        '
        Me.EditLoad.BackColor = System.Drawing.Color.LightGray
        Me.EditLoad.Cursor = System.Windows.Forms.Cursors.Default
        Me.EditLoad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditLoad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EditLoad.Location = New System.Drawing.Point(223, 431)
        Me.EditLoad.Name = "EditLoad"
        Me.EditLoad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditLoad.Size = New System.Drawing.Size(209, 33)
        Me.EditLoad.TabIndex = 2
        Me.EditLoad.Text = "Edit Selected Segment's Load or Force"
        Me.ToolTip1.SetToolTip(Me.EditLoad, "When a segment is selected (blue), this will allow the editing of the loads and f" & _
                "orces")
        Me.EditLoad.UseVisualStyleBackColor = False
        '
        'EditMotion
        '
        Me.EditMotion.BackColor = System.Drawing.Color.LightGray
        Me.EditMotion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EditMotion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditMotion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EditMotion.Location = New System.Drawing.Point(31, 431)
        Me.EditMotion.Name = "EditMotion"
        Me.EditMotion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditMotion.Size = New System.Drawing.Size(168, 33)
        Me.EditMotion.TabIndex = 1
        Me.EditMotion.Text = "Edit Selected Segment's Motion"
        Me.ToolTip1.SetToolTip(Me.EditMotion, "When a segment is selected (blue) this will edit that particular motion")
        Me.EditMotion.UseVisualStyleBackColor = False
        '
        'AddVel
        '
        Me.AddVel.BackColor = System.Drawing.Color.LightGray
        Me.AddVel.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddVel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddVel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AddVel.Location = New System.Drawing.Point(523, 23)
        Me.AddVel.Name = "AddVel"
        Me.AddVel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddVel.Size = New System.Drawing.Size(97, 33)
        Me.AddVel.TabIndex = 0
        Me.AddVel.Text = "Add  Motion"
        Me.ToolTip1.SetToolTip(Me.AddVel, "Add a trapezoidal, triangle profile to the application")
        Me.AddVel.UseVisualStyleBackColor = False
        '
        'CyclesLb
        '
        Me.CyclesLb.AutoSize = True
        Me.CyclesLb.BackColor = System.Drawing.Color.White
        Me.CyclesLb.Cursor = System.Windows.Forms.Cursors.Default
        Me.CyclesLb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CyclesLb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CyclesLb.Location = New System.Drawing.Point(470, 432)
        Me.CyclesLb.Name = "CyclesLb"
        Me.CyclesLb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CyclesLb.Size = New System.Drawing.Size(101, 32)
        Me.CyclesLb.TabIndex = 19
        Me.CyclesLb.Text = "Number of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cycles per Hour"
        Me.ToolTip1.SetToolTip(Me.CyclesLb, "Allow for intermittent operation")
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(524, 131)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(96, 33)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "View Motion"
        Me.ToolTip1.SetToolTip(Me.Button1, "Add a dwell time")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Profile
        '
        Me.Profile.DataSource = Nothing
        Me.Profile.Location = New System.Drawing.Point(68, 617)
        Me.Profile.Name = "Profile"
        Me.Profile.OcxState = CType(resources.GetObject("Profile.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Profile.Size = New System.Drawing.Size(249, 259)
        Me.Profile.TabIndex = 11
        Me.Profile.Visible = False
        '
        'PrData
        '
        Me.PrData.BackColor = System.Drawing.Color.White
        Me.PrData.ContextMenuStrip = Me.mnuContext
        Me.PrData.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PrData.FullRowSelect = True
        Me.PrData.Location = New System.Drawing.Point(6, 296)
        Me.PrData.Name = "PrData"
        Me.PrData.Size = New System.Drawing.Size(638, 133)
        Me.PrData.TabIndex = 13
        Me.PrData.UseCompatibleStateImageBehavior = False
        Me.PrData.View = System.Windows.Forms.View.Details
        '
        'mnuContext
        '
        Me.mnuContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteSegmentToolStripMenuItem, Me.InsertSegmentToolStripMenuItem, Me.BreakApartToolStripMenuItem, Me.CopySegToolStripMenuItem, Me.PasteB4ToolStripMenuItem, Me.PasteAfterToolStripMenuItem1})
        Me.mnuContext.Name = "mnuContext"
        Me.mnuContext.Size = New System.Drawing.Size(188, 136)
        '
        'DeleteSegmentToolStripMenuItem
        '
        Me.DeleteSegmentToolStripMenuItem.Name = "DeleteSegmentToolStripMenuItem"
        Me.DeleteSegmentToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.DeleteSegmentToolStripMenuItem.Text = "Delete Segment"
        '
        'InsertSegmentToolStripMenuItem
        '
        Me.InsertSegmentToolStripMenuItem.Name = "InsertSegmentToolStripMenuItem"
        Me.InsertSegmentToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.InsertSegmentToolStripMenuItem.Text = "Insert Segment"
        '
        'BreakApartToolStripMenuItem
        '
        Me.BreakApartToolStripMenuItem.Name = "BreakApartToolStripMenuItem"
        Me.BreakApartToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.BreakApartToolStripMenuItem.Text = "Break Apart Segment"
        '
        'CopySegToolStripMenuItem
        '
        Me.CopySegToolStripMenuItem.Name = "CopySegToolStripMenuItem"
        Me.CopySegToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.CopySegToolStripMenuItem.Text = "Copy Selected"
        '
        'PasteB4ToolStripMenuItem
        '
        Me.PasteB4ToolStripMenuItem.Name = "PasteB4ToolStripMenuItem"
        Me.PasteB4ToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.PasteB4ToolStripMenuItem.Text = "Paste Before"
        '
        'PasteAfterToolStripMenuItem1
        '
        Me.PasteAfterToolStripMenuItem1.Name = "PasteAfterToolStripMenuItem1"
        Me.PasteAfterToolStripMenuItem1.Size = New System.Drawing.Size(187, 22)
        Me.PasteAfterToolStripMenuItem1.Text = "Paste After"
        '
        'NumberCycles
        '
        Me.NumberCycles.Location = New System.Drawing.Point(587, 511)
        Me.NumberCycles.Name = "NumberCycles"
        Me.NumberCycles.OcxState = CType(resources.GetObject("NumberCycles.OcxState"), System.Windows.Forms.AxHost.State)
        Me.NumberCycles.Size = New System.Drawing.Size(48, 20)
        Me.NumberCycles.TabIndex = 18
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.Red
        Me.Line1.Location = New System.Drawing.Point(529, 209)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(36, 2)
        Me.Line1.TabIndex = 22
        '
        'SegmentLegend
        '
        Me.SegmentLegend.BackColor = System.Drawing.Color.White
        Me.SegmentLegend.Cursor = System.Windows.Forms.Cursors.Default
        Me.SegmentLegend.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SegmentLegend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SegmentLegend.Location = New System.Drawing.Point(576, 223)
        Me.SegmentLegend.Name = "SegmentLegend"
        Me.SegmentLegend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SegmentLegend.Size = New System.Drawing.Size(59, 18)
        Me.SegmentLegend.TabIndex = 17
        Me.SegmentLegend.Text = "Dwell"
        '
        'ProfileLegend
        '
        Me.ProfileLegend.BackColor = System.Drawing.Color.White
        Me.ProfileLegend.Cursor = System.Windows.Forms.Cursors.Default
        Me.ProfileLegend.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileLegend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ProfileLegend.Location = New System.Drawing.Point(576, 202)
        Me.ProfileLegend.Name = "ProfileLegend"
        Me.ProfileLegend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProfileLegend.Size = New System.Drawing.Size(53, 14)
        Me.ProfileLegend.TabIndex = 16
        Me.ProfileLegend.Text = "Profile"
        '
        'SelectedLegend
        '
        Me.SelectedLegend.BackColor = System.Drawing.Color.White
        Me.SelectedLegend.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectedLegend.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedLegend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SelectedLegend.Location = New System.Drawing.Point(576, 182)
        Me.SelectedLegend.Name = "SelectedLegend"
        Me.SelectedLegend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectedLegend.Size = New System.Drawing.Size(63, 16)
        Me.SelectedLegend.TabIndex = 15
        Me.SelectedLegend.Text = "Selected"
        '
        'WarnMotion
        '
        Me.WarnMotion.BackColor = System.Drawing.Color.White
        Me.WarnMotion.Cursor = System.Windows.Forms.Cursors.Default
        Me.WarnMotion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarnMotion.ForeColor = System.Drawing.Color.Red
        Me.WarnMotion.Location = New System.Drawing.Point(20, 469)
        Me.WarnMotion.Name = "WarnMotion"
        Me.WarnMotion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WarnMotion.Size = New System.Drawing.Size(194, 17)
        Me.WarnMotion.TabIndex = 12
        Me.WarnMotion.Text = "More than one motion selected"
        '
        'Segments
        '
        Me.Segments.BackColor = System.Drawing.Color.White
        Me.Segments.Cursor = System.Windows.Forms.Cursors.Default
        Me.Segments.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Segments.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Segments.Location = New System.Drawing.Point(2, 282)
        Me.Segments.Name = "Segments"
        Me.Segments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Segments.Size = New System.Drawing.Size(92, 17)
        Me.Segments.TabIndex = 10
        Me.Segments.Text = "Segments:"
        '
        'AccelValue
        '
        Me.AccelValue.BackColor = System.Drawing.Color.White
        Me.AccelValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.AccelValue.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.AccelValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AccelValue.Location = New System.Drawing.Point(487, 268)
        Me.AccelValue.Name = "AccelValue"
        Me.AccelValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AccelValue.Size = New System.Drawing.Size(52, 17)
        Me.AccelValue.TabIndex = 9
        Me.AccelValue.Text = "1.33"
        Me.AccelValue.Visible = False
        '
        'SpeedValue
        '
        Me.SpeedValue.BackColor = System.Drawing.Color.White
        Me.SpeedValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedValue.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.SpeedValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SpeedValue.Location = New System.Drawing.Point(230, 268)
        Me.SpeedValue.Name = "SpeedValue"
        Me.SpeedValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedValue.Size = New System.Drawing.Size(41, 17)
        Me.SpeedValue.TabIndex = 8
        Me.SpeedValue.Text = "4.5"
        '
        'AccUnit
        '
        Me.AccUnit.BackColor = System.Drawing.Color.White
        Me.AccUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.AccUnit.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.AccUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AccUnit.Location = New System.Drawing.Point(535, 268)
        Me.AccUnit.Name = "AccUnit"
        Me.AccUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AccUnit.Size = New System.Drawing.Size(69, 17)
        Me.AccUnit.TabIndex = 7
        Me.AccUnit.Text = "In/Sec^2"
        Me.AccUnit.Visible = False
        '
        'VelocityUnit
        '
        Me.VelocityUnit.BackColor = System.Drawing.Color.White
        Me.VelocityUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.VelocityUnit.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.VelocityUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VelocityUnit.Location = New System.Drawing.Point(278, 268)
        Me.VelocityUnit.Name = "VelocityUnit"
        Me.VelocityUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VelocityUnit.Size = New System.Drawing.Size(54, 17)
        Me.VelocityUnit.TabIndex = 6
        Me.VelocityUnit.Text = "In/Sec"
        '
        'MaxAccel
        '
        Me.MaxAccel.BackColor = System.Drawing.Color.White
        Me.MaxAccel.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaxAccel.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.MaxAccel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaxAccel.Location = New System.Drawing.Point(367, 268)
        Me.MaxAccel.Name = "MaxAccel"
        Me.MaxAccel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaxAccel.Size = New System.Drawing.Size(133, 17)
        Me.MaxAccel.TabIndex = 5
        Me.MaxAccel.Text = "Max Acceleration"
        Me.MaxAccel.Visible = False
        '
        'MaxSpeed
        '
        Me.MaxSpeed.BackColor = System.Drawing.Color.White
        Me.MaxSpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaxSpeed.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.MaxSpeed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaxSpeed.Location = New System.Drawing.Point(111, 268)
        Me.MaxSpeed.Name = "MaxSpeed"
        Me.MaxSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaxSpeed.Size = New System.Drawing.Size(119, 17)
        Me.MaxSpeed.TabIndex = 4
        Me.MaxSpeed.Text = "Max Speed"
        '
        'NumberCycles2
        '
        Me.NumberCycles2.Location = New System.Drawing.Point(584, 436)
        Me.NumberCycles2.Name = "NumberCycles2"
        Me.NumberCycles2.Size = New System.Drawing.Size(48, 20)
        Me.NumberCycles2.TabIndex = 25
        Me.NumberCycles2.Text = "360"
        '
        'ZedGraphControl1
        '
        Me.ZedGraphControl1.Location = New System.Drawing.Point(21, 7)
        Me.ZedGraphControl1.Name = "ZedGraphControl1"
        Me.ZedGraphControl1.ScrollMaxX = 0.0R
        Me.ZedGraphControl1.ScrollMaxY = 0.0R
        Me.ZedGraphControl1.ScrollMaxY2 = 0.0R
        Me.ZedGraphControl1.ScrollMinX = 0.0R
        Me.ZedGraphControl1.ScrollMinY = 0.0R
        Me.ZedGraphControl1.ScrollMinY2 = 0.0R
        Me.ZedGraphControl1.Size = New System.Drawing.Size(479, 251)
        Me.ZedGraphControl1.TabIndex = 26
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(529, 229)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 2)
        Me.Label1.TabIndex = 27
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.SpringGreen
        Me.Label2.Location = New System.Drawing.Point(529, 190)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 2)
        Me.Label2.TabIndex = 28
        '
        'AllAdvPrf
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(646, 498)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Profile)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.NumberCycles2)
        Me.Controls.Add(Me.AddDwell)
        Me.Controls.Add(Me.ZedGraphControl1)
        Me.Controls.Add(Me.AddVel)
        Me.Controls.Add(Me.EditMotion)
        Me.Controls.Add(Me.PrData)
        Me.Controls.Add(Me.MaxAccel)
        Me.Controls.Add(Me.EditLoad)
        Me.Controls.Add(Me.MaxSpeed)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.SegmentLegend)
        Me.Controls.Add(Me.NumberCycles)
        Me.Controls.Add(Me.ProfileLegend)
        Me.Controls.Add(Me.SelectedLegend)
        Me.Controls.Add(Me.WarnMotion)
        Me.Controls.Add(Me.CyclesLb)
        Me.Controls.Add(Me.Segments)
        Me.Controls.Add(Me.AccelValue)
        Me.Controls.Add(Me.SpeedValue)
        Me.Controls.Add(Me.AccUnit)
        Me.Controls.Add(Me.VelocityUnit)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(200, 100)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(652, 900)
        Me.MinimizeBox = False
        Me.Name = "AllAdvPrf"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Theoretical Motion Profile"
        CType(Me.Profile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuContext.ResumeLayout(False)
        CType(Me.NumberCycles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteSegmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertSegmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BreakApartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopySegToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteB4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteAfterToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NumberCycles2 As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents ZedGraphControl1 As ZedGraph.ZedGraphControl
#End Region
End Class
