<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintLoads
#Region "Windows Form Designer generated code "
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
	Public WithEvents Profile As AxMSChart20Lib.AxMSChart
	Public WithEvents Header As System.Windows.Forms.Label
	Public WithEvents myLogo As System.Windows.Forms.PictureBox
	Public WithEvents Motionlbl As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintLoads))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Profile = New AxMSChart20Lib.AxMSChart
        Me.Header = New System.Windows.Forms.Label
        Me.myLogo = New System.Windows.Forms.PictureBox
        Me.Motionlbl = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Prof = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Segs = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Load = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Fx = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Fy = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Fz = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cay = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.caz = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.Profile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.myLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Profile
        '
        Me.Profile.DataSource = Nothing
        Me.Profile.Location = New System.Drawing.Point(54, 49)
        Me.Profile.Name = "Profile"
        Me.Profile.OcxState = CType(resources.GetObject("Profile.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Profile.Size = New System.Drawing.Size(499, 240)
        Me.Profile.TabIndex = 0
        '
        'Header
        '
        Me.Header.BackColor = System.Drawing.Color.White
        Me.Header.Cursor = System.Windows.Forms.Cursors.Default
        Me.Header.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Header.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Header.Location = New System.Drawing.Point(472, -1)
        Me.Header.Name = "Header"
        Me.Header.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Header.Size = New System.Drawing.Size(197, 19)
        Me.Header.TabIndex = 3
        '
        'myLogo
        '
        Me.myLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.myLogo.Image = CType(resources.GetObject("myLogo.Image"), System.Drawing.Image)
        Me.myLogo.Location = New System.Drawing.Point(584, 44)
        Me.myLogo.Name = "myLogo"
        Me.myLogo.Size = New System.Drawing.Size(78, 78)
        Me.myLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.myLogo.TabIndex = 4
        Me.myLogo.TabStop = False
        '
        'Motionlbl
        '
        Me.Motionlbl.AutoSize = True
        Me.Motionlbl.BackColor = System.Drawing.Color.White
        Me.Motionlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Motionlbl.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Motionlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Motionlbl.Location = New System.Drawing.Point(49, 28)
        Me.Motionlbl.Name = "Motionlbl"
        Me.Motionlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Motionlbl.Size = New System.Drawing.Size(392, 22)
        Me.Motionlbl.TabIndex = 1
        Me.Motionlbl.Text = "Loads and Forces Based upon Motion Profile"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Prof, Me.Segs, Me.Load, Me.Fx, Me.Fy, Me.Fz, Me.cax, Me.cay, Me.caz, Me.Description})
        Me.DataGridView1.Location = New System.Drawing.Point(57, 304)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(542, 219)
        Me.DataGridView1.TabIndex = 5
        '
        'Prof
        '
        Me.Prof.HeaderText = "Profile"
        Me.Prof.Name = "Prof"
        Me.Prof.Width = 50
        '
        'Segs
        '
        Me.Segs.HeaderText = "Segments"
        Me.Segs.Name = "Segs"
        Me.Segs.Width = 50
        '
        'Load
        '
        Me.Load.HeaderText = "Load"
        Me.Load.Name = "Load"
        Me.Load.Width = 50
        '
        'Fx
        '
        Me.Fx.HeaderText = "Fx"
        Me.Fx.Name = "Fx"
        Me.Fx.Width = 50
        '
        'Fy
        '
        Me.Fy.HeaderText = "Fy"
        Me.Fy.Name = "Fy"
        Me.Fy.Width = 50
        '
        'Fz
        '
        Me.Fz.HeaderText = "Fz"
        Me.Fz.Name = "Fz"
        Me.Fz.Width = 50
        '
        'cax
        '
        Me.cax.HeaderText = "CA X"
        Me.cax.Name = "cax"
        Me.cax.Width = 50
        '
        'cay
        '
        Me.cay.HeaderText = "CA Y"
        Me.cay.Name = "cay"
        Me.cay.Width = 50
        '
        'caz
        '
        Me.caz.HeaderText = "CA Z"
        Me.caz.Name = "caz"
        Me.caz.Width = 50
        '
        'Description
        '
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.Width = 50
        '
        'PrintLoads
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(672, 908)
        Me.ControlBox = False
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Profile)
        Me.Controls.Add(Me.Header)
        Me.Controls.Add(Me.myLogo)
        Me.Controls.Add(Me.Motionlbl)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(678, 940)
        Me.MinimizeBox = False
        Me.Name = "PrintLoads"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Motion Data"
        CType(Me.Profile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.myLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
	Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Prof As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Segs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Load As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents caz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
#End Region
End Class
