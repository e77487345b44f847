Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AllHDnL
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
	Public WithEvents Done As System.Windows.Forms.Button
	Public WithEvents _LengthUnit_0 As System.Windows.Forms.Label
	Public WithEvents _LengthUnit_2 As System.Windows.Forms.Label
	Public WithEvents _LengthUnit_1 As System.Windows.Forms.Label
	Public WithEvents DistXLbl As System.Windows.Forms.Label
	Public WithEvents DistYLbl As System.Windows.Forms.Label
	Public WithEvents DistZLbl As System.Windows.Forms.Label
	Public WithEvents frameCG As System.Windows.Forms.GroupBox
	Public WithEvents ImageW As System.Windows.Forms.PictureBox
	Public WithEvents DescrLabel As System.Windows.Forms.Label
	Public WithEvents PercentMessage As System.Windows.Forms.Label
	Public WithEvents Loadlbl As System.Windows.Forms.Label
	Public WithEvents WeightUnit As System.Windows.Forms.Label
	Public WithEvents ArrowMessage As System.Windows.Forms.Label
	Public WithEvents DefineLoadActLbl As System.Windows.Forms.Label
	Public WithEvents LengthUnit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Prevent As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BrDescription = New System.Windows.Forms.TextBox
        Me.GuidesMoments = New System.Windows.Forms.GroupBox
        Me._Prevent_2 = New System.Windows.Forms.CheckBox
        Me._Prevent_1 = New System.Windows.Forms.CheckBox
        Me._Prevent_0 = New System.Windows.Forms.CheckBox
        Me.Done = New System.Windows.Forms.Button
        Me.frameCG = New System.Windows.Forms.GroupBox
        Me.CGZ = New System.Windows.Forms.TextBox
        Me.CGY = New System.Windows.Forms.TextBox
        Me.CGX = New System.Windows.Forms.TextBox
        Me._LengthUnit_0 = New System.Windows.Forms.Label
        Me._LengthUnit_2 = New System.Windows.Forms.Label
        Me._LengthUnit_1 = New System.Windows.Forms.Label
        Me.DistXLbl = New System.Windows.Forms.Label
        Me.DistYLbl = New System.Windows.Forms.Label
        Me.DistZLbl = New System.Windows.Forms.Label
        Me.ImageW = New System.Windows.Forms.PictureBox
        Me.DescrLabel = New System.Windows.Forms.Label
        Me.PercentMessage = New System.Windows.Forms.Label
        Me.Loadlbl = New System.Windows.Forms.Label
        Me.WeightUnit = New System.Windows.Forms.Label
        Me.ArrowMessage = New System.Windows.Forms.Label
        Me.DefineLoadActLbl = New System.Windows.Forms.Label
        Me.LengthUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Prevent = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.PercentLoad = New System.Windows.Forms.TextBox
        Me.Load_Renamed = New System.Windows.Forms.TextBox
        Me.GuidesMoments.SuspendLayout()
        Me.frameCG.SuspendLayout()
        CType(Me.ImageW, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BrDescription.Location = New System.Drawing.Point(161, 95)
        Me.BrDescription.MaxLength = 0
        Me.BrDescription.Name = "BrDescription"
        Me.BrDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BrDescription.Size = New System.Drawing.Size(137, 20)
        Me.BrDescription.TabIndex = 2
        '
        '
        'GuidesMoments
        '
        Me.GuidesMoments.BackColor = System.Drawing.Color.White
        Me.GuidesMoments.Controls.Add(Me._Prevent_2)
        Me.GuidesMoments.Controls.Add(Me._Prevent_1)
        Me.GuidesMoments.Controls.Add(Me._Prevent_0)
        Me.GuidesMoments.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GuidesMoments.ForeColor = System.Drawing.Color.Blue
        Me.GuidesMoments.Location = New System.Drawing.Point(30, 306)
        Me.GuidesMoments.Name = "GuidesMoments"
        Me.GuidesMoments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GuidesMoments.Size = New System.Drawing.Size(286, 86)
        Me.GuidesMoments.TabIndex = 19
        Me.GuidesMoments.TabStop = False
        Me.GuidesMoments.Text = "Guides to Prevent Moments"
        '
        '_Prevent_2
        '
        Me._Prevent_2.BackColor = System.Drawing.Color.White
        Me._Prevent_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Prevent_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Prevent_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Prevent.SetIndex(Me._Prevent_2, CType(2, Short))
        Me._Prevent_2.Location = New System.Drawing.Point(15, 64)
        Me._Prevent_2.Name = "_Prevent_2"
        Me._Prevent_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Prevent_2.Size = New System.Drawing.Size(169, 16)
        Me._Prevent_2.TabIndex = 9
        Me._Prevent_2.Text = "Prevent Mz Moment"
        Me._Prevent_2.UseVisualStyleBackColor = False
        '
        '_Prevent_1
        '
        Me._Prevent_1.BackColor = System.Drawing.Color.White
        Me._Prevent_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Prevent_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Prevent_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Prevent.SetIndex(Me._Prevent_1, CType(1, Short))
        Me._Prevent_1.Location = New System.Drawing.Point(15, 42)
        Me._Prevent_1.Name = "_Prevent_1"
        Me._Prevent_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Prevent_1.Size = New System.Drawing.Size(169, 16)
        Me._Prevent_1.TabIndex = 8
        Me._Prevent_1.Text = "Prevent My Moment"
        Me._Prevent_1.UseVisualStyleBackColor = False
        '
        '_Prevent_0
        '
        Me._Prevent_0.BackColor = System.Drawing.Color.White
        Me._Prevent_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Prevent_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Prevent_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Prevent.SetIndex(Me._Prevent_0, CType(0, Short))
        Me._Prevent_0.Location = New System.Drawing.Point(15, 20)
        Me._Prevent_0.Name = "_Prevent_0"
        Me._Prevent_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Prevent_0.Size = New System.Drawing.Size(169, 16)
        Me._Prevent_0.TabIndex = 7
        Me._Prevent_0.Text = "Prevent Mx Moment"
        Me._Prevent_0.UseVisualStyleBackColor = False
        '
        'Done
        '
        Me.Done.BackColor = System.Drawing.Color.Silver
        Me.Done.Cursor = System.Windows.Forms.Cursors.Default
        Me.Done.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Done.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Done.Location = New System.Drawing.Point(479, 14)
        Me.Done.Name = "Done"
        Me.Done.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Done.Size = New System.Drawing.Size(118, 47)
        Me.Done.TabIndex = 10
        Me.Done.Text = "Done"
        Me.Done.UseVisualStyleBackColor = False
        '
        'frameCG
        '
        Me.frameCG.BackColor = System.Drawing.Color.White
        Me.frameCG.Controls.Add(Me.CGZ)
        Me.frameCG.Controls.Add(Me.CGY)
        Me.frameCG.Controls.Add(Me.CGX)
        Me.frameCG.Controls.Add(Me._LengthUnit_0)
        Me.frameCG.Controls.Add(Me._LengthUnit_2)
        Me.frameCG.Controls.Add(Me._LengthUnit_1)
        Me.frameCG.Controls.Add(Me.DistXLbl)
        Me.frameCG.Controls.Add(Me.DistYLbl)
        Me.frameCG.Controls.Add(Me.DistZLbl)
        Me.frameCG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameCG.ForeColor = System.Drawing.Color.Blue
        Me.frameCG.Location = New System.Drawing.Point(360, 140)
        Me.frameCG.Name = "frameCG"
        Me.frameCG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameCG.Size = New System.Drawing.Size(235, 118)
        Me.frameCG.TabIndex = 10
        Me.frameCG.TabStop = False
        Me.frameCG.Text = " Define Center of Gravity "
        '
        'CGZ
        '
        Me.CGZ.ForeColor = System.Drawing.Color.Red
        Me.CGZ.Location = New System.Drawing.Point(82, 84)
        Me.CGZ.Name = "CGZ"
        Me.CGZ.Size = New System.Drawing.Size(54, 20)
        Me.CGZ.TabIndex = 5
        '
        'CGY
        '
        Me.CGY.ForeColor = System.Drawing.Color.Blue
        Me.CGY.Location = New System.Drawing.Point(82, 55)
        Me.CGY.Name = "CGY"
        Me.CGY.Size = New System.Drawing.Size(54, 20)
        Me.CGY.TabIndex = 4
        '
        'CGX
        '
        Me.CGX.ForeColor = System.Drawing.Color.Green
        Me.CGX.Location = New System.Drawing.Point(82, 26)
        Me.CGX.Name = "CGX"
        Me.CGX.Size = New System.Drawing.Size(54, 20)
        Me.CGX.TabIndex = 3
        '
        '_LengthUnit_0
        '
        Me._LengthUnit_0.BackColor = System.Drawing.Color.White
        Me._LengthUnit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LengthUnit_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LengthUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LengthUnit.SetIndex(Me._LengthUnit_0, CType(0, Short))
        Me._LengthUnit_0.Location = New System.Drawing.Point(143, 29)
        Me._LengthUnit_0.Name = "_LengthUnit_0"
        Me._LengthUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LengthUnit_0.Size = New System.Drawing.Size(48, 15)
        Me._LengthUnit_0.TabIndex = 16
        Me._LengthUnit_0.Text = "inches"
        '
        '_LengthUnit_2
        '
        Me._LengthUnit_2.BackColor = System.Drawing.Color.White
        Me._LengthUnit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LengthUnit_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LengthUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LengthUnit.SetIndex(Me._LengthUnit_2, CType(2, Short))
        Me._LengthUnit_2.Location = New System.Drawing.Point(143, 58)
        Me._LengthUnit_2.Name = "_LengthUnit_2"
        Me._LengthUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LengthUnit_2.Size = New System.Drawing.Size(48, 15)
        Me._LengthUnit_2.TabIndex = 15
        Me._LengthUnit_2.Text = "inches"
        '
        '_LengthUnit_1
        '
        Me._LengthUnit_1.BackColor = System.Drawing.Color.White
        Me._LengthUnit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LengthUnit_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LengthUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LengthUnit.SetIndex(Me._LengthUnit_1, CType(1, Short))
        Me._LengthUnit_1.Location = New System.Drawing.Point(143, 87)
        Me._LengthUnit_1.Name = "_LengthUnit_1"
        Me._LengthUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LengthUnit_1.Size = New System.Drawing.Size(48, 15)
        Me._LengthUnit_1.TabIndex = 14
        Me._LengthUnit_1.Text = "inches"
        '
        'DistXLbl
        '
        Me.DistXLbl.BackColor = System.Drawing.Color.White
        Me.DistXLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.DistXLbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistXLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DistXLbl.Location = New System.Drawing.Point(32, 28)
        Me.DistXLbl.Name = "DistXLbl"
        Me.DistXLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DistXLbl.Size = New System.Drawing.Size(44, 20)
        Me.DistXLbl.TabIndex = 13
        Me.DistXLbl.Text = "Dist X"
        '
        'DistYLbl
        '
        Me.DistYLbl.BackColor = System.Drawing.Color.White
        Me.DistYLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.DistYLbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistYLbl.ForeColor = System.Drawing.Color.Blue
        Me.DistYLbl.Location = New System.Drawing.Point(32, 58)
        Me.DistYLbl.Name = "DistYLbl"
        Me.DistYLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DistYLbl.Size = New System.Drawing.Size(48, 19)
        Me.DistYLbl.TabIndex = 12
        Me.DistYLbl.Text = "Dist Y"
        '
        'DistZLbl
        '
        Me.DistZLbl.BackColor = System.Drawing.Color.White
        Me.DistZLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.DistZLbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistZLbl.ForeColor = System.Drawing.Color.Red
        Me.DistZLbl.Location = New System.Drawing.Point(32, 85)
        Me.DistZLbl.Name = "DistZLbl"
        Me.DistZLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DistZLbl.Size = New System.Drawing.Size(51, 23)
        Me.DistZLbl.TabIndex = 11
        Me.DistZLbl.Text = "Dist Z"
        '
        'ImageW
        '
        Me.ImageW.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageW.Location = New System.Drawing.Point(18, 117)
        Me.ImageW.Name = "ImageW"
        Me.ImageW.Size = New System.Drawing.Size(336, 185)
        Me.ImageW.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImageW.TabIndex = 24
        Me.ImageW.TabStop = False
        '
        'DescrLabel
        '
        Me.DescrLabel.BackColor = System.Drawing.Color.White
        Me.DescrLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.DescrLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DescrLabel.Location = New System.Drawing.Point(27, 95)
        Me.DescrLabel.Name = "DescrLabel"
        Me.DescrLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DescrLabel.Size = New System.Drawing.Size(170, 17)
        Me.DescrLabel.TabIndex = 24
        Me.DescrLabel.Text = "Brief Description"
        '
        'PercentMessage
        '
        Me.PercentMessage.BackColor = System.Drawing.Color.White
        Me.PercentMessage.Cursor = System.Windows.Forms.Cursors.Default
        Me.PercentMessage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercentMessage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PercentMessage.Location = New System.Drawing.Point(41, 61)
        Me.PercentMessage.Name = "PercentMessage"
        Me.PercentMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PercentMessage.Size = New System.Drawing.Size(173, 21)
        Me.PercentMessage.TabIndex = 22
        Me.PercentMessage.Text = "% of Load Supported by Actuator"
        '
        'Loadlbl
        '
        Me.Loadlbl.BackColor = System.Drawing.Color.White
        Me.Loadlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Loadlbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loadlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Loadlbl.Location = New System.Drawing.Point(130, 34)
        Me.Loadlbl.Name = "Loadlbl"
        Me.Loadlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Loadlbl.Size = New System.Drawing.Size(84, 20)
        Me.Loadlbl.TabIndex = 21
        Me.Loadlbl.Text = "Enter Load"
        '
        'WeightUnit
        '
        Me.WeightUnit.BackColor = System.Drawing.Color.White
        Me.WeightUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.WeightUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WeightUnit.Location = New System.Drawing.Point(303, 34)
        Me.WeightUnit.Name = "WeightUnit"
        Me.WeightUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightUnit.Size = New System.Drawing.Size(24, 14)
        Me.WeightUnit.TabIndex = 20
        Me.WeightUnit.Text = "lbs"
        '
        'ArrowMessage
        '
        Me.ArrowMessage.AutoSize = True
        Me.ArrowMessage.BackColor = System.Drawing.Color.White
        Me.ArrowMessage.Cursor = System.Windows.Forms.Cursors.Default
        Me.ArrowMessage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArrowMessage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ArrowMessage.Location = New System.Drawing.Point(361, 265)
        Me.ArrowMessage.Name = "ArrowMessage"
        Me.ArrowMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ArrowMessage.Size = New System.Drawing.Size(201, 28)
        Me.ArrowMessage.TabIndex = 18
        Me.ArrowMessage.Text = "Arrows show positive direction of loads " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and distances"
        '
        'DefineLoadActLbl
        '
        Me.DefineLoadActLbl.BackColor = System.Drawing.Color.White
        Me.DefineLoadActLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.DefineLoadActLbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefineLoadActLbl.ForeColor = System.Drawing.Color.Blue
        Me.DefineLoadActLbl.Location = New System.Drawing.Point(17, 5)
        Me.DefineLoadActLbl.Name = "DefineLoadActLbl"
        Me.DefineLoadActLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DefineLoadActLbl.Size = New System.Drawing.Size(435, 18)
        Me.DefineLoadActLbl.TabIndex = 9
        Me.DefineLoadActLbl.Text = "Define Load on Actuator"
        '
        '
        'PercentLoad
        '
        Me.PercentLoad.Location = New System.Drawing.Point(230, 61)
        Me.PercentLoad.Name = "PercentLoad"
        Me.PercentLoad.Size = New System.Drawing.Size(68, 23)
        Me.PercentLoad.TabIndex = 1
        '
        'Load_Renamed
        '
        Me.Load_Renamed.ForeColor = System.Drawing.Color.Red
        Me.Load_Renamed.Location = New System.Drawing.Point(230, 29)
        Me.Load_Renamed.Name = "Load_Renamed"
        Me.Load_Renamed.Size = New System.Drawing.Size(67, 23)
        Me.Load_Renamed.TabIndex = 0
        '
        'AllHDnL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(610, 404)
        Me.ControlBox = False
        Me.Controls.Add(Me.Load_Renamed)
        Me.Controls.Add(Me.PercentLoad)
        Me.Controls.Add(Me.BrDescription)
        Me.Controls.Add(Me.GuidesMoments)
        Me.Controls.Add(Me.Done)
        Me.Controls.Add(Me.frameCG)
        Me.Controls.Add(Me.ImageW)
        Me.Controls.Add(Me.DescrLabel)
        Me.Controls.Add(Me.PercentMessage)
        Me.Controls.Add(Me.Loadlbl)
        Me.Controls.Add(Me.WeightUnit)
        Me.Controls.Add(Me.ArrowMessage)
        Me.Controls.Add(Me.DefineLoadActLbl)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(148, 139)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AllHDnL"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Horizontal Mounting"
        Me.GuidesMoments.ResumeLayout(False)
        Me.frameCG.ResumeLayout(False)
        Me.frameCG.PerformLayout()
        CType(Me.ImageW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prevent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CGX As System.Windows.Forms.TextBox
    Friend WithEvents CGZ As System.Windows.Forms.TextBox
    Friend WithEvents CGY As System.Windows.Forms.TextBox
    Friend WithEvents PercentLoad As System.Windows.Forms.TextBox
    Friend WithEvents Load_Renamed As System.Windows.Forms.TextBox
#End Region 
End Class
