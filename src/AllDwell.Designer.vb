Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class AllDwell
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
    Public WithEvents Cancel As System.Windows.Forms.Button
    Public WithEvents Done As System.Windows.Forms.Button
    Public WithEvents UsePrevious As System.Windows.Forms.RadioButton
    Public WithEvents EditPrevious As System.Windows.Forms.RadioButton
    Public WithEvents Loads As System.Windows.Forms.GroupBox
    Public WithEvents DwellTimelbl As System.Windows.Forms.Label
    Public WithEvents TimeUnit As System.Windows.Forms.Label
    Friend WithEvents DwellTime As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Cancel = New System.Windows.Forms.Button
        Me.Done = New System.Windows.Forms.Button
        Me.Loads = New System.Windows.Forms.GroupBox
        Me.UsePrevious = New System.Windows.Forms.RadioButton
        Me.EditPrevious = New System.Windows.Forms.RadioButton
        Me.DwellTimelbl = New System.Windows.Forms.Label
        Me.TimeUnit = New System.Windows.Forms.Label
        Me.DwellTime = New System.Windows.Forms.TextBox
        Me.Loads.SuspendLayout()
        Me.SuspendLayout()
        '
        'DwellTimelbl
        '
        Me.DwellTimelbl.BackColor = System.Drawing.Color.White
        Me.DwellTimelbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DwellTimelbl.Location = New System.Drawing.Point(16, 19)
        Me.DwellTimelbl.Name = "DwellTimelbl"
        Me.DwellTimelbl.Size = New System.Drawing.Size(100, 18)
        Me.DwellTimelbl.TabIndex = 4
        Me.DwellTimelbl.Text = "Dwell Time"
        '
        'DwellTime
        '
        Me.DwellTime.Location = New System.Drawing.Point(120, 16)
        Me.DwellTime.Name = "DwellTime"
        Me.DwellTime.Size = New System.Drawing.Size(59, 20)
        Me.DwellTime.TabIndex = 0
        Me.DwellTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.DwellTime, "Time the actuator stands still")
        '
        'TimeUnit
        '
        Me.TimeUnit.BackColor = System.Drawing.Color.White
        Me.TimeUnit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeUnit.Location = New System.Drawing.Point(185, 19)
        Me.TimeUnit.Name = "TimeUnit"
        Me.TimeUnit.Size = New System.Drawing.Size(40, 18)
        Me.TimeUnit.TabIndex = 5
        Me.TimeUnit.Text = "sec"
        '
        'Loads
        '
        Me.Loads.BackColor = System.Drawing.Color.White
        Me.Loads.Controls.Add(Me.UsePrevious)
        Me.Loads.Controls.Add(Me.EditPrevious)
        Me.Loads.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loads.ForeColor = System.Drawing.Color.Blue
        Me.Loads.Location = New System.Drawing.Point(11, 50)
        Me.Loads.Name = "Loads"
        Me.Loads.Size = New System.Drawing.Size(254, 68)
        Me.Loads.TabIndex = 1
        Me.Loads.TabStop = False
        Me.Loads.Text = "Loads and Forces"
        '
        'UsePrevious
        '
        Me.UsePrevious.BackColor = System.Drawing.Color.White
        Me.UsePrevious.Checked = True
        Me.UsePrevious.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsePrevious.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UsePrevious.Location = New System.Drawing.Point(15, 14)
        Me.UsePrevious.Name = "UsePrevious"
        Me.UsePrevious.Size = New System.Drawing.Size(228, 24)
        Me.UsePrevious.TabIndex = 0
        Me.UsePrevious.TabStop = True
        Me.UsePrevious.Text = "Use Previous Loads and Forces"
        Me.ToolTip1.SetToolTip(Me.UsePrevious, "This will use the previous motion's loads and forces")
        Me.UsePrevious.UseVisualStyleBackColor = False
        '
        'EditPrevious
        '
        Me.EditPrevious.BackColor = System.Drawing.Color.White
        Me.EditPrevious.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditPrevious.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EditPrevious.Location = New System.Drawing.Point(15, 39)
        Me.EditPrevious.Name = "EditPrevious"
        Me.EditPrevious.Size = New System.Drawing.Size(228, 24)
        Me.EditPrevious.TabIndex = 1
        Me.EditPrevious.Text = "Edit or Add Load and Forces"
        Me.ToolTip1.SetToolTip(Me.EditPrevious, "Edit or add loads and forces")
        Me.EditPrevious.UseVisualStyleBackColor = False
        '
        'Done
        '
        Me.Done.BackColor = System.Drawing.Color.LightGray
        Me.Done.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Done.Location = New System.Drawing.Point(80, 130)
        Me.Done.Name = "Done"
        Me.Done.Size = New System.Drawing.Size(82, 42)
        Me.Done.TabIndex = 2
        Me.Done.Text = "Done"
        Me.Done.UseVisualStyleBackColor = False
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.Color.LightGray
        Me.Cancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel.Location = New System.Drawing.Point(174, 130)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(91, 42)
        Me.Cancel.TabIndex = 3
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = False
        '
        'AllDwell
        '
        Me.AcceptButton = Me.Done
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(278, 184)
        Me.ControlBox = False
        Me.Controls.Add(Me.DwellTimelbl)
        Me.Controls.Add(Me.DwellTime)
        Me.Controls.Add(Me.TimeUnit)
        Me.Controls.Add(Me.Loads)
        Me.Controls.Add(Me.Done)
        Me.Controls.Add(Me.Cancel)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AllDwell"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add/Edit Dwell"
        Me.Loads.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
