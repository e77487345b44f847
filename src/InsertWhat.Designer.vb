Option Strict On
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InsertWhat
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
	Public WithEvents _Choose_2 As System.Windows.Forms.Button
	Public WithEvents _Choose_1 As System.Windows.Forms.Button
	Public WithEvents _Choose_0 As System.Windows.Forms.Button
	Public WithEvents Insertlbl As System.Windows.Forms.Label
	Public WithEvents Choose_Renamed As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me._Choose_2 = New System.Windows.Forms.Button
		Me._Choose_1 = New System.Windows.Forms.Button
		Me._Choose_0 = New System.Windows.Forms.Button
		Me.Insertlbl = New System.Windows.Forms.Label
		Me.Choose_Renamed = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		CType(Me.Choose_Renamed, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me._Choose_2.BackColor = System.Drawing.Color.LightGray
		Me._Choose_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Choose_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Choose_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Choose_Renamed.SetIndex(Me._Choose_2, CType(2, Short))
		Me._Choose_2.Location = New System.Drawing.Point(124, 44)
		Me._Choose_2.Name = "_Choose_2"
		Me._Choose_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Choose_2.Size = New System.Drawing.Size(86, 33)
		Me._Choose_2.TabIndex = 3
		Me._Choose_2.Text = "Dwell"
		Me._Choose_2.UseVisualStyleBackColor = False
		Me._Choose_1.BackColor = System.Drawing.Color.LightGray
		Me._Choose_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Choose_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Choose_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Choose_Renamed.SetIndex(Me._Choose_1, CType(1, Short))
		Me._Choose_1.Location = New System.Drawing.Point(123, 86)
		Me._Choose_1.Name = "_Choose_1"
		Me._Choose_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Choose_1.Size = New System.Drawing.Size(86, 33)
		Me._Choose_1.TabIndex = 2
		Me._Choose_1.Text = "Segment"
		Me._Choose_1.UseVisualStyleBackColor = False
		Me._Choose_1.Visible = False
		Me._Choose_0.BackColor = System.Drawing.Color.LightGray
		Me._Choose_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Choose_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Choose_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Choose_Renamed.SetIndex(Me._Choose_0, CType(0, Short))
		Me._Choose_0.Location = New System.Drawing.Point(123, 3)
		Me._Choose_0.Name = "_Choose_0"
		Me._Choose_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Choose_0.Size = New System.Drawing.Size(86, 33)
		Me._Choose_0.TabIndex = 1
		Me._Choose_0.Text = "Profile"
		Me._Choose_0.UseVisualStyleBackColor = False
		Me.Insertlbl.BackColor = System.Drawing.Color.White
		Me.Insertlbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Insertlbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Insertlbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Insertlbl.Location = New System.Drawing.Point(8, 9)
		Me.Insertlbl.Name = "Insertlbl"
		Me.Insertlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Insertlbl.Size = New System.Drawing.Size(86, 20)
		Me.Insertlbl.TabIndex = 0
		Me.Insertlbl.Text = "Insert What?"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(224, 125)
		Me.ControlBox = False
		Me.Controls.Add(Me._Choose_2)
		Me.Controls.Add(Me._Choose_1)
		Me.Controls.Add(Me._Choose_0)
		Me.Controls.Add(Me.Insertlbl)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(3, 3)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "InsertWhat"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		CType(Me.Choose_Renamed, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
