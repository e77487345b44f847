<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pneumActuatorSpecs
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
	Public WithEvents Loads As AxMSChart20Lib.AxMSChart
	Public WithEvents Moments As AxMSChart20Lib.AxMSChart
	Public WithEvents Done As System.Windows.Forms.Button
	Public WithEvents Header As System.Windows.Forms.Label
    Friend WithEvents Disclaimer As System.Windows.Forms.Label
    Public WithEvents myLogo As System.Windows.Forms.PictureBox
	Public WithEvents AtSegment As System.Windows.Forms.Label
	Public WithEvents WorstAt As System.Windows.Forms.Label
	Public WithEvents WhichActuator As System.Windows.Forms.Label
	Public WithEvents Actlbl As System.Windows.Forms.Label
	Public WithEvents Applbl As System.Windows.Forms.Label
    Public WithEvents ColorLegend As System.Windows.Forms.PictureBox
    Public WithEvents Dual180 As System.Windows.Forms.PictureBox
	Public WithEvents Others As System.Windows.Forms.PictureBox
    Friend WithEvents RodlessTipsLinkLabel As System.Windows.Forms.LinkLabel
    '**
    '*NOTE: The following procedure is required by the Windows Form Designer
    '*It can be modified using the Windows Form Designer.
    '*Do not modify it using the code editor.
    '**
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(pneumActuatorSpecs))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Loads = New AxMSChart20Lib.AxMSChart
        Me.Moments = New AxMSChart20Lib.AxMSChart
        Me.Done = New System.Windows.Forms.Button
        Me.Header = New System.Windows.Forms.Label
        Me.myLogo = New System.Windows.Forms.PictureBox
        Me.AtSegment = New System.Windows.Forms.Label
        Me.WorstAt = New System.Windows.Forms.Label
        Me.WhichActuator = New System.Windows.Forms.Label
        Me.Actlbl = New System.Windows.Forms.Label
        Me.Applbl = New System.Windows.Forms.Label
        Me.ColorLegend = New System.Windows.Forms.PictureBox
        Me.Dual180 = New System.Windows.Forms.PictureBox
        Me.Others = New System.Windows.Forms.PictureBox
        Me.Disclaimer = New System.Windows.Forms.Label
        Me.RodlessTipsLinkLabel = New System.Windows.Forms.LinkLabel
        CType(Me.Loads, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Moments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.myLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorLegend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dual180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Others, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Loads
        '
        Me.Loads.DataSource = Nothing
        Me.Loads.Location = New System.Drawing.Point(468, 48)
        Me.Loads.Name = "Loads"
        Me.Loads.OcxState = CType(resources.GetObject("Loads.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Loads.Size = New System.Drawing.Size(210, 458)
        Me.Loads.TabIndex = 0
        '
        'Moments
        '
        Me.Moments.DataSource = Nothing
        Me.Moments.Location = New System.Drawing.Point(203, 47)
        Me.Moments.Name = "Moments"
        Me.Moments.OcxState = CType(resources.GetObject("Moments.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Moments.Size = New System.Drawing.Size(254, 458)
        Me.Moments.TabIndex = 5
        '
        'Done
        '
        Me.Done.BackColor = System.Drawing.SystemColors.Control
        Me.Done.Cursor = System.Windows.Forms.Cursors.Default
        Me.Done.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Done.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Done.Location = New System.Drawing.Point(588, 521)
        Me.Done.Name = "Done"
        Me.Done.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Done.Size = New System.Drawing.Size(94, 36)
        Me.Done.TabIndex = 1
        Me.Done.Text = "Done"
        Me.Done.UseVisualStyleBackColor = False
        Me.Done.Visible = False
        '
        'Header
        '
        Me.Header.BackColor = System.Drawing.Color.White
        Me.Header.Cursor = System.Windows.Forms.Cursors.Default
        Me.Header.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Header.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Header.Location = New System.Drawing.Point(507, 2)
        Me.Header.Name = "Header"
        Me.Header.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Header.Size = New System.Drawing.Size(197, 19)
        Me.Header.TabIndex = 8
        '
        'myLogo
        '
        Me.myLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.myLogo.Image = CType(resources.GetObject("myLogo.Image"), System.Drawing.Image)
        Me.myLogo.Location = New System.Drawing.Point(1, 71)
        Me.myLogo.Name = "myLogo"
        Me.myLogo.Size = New System.Drawing.Size(78, 78)
        Me.myLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.myLogo.TabIndex = 9
        Me.myLogo.TabStop = False
        '
        'AtSegment
        '
        Me.AtSegment.BackColor = System.Drawing.Color.White
        Me.AtSegment.Cursor = System.Windows.Forms.Cursors.Default
        Me.AtSegment.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AtSegment.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AtSegment.Location = New System.Drawing.Point(208, 527)
        Me.AtSegment.Name = "AtSegment"
        Me.AtSegment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AtSegment.Size = New System.Drawing.Size(22, 16)
        Me.AtSegment.TabIndex = 7
        Me.AtSegment.Text = "0"
        '
        'WorstAt
        '
        Me.WorstAt.AutoSize = True
        Me.WorstAt.BackColor = System.Drawing.Color.White
        Me.WorstAt.Cursor = System.Windows.Forms.Cursors.Default
        Me.WorstAt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WorstAt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WorstAt.Location = New System.Drawing.Point(8, 527)
        Me.WorstAt.Name = "WorstAt"
        Me.WorstAt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WorstAt.Size = New System.Drawing.Size(167, 14)
        Me.WorstAt.TabIndex = 6
        Me.WorstAt.Text = "Worst Loading At Motion Profile#:"
        '
        'WhichActuator
        '
        Me.WhichActuator.AutoSize = True
        Me.WhichActuator.BackColor = System.Drawing.Color.White
        Me.WhichActuator.Cursor = System.Windows.Forms.Cursors.Default
        Me.WhichActuator.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WhichActuator.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WhichActuator.Location = New System.Drawing.Point(9, 20)
        Me.WhichActuator.Name = "WhichActuator"
        Me.WhichActuator.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WhichActuator.Size = New System.Drawing.Size(40, 18)
        Me.WhichActuator.TabIndex = 2
        Me.WhichActuator.Text = "BC2"
        '
        'Actlbl
        '
        Me.Actlbl.BackColor = System.Drawing.Color.White
        Me.Actlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Actlbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Actlbl.Location = New System.Drawing.Point(331, 538)
        Me.Actlbl.Name = "Actlbl"
        Me.Actlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Actlbl.Size = New System.Drawing.Size(224, 21)
        Me.Actlbl.TabIndex = 4
        Me.Actlbl.Text = "Actuator's Maximum Rating"
        '
        'Applbl
        '
        Me.Applbl.BackColor = System.Drawing.Color.White
        Me.Applbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Applbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Applbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Applbl.Location = New System.Drawing.Point(333, 511)
        Me.Applbl.Name = "Applbl"
        Me.Applbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Applbl.Size = New System.Drawing.Size(218, 21)
        Me.Applbl.TabIndex = 3
        Me.Applbl.Text = "Application Values"
        '
        'ColorLegend
        '
        Me.ColorLegend.Cursor = System.Windows.Forms.Cursors.Default
        Me.ColorLegend.Image = CType(resources.GetObject("ColorLegend.Image"), System.Drawing.Image)
        Me.ColorLegend.Location = New System.Drawing.Point(292, 499)
        Me.ColorLegend.Name = "ColorLegend"
        Me.ColorLegend.Size = New System.Drawing.Size(30, 64)
        Me.ColorLegend.TabIndex = 10
        Me.ColorLegend.TabStop = False
        '
        'Dual180
        '
        Me.Dual180.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dual180.Image = CType(resources.GetObject("Dual180.Image"), System.Drawing.Image)
        Me.Dual180.Location = New System.Drawing.Point(11, 499)
        Me.Dual180.Name = "Dual180"
        Me.Dual180.Size = New System.Drawing.Size(171, 11)
        Me.Dual180.TabIndex = 11
        Me.Dual180.TabStop = False
        Me.Dual180.Visible = False
        '
        'Others
        '
        Me.Others.Cursor = System.Windows.Forms.Cursors.Default
        Me.Others.Image = CType(resources.GetObject("Others.Image"), System.Drawing.Image)
        Me.Others.Location = New System.Drawing.Point(1, 174)
        Me.Others.Name = "Others"
        Me.Others.Size = New System.Drawing.Size(196, 319)
        Me.Others.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Others.TabIndex = 12
        Me.Others.TabStop = False
        '
        'Disclaimer
        '
        Me.Disclaimer.AutoSize = True
        Me.Disclaimer.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Disclaimer.ForeColor = System.Drawing.Color.Navy
        Me.Disclaimer.Location = New System.Drawing.Point(12, 569)
        Me.Disclaimer.Name = "Disclaimer"
        Me.Disclaimer.Size = New System.Drawing.Size(39, 14)
        Me.Disclaimer.TabIndex = 13
        Me.Disclaimer.Text = "Label1"
        '
        'RodlessTipsLinkLabel
        '
        Me.RodlessTipsLinkLabel.AutoSize = True
        Me.RodlessTipsLinkLabel.Location = New System.Drawing.Point(12, 656)
        Me.RodlessTipsLinkLabel.Name = "RodlessTipsLinkLabel"
        Me.RodlessTipsLinkLabel.Size = New System.Drawing.Size(322, 16)
        Me.RodlessTipsLinkLabel.TabIndex = 16
        Me.RodlessTipsLinkLabel.TabStop = True
        Me.RodlessTipsLinkLabel.Text = "http://www.fenlenex.com/rodlesstips/RodlessTips.cfm"
        '
        'pneumActuatorSpecs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(704, 681)
        Me.ControlBox = False
        Me.Controls.Add(Me.RodlessTipsLinkLabel)
        Me.Controls.Add(Me.Disclaimer)
        Me.Controls.Add(Me.Loads)
        Me.Controls.Add(Me.Moments)
        Me.Controls.Add(Me.Done)
        Me.Controls.Add(Me.Header)
        Me.Controls.Add(Me.myLogo)
        Me.Controls.Add(Me.AtSegment)
        Me.Controls.Add(Me.WorstAt)
        Me.Controls.Add(Me.WhichActuator)
        Me.Controls.Add(Me.Actlbl)
        Me.Controls.Add(Me.Applbl)
        Me.Controls.Add(Me.ColorLegend)
        Me.Controls.Add(Me.Dual180)
        Me.Controls.Add(Me.Others)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "pneumActuatorSpecs"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "Actuator Specifications"
        CType(Me.Loads, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Moments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.myLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorLegend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dual180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Others, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
