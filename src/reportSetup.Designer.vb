<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class reportSetup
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
	Public WithEvents DistLogo As System.Windows.Forms.PictureBox
	Public WithEvents GetPicture As System.Windows.Forms.Button
	Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
	Public WithEvents DisplaythePrice As System.Windows.Forms.CheckBox
	Public WithEvents Done As System.Windows.Forms.Button
	Public WithEvents txtDescript As System.Windows.Forms.TextBox
	Public WithEvents txtDistributor As System.Windows.Forms.TextBox
	Public WithEvents txtCustomer As System.Windows.Forms.TextBox
	Public WithEvents txtEngineer As System.Windows.Forms.TextBox
	Public WithEvents _info_4 As System.Windows.Forms.Label
	Public WithEvents _info_3 As System.Windows.Forms.Label
	Public WithEvents _info_2 As System.Windows.Forms.Label
	Public WithEvents _info_0 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents info As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(reportSetup))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.DistLogo = New System.Windows.Forms.PictureBox
		Me.GetPicture = New System.Windows.Forms.Button
		Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog
		Me.DisplaythePrice = New System.Windows.Forms.CheckBox
		Me.Done = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.txtDescript = New System.Windows.Forms.TextBox
		Me.txtDistributor = New System.Windows.Forms.TextBox
		Me.txtCustomer = New System.Windows.Forms.TextBox
		Me.txtEngineer = New System.Windows.Forms.TextBox
		Me._info_4 = New System.Windows.Forms.Label
		Me._info_3 = New System.Windows.Forms.Label
		Me._info_2 = New System.Windows.Forms.Label
		Me._info_0 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.info = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		CType(Me.DistLogo, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Frame1.SuspendLayout()
		CType(Me.info, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'DistLogo
		'
		Me.DistLogo.BackColor = System.Drawing.SystemColors.Control
		Me.DistLogo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.DistLogo.Cursor = System.Windows.Forms.Cursors.Default
		Me.DistLogo.Enabled = False
		Me.DistLogo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DistLogo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DistLogo.Location = New System.Drawing.Point(24, 271)
		Me.DistLogo.Name = "DistLogo"
		Me.DistLogo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DistLogo.Size = New System.Drawing.Size(264, 75)
		Me.DistLogo.TabIndex = 12
		Me.DistLogo.TabStop = False
		'
		'GetPicture
		'
		Me.GetPicture.BackColor = System.Drawing.Color.LightGray
		Me.GetPicture.Cursor = System.Windows.Forms.Cursors.Default
		Me.GetPicture.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetPicture.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetPicture.Location = New System.Drawing.Point(25, 350)
		Me.GetPicture.Name = "GetPicture"
		Me.GetPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetPicture.Size = New System.Drawing.Size(124, 32)
		Me.GetPicture.TabIndex = 5
		Me.GetPicture.Text = "Get Distributor Logo"
		Me.GetPicture.UseVisualStyleBackColor = False
		'
		'DisplaythePrice
		'
		Me.DisplaythePrice.BackColor = System.Drawing.Color.White
		Me.DisplaythePrice.Cursor = System.Windows.Forms.Cursors.Default
		Me.DisplaythePrice.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DisplaythePrice.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DisplaythePrice.Location = New System.Drawing.Point(24, 245)
		Me.DisplaythePrice.Name = "DisplaythePrice"
		Me.DisplaythePrice.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DisplaythePrice.Size = New System.Drawing.Size(229, 16)
		Me.DisplaythePrice.TabIndex = 4
		Me.DisplaythePrice.Text = "Display List Price"
		Me.DisplaythePrice.UseVisualStyleBackColor = False
		'
		'Done
		'
		Me.Done.BackColor = System.Drawing.Color.LightGray
		Me.Done.Cursor = System.Windows.Forms.Cursors.Default
		Me.Done.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Done.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Done.Location = New System.Drawing.Point(356, 328)
		Me.Done.Name = "Done"
		Me.Done.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Done.Size = New System.Drawing.Size(98, 42)
		Me.Done.TabIndex = 6
		Me.Done.Text = "Done"
		Me.Done.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.White
		Me.Frame1.Controls.Add(Me.txtDescript)
		Me.Frame1.Controls.Add(Me.txtDistributor)
		Me.Frame1.Controls.Add(Me.txtCustomer)
		Me.Frame1.Controls.Add(Me.txtEngineer)
		Me.Frame1.Controls.Add(Me._info_4)
		Me.Frame1.Controls.Add(Me._info_3)
		Me.Frame1.Controls.Add(Me._info_2)
		Me.Frame1.Controls.Add(Me._info_0)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.Color.Blue
		Me.Frame1.Location = New System.Drawing.Point(6, 6)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(469, 235)
		Me.Frame1.TabIndex = 7
		Me.Frame1.TabStop = False
		Me.Frame1.Text = " Default Settings "
		'
		'txtDescript
		'
		Me.txtDescript.AcceptsReturn = True
		Me.txtDescript.BackColor = System.Drawing.SystemColors.Window
		Me.txtDescript.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDescript.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDescript.ForeColor = System.Drawing.Color.Black
		Me.txtDescript.Location = New System.Drawing.Point(18, 159)
		Me.txtDescript.MaxLength = 0
		Me.txtDescript.Multiline = True
		Me.txtDescript.Name = "txtDescript"
		Me.txtDescript.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDescript.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtDescript.Size = New System.Drawing.Size(436, 61)
		Me.txtDescript.TabIndex = 3
		'
		'txtDistributor
		'
		Me.txtDistributor.AcceptsReturn = True
		Me.txtDistributor.BackColor = System.Drawing.SystemColors.Window
		Me.txtDistributor.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDistributor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDistributor.ForeColor = System.Drawing.Color.Black
		Me.txtDistributor.Location = New System.Drawing.Point(249, 81)
		Me.txtDistributor.MaxLength = 0
		Me.txtDistributor.Multiline = True
		Me.txtDistributor.Name = "txtDistributor"
		Me.txtDistributor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDistributor.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtDistributor.Size = New System.Drawing.Size(205, 49)
		Me.txtDistributor.TabIndex = 2
		'
		'txtCustomer
		'
		Me.txtCustomer.AcceptsReturn = True
		Me.txtCustomer.BackColor = System.Drawing.SystemColors.Window
		Me.txtCustomer.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCustomer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCustomer.ForeColor = System.Drawing.Color.Black
		Me.txtCustomer.Location = New System.Drawing.Point(18, 81)
		Me.txtCustomer.MaxLength = 0
		Me.txtCustomer.Multiline = True
		Me.txtCustomer.Name = "txtCustomer"
		Me.txtCustomer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCustomer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtCustomer.Size = New System.Drawing.Size(202, 49)
		Me.txtCustomer.TabIndex = 1
		'
		'txtEngineer
		'
		Me.txtEngineer.AcceptsReturn = True
		Me.txtEngineer.BackColor = System.Drawing.SystemColors.Window
		Me.txtEngineer.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtEngineer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEngineer.ForeColor = System.Drawing.Color.Black
		Me.txtEngineer.Location = New System.Drawing.Point(19, 36)
		Me.txtEngineer.MaxLength = 0
		Me.txtEngineer.Name = "txtEngineer"
		Me.txtEngineer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtEngineer.Size = New System.Drawing.Size(226, 20)
		Me.txtEngineer.TabIndex = 0
		'
		'_info_4
		'
		Me._info_4.BackColor = System.Drawing.Color.White
		Me._info_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._info_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._info_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.info.SetIndex(Me._info_4, CType(4, Short))
		Me._info_4.Location = New System.Drawing.Point(18, 141)
		Me._info_4.Name = "_info_4"
		Me._info_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._info_4.Size = New System.Drawing.Size(115, 13)
		Me._info_4.TabIndex = 11
		Me._info_4.Text = "Application Description: "
		'
		'_info_3
		'
		Me._info_3.BackColor = System.Drawing.Color.White
		Me._info_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._info_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._info_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.info.SetIndex(Me._info_3, CType(3, Short))
		Me._info_3.Location = New System.Drawing.Point(249, 63)
		Me._info_3.Name = "_info_3"
		Me._info_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._info_3.Size = New System.Drawing.Size(100, 13)
		Me._info_3.TabIndex = 10
		Me._info_3.Text = "Distributor, Contact:"
		'
		'_info_2
		'
		Me._info_2.BackColor = System.Drawing.Color.White
		Me._info_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._info_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._info_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.info.SetIndex(Me._info_2, CType(2, Short))
		Me._info_2.Location = New System.Drawing.Point(18, 63)
		Me._info_2.Name = "_info_2"
		Me._info_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._info_2.Size = New System.Drawing.Size(100, 13)
		Me._info_2.TabIndex = 9
		Me._info_2.Text = "Customer, Contact:"
		'
		'_info_0
		'
		Me._info_0.BackColor = System.Drawing.Color.White
		Me._info_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._info_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._info_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.info.SetIndex(Me._info_0, CType(0, Short))
		Me._info_0.Location = New System.Drawing.Point(18, 18)
		Me._info_0.Name = "_info_0"
		Me._info_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._info_0.Size = New System.Drawing.Size(130, 13)
		Me._info_0.TabIndex = 8
		Me._info_0.Text = "Engineering Performed By: "
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.White
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(4, 388)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(472, 28)
		Me.Label1.TabIndex = 13
		Me.Label1.Text = "Only Distributor Logo and Pricing Options will take affect immediatelly, the rest" & _
			" will take affect for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the next application."
		'
		'reportSetup
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(481, 421)
		Me.ControlBox = False
		Me.Controls.Add(Me.DistLogo)
		Me.Controls.Add(Me.GetPicture)
		Me.Controls.Add(Me.DisplaythePrice)
		Me.Controls.Add(Me.Done)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(181, 140)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "reportSetup"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Report Setup"
		CType(Me.DistLogo, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		CType(Me.info, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
