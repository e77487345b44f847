<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PASelect
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
        'This call is required by the Windows Form Designer.
		InitializeComponent()
        Me.MdiParent = PneumSize.PnMDIForm
        PneumSize.PnMDIForm.Show()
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
	Public WithEvents ChooseMetric As System.Windows.Forms.RadioButton
	Public WithEvents ChooseEnglish As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Private helpProvider1 As System.Windows.Forms.HelpProvider
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PASelect))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.ChooseMetric = New System.Windows.Forms.RadioButton
        Me.ChooseEnglish = New System.Windows.Forms.RadioButton
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.Controls.Add(Me.ChooseMetric)
        Me.Frame1.Controls.Add(Me.ChooseEnglish)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(6, 11)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(296, 73)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Units"
        '
        'ChooseMetric
        '
        Me.ChooseMetric.BackColor = System.Drawing.Color.White
        Me.ChooseMetric.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChooseMetric.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChooseMetric.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChooseMetric.Location = New System.Drawing.Point(14, 46)
        Me.ChooseMetric.Name = "ChooseMetric"
        Me.ChooseMetric.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChooseMetric.Size = New System.Drawing.Size(189, 15)
        Me.ChooseMetric.TabIndex = 2
        Me.ChooseMetric.TabStop = True
        Me.ChooseMetric.Text = "Metric (kg, mm, mm/s, N)"
        Me.ChooseMetric.UseVisualStyleBackColor = False
        '
        'ChooseEnglish
        '
        Me.ChooseEnglish.BackColor = System.Drawing.Color.White
        Me.ChooseEnglish.Checked = True
        Me.ChooseEnglish.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChooseEnglish.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChooseEnglish.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChooseEnglish.Location = New System.Drawing.Point(14, 22)
        Me.ChooseEnglish.Name = "ChooseEnglish"
        Me.ChooseEnglish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChooseEnglish.Size = New System.Drawing.Size(191, 17)
        Me.ChooseEnglish.TabIndex = 1
        Me.ChooseEnglish.TabStop = True
        Me.ChooseEnglish.Text = "English (lb, In, In/s, In-lb)"
        Me.ChooseEnglish.UseVisualStyleBackColor = False
        '
        'PASelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(309, 103)
        Me.ControlBox = False
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(123, 166)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(350, 150)
        Me.MinimizeBox = False
        Me.Name = "PASelect"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Units to Use"
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
