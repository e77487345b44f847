<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SystemSettings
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
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    Public WithEvents Monetary As System.Windows.Forms.TextBox
    Public WithEvents Equiv As AxEditLib.AxfpDoubleSingle
    Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Done As System.Windows.Forms.Button
    Public WithEvents EnglishLanguage As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SystemSettings))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Monetary = New System.Windows.Forms.TextBox
        Me.Equiv = New AxEditLib.AxfpDoubleSingle
        Me.Label1 = New System.Windows.Forms.Label
        Me.Done = New System.Windows.Forms.Button
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.EnglishLanguage = New System.Windows.Forms.RadioButton
        Me.Frame1.SuspendLayout()
        CType(Me.Equiv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.Controls.Add(Me.Monetary)
        Me.Frame1.Controls.Add(Me.Equiv)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 9)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(215, 83)
        Me.Frame1.TabIndex = 6
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Monetary"
        '
        'Monetary
        '
        Me.Monetary.AcceptsReturn = True
        Me.Monetary.BackColor = System.Drawing.Color.White
        Me.Monetary.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Monetary.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Monetary.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Monetary.Location = New System.Drawing.Point(142, 32)
        Me.Monetary.MaxLength = 0
        Me.Monetary.Name = "Monetary"
        Me.Monetary.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Monetary.Size = New System.Drawing.Size(65, 20)
        Me.Monetary.TabIndex = 1
        Me.Monetary.Text = "US Dollar"
        '
        'Equiv
        '
        Me.Equiv.Location = New System.Drawing.Point(82, 32)
        Me.Equiv.Name = "Equiv"
        Me.Equiv.OcxState = CType(resources.GetObject("Equiv.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Equiv.Size = New System.Drawing.Size(54, 19)
        Me.Equiv.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(69, 17)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "1 US Dollar ="
        '
        'Done
        '
        Me.Done.BackColor = System.Drawing.Color.LightGray
        Me.Done.Cursor = System.Windows.Forms.Cursors.Default
        Me.Done.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Done.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Done.Location = New System.Drawing.Point(250, 23)
        Me.Done.Name = "Done"
        Me.Done.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Done.Size = New System.Drawing.Size(79, 38)
        Me.Done.TabIndex = 4
        Me.Done.Text = "Done"
        Me.Done.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.White
        Me.Frame2.Controls.Add(Me.EnglishLanguage)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(10, 97)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(212, 87)
        Me.Frame2.TabIndex = 5
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Language"
        '
        'EnglishLanguage
        '
        Me.EnglishLanguage.BackColor = System.Drawing.Color.White
        Me.EnglishLanguage.Checked = True
        Me.EnglishLanguage.Cursor = System.Windows.Forms.Cursors.Default
        Me.EnglishLanguage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnglishLanguage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EnglishLanguage.Location = New System.Drawing.Point(10, 17)
        Me.EnglishLanguage.Name = "EnglishLanguage"
        Me.EnglishLanguage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnglishLanguage.Size = New System.Drawing.Size(187, 17)
        Me.EnglishLanguage.TabIndex = 2
        Me.EnglishLanguage.TabStop = True
        Me.EnglishLanguage.Text = "English"
        Me.EnglishLanguage.UseVisualStyleBackColor = False
        '
        'SystemSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(343, 189)
        Me.ControlBox = False
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Done)
        Me.Controls.Add(Me.Frame2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SystemSettings"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Language and Monetary"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.Equiv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
