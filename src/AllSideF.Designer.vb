<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AllSideF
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
	Public WithEvents BrDescription As System.Windows.Forms.TextBox
	Public WithEvents _Prevent_2 As System.Windows.Forms.CheckBox
	Public WithEvents _Prevent_1 As System.Windows.Forms.CheckBox
	Public WithEvents _Prevent_0 As System.Windows.Forms.CheckBox
	Public WithEvents GuidesMoments As System.Windows.Forms.GroupBox
	Public WithEvents DistZLbl As System.Windows.Forms.Label
	Public WithEvents DistYLbl As System.Windows.Forms.Label
	Public WithEvents DistXLbl As System.Windows.Forms.Label
	Public WithEvents _LengthUnit_1 As System.Windows.Forms.Label
	Public WithEvents _LengthUnit_2 As System.Windows.Forms.Label
	Public WithEvents _LengthUnit_0 As System.Windows.Forms.Label
	Public WithEvents frameCG As System.Windows.Forms.GroupBox
	Public WithEvents Done As System.Windows.Forms.Button
	Public WithEvents DescrLabel As System.Windows.Forms.Label
	Public WithEvents _ForceUnit_1 As System.Windows.Forms.Label
	Public WithEvents _ForceUnit_2 As System.Windows.Forms.Label
	Public WithEvents _ForceUnit_0 As System.Windows.Forms.Label
	Public WithEvents ImageF As System.Windows.Forms.PictureBox
	Public WithEvents ArrowMessage As System.Windows.Forms.Label
	Public WithEvents DefineForceLbl As System.Windows.Forms.Label
	Public WithEvents ForceComment As System.Windows.Forms.Label
	Public WithEvents ForceUnit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LengthUnit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Prevent As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AllSideF))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BrDescription = New System.Windows.Forms.TextBox
        Me.GuidesMoments = New System.Windows.Forms.GroupBox
        Me._Prevent_2 = New System.Windows.Forms.CheckBox
        Me._Prevent_1 = New System.Windows.Forms.CheckBox
        Me._Prevent_0 = New System.Windows.Forms.CheckBox
        Me.frameCG = New System.Windows.Forms.GroupBox
        Me.CGFZ = New System.Windows.Forms.TextBox
        Me.CGFY = New System.Windows.Forms.TextBox
        Me.CGfX = New System.Windows.Forms.TextBox
        Me.DistZLbl = New System.Windows.Forms.Label
        Me.DistYLbl = New System.Windows.Forms.Label
        Me.DistXLbl = New System.Windows.Forms.Label
        Me._LengthUnit_1 = New System.Windows.Forms.Label
        Me._LengthUnit_2 = New System.Windows.Forms.Label
        Me._LengthUnit_0 = New System.Windows.Forms.Label
        Me.Done = New System.Windows.Forms.Button
        Me.DescrLabel = New System.Windows.Forms.Label
        Me._ForceUnit_1 = New System.Windows.Forms.Label
        Me._ForceUnit_2 = New System.Windows.Forms.Label
        Me._ForceUnit_0 = New System.Windows.Forms.Label
        Me.ImageF = New System.Windows.Forms.PictureBox
        Me.ArrowMessage = New System.Windows.Forms.Label
        Me.DefineForceLbl = New System.Windows.Forms.Label
        Me.ForceComment = New System.Windows.Forms.Label
        Me.ForceUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LengthUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Prevent = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Fx = New System.Windows.Forms.TextBox
        Me.Fy = New System.Windows.Forms.TextBox
        Me.Fz = New System.Windows.Forms.TextBox
        Me.GuidesMoments.SuspendLayout()
        Me.frameCG.SuspendLayout()
        CType(Me.ImageF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ForceUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prevent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BrDescription
        '
        Me.BrDescription.AcceptsReturn = True
        Me.BrDescription.BackColor = System.Drawing.Color.White
        Me.BrDescription.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BrDescription.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrDescription.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BrDescription.Location = New System.Drawing.Point(148, 52)
        Me.BrDescription.MaxLength = 0
        Me.BrDescription.Name = "BrDescription"
        Me.BrDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BrDescription.Size = New System.Drawing.Size(126, 20)
        Me.BrDescription.TabIndex = 4
        Me.BrDescription.Text = "Text1"
        '
        'GuidesMoments
        '
        Me.GuidesMoments.BackColor = System.Drawing.Color.White
        Me.GuidesMoments.Controls.Add(Me._Prevent_2)
        Me.GuidesMoments.Controls.Add(Me._Prevent_1)
        Me.GuidesMoments.Controls.Add(Me._Prevent_0)
        Me.GuidesMoments.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GuidesMoments.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GuidesMoments.Location = New System.Drawing.Point(5, 303)
        Me.GuidesMoments.Name = "GuidesMoments"
        Me.GuidesMoments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GuidesMoments.Size = New System.Drawing.Size(286, 83)
        Me.GuidesMoments.TabIndex = 20
        Me.GuidesMoments.TabStop = False
        Me.GuidesMoments.Text = "Guides to Prevent Moments"
        '
        '_Prevent_2
        '
        Me._Prevent_2.BackColor = System.Drawing.Color.White
        Me._Prevent_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Prevent_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Prevent_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Prevent.SetIndex(Me._Prevent_2, CType(2, Short))
        Me._Prevent_2.Location = New System.Drawing.Point(15, 64)
        Me._Prevent_2.Name = "_Prevent_2"
        Me._Prevent_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Prevent_2.Size = New System.Drawing.Size(169, 16)
        Me._Prevent_2.TabIndex = 11
        Me._Prevent_2.Text = "Prevent Mz Moment"
        Me._Prevent_2.UseVisualStyleBackColor = False
        '
        '_Prevent_1
        '
        Me._Prevent_1.BackColor = System.Drawing.Color.White
        Me._Prevent_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Prevent_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Prevent_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Prevent.SetIndex(Me._Prevent_1, CType(1, Short))
        Me._Prevent_1.Location = New System.Drawing.Point(15, 42)
        Me._Prevent_1.Name = "_Prevent_1"
        Me._Prevent_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Prevent_1.Size = New System.Drawing.Size(169, 16)
        Me._Prevent_1.TabIndex = 10
        Me._Prevent_1.Text = "Prevent My Moment"
        Me._Prevent_1.UseVisualStyleBackColor = False
        '
        '_Prevent_0
        '
        Me._Prevent_0.BackColor = System.Drawing.Color.White
        Me._Prevent_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Prevent_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Prevent_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Prevent.SetIndex(Me._Prevent_0, CType(0, Short))
        Me._Prevent_0.Location = New System.Drawing.Point(15, 20)
        Me._Prevent_0.Name = "_Prevent_0"
        Me._Prevent_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Prevent_0.Size = New System.Drawing.Size(169, 16)
        Me._Prevent_0.TabIndex = 9
        Me._Prevent_0.Text = "Prevent Mx Moment"
        Me._Prevent_0.UseVisualStyleBackColor = False
        '
        'frameCG
        '
        Me.frameCG.BackColor = System.Drawing.Color.White
        Me.frameCG.Controls.Add(Me.CGFZ)
        Me.frameCG.Controls.Add(Me.CGFY)
        Me.frameCG.Controls.Add(Me.CGfX)
        Me.frameCG.Controls.Add(Me.DistZLbl)
        Me.frameCG.Controls.Add(Me.DistYLbl)
        Me.frameCG.Controls.Add(Me.DistXLbl)
        Me.frameCG.Controls.Add(Me._LengthUnit_1)
        Me.frameCG.Controls.Add(Me._LengthUnit_2)
        Me.frameCG.Controls.Add(Me._LengthUnit_0)
        Me.frameCG.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameCG.ForeColor = System.Drawing.Color.Blue
        Me.frameCG.Location = New System.Drawing.Point(352, 109)
        Me.frameCG.Name = "frameCG"
        Me.frameCG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameCG.Size = New System.Drawing.Size(235, 118)
        Me.frameCG.TabIndex = 7
        Me.frameCG.TabStop = False
        Me.frameCG.Text = " Define Center of Gravity "
        '
        'CGFZ
        '
        Me.CGFZ.ForeColor = System.Drawing.Color.Red
        Me.CGFZ.Location = New System.Drawing.Point(83, 88)
        Me.CGFZ.Name = "CGFZ"
        Me.CGFZ.Size = New System.Drawing.Size(54, 20)
        Me.CGFZ.TabIndex = 8
        '
        'CGFY
        '
        Me.CGFY.ForeColor = System.Drawing.Color.Blue
        Me.CGFY.Location = New System.Drawing.Point(83, 58)
        Me.CGFY.Name = "CGFY"
        Me.CGFY.Size = New System.Drawing.Size(54, 20)
        Me.CGFY.TabIndex = 7
        '
        'CGfX
        '
        Me.CGfX.ForeColor = System.Drawing.Color.Green
        Me.CGfX.Location = New System.Drawing.Point(83, 28)
        Me.CGfX.Name = "CGfX"
        Me.CGfX.Size = New System.Drawing.Size(54, 20)
        Me.CGfX.TabIndex = 6
        '
        'DistZLbl
        '
        Me.DistZLbl.BackColor = System.Drawing.Color.White
        Me.DistZLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.DistZLbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistZLbl.ForeColor = System.Drawing.Color.Red
        Me.DistZLbl.Location = New System.Drawing.Point(26, 85)
        Me.DistZLbl.Name = "DistZLbl"
        Me.DistZLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DistZLbl.Size = New System.Drawing.Size(51, 23)
        Me.DistZLbl.TabIndex = 13
        Me.DistZLbl.Text = "Dist Z"
        '
        'DistYLbl
        '
        Me.DistYLbl.BackColor = System.Drawing.Color.White
        Me.DistYLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.DistYLbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistYLbl.ForeColor = System.Drawing.Color.Blue
        Me.DistYLbl.Location = New System.Drawing.Point(26, 58)
        Me.DistYLbl.Name = "DistYLbl"
        Me.DistYLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DistYLbl.Size = New System.Drawing.Size(48, 19)
        Me.DistYLbl.TabIndex = 12
        Me.DistYLbl.Text = "Dist Y"
        '
        'DistXLbl
        '
        Me.DistXLbl.BackColor = System.Drawing.Color.White
        Me.DistXLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.DistXLbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistXLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DistXLbl.Location = New System.Drawing.Point(26, 28)
        Me.DistXLbl.Name = "DistXLbl"
        Me.DistXLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DistXLbl.Size = New System.Drawing.Size(44, 20)
        Me.DistXLbl.TabIndex = 11
        Me.DistXLbl.Text = "Dist X"
        '
        '_LengthUnit_1
        '
        Me._LengthUnit_1.BackColor = System.Drawing.Color.White
        Me._LengthUnit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LengthUnit_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LengthUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LengthUnit.SetIndex(Me._LengthUnit_1, CType(1, Short))
        Me._LengthUnit_1.Location = New System.Drawing.Point(143, 87)
        Me._LengthUnit_1.Name = "_LengthUnit_1"
        Me._LengthUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LengthUnit_1.Size = New System.Drawing.Size(48, 15)
        Me._LengthUnit_1.TabIndex = 10
        Me._LengthUnit_1.Text = "inches"
        '
        '_LengthUnit_2
        '
        Me._LengthUnit_2.BackColor = System.Drawing.Color.White
        Me._LengthUnit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LengthUnit_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LengthUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LengthUnit.SetIndex(Me._LengthUnit_2, CType(2, Short))
        Me._LengthUnit_2.Location = New System.Drawing.Point(143, 58)
        Me._LengthUnit_2.Name = "_LengthUnit_2"
        Me._LengthUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LengthUnit_2.Size = New System.Drawing.Size(48, 15)
        Me._LengthUnit_2.TabIndex = 9
        Me._LengthUnit_2.Text = "inches"
        '
        '_LengthUnit_0
        '
        Me._LengthUnit_0.BackColor = System.Drawing.Color.White
        Me._LengthUnit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LengthUnit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LengthUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LengthUnit.SetIndex(Me._LengthUnit_0, CType(0, Short))
        Me._LengthUnit_0.Location = New System.Drawing.Point(143, 29)
        Me._LengthUnit_0.Name = "_LengthUnit_0"
        Me._LengthUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LengthUnit_0.Size = New System.Drawing.Size(48, 15)
        Me._LengthUnit_0.TabIndex = 8
        Me._LengthUnit_0.Text = "inches"
        '
        'Done
        '
        Me.Done.BackColor = System.Drawing.Color.LightGray
        Me.Done.Cursor = System.Windows.Forms.Cursors.Default
        Me.Done.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Done.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Done.Location = New System.Drawing.Point(440, 15)
        Me.Done.Name = "Done"
        Me.Done.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Done.Size = New System.Drawing.Size(132, 47)
        Me.Done.TabIndex = 5
        Me.Done.Text = "Done"
        Me.Done.UseVisualStyleBackColor = False
        '
        'DescrLabel
        '
        Me.DescrLabel.BackColor = System.Drawing.Color.White
        Me.DescrLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.DescrLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DescrLabel.Location = New System.Drawing.Point(6, 55)
        Me.DescrLabel.Name = "DescrLabel"
        Me.DescrLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DescrLabel.Size = New System.Drawing.Size(170, 17)
        Me.DescrLabel.TabIndex = 25
        Me.DescrLabel.Text = "Brief Description"
        '
        '_ForceUnit_1
        '
        Me._ForceUnit_1.BackColor = System.Drawing.Color.White
        Me._ForceUnit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ForceUnit_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ForceUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ForceUnit.SetIndex(Me._ForceUnit_1, CType(1, Short))
        Me._ForceUnit_1.Location = New System.Drawing.Point(236, 90)
        Me._ForceUnit_1.Name = "_ForceUnit_1"
        Me._ForceUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ForceUnit_1.Size = New System.Drawing.Size(23, 14)
        Me._ForceUnit_1.TabIndex = 16
        Me._ForceUnit_1.Text = "lbf"
        '
        '_ForceUnit_2
        '
        Me._ForceUnit_2.BackColor = System.Drawing.Color.White
        Me._ForceUnit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ForceUnit_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ForceUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ForceUnit.SetIndex(Me._ForceUnit_2, CType(2, Short))
        Me._ForceUnit_2.Location = New System.Drawing.Point(324, 143)
        Me._ForceUnit_2.Name = "_ForceUnit_2"
        Me._ForceUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ForceUnit_2.Size = New System.Drawing.Size(22, 14)
        Me._ForceUnit_2.TabIndex = 15
        Me._ForceUnit_2.Text = "lbf"
        '
        '_ForceUnit_0
        '
        Me._ForceUnit_0.BackColor = System.Drawing.Color.White
        Me._ForceUnit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ForceUnit_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ForceUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ForceUnit.SetIndex(Me._ForceUnit_0, CType(0, Short))
        Me._ForceUnit_0.Location = New System.Drawing.Point(324, 208)
        Me._ForceUnit_0.Name = "_ForceUnit_0"
        Me._ForceUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ForceUnit_0.Size = New System.Drawing.Size(21, 17)
        Me._ForceUnit_0.TabIndex = 17
        Me._ForceUnit_0.Text = "lbf"
        '
        'ImageF
        '
        Me.ImageF.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageF.Image = CType(resources.GetObject("ImageF.Image"), System.Drawing.Image)
        Me.ImageF.Location = New System.Drawing.Point(8, 118)
        Me.ImageF.Name = "ImageF"
        Me.ImageF.Size = New System.Drawing.Size(283, 179)
        Me.ImageF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImageF.TabIndex = 26
        Me.ImageF.TabStop = False
        '
        'ArrowMessage
        '
        Me.ArrowMessage.BackColor = System.Drawing.Color.White
        Me.ArrowMessage.Cursor = System.Windows.Forms.Cursors.Default
        Me.ArrowMessage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArrowMessage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ArrowMessage.Location = New System.Drawing.Point(352, 233)
        Me.ArrowMessage.Name = "ArrowMessage"
        Me.ArrowMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ArrowMessage.Size = New System.Drawing.Size(190, 52)
        Me.ArrowMessage.TabIndex = 14
        Me.ArrowMessage.Text = "Arrows show positive direction of forces and distances"
        '
        'DefineForceLbl
        '
        Me.DefineForceLbl.BackColor = System.Drawing.Color.White
        Me.DefineForceLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.DefineForceLbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefineForceLbl.ForeColor = System.Drawing.Color.Red
        Me.DefineForceLbl.Location = New System.Drawing.Point(5, 6)
        Me.DefineForceLbl.Name = "DefineForceLbl"
        Me.DefineForceLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DefineForceLbl.Size = New System.Drawing.Size(426, 18)
        Me.DefineForceLbl.TabIndex = 18
        Me.DefineForceLbl.Text = "Define Force on Actuator"
        '
        'ForceComment
        '
        Me.ForceComment.AutoSize = True
        Me.ForceComment.BackColor = System.Drawing.Color.White
        Me.ForceComment.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForceComment.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceComment.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ForceComment.Location = New System.Drawing.Point(10, 30)
        Me.ForceComment.Name = "ForceComment"
        Me.ForceComment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ForceComment.Size = New System.Drawing.Size(287, 16)
        Me.ForceComment.TabIndex = 19
        Me.ForceComment.Text = "Enter additional forces (not load) to be overcome"
        '
        'Fx
        '
        Me.Fx.Location = New System.Drawing.Point(268, 136)
        Me.Fx.Name = "Fx"
        Me.Fx.Size = New System.Drawing.Size(50, 20)
        Me.Fx.TabIndex = 2
        '
        'Fy
        '
        Me.Fy.Location = New System.Drawing.Point(180, 87)
        Me.Fy.Name = "Fy"
        Me.Fy.Size = New System.Drawing.Size(50, 20)
        Me.Fy.TabIndex = 1
        '
        'Fz
        '
        Me.Fz.Location = New System.Drawing.Point(268, 208)
        Me.Fz.Name = "Fz"
        Me.Fz.Size = New System.Drawing.Size(50, 20)
        Me.Fz.TabIndex = 3
        '
        'AllSideF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(592, 400)
        Me.Controls.Add(Me.Fx)
        Me.Controls.Add(Me.Fz)
        Me.Controls.Add(Me.BrDescription)
        Me.Controls.Add(Me.Fy)
        Me.Controls.Add(Me.GuidesMoments)
        Me.Controls.Add(Me.frameCG)
        Me.Controls.Add(Me.Done)
        Me.Controls.Add(Me.DescrLabel)
        Me.Controls.Add(Me._ForceUnit_1)
        Me.Controls.Add(Me._ForceUnit_2)
        Me.Controls.Add(Me._ForceUnit_0)
        Me.Controls.Add(Me.ImageF)
        Me.Controls.Add(Me.ArrowMessage)
        Me.Controls.Add(Me.DefineForceLbl)
        Me.Controls.Add(Me.ForceComment)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "AllSideF"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Forces"
        Me.GuidesMoments.ResumeLayout(False)
        Me.frameCG.ResumeLayout(False)
        Me.frameCG.PerformLayout()
        CType(Me.ImageF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ForceUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prevent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CGFZ As System.Windows.Forms.TextBox
    Friend WithEvents CGFY As System.Windows.Forms.TextBox
    Friend WithEvents CGfX As System.Windows.Forms.TextBox
    Friend WithEvents Fx As System.Windows.Forms.TextBox
    Friend WithEvents Fy As System.Windows.Forms.TextBox
    Friend WithEvents Fz As System.Windows.Forms.TextBox
#End Region
End Class
