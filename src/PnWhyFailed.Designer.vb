<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class pnWhyFailed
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
	Public WithEvents Reasons As System.Windows.Forms.TextBox
	Public WithEvents LookingAt As System.Windows.Forms.Label
	Public WithEvents Didit As System.Windows.Forms.Label
	Public WithEvents Factor As System.Windows.Forms.Label
	Public WithEvents sign As System.Windows.Forms.Label
	Public WithEvents FySpec As System.Windows.Forms.Label
	Public WithEvents Line5 As System.Windows.Forms.Label
	Public WithEvents FyAct As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents FzSpec As System.Windows.Forms.Label
	Public WithEvents Line4 As System.Windows.Forms.Label
	Public WithEvents FzAct As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents MzSpec As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents MzAct As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents MySpec As System.Windows.Forms.Label
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents MyAct As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents MxSpec As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents MxAct As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)

        Me.Label1 = New System.Windows.Forms.Label
        Me.Done = New System.Windows.Forms.Button
        Me.Reasons = New System.Windows.Forms.TextBox
        Me.LookingAt = New System.Windows.Forms.Label
        Me.Didit = New System.Windows.Forms.Label
        Me.Factor = New System.Windows.Forms.Label
        Me.sign = New System.Windows.Forms.Label
        Me.FySpec = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me.FyAct = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.FzSpec = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.FzAct = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.MzSpec = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.MzAct = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.MySpec = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.MyAct = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.MxSpec = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.MxAct = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(11, 246)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(73, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Load Factor:"
        Me.ToolTip1.SetToolTip(Me.Label1, "See help file for definition")
        '
        'Done
        '
        Me.Done.BackColor = System.Drawing.SystemColors.Control
        Me.Done.Cursor = System.Windows.Forms.Cursors.Default
        Me.Done.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Done.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Done.Location = New System.Drawing.Point(588, 21)
        Me.Done.Name = "Done"
        Me.Done.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Done.Size = New System.Drawing.Size(93, 51)
        Me.Done.TabIndex = 1
        Me.Done.Text = "Done"
        Me.Done.UseVisualStyleBackColor = False
        '
        'Reasons
        '
        Me.Reasons.AcceptsReturn = True
        Me.Reasons.BackColor = System.Drawing.SystemColors.Window
        Me.Reasons.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Reasons.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reasons.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Reasons.Location = New System.Drawing.Point(16, 55)
        Me.Reasons.MaxLength = 0
        Me.Reasons.Multiline = True
        Me.Reasons.Name = "Reasons"
        Me.Reasons.ReadOnly = True
        Me.Reasons.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reasons.Size = New System.Drawing.Size(548, 177)
        Me.Reasons.TabIndex = 0
        Me.Reasons.Text = "Text1"
        '
        'LookingAt
        '
        Me.LookingAt.BackColor = System.Drawing.Color.White
        Me.LookingAt.Cursor = System.Windows.Forms.Cursors.Default
        Me.LookingAt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookingAt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LookingAt.Location = New System.Drawing.Point(10, 11)
        Me.LookingAt.Name = "LookingAt"
        Me.LookingAt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LookingAt.Size = New System.Drawing.Size(538, 22)
        Me.LookingAt.TabIndex = 21
        Me.LookingAt.Text = "Label3"
        '
        'Didit
        '
        Me.Didit.BackColor = System.Drawing.Color.White
        Me.Didit.Cursor = System.Windows.Forms.Cursors.Default
        Me.Didit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Didit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Didit.Location = New System.Drawing.Point(452, 248)
        Me.Didit.Name = "Didit"
        Me.Didit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Didit.Size = New System.Drawing.Size(63, 13)
        Me.Didit.TabIndex = 20
        Me.Didit.Text = "Failed"
        '
        'Factor
        '
        Me.Factor.BackColor = System.Drawing.Color.White
        Me.Factor.Cursor = System.Windows.Forms.Cursors.Default
        Me.Factor.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Factor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Factor.Location = New System.Drawing.Point(410, 249)
        Me.Factor.Name = "Factor"
        Me.Factor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Factor.Size = New System.Drawing.Size(18, 19)
        Me.Factor.TabIndex = 19
        Me.Factor.Text = "1"
        '
        'sign
        '
        Me.sign.BackColor = System.Drawing.Color.White
        Me.sign.Cursor = System.Windows.Forms.Cursors.Default
        Me.sign.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sign.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sign.Location = New System.Drawing.Point(395, 249)
        Me.sign.Name = "sign"
        Me.sign.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sign.Size = New System.Drawing.Size(17, 17)
        Me.sign.TabIndex = 18
        Me.sign.Text = ">"
        '
        'FySpec
        '
        Me.FySpec.AutoSize = True
        Me.FySpec.BackColor = System.Drawing.Color.White
        Me.FySpec.Cursor = System.Windows.Forms.Cursors.Default
        Me.FySpec.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FySpec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FySpec.Location = New System.Drawing.Point(293, 259)
        Me.FySpec.Name = "FySpec"
        Me.FySpec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FySpec.Size = New System.Drawing.Size(25, 14)
        Me.FySpec.TabIndex = 17
        Me.FySpec.Text = "150"
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line5.Location = New System.Drawing.Point(290, 256)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(29, 1)
        Me.Line5.TabIndex = 22
        '
        'FyAct
        '
        Me.FyAct.AutoSize = True
        Me.FyAct.BackColor = System.Drawing.Color.White
        Me.FyAct.Cursor = System.Windows.Forms.Cursors.Default
        Me.FyAct.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FyAct.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FyAct.Location = New System.Drawing.Point(295, 241)
        Me.FyAct.Name = "FyAct"
        Me.FyAct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FyAct.Size = New System.Drawing.Size(25, 14)
        Me.FyAct.TabIndex = 16
        Me.FyAct.Text = "100"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(264, 248)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(43, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "+ Fy"
        '
        'FzSpec
        '
        Me.FzSpec.AutoSize = True
        Me.FzSpec.BackColor = System.Drawing.Color.White
        Me.FzSpec.Cursor = System.Windows.Forms.Cursors.Default
        Me.FzSpec.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FzSpec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FzSpec.Location = New System.Drawing.Point(354, 260)
        Me.FzSpec.Name = "FzSpec"
        Me.FzSpec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FzSpec.Size = New System.Drawing.Size(25, 14)
        Me.FzSpec.TabIndex = 14
        Me.FzSpec.Text = "150"
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(351, 257)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(29, 1)
        Me.Line4.TabIndex = 23
        '
        'FzAct
        '
        Me.FzAct.AutoSize = True
        Me.FzAct.BackColor = System.Drawing.Color.White
        Me.FzAct.Cursor = System.Windows.Forms.Cursors.Default
        Me.FzAct.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FzAct.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FzAct.Location = New System.Drawing.Point(355, 242)
        Me.FzAct.Name = "FzAct"
        Me.FzAct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FzAct.Size = New System.Drawing.Size(25, 14)
        Me.FzAct.TabIndex = 13
        Me.FzAct.Text = "100"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(325, 249)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "+ Fz"
        '
        'MzSpec
        '
        Me.MzSpec.AutoSize = True
        Me.MzSpec.BackColor = System.Drawing.Color.White
        Me.MzSpec.Cursor = System.Windows.Forms.Cursors.Default
        Me.MzSpec.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MzSpec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MzSpec.Location = New System.Drawing.Point(230, 258)
        Me.MzSpec.Name = "MzSpec"
        Me.MzSpec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MzSpec.Size = New System.Drawing.Size(25, 14)
        Me.MzSpec.TabIndex = 11
        Me.MzSpec.Text = "150"
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(227, 255)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(29, 1)
        Me.Line3.TabIndex = 24
        '
        'MzAct
        '
        Me.MzAct.AutoSize = True
        Me.MzAct.BackColor = System.Drawing.Color.White
        Me.MzAct.Cursor = System.Windows.Forms.Cursors.Default
        Me.MzAct.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MzAct.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MzAct.Location = New System.Drawing.Point(231, 240)
        Me.MzAct.Name = "MzAct"
        Me.MzAct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MzAct.Size = New System.Drawing.Size(25, 14)
        Me.MzAct.TabIndex = 10
        Me.MzAct.Text = "100"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(201, 247)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "+ Mz"
        '
        'MySpec
        '
        Me.MySpec.AutoSize = True
        Me.MySpec.BackColor = System.Drawing.Color.White
        Me.MySpec.Cursor = System.Windows.Forms.Cursors.Default
        Me.MySpec.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MySpec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MySpec.Location = New System.Drawing.Point(166, 258)
        Me.MySpec.Name = "MySpec"
        Me.MySpec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MySpec.Size = New System.Drawing.Size(25, 14)
        Me.MySpec.TabIndex = 8
        Me.MySpec.Text = "150"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(163, 255)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(29, 1)
        Me.Line2.TabIndex = 25
        '
        'MyAct
        '
        Me.MyAct.AutoSize = True
        Me.MyAct.BackColor = System.Drawing.Color.White
        Me.MyAct.Cursor = System.Windows.Forms.Cursors.Default
        Me.MyAct.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyAct.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyAct.Location = New System.Drawing.Point(167, 240)
        Me.MyAct.Name = "MyAct"
        Me.MyAct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MyAct.Size = New System.Drawing.Size(25, 14)
        Me.MyAct.TabIndex = 7
        Me.MyAct.Text = "100"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(137, 247)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "+ My"
        '
        'MxSpec
        '
        Me.MxSpec.AutoSize = True
        Me.MxSpec.BackColor = System.Drawing.Color.White
        Me.MxSpec.Cursor = System.Windows.Forms.Cursors.Default
        Me.MxSpec.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MxSpec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MxSpec.Location = New System.Drawing.Point(107, 258)
        Me.MxSpec.Name = "MxSpec"
        Me.MxSpec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MxSpec.Size = New System.Drawing.Size(25, 14)
        Me.MxSpec.TabIndex = 5
        Me.MxSpec.Text = "300"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(103, 255)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(29, 1)
        Me.Line1.TabIndex = 26
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(82, 246)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(21, 19)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Mx"
        '
        'MxAct
        '
        Me.MxAct.AutoSize = True
        Me.MxAct.BackColor = System.Drawing.Color.White
        Me.MxAct.Cursor = System.Windows.Forms.Cursors.Default
        Me.MxAct.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MxAct.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MxAct.Location = New System.Drawing.Point(108, 240)
        Me.MxAct.Name = "MxAct"
        Me.MxAct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MxAct.Size = New System.Drawing.Size(25, 14)
        Me.MxAct.TabIndex = 3
        Me.MxAct.Text = "200"
        '
        'pnWhyFailed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(696, 285)
        Me.Controls.Add(Me.Done)
        Me.Controls.Add(Me.Reasons)
        Me.Controls.Add(Me.LookingAt)
        Me.Controls.Add(Me.Didit)
        Me.Controls.Add(Me.Factor)
        Me.Controls.Add(Me.sign)
        Me.Controls.Add(Me.FySpec)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.FyAct)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.FzSpec)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.FzAct)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.MzSpec)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.MzAct)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.MySpec)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.MyAct)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.MxSpec)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MxAct)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "pnWhyFailed"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Why Failed"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
