<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class SizingOptions
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		AddHandler DisplayFailed.ClickEvent, AddressOf DisplayFailed_ClickEvent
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
	Public WithEvents Done As System.Windows.Forms.Button
	Public WithEvents FirstSoMany As AxEditLib.AxfpLongInteger
	Public WithEvents DisplayFailed As AxEditLib.AxfpBoolean
	Public WithEvents Displaylbl As System.Windows.Forms.Label
	Public WithEvents Matchlbl As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SizingOptions))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Done = New System.Windows.Forms.Button
		Me.FirstSoMany = New AxEditLib.AxfpLongInteger
		Me.DisplayFailed = New AxEditLib.AxfpBoolean
		Me.Displaylbl = New System.Windows.Forms.Label
		Me.Matchlbl = New System.Windows.Forms.Label
		CType(Me.FirstSoMany, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DisplayFailed, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.Done.BackColor = System.Drawing.Color.LightGray
		Me.Done.Cursor = System.Windows.Forms.Cursors.Default
		Me.Done.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Done.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Done.Location = New System.Drawing.Point(209, 88)
		Me.Done.Name = "Done"
		Me.Done.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Done.Size = New System.Drawing.Size(103, 36)
		Me.Done.TabIndex = 0
		Me.Done.Text = "Done"
		Me.Done.UseVisualStyleBackColor = False
		Me.FirstSoMany.Location = New System.Drawing.Point(117, 4)
		Me.FirstSoMany.Name = "FirstSoMany"
		Me.FirstSoMany.OcxState = CType(resources.GetObject("FirstSoMany.OcxState"), System.Windows.Forms.AxHost.State)
		Me.FirstSoMany.Size = New System.Drawing.Size(37, 20)
		Me.FirstSoMany.TabIndex = 1
		Me.DisplayFailed.Location = New System.Drawing.Point(0, 45)
		Me.DisplayFailed.Name = "DisplayFailed"
		Me.DisplayFailed.OcxState = CType(resources.GetObject("DisplayFailed.OcxState"), System.Windows.Forms.AxHost.State)
		Me.DisplayFailed.Size = New System.Drawing.Size(307, 42)
		Me.DisplayFailed.TabIndex = 2
		Me.Displaylbl.AutoSize = True
		Me.Displaylbl.BackColor = System.Drawing.Color.White
		Me.Displaylbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Displaylbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Displaylbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Displaylbl.Location = New System.Drawing.Point(4, 7)
		Me.Displaylbl.Name = "Displaylbl"
		Me.Displaylbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Displaylbl.Size = New System.Drawing.Size(102, 16)
		Me.Displaylbl.TabIndex = 4
		Me.Displaylbl.Text = "Display the first "
		Me.Matchlbl.AutoSize = True
		Me.Matchlbl.BackColor = System.Drawing.Color.White
		Me.Matchlbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Matchlbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Matchlbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Matchlbl.Location = New System.Drawing.Point(163, 3)
		Me.Matchlbl.Name = "Matchlbl"
		Me.Matchlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Matchlbl.Size = New System.Drawing.Size(121, 16)
		Me.Matchlbl.TabIndex = 3
		Me.Matchlbl.Text = "Matching Actuators"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(333, 131)
		Me.ControlBox = False
		Me.Controls.Add(Me.Done)
		Me.Controls.Add(Me.FirstSoMany)
		Me.Controls.Add(Me.DisplayFailed)
		Me.Controls.Add(Me.Displaylbl)
		Me.Controls.Add(Me.Matchlbl)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "SizingOptions"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "Sorting Options"
		CType(Me.FirstSoMany, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DisplayFailed, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
