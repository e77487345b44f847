<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PnPrintOptions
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
    Public WithEvents LoadProfile As System.Windows.Forms.CheckBox
    Public WithEvents MotionProfile As System.Windows.Forms.CheckBox
    Public WithEvents ForgetIt As System.Windows.Forms.Button
    Public WithEvents PrintIt As System.Windows.Forms.Button
    Public WithEvents GraphOption As System.Windows.Forms.CheckBox
    Public WithEvents BreakDownOption As System.Windows.Forms.CheckBox
    Public WithEvents ReportOption As System.Windows.Forms.CheckBox
    Public WithEvents HowMany As AxEditLib.AxfpLongInteger
    Public WithEvents Label1 As System.Windows.Forms.Label
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PnPrintOptions))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LoadProfile = New System.Windows.Forms.CheckBox
        Me.MotionProfile = New System.Windows.Forms.CheckBox
        Me.ForgetIt = New System.Windows.Forms.Button
        Me.PrintIt = New System.Windows.Forms.Button
        Me.GraphOption = New System.Windows.Forms.CheckBox
        Me.BreakDownOption = New System.Windows.Forms.CheckBox
        Me.ReportOption = New System.Windows.Forms.CheckBox
        Me.HowMany = New AxEditLib.AxfpLongInteger
        Me.Label1 = New System.Windows.Forms.Label
        Me.PrintSettings = New System.Windows.Forms.Button
        CType(Me.HowMany, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LoadProfile
        '
        Me.LoadProfile.BackColor = System.Drawing.Color.White
        Me.LoadProfile.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadProfile.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadProfile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadProfile.Location = New System.Drawing.Point(14, 155)
        Me.LoadProfile.Name = "LoadProfile"
        Me.LoadProfile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadProfile.Size = New System.Drawing.Size(258, 15)
        Me.LoadProfile.TabIndex = 8
        Me.LoadProfile.Text = "Loads and Forces over Motion Profile"
        Me.LoadProfile.UseVisualStyleBackColor = False
        '
        'MotionProfile
        '
        Me.MotionProfile.BackColor = System.Drawing.Color.White
        Me.MotionProfile.Cursor = System.Windows.Forms.Cursors.Default
        Me.MotionProfile.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotionProfile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MotionProfile.Location = New System.Drawing.Point(14, 128)
        Me.MotionProfile.Name = "MotionProfile"
        Me.MotionProfile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MotionProfile.Size = New System.Drawing.Size(260, 19)
        Me.MotionProfile.TabIndex = 7
        Me.MotionProfile.Text = "Distance and Speeds over Motion Profile"
        Me.MotionProfile.UseVisualStyleBackColor = False
        '
        'ForgetIt
        '
        Me.ForgetIt.BackColor = System.Drawing.Color.LightGray
        Me.ForgetIt.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForgetIt.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ForgetIt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForgetIt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ForgetIt.Location = New System.Drawing.Point(217, 213)
        Me.ForgetIt.Name = "ForgetIt"
        Me.ForgetIt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ForgetIt.Size = New System.Drawing.Size(83, 39)
        Me.ForgetIt.TabIndex = 5
        Me.ForgetIt.Text = "Cancel"
        Me.ForgetIt.UseVisualStyleBackColor = False
        '
        'PrintIt
        '
        Me.PrintIt.BackColor = System.Drawing.Color.LightGray
        Me.PrintIt.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintIt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintIt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrintIt.Location = New System.Drawing.Point(12, 213)
        Me.PrintIt.Name = "PrintIt"
        Me.PrintIt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PrintIt.Size = New System.Drawing.Size(83, 39)
        Me.PrintIt.TabIndex = 4
        Me.PrintIt.Text = "Print"
        Me.PrintIt.UseVisualStyleBackColor = False
        '
        'GraphOption
        '
        Me.GraphOption.BackColor = System.Drawing.Color.White
        Me.GraphOption.Checked = True
        Me.GraphOption.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GraphOption.Cursor = System.Windows.Forms.Cursors.Default
        Me.GraphOption.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphOption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GraphOption.Location = New System.Drawing.Point(14, 101)
        Me.GraphOption.Name = "GraphOption"
        Me.GraphOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GraphOption.Size = New System.Drawing.Size(239, 18)
        Me.GraphOption.TabIndex = 3
        Me.GraphOption.Text = "Moment and Load Graph"
        Me.GraphOption.UseVisualStyleBackColor = False
        '
        'BreakDownOption
        '
        Me.BreakDownOption.BackColor = System.Drawing.Color.White
        Me.BreakDownOption.Checked = True
        Me.BreakDownOption.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BreakDownOption.Cursor = System.Windows.Forms.Cursors.Default
        Me.BreakDownOption.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BreakDownOption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BreakDownOption.Location = New System.Drawing.Point(14, 72)
        Me.BreakDownOption.Name = "BreakDownOption"
        Me.BreakDownOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BreakDownOption.Size = New System.Drawing.Size(242, 20)
        Me.BreakDownOption.TabIndex = 2
        Me.BreakDownOption.Text = "Engineering Data"
        Me.BreakDownOption.UseVisualStyleBackColor = False
        '
        'ReportOption
        '
        Me.ReportOption.BackColor = System.Drawing.Color.White
        Me.ReportOption.Checked = True
        Me.ReportOption.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ReportOption.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReportOption.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportOption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ReportOption.Location = New System.Drawing.Point(14, 44)
        Me.ReportOption.Name = "ReportOption"
        Me.ReportOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReportOption.Size = New System.Drawing.Size(222, 19)
        Me.ReportOption.TabIndex = 1
        Me.ReportOption.Text = "Configurator Breakdown"
        Me.ReportOption.UseVisualStyleBackColor = False
        '
        'HowMany
        '
        Me.HowMany.Location = New System.Drawing.Point(13, 14)
        Me.HowMany.Name = "HowMany"
        Me.HowMany.OcxState = CType(resources.GetObject("HowMany.OcxState"), System.Windows.Forms.AxHost.State)
        Me.HowMany.Size = New System.Drawing.Size(25, 19)
        Me.HowMany.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(60, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(186, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "How Many Copies"
        '
        'PrintSettings
        '
        Me.PrintSettings.BackColor = System.Drawing.Color.LightGray
        Me.PrintSettings.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintSettings.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintSettings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrintSettings.Location = New System.Drawing.Point(117, 213)
        Me.PrintSettings.Name = "PrintSettings"
        Me.PrintSettings.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PrintSettings.Size = New System.Drawing.Size(83, 39)
        Me.PrintSettings.TabIndex = 9
        Me.PrintSettings.Text = "Print " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Settings"
        Me.PrintSettings.UseVisualStyleBackColor = False
        Me.PrintSettings.Visible = False
        '
        'PnPrintOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.ForgetIt
        Me.ClientSize = New System.Drawing.Size(312, 264)
        Me.ControlBox = False
        Me.Controls.Add(Me.PrintSettings)
        Me.Controls.Add(Me.LoadProfile)
        Me.Controls.Add(Me.MotionProfile)
        Me.Controls.Add(Me.ForgetIt)
        Me.Controls.Add(Me.PrintIt)
        Me.Controls.Add(Me.GraphOption)
        Me.Controls.Add(Me.BreakDownOption)
        Me.Controls.Add(Me.ReportOption)
        Me.Controls.Add(Me.HowMany)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PnPrintOptions"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "Which forms?"
        CType(Me.HowMany, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents PrintSettings As System.Windows.Forms.Button
#End Region 
End Class
