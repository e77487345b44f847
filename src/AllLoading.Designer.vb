<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class AllLoading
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
	Public WithEvents ActuatorTilt As AxEditLib.AxfpDoubleSingle
	Public WithEvents Incline As AxEditLib.AxfpDoubleSingle
	Public WithEvents _Degrees_1 As System.Windows.Forms.Label
	Public WithEvents _Degrees_0 As System.Windows.Forms.Label
	Public WithEvents Image2 As System.Windows.Forms.PictureBox
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents Other As System.Windows.Forms.GroupBox
	Public WithEvents InclineRod As AxEditLib.AxfpDoubleSingle
	Public WithEvents _Degrees_2 As System.Windows.Forms.Label
	Public WithEvents Image3 As System.Windows.Forms.PictureBox
	Public WithEvents OtherRod As System.Windows.Forms.GroupBox
	Public WithEvents Loads As System.Windows.Forms.ListView
	Public WithEvents Done As System.Windows.Forms.Button
	Public WithEvents EditIt As System.Windows.Forms.Button
	Public WithEvents DeleteIt As System.Windows.Forms.Button
	Public WithEvents AddForce As System.Windows.Forms.Button
	Public WithEvents AddLoad As System.Windows.Forms.Button
	Public WithEvents Degrees As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AllLoading))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip((Me.components))
        Me.EditIt = New System.Windows.Forms.Button
        Me.DeleteIt = New System.Windows.Forms.Button
        Me.AddForce = New System.Windows.Forms.Button
        Me.AddLoad = New System.Windows.Forms.Button
        Me.Other = New System.Windows.Forms.GroupBox
        Me.ActuatorTilt = New AxEditLib.AxfpDoubleSingle
        Me.Incline = New AxEditLib.AxfpDoubleSingle
        Me._Degrees_1 = New System.Windows.Forms.Label
        Me._Degrees_0 = New System.Windows.Forms.Label
        Me.Image2 = New System.Windows.Forms.PictureBox
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.OtherRod = New System.Windows.Forms.GroupBox
        Me.InclineRod = New AxEditLib.AxfpDoubleSingle
        Me._Degrees_2 = New System.Windows.Forms.Label
        Me.Image3 = New System.Windows.Forms.PictureBox
        Me.Loads = New System.Windows.Forms.ListView
        Me.Done = New System.Windows.Forms.Button
        Me.Degrees = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Other.SuspendLayout()
        CType(Me.ActuatorTilt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Incline, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OtherRod.SuspendLayout()
        CType(Me.InclineRod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Degrees, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EditIt
        '
        Me.EditIt.BackColor = System.Drawing.Color.Silver
        Me.EditIt.Cursor = System.Windows.Forms.Cursors.Default
        Me.EditIt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditIt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EditIt.Location = New System.Drawing.Point(306, 10)
        Me.EditIt.Name = "EditIt"
        Me.EditIt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditIt.Size = New System.Drawing.Size(110, 40)
        Me.EditIt.TabIndex = 2
        Me.EditIt.Text = "Edit"
        Me.ToolTip1.SetToolTip(Me.EditIt, "Edit the selected load or force")
        Me.EditIt.UseVisualStyleBackColor = False
        '
        'DeleteIt
        '
        Me.DeleteIt.BackColor = System.Drawing.Color.Silver
        Me.DeleteIt.Cursor = System.Windows.Forms.Cursors.Default
        Me.DeleteIt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteIt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DeleteIt.Location = New System.Drawing.Point(441, 10)
        Me.DeleteIt.Name = "DeleteIt"
        Me.DeleteIt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DeleteIt.Size = New System.Drawing.Size(110, 40)
        Me.DeleteIt.TabIndex = 3
        Me.DeleteIt.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.DeleteIt, "Delete the selected load or force")
        Me.DeleteIt.UseVisualStyleBackColor = False
        '
        'AddForce
        '
        Me.AddForce.BackColor = System.Drawing.Color.Silver
        Me.AddForce.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddForce.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddForce.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AddForce.Location = New System.Drawing.Point(171, 11)
        Me.AddForce.Name = "AddForce"
        Me.AddForce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddForce.Size = New System.Drawing.Size(110, 40)
        Me.AddForce.TabIndex = 1
        Me.AddForce.Text = "Add Force Element"
        Me.ToolTip1.SetToolTip(Me.AddForce, "Add any force that will affect the actuator")
        Me.AddForce.UseVisualStyleBackColor = False
        '
        'AddLoad
        '
        Me.AddLoad.BackColor = System.Drawing.Color.Silver
        Me.AddLoad.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddLoad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddLoad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AddLoad.Location = New System.Drawing.Point(35, 10)
        Me.AddLoad.Name = "AddLoad"
        Me.AddLoad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddLoad.Size = New System.Drawing.Size(110, 40)
        Me.AddLoad.TabIndex = 0
        Me.AddLoad.Text = "Add Load Element"
        Me.ToolTip1.SetToolTip(Me.AddLoad, "Add any loads (mass)  that will affect actuator motion")
        Me.AddLoad.UseVisualStyleBackColor = False
        '
        'Other
        '
        Me.Other.BackColor = System.Drawing.Color.White
        Me.Other.Controls.Add(Me.ActuatorTilt)
        Me.Other.Controls.Add(Me.Incline)
        Me.Other.Controls.Add(Me._Degrees_1)
        Me.Other.Controls.Add(Me._Degrees_0)
        Me.Other.Controls.Add(Me.Image2)
        Me.Other.Controls.Add(Me.Image1)
        Me.Other.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Other.Location = New System.Drawing.Point(8, 192)
        Me.Other.Name = "Other"
        Me.Other.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Other.Size = New System.Drawing.Size(374, 114)
        Me.Other.TabIndex = 9
        Me.Other.TabStop = False
        Me.Other.Text = "Other"
        '
        'ActuatorTilt
        '
        Me.ActuatorTilt.Location = New System.Drawing.Point(4, 56)
        Me.ActuatorTilt.Name = "ActuatorTilt"
        Me.ActuatorTilt.OcxState = CType(resources.GetObject("ActuatorTilt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ActuatorTilt.Size = New System.Drawing.Size(38, 20)
        Me.ActuatorTilt.TabIndex = 5
        '
        'Incline
        '
        Me.Incline.Location = New System.Drawing.Point(260, 79)
        Me.Incline.Name = "Incline"
        Me.Incline.OcxState = CType(resources.GetObject("Incline.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Incline.Size = New System.Drawing.Size(36, 20)
        Me.Incline.TabIndex = 6
        '
        '_Degrees_1
        '
        Me._Degrees_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Degrees_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Degrees_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Degrees_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Degrees.SetIndex(Me._Degrees_1, CType(1, Short))
        Me._Degrees_1.Location = New System.Drawing.Point(304, 81)
        Me._Degrees_1.Name = "_Degrees_1"
        Me._Degrees_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Degrees_1.Size = New System.Drawing.Size(47, 16)
        Me._Degrees_1.TabIndex = 11
        Me._Degrees_1.Text = "Degrees"
        '
        '_Degrees_0
        '
        Me._Degrees_0.BackColor = System.Drawing.Color.White
        Me._Degrees_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Degrees_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Degrees_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Degrees.SetIndex(Me._Degrees_0, CType(0, Short))
        Me._Degrees_0.Location = New System.Drawing.Point(45, 61)
        Me._Degrees_0.Name = "_Degrees_0"
        Me._Degrees_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Degrees_0.Size = New System.Drawing.Size(50, 13)
        Me._Degrees_0.TabIndex = 10
        Me._Degrees_0.Text = "Degrees"
        '
        'Image2
        '
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
        Me.Image2.Location = New System.Drawing.Point(172, 18)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(191, 89)
        Me.Image2.TabIndex = 12
        Me.Image2.TabStop = False
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(46, 10)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(115, 101)
        Me.Image1.TabIndex = 13
        Me.Image1.TabStop = False
        '
        'OtherRod
        '
        Me.OtherRod.BackColor = System.Drawing.Color.White
        Me.OtherRod.Controls.Add(Me.InclineRod)
        Me.OtherRod.Controls.Add(Me._Degrees_2)
        Me.OtherRod.Controls.Add(Me.Image3)
        Me.OtherRod.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherRod.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OtherRod.Location = New System.Drawing.Point(80, 192)
        Me.OtherRod.Name = "OtherRod"
        Me.OtherRod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OtherRod.Size = New System.Drawing.Size(224, 149)
        Me.OtherRod.TabIndex = 12
        Me.OtherRod.TabStop = False
        Me.OtherRod.Text = "Angle of Incline"
        '
        'InclineRod
        '
        Me.InclineRod.Location = New System.Drawing.Point(126, 83)
        Me.InclineRod.Name = "InclineRod"
        Me.InclineRod.OcxState = CType(resources.GetObject("InclineRod.OcxState"), System.Windows.Forms.AxHost.State)
        Me.InclineRod.Size = New System.Drawing.Size(35, 22)
        Me.InclineRod.TabIndex = 7
        '
        '_Degrees_2
        '
        Me._Degrees_2.BackColor = System.Drawing.SystemColors.Control
        Me._Degrees_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Degrees_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Degrees_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Degrees.SetIndex(Me._Degrees_2, CType(2, Short))
        Me._Degrees_2.Location = New System.Drawing.Point(168, 87)
        Me._Degrees_2.Name = "_Degrees_2"
        Me._Degrees_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Degrees_2.Size = New System.Drawing.Size(52, 16)
        Me._Degrees_2.TabIndex = 13
        Me._Degrees_2.Text = "Degrees"
        '
        'Image3
        '
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Image = CType(resources.GetObject("Image3.Image"), System.Drawing.Image)
        Me.Image3.Location = New System.Drawing.Point(17, 18)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(191, 89)
        Me.Image3.TabIndex = 14
        Me.Image3.TabStop = False
        '
        'Loads
        '
        Me.Loads.BackColor = System.Drawing.Color.White
        Me.Loads.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loads.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Loads.FullRowSelect = True
        Me.Loads.Location = New System.Drawing.Point(8, 73)
        Me.Loads.Name = "Loads"
        Me.Loads.Size = New System.Drawing.Size(609, 113)
        Me.Loads.TabIndex = 4
        Me.Loads.UseCompatibleStateImageBehavior = False
        Me.Loads.View = System.Windows.Forms.View.Details
        '
        'Done
        '
        Me.Done.BackColor = System.Drawing.Color.Silver
        Me.Done.Cursor = System.Windows.Forms.Cursors.Default
        Me.Done.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Done.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Done.Location = New System.Drawing.Point(445, 282)
        Me.Done.Name = "Done"
        Me.Done.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Done.Size = New System.Drawing.Size(115, 57)
        Me.Done.TabIndex = 8
        Me.Done.Text = "Done"
        Me.Done.UseVisualStyleBackColor = False
        '
        'AllLoading
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(622, 348)
        Me.ControlBox = False
        Me.Controls.Add(Me.Other)
        Me.Controls.Add(Me.OtherRod)
        Me.Controls.Add(Me.Loads)
        Me.Controls.Add(Me.Done)
        Me.Controls.Add(Me.EditIt)
        Me.Controls.Add(Me.DeleteIt)
        Me.Controls.Add(Me.AddForce)
        Me.Controls.Add(Me.AddLoad)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AllLoading"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "Loads and Forces"
        Me.Other.ResumeLayout(False)
        CType(Me.ActuatorTilt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Incline, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OtherRod.ResumeLayout(False)
        CType(Me.InclineRod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Degrees, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
