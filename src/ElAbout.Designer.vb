<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ElAbout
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
	Public WithEvents ToProduct As AxavHyperLink.AxHyperLinkLabel
	Public WithEvents Done As System.Windows.Forms.Button
	Public WithEvents lblDate As System.Windows.Forms.Label
	Public WithEvents Vers As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ElAbout))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.ToProduct = New AxavHyperLink.AxHyperLinkLabel
		Me.Done = New System.Windows.Forms.Button
		Me.lblDate = New System.Windows.Forms.Label
		Me.Vers = New System.Windows.Forms.Label
		CType(Me.ToProduct, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.ToProduct.Location = New System.Drawing.Point(10, 34)
		Me.ToProduct.Name = "ToProduct"
		Me.ToProduct.OcxState = CType(resources.GetObject("ToProduct.OcxState"), System.Windows.Forms.AxHost.State)
		Me.ToProduct.Size = New System.Drawing.Size(130, 16)
		Me.ToProduct.TabIndex = 2
		Me.Done.BackColor = System.Drawing.Color.LightGray
		Me.Done.Cursor = System.Windows.Forms.Cursors.Default
		Me.Done.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Done.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Done.Location = New System.Drawing.Point(194, 44)
		Me.Done.Name = "Done"
		Me.Done.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Done.Size = New System.Drawing.Size(83, 32)
		Me.Done.TabIndex = 0
		Me.Done.Text = "OK"
		Me.Done.UseVisualStyleBackColor = False
		Me.lblDate.BackColor = System.Drawing.Color.White
		Me.lblDate.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDate.Location = New System.Drawing.Point(152, 8)
		Me.lblDate.Name = "lblDate"
		Me.lblDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDate.Size = New System.Drawing.Size(129, 17)
		Me.lblDate.TabIndex = 3
		Me.lblDate.Text = "Version Date: June 2006"
		Me.Vers.BackColor = System.Drawing.Color.White
		Me.Vers.Cursor = System.Windows.Forms.Cursors.Default
		Me.Vers.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Vers.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Vers.Location = New System.Drawing.Point(11, 8)
		Me.Vers.Name = "Vers"
		Me.Vers.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Vers.Size = New System.Drawing.Size(143, 18)
		Me.Vers.TabIndex = 1
		Me.Vers.Text = "Label1"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(287, 82)
		Me.ControlBox = False
		Me.Controls.Add(Me.ToProduct)
		Me.Controls.Add(Me.Done)
		Me.Controls.Add(Me.lblDate)
		Me.Controls.Add(Me.Vers)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "ElAbout"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.Text = "About Fenlenex"
		CType(Me.ToProduct, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
