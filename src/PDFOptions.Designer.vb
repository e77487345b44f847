<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PDFOptions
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
    Public WithEvents PDFIt As System.Windows.Forms.Button
    Public WithEvents ForgetIt As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PDFOptions))
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.PDFIt = New System.Windows.Forms.Button
Me.ForgetIt = New System.Windows.Forms.Button
Me.ReportOption2 = New System.Windows.Forms.CheckBox
Me.grpSelect = New System.Windows.Forms.GroupBox
Me.MotionOption2 = New System.Windows.Forms.CheckBox
Me.GraphOption2 = New System.Windows.Forms.CheckBox
Me.DataOption2 = New System.Windows.Forms.CheckBox
Me.Printer = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
Me.LoadOption2 = New System.Windows.Forms.CheckBox
Me.grpSelect.SuspendLayout()
Me.SuspendLayout()
'
'PDFIt
'
Me.PDFIt.BackColor = System.Drawing.Color.LightGray
Me.PDFIt.Cursor = System.Windows.Forms.Cursors.Default
Me.PDFIt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.PDFIt.ForeColor = System.Drawing.SystemColors.ControlText
Me.PDFIt.Location = New System.Drawing.Point(89, 197)
Me.PDFIt.Name = "PDFIt"
Me.PDFIt.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.PDFIt.Size = New System.Drawing.Size(83, 39)
Me.PDFIt.TabIndex = 1
Me.PDFIt.Text = "Save to PDF"
Me.PDFIt.UseVisualStyleBackColor = False
'
'ForgetIt
'
Me.ForgetIt.BackColor = System.Drawing.Color.LightGray
Me.ForgetIt.Cursor = System.Windows.Forms.Cursors.Default
Me.ForgetIt.DialogResult = System.Windows.Forms.DialogResult.Cancel
Me.ForgetIt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.ForgetIt.ForeColor = System.Drawing.SystemColors.ControlText
Me.ForgetIt.Location = New System.Drawing.Point(195, 197)
Me.ForgetIt.Name = "ForgetIt"
Me.ForgetIt.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ForgetIt.Size = New System.Drawing.Size(83, 39)
Me.ForgetIt.TabIndex = 0
Me.ForgetIt.Text = "Cancel"
Me.ForgetIt.UseVisualStyleBackColor = False
'
'ReportOption2
'
Me.ReportOption2.AutoSize = True
Me.ReportOption2.Checked = True
Me.ReportOption2.CheckState = System.Windows.Forms.CheckState.Checked
Me.ReportOption2.Location = New System.Drawing.Point(6, 19)
Me.ReportOption2.Name = "ReportOption2"
Me.ReportOption2.Size = New System.Drawing.Size(145, 18)
Me.ReportOption2.TabIndex = 7
Me.ReportOption2.Text = "Configurator Breakdown"
Me.ReportOption2.UseVisualStyleBackColor = True
'
'grpSelect
'
Me.grpSelect.Controls.Add(Me.LoadOption2)
Me.grpSelect.Controls.Add(Me.MotionOption2)
Me.grpSelect.Controls.Add(Me.GraphOption2)
Me.grpSelect.Controls.Add(Me.DataOption2)
Me.grpSelect.Controls.Add(Me.ReportOption2)
Me.grpSelect.Location = New System.Drawing.Point(23, 12)
Me.grpSelect.Name = "grpSelect"
Me.grpSelect.Size = New System.Drawing.Size(334, 154)
Me.grpSelect.TabIndex = 8
Me.grpSelect.TabStop = False
Me.grpSelect.Text = "Select"
'
'MotionOption2
'
Me.MotionOption2.AutoSize = True
Me.MotionOption2.Checked = True
Me.MotionOption2.CheckState = System.Windows.Forms.CheckState.Checked
Me.MotionOption2.Location = New System.Drawing.Point(6, 91)
Me.MotionOption2.Name = "MotionOption2"
Me.MotionOption2.Size = New System.Drawing.Size(221, 18)
Me.MotionOption2.TabIndex = 10
Me.MotionOption2.Text = "Distance and Speeds over Motion Profile"
Me.MotionOption2.UseVisualStyleBackColor = True
'
'GraphOption2
'
Me.GraphOption2.AutoSize = True
Me.GraphOption2.Checked = True
Me.GraphOption2.CheckState = System.Windows.Forms.CheckState.Checked
Me.GraphOption2.Location = New System.Drawing.Point(6, 67)
Me.GraphOption2.Name = "GraphOption2"
Me.GraphOption2.Size = New System.Drawing.Size(144, 18)
Me.GraphOption2.TabIndex = 9
Me.GraphOption2.Text = "Moment and Load Graph"
Me.GraphOption2.UseVisualStyleBackColor = True
'
'DataOption2
'
Me.DataOption2.AutoSize = True
Me.DataOption2.Checked = True
Me.DataOption2.CheckState = System.Windows.Forms.CheckState.Checked
Me.DataOption2.Location = New System.Drawing.Point(6, 43)
Me.DataOption2.Name = "DataOption2"
Me.DataOption2.Size = New System.Drawing.Size(80, 18)
Me.DataOption2.TabIndex = 8
Me.DataOption2.Text = "Sizing Data"
Me.DataOption2.UseVisualStyleBackColor = True
'
'Printer
'
Me.Printer.Form = Me
Me.Printer.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
Me.Printer.PrinterSettings = (CType(resources.GetObject("Printer.PrinterSettings"), System.Drawing.Printing.PrinterSettings))
Me.Printer.PrintFileName = Nothing
'
'LoadOption2
'
Me.LoadOption2.AutoSize = True
Me.LoadOption2.Checked = True
Me.LoadOption2.CheckState = System.Windows.Forms.CheckState.Checked
Me.LoadOption2.Location = New System.Drawing.Point(6, 115)
Me.LoadOption2.Name = "LoadOption2"
Me.LoadOption2.Size = New System.Drawing.Size(206, 18)
Me.LoadOption2.TabIndex = 11
Me.LoadOption2.Text = "Loads and Forces over Motion Profile"
Me.LoadOption2.UseVisualStyleBackColor = True
'
'PDFOptions
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.White
Me.CancelButton = Me.ForgetIt
Me.ClientSize = New System.Drawing.Size(381, 250)
Me.Controls.Add(Me.grpSelect)
Me.Controls.Add(Me.PDFIt)
Me.Controls.Add(Me.ForgetIt)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Location = New System.Drawing.Point(4, 23)
Me.Name = "PDFOptions"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Text = "Save to PDF Format"
Me.grpSelect.ResumeLayout(False)
Me.grpSelect.PerformLayout()
Me.ResumeLayout(False)

End Sub
    Friend WithEvents ReportOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents grpSelect As System.Windows.Forms.GroupBox
    Friend WithEvents Printer As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents DataOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents GraphOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents MotionOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents LoadOption2 As System.Windows.Forms.CheckBox
#End Region 
End Class
