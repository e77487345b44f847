<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class PneumResults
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
	Public WithEvents ViewProfile As System.Windows.Forms.Button
	Public WithEvents LatestActText As System.Windows.Forms.TextBox
    Public WithEvents WhyNoGood As System.Windows.Forms.Button
	Public WithEvents ViewSpecs As System.Windows.Forms.Button
	Public WithEvents ViewNoMatch As System.Windows.Forms.Button
	Public WithEvents ViewMatching As System.Windows.Forms.Button
	Public WithEvents NoMatch As System.Windows.Forms.ListBox
	Public WithEvents ListActuators As System.Windows.Forms.ListBox
    Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents Disclaimer As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Latest As System.Windows.Forms.Label
    Public WithEvents ListMatch As System.Windows.Forms.Label
    Public WithEvents ListNoMatch As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.WhyNoGood = New System.Windows.Forms.Button
        Me.ViewSpecs = New System.Windows.Forms.Button
        Me.ViewNoMatch = New System.Windows.Forms.Button
        Me.ViewMatching = New System.Windows.Forms.Button
        Me.NoMatch = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ViewProfile = New System.Windows.Forms.Button
        Me.LatestActText = New System.Windows.Forms.TextBox
        Me.ListActuators = New System.Windows.Forms.ListBox
        Me.Line1 = New System.Windows.Forms.Label
        Me.Disclaimer = New System.Windows.Forms.Label
        Me.Latest = New System.Windows.Forms.Label
        Me.ListMatch = New System.Windows.Forms.Label
        Me.ListNoMatch = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.RodlessTipsLinkLabel = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'WhyNoGood
        '
        Me.WhyNoGood.BackColor = System.Drawing.Color.Red
        Me.WhyNoGood.Cursor = System.Windows.Forms.Cursors.Default
        Me.WhyNoGood.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WhyNoGood.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WhyNoGood.Location = New System.Drawing.Point(510, 159)
        Me.WhyNoGood.Name = "WhyNoGood"
        Me.WhyNoGood.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WhyNoGood.Size = New System.Drawing.Size(106, 43)
        Me.WhyNoGood.TabIndex = 6
        Me.WhyNoGood.Text = "Why Failed"
        Me.ToolTip1.SetToolTip(Me.WhyNoGood, "Detailed reasons why it was not chosen")
        Me.WhyNoGood.UseVisualStyleBackColor = False
        '
        'ViewSpecs
        '
        Me.ViewSpecs.BackColor = System.Drawing.Color.LightGray
        Me.ViewSpecs.Cursor = System.Windows.Forms.Cursors.Default
        Me.ViewSpecs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewSpecs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ViewSpecs.Location = New System.Drawing.Point(510, 2)
        Me.ViewSpecs.Name = "ViewSpecs"
        Me.ViewSpecs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewSpecs.Size = New System.Drawing.Size(106, 52)
        Me.ViewSpecs.TabIndex = 5
        Me.ViewSpecs.Text = "Actuator Specifications"
        Me.ToolTip1.SetToolTip(Me.ViewSpecs, "Graphs of moment and loads")
        Me.ViewSpecs.UseVisualStyleBackColor = False
        '
        'ViewNoMatch
        '
        Me.ViewNoMatch.BackColor = System.Drawing.Color.Red
        Me.ViewNoMatch.Cursor = System.Windows.Forms.Cursors.Default
        Me.ViewNoMatch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewNoMatch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ViewNoMatch.Location = New System.Drawing.Point(510, 107)
        Me.ViewNoMatch.Name = "ViewNoMatch"
        Me.ViewNoMatch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewNoMatch.Size = New System.Drawing.Size(106, 52)
        Me.ViewNoMatch.TabIndex = 7
        Me.ViewNoMatch.Text = "View List of Non-Matching Actuators"
        Me.ToolTip1.SetToolTip(Me.ViewNoMatch, "List of actuators that did not meet selection criteria")
        Me.ViewNoMatch.UseVisualStyleBackColor = False
        '
        'ViewMatching
        '
        Me.ViewMatching.BackColor = System.Drawing.Color.Green
        Me.ViewMatching.Cursor = System.Windows.Forms.Cursors.Default
        Me.ViewMatching.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewMatching.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ViewMatching.Location = New System.Drawing.Point(510, 107)
        Me.ViewMatching.Name = "ViewMatching"
        Me.ViewMatching.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewMatching.Size = New System.Drawing.Size(106, 52)
        Me.ViewMatching.TabIndex = 3
        Me.ViewMatching.Text = "View List of Matching Actuators"
        Me.ToolTip1.SetToolTip(Me.ViewMatching, "List of application matching actuators")
        Me.ViewMatching.UseVisualStyleBackColor = False
        '
        'NoMatch
        '
        Me.NoMatch.BackColor = System.Drawing.Color.Red
        Me.NoMatch.Cursor = System.Windows.Forms.Cursors.Default
        Me.NoMatch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoMatch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NoMatch.ItemHeight = 14
        Me.NoMatch.Location = New System.Drawing.Point(28, 35)
        Me.NoMatch.Name = "NoMatch"
        Me.NoMatch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NoMatch.Size = New System.Drawing.Size(459, 116)
        Me.NoMatch.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.NoMatch, "Failed application criteria for various reasons")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(9, 174)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(177, 14)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Note: An actuator must be selected"
        Me.ToolTip1.SetToolTip(Me.Label1, "An actuator must be selected before going to the next screen")
        '
        'ViewProfile
        '
        Me.ViewProfile.BackColor = System.Drawing.Color.LightGray
        Me.ViewProfile.Cursor = System.Windows.Forms.Cursors.Default
        Me.ViewProfile.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewProfile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ViewProfile.Location = New System.Drawing.Point(510, 54)
        Me.ViewProfile.Name = "ViewProfile"
        Me.ViewProfile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewProfile.Size = New System.Drawing.Size(106, 54)
        Me.ViewProfile.TabIndex = 12
        Me.ViewProfile.Text = "View Theoretical Profile"
        Me.ViewProfile.UseVisualStyleBackColor = False
        Me.ViewProfile.Visible = False
        '
        'LatestActText
        '
        Me.LatestActText.AcceptsReturn = True
        Me.LatestActText.BackColor = System.Drawing.Color.White
        Me.LatestActText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LatestActText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LatestActText.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LatestActText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LatestActText.Location = New System.Drawing.Point(150, 243)
        Me.LatestActText.MaxLength = 0
        Me.LatestActText.Name = "LatestActText"
        Me.LatestActText.ReadOnly = True
        Me.LatestActText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LatestActText.Size = New System.Drawing.Size(463, 13)
        Me.LatestActText.TabIndex = 9
        '
        'ListActuators
        '
        Me.ListActuators.BackColor = System.Drawing.SystemColors.Window
        Me.ListActuators.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListActuators.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListActuators.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListActuators.ItemHeight = 14
        Me.ListActuators.Location = New System.Drawing.Point(28, 32)
        Me.ListActuators.Name = "ListActuators"
        Me.ListActuators.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListActuators.Size = New System.Drawing.Size(459, 116)
        Me.ListActuators.TabIndex = 0
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(3, 267)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(604, 1)
        Me.Line1.TabIndex = 13
        '
        'Disclaimer
        '
        Me.Disclaimer.AutoSize = True
        Me.Disclaimer.BackColor = System.Drawing.Color.White
        Me.Disclaimer.Cursor = System.Windows.Forms.Cursors.Default
        Me.Disclaimer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Disclaimer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Disclaimer.Location = New System.Drawing.Point(4, 268)
        Me.Disclaimer.Name = "Disclaimer"
        Me.Disclaimer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Disclaimer.Size = New System.Drawing.Size(0, 14)
        Me.Disclaimer.TabIndex = 11
        Me.Disclaimer.UseMnemonic = False
        '
        'Latest
        '
        Me.Latest.BackColor = System.Drawing.Color.White
        Me.Latest.Cursor = System.Windows.Forms.Cursors.Default
        Me.Latest.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Latest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Latest.Location = New System.Drawing.Point(7, 245)
        Me.Latest.Name = "Latest"
        Me.Latest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Latest.Size = New System.Drawing.Size(141, 19)
        Me.Latest.TabIndex = 8
        Me.Latest.Text = "Last Actuator Chosen:"
        '
        'ListMatch
        '
        Me.ListMatch.BackColor = System.Drawing.Color.White
        Me.ListMatch.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListMatch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListMatch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListMatch.Location = New System.Drawing.Point(9, 4)
        Me.ListMatch.Name = "ListMatch"
        Me.ListMatch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListMatch.Size = New System.Drawing.Size(444, 20)
        Me.ListMatch.TabIndex = 2
        Me.ListMatch.Text = "Matched Actuators (Sorted by List Price, Lowest First)"
        '
        'ListNoMatch
        '
        Me.ListNoMatch.BackColor = System.Drawing.Color.White
        Me.ListNoMatch.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListNoMatch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListNoMatch.ForeColor = System.Drawing.Color.Red
        Me.ListNoMatch.Location = New System.Drawing.Point(9, 5)
        Me.ListNoMatch.Name = "ListNoMatch"
        Me.ListNoMatch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListNoMatch.Size = New System.Drawing.Size(605, 22)
        Me.ListNoMatch.TabIndex = 4
        Me.ListNoMatch.Text = "List of Actuators that did not meet specifications (Sorted by List Price, Lowest F" & _
            "irst)"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button1.Location = New System.Drawing.Point(510, 205)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 42)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Resize Actuators"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'RodlessTipsLinkLabel
        '
        Me.RodlessTipsLinkLabel.AutoSize = True
        Me.RodlessTipsLinkLabel.Location = New System.Drawing.Point(7, 359)
        Me.RodlessTipsLinkLabel.Name = "RodlessTipsLinkLabel"
        Me.RodlessTipsLinkLabel.Size = New System.Drawing.Size(322, 16)
        Me.RodlessTipsLinkLabel.TabIndex = 15
        Me.RodlessTipsLinkLabel.TabStop = True
        Me.RodlessTipsLinkLabel.Text = "http://www.actuatorsupplier.example/rodlesstips/RodlessTips.cfm"
        '
        'PneumResults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(622, 418)
        Me.ControlBox = False
        Me.Controls.Add(Me.RodlessTipsLinkLabel)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ViewProfile)
        Me.Controls.Add(Me.LatestActText)
        Me.Controls.Add(Me.WhyNoGood)
        Me.Controls.Add(Me.ViewSpecs)
        Me.Controls.Add(Me.ViewNoMatch)
        Me.Controls.Add(Me.ViewMatching)
        Me.Controls.Add(Me.NoMatch)
        Me.Controls.Add(Me.ListActuators)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.Disclaimer)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Latest)
        Me.Controls.Add(Me.ListMatch)
        Me.Controls.Add(Me.ListNoMatch)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(628, 450)
        Me.MinimizeBox = False
        Me.Name = "PneumResults"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Results"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RodlessTipsLinkLabel As System.Windows.Forms.LinkLabel
#End Region
End Class
