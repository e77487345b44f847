<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AllWhichisup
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
	Public WithEvents Done As System.Windows.Forms.Button
	Public WithEvents _WhereGoing_1 As System.Windows.Forms.RadioButton
	Public WithEvents _WhereGoing_0 As System.Windows.Forms.RadioButton
	Public WithEvents WhereGoing As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Done = New System.Windows.Forms.Button
		Me._WhereGoing_1 = New System.Windows.Forms.RadioButton
		Me._WhereGoing_0 = New System.Windows.Forms.RadioButton
		Me.WhereGoing = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		CType(Me.WhereGoing, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.Done.BackColor = System.Drawing.Color.Silver
		Me.Done.Cursor = System.Windows.Forms.Cursors.Default
		Me.Done.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Done.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Done.Location = New System.Drawing.Point(192, 88)
		Me.Done.Name = "Done"
		Me.Done.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Done.Size = New System.Drawing.Size(104, 35)
		Me.Done.TabIndex = 2
		Me.Done.Text = "Done"
		Me.Done.UseVisualStyleBackColor = false
		Me._WhereGoing_1.BackColor = System.Drawing.Color.White
		Me._WhereGoing_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._WhereGoing_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._WhereGoing_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.WhereGoing.SetIndex(Me._WhereGoing_1, CType(1, Short))
		Me._WhereGoing_1.Location = New System.Drawing.Point(21, 57)
		Me._WhereGoing_1.Name = "_WhereGoing_1"
		Me._WhereGoing_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._WhereGoing_1.Size = New System.Drawing.Size(264, 25)
		Me._WhereGoing_1.TabIndex = 1
		Me._WhereGoing_1.TabStop = true
		Me._WhereGoing_1.Text = "The first move is down"
		Me._WhereGoing_1.UseVisualStyleBackColor = false
		Me._WhereGoing_0.BackColor = System.Drawing.Color.White
		Me._WhereGoing_0.Checked = true
		Me._WhereGoing_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._WhereGoing_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._WhereGoing_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.WhereGoing.SetIndex(Me._WhereGoing_0, CType(0, Short))
		Me._WhereGoing_0.Location = New System.Drawing.Point(21, 28)
		Me._WhereGoing_0.Name = "_WhereGoing_0"
		Me._WhereGoing_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._WhereGoing_0.Size = New System.Drawing.Size(273, 21)
		Me._WhereGoing_0.TabIndex = 0
		Me._WhereGoing_0.TabStop = true
		Me._WhereGoing_0.Text = "The first move is up"
		Me._WhereGoing_0.UseVisualStyleBackColor = false
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(312, 131)
		Me.Controls.Add(Done)
		Me.Controls.Add(_WhereGoing_1)
		Me.Controls.Add(_WhereGoing_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = false
		Me.MinimizeBox = false
		Me.Name = "AllWhichisup"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "Gravity determination"
		CType(Me.WhereGoing, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(false)
	End Sub
#End Region 
End Class
