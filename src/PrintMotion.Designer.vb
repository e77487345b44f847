<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class PrintMotion
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents Profile As AxMSChart20Lib.AxMSChart
    Public WithEvents Header As System.Windows.Forms.Label
    Public WithEvents myLogo As System.Windows.Forms.PictureBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Motionlbl As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintMotion))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Profile = New AxMSChart20Lib.AxMSChart
        Me.Header = New System.Windows.Forms.Label
        Me.myLogo = New System.Windows.Forms.PictureBox
        Me.Motionlbl = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.SegNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Accel = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EndV = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Time = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AbsDist = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AbsTime = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Disclaimer = New System.Windows.Forms.Label
        Me.RodlessTipsLinkLabel = New System.Windows.Forms.LinkLabel
        CType(Me.Profile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.myLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Profile
        '
        Me.Profile.DataSource = Nothing
        Me.Profile.Location = New System.Drawing.Point(76, 48)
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
        Me.Header.Location = New System.Drawing.Point(479, 0)
        Me.Header.Name = "Header"
        Me.Header.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Header.Size = New System.Drawing.Size(197, 19)
        Me.Header.TabIndex = 3
        '
        'myLogo
        '
        Me.myLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.myLogo.Image = CType(resources.GetObject("myLogo.Image"), System.Drawing.Image)
        Me.myLogo.Location = New System.Drawing.Point(587, 47)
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
        Me.Motionlbl.Location = New System.Drawing.Point(84, 19)
        Me.Motionlbl.Name = "Motionlbl"
        Me.Motionlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Motionlbl.Size = New System.Drawing.Size(439, 22)
        Me.Motionlbl.TabIndex = 1
        Me.Motionlbl.Text = "Motion Data Based upon Segment in Motion Profile"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SegNumber, Me.Accel, Me.EndV, Me.Time, Me.AbsDist, Me.AbsTime})
        Me.DataGridView1.Location = New System.Drawing.Point(76, 313)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(522, 229)
        Me.DataGridView1.TabIndex = 5
        '
        'SegNumber
        '
        Me.SegNumber.HeaderText = "Segment Number"
        Me.SegNumber.Name = "SegNumber"
        Me.SegNumber.Width = 80
        '
        'Accel
        '
        Me.Accel.HeaderText = "Acceleration"
        Me.Accel.Name = "Accel"
        Me.Accel.Width = 80
        '
        'EndV
        '
        Me.EndV.HeaderText = "Ending Velocity"
        Me.EndV.Name = "EndV"
        Me.EndV.Width = 80
        '
        'Time
        '
        Me.Time.HeaderText = "Time"
        Me.Time.Name = "Time"
        Me.Time.Width = 80
        '
        'AbsDist
        '
        Me.AbsDist.HeaderText = "Absolute Distance"
        Me.AbsDist.Name = "AbsDist"
        Me.AbsDist.Width = 80
        '
        'AbsTime
        '
        Me.AbsTime.HeaderText = "Absolute Time"
        Me.AbsTime.Name = "AbsTime"
        Me.AbsTime.Width = 80
        '
        'Disclaimer
        '
        Me.Disclaimer.AutoSize = True
        Me.Disclaimer.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Disclaimer.ForeColor = System.Drawing.Color.Navy
        Me.Disclaimer.Location = New System.Drawing.Point(73, 545)
        Me.Disclaimer.Name = "Disclaimer"
        Me.Disclaimer.Size = New System.Drawing.Size(39, 14)
        Me.Disclaimer.TabIndex = 6
        Me.Disclaimer.Text = "Label1"
        '
        'RodlessTipsLinkLabel
        '
        Me.RodlessTipsLinkLabel.AutoSize = True
        Me.RodlessTipsLinkLabel.Location = New System.Drawing.Point(73, 593)
        Me.RodlessTipsLinkLabel.Name = "RodlessTipsLinkLabel"
        Me.RodlessTipsLinkLabel.Size = New System.Drawing.Size(271, 14)
        Me.RodlessTipsLinkLabel.TabIndex = 67
        Me.RodlessTipsLinkLabel.TabStop = True
        Me.RodlessTipsLinkLabel.Text = "http://www.actuators.example/rodlesstips/RodlessTips.cfm"
        '
        'PrintMotion
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(677, 612)
        Me.ControlBox = False
        Me.Controls.Add(Me.RodlessTipsLinkLabel)
        Me.Controls.Add(Me.Disclaimer)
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
        Me.MaximumSize = New System.Drawing.Size(683, 940)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(683, 644)
        Me.Name = "PrintMotion"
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
    Friend WithEvents SegNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Accel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AbsDist As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AbsTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Disclaimer As System.Windows.Forms.Label
    Friend WithEvents RodlessTipsLinkLabel As System.Windows.Forms.LinkLabel
End Class
