<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class PnAuCarrier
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
	Public WithEvents WithoutPiston As System.Windows.Forms.RadioButton
	Public WithEvents WithPiston As System.Windows.Forms.RadioButton
	Public WithEvents AuxPistonFrame As System.Windows.Forms.GroupBox
	Public WithEvents btnDone As System.Windows.Forms.Button
	Public WithEvents DefineDistance As System.Windows.Forms.RadioButton
	Public WithEvents UseDefault As System.Windows.Forms.RadioButton
	Public WithEvents Distance As AxEditLib.AxfpDoubleSingle
	Public WithEvents LengthUnit As System.Windows.Forms.Label
	Public WithEvents AuxDistanceFrame As System.Windows.Forms.GroupBox
	Public WithEvents CarrierMessage As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PnAuCarrier))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.WithoutPiston = New System.Windows.Forms.RadioButton
        Me.AuxPistonFrame = New System.Windows.Forms.GroupBox
        Me.WithPiston = New System.Windows.Forms.RadioButton
        Me.btnDone = New System.Windows.Forms.Button
        Me.AuxDistanceFrame = New System.Windows.Forms.GroupBox
        Me.DefineDistance = New System.Windows.Forms.RadioButton
        Me.UseDefault = New System.Windows.Forms.RadioButton
        Me.Distance = New AxEditLib.AxfpDoubleSingle
        Me.LengthUnit = New System.Windows.Forms.Label
        Me.CarrierMessage = New System.Windows.Forms.Label
        Me.AuxPistonFrame.SuspendLayout()
        Me.AuxDistanceFrame.SuspendLayout()
        CType(Me.Distance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WithoutPiston
        '
        Me.WithoutPiston.BackColor = System.Drawing.Color.White
        Me.WithoutPiston.Cursor = System.Windows.Forms.Cursors.Default
        Me.WithoutPiston.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WithoutPiston.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WithoutPiston.Location = New System.Drawing.Point(137, 27)
        Me.WithoutPiston.Name = "WithoutPiston"
        Me.WithoutPiston.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WithoutPiston.Size = New System.Drawing.Size(132, 21)
        Me.WithoutPiston.TabIndex = 4
        Me.WithoutPiston.TabStop = True
        Me.WithoutPiston.Text = " Without a Piston"
        Me.ToolTip1.SetToolTip(Me.WithoutPiston, "Internal cushion is not available on auxiliary carrier side, need to supply exter" & _
                "nal stop")
        Me.WithoutPiston.UseVisualStyleBackColor = False
        '
        'AuxPistonFrame
        '
        Me.AuxPistonFrame.BackColor = System.Drawing.Color.White
        Me.AuxPistonFrame.Controls.Add(Me.WithoutPiston)
        Me.AuxPistonFrame.Controls.Add(Me.WithPiston)
        Me.AuxPistonFrame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuxPistonFrame.ForeColor = System.Drawing.Color.Blue
        Me.AuxPistonFrame.Location = New System.Drawing.Point(8, 110)
        Me.AuxPistonFrame.Name = "AuxPistonFrame"
        Me.AuxPistonFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AuxPistonFrame.Size = New System.Drawing.Size(294, 59)
        Me.AuxPistonFrame.TabIndex = 2
        Me.AuxPistonFrame.TabStop = False
        Me.AuxPistonFrame.Text = "Piston Options (Without piston available only for BC2,LS)"
        '
        'WithPiston
        '
        Me.WithPiston.BackColor = System.Drawing.Color.White
        Me.WithPiston.Cursor = System.Windows.Forms.Cursors.Default
        Me.WithPiston.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WithPiston.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WithPiston.Location = New System.Drawing.Point(10, 29)
        Me.WithPiston.Name = "WithPiston"
        Me.WithPiston.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WithPiston.Size = New System.Drawing.Size(112, 16)
        Me.WithPiston.TabIndex = 3
        Me.WithPiston.TabStop = True
        Me.WithPiston.Text = " With Piston"
        Me.WithPiston.UseVisualStyleBackColor = False
        '
        'btnDone
        '
        Me.btnDone.BackColor = System.Drawing.Color.LightGray
        Me.btnDone.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDone.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDone.Location = New System.Drawing.Point(285, 12)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDone.Size = New System.Drawing.Size(67, 25)
        Me.btnDone.TabIndex = 0
        Me.btnDone.Text = "&DONE"
        Me.btnDone.UseVisualStyleBackColor = False
        '
        'AuxDistanceFrame
        '
        Me.AuxDistanceFrame.BackColor = System.Drawing.Color.White
        Me.AuxDistanceFrame.Controls.Add(Me.DefineDistance)
        Me.AuxDistanceFrame.Controls.Add(Me.UseDefault)
        Me.AuxDistanceFrame.Controls.Add(Me.Distance)
        Me.AuxDistanceFrame.Controls.Add(Me.LengthUnit)
        Me.AuxDistanceFrame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuxDistanceFrame.ForeColor = System.Drawing.Color.Blue
        Me.AuxDistanceFrame.Location = New System.Drawing.Point(6, 6)
        Me.AuxDistanceFrame.Name = "AuxDistanceFrame"
        Me.AuxDistanceFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AuxDistanceFrame.Size = New System.Drawing.Size(274, 91)
        Me.AuxDistanceFrame.TabIndex = 1
        Me.AuxDistanceFrame.TabStop = False
        Me.AuxDistanceFrame.Text = "Center to Center Distance Between Carriers "
        '
        'DefineDistance
        '
        Me.DefineDistance.BackColor = System.Drawing.Color.White
        Me.DefineDistance.Cursor = System.Windows.Forms.Cursors.Default
        Me.DefineDistance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefineDistance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DefineDistance.Location = New System.Drawing.Point(17, 54)
        Me.DefineDistance.Name = "DefineDistance"
        Me.DefineDistance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DefineDistance.Size = New System.Drawing.Size(96, 24)
        Me.DefineDistance.TabIndex = 3
        Me.DefineDistance.TabStop = True
        Me.DefineDistance.Text = "Define Distance"
        Me.DefineDistance.UseVisualStyleBackColor = False
        '
        'UseDefault
        '
        Me.UseDefault.BackColor = System.Drawing.Color.White
        Me.UseDefault.Cursor = System.Windows.Forms.Cursors.Default
        Me.UseDefault.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UseDefault.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UseDefault.Location = New System.Drawing.Point(17, 22)
        Me.UseDefault.Name = "UseDefault"
        Me.UseDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UseDefault.Size = New System.Drawing.Size(246, 24)
        Me.UseDefault.TabIndex = 2
        Me.UseDefault.TabStop = True
        Me.UseDefault.Text = "Use default minimum distance for all actuators"
        Me.UseDefault.UseVisualStyleBackColor = False
        '
        'Distance
        '
        Me.Distance.Location = New System.Drawing.Point(137, 51)
        Me.Distance.Name = "Distance"
        Me.Distance.OcxState = CType(resources.GetObject("Distance.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Distance.Size = New System.Drawing.Size(62, 22)
        Me.Distance.TabIndex = 4
        '
        'LengthUnit
        '
        Me.LengthUnit.BackColor = System.Drawing.Color.White
        Me.LengthUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.LengthUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LengthUnit.Location = New System.Drawing.Point(213, 54)
        Me.LengthUnit.Name = "LengthUnit"
        Me.LengthUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LengthUnit.Size = New System.Drawing.Size(53, 16)
        Me.LengthUnit.TabIndex = 1
        Me.LengthUnit.Text = "inches"
        '
        'CarrierMessage
        '
        Me.CarrierMessage.AutoSize = True
        Me.CarrierMessage.BackColor = System.Drawing.Color.White
        Me.CarrierMessage.Cursor = System.Windows.Forms.Cursors.Default
        Me.CarrierMessage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CarrierMessage.ForeColor = System.Drawing.Color.Red
        Me.CarrierMessage.Location = New System.Drawing.Point(9, 183)
        Me.CarrierMessage.Name = "CarrierMessage"
        Me.CarrierMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CarrierMessage.Size = New System.Drawing.Size(318, 42)
        Me.CarrierMessage.TabIndex = 3
        Me.CarrierMessage.Text = "Note: Sizing software will automatically exclude auxiliary carrier " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "actuators which require minimum " & _
            "center to center distance " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "between carriers greater than that defined by user."
        '
        'PnAuCarrier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(365, 238)
        Me.Controls.Add(Me.AuxPistonFrame)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.AuxDistanceFrame)
        Me.Controls.Add(Me.CarrierMessage)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(187, 226)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PnAuCarrier"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Auxiliary Carrier"
        Me.AuxPistonFrame.ResumeLayout(False)
        Me.AuxDistanceFrame.ResumeLayout(False)
        CType(Me.Distance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
