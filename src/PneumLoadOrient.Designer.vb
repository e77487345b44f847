<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class PneumLoadOrient
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents LinearSlides As System.Windows.Forms.CheckBox
    Public WithEvents BC4 As System.Windows.Forms.CheckBox
    Public WithEvents BC3 As System.Windows.Forms.CheckBox
    Public WithEvents BC2 As System.Windows.Forms.CheckBox
    Public WithEvents ActSelection As System.Windows.Forms.GroupBox
    Public WithEvents HorizontalUp As AxThreed.AxSSRibbon
    Public WithEvents LongCarrier As System.Windows.Forms.CheckBox
    Public WithEvents TwoDual180 As System.Windows.Forms.CheckBox
    Public WithEvents Dual180 As System.Windows.Forms.CheckBox
    Public WithEvents AuxCarrier As System.Windows.Forms.CheckBox
    Public WithEvents Standard As System.Windows.Forms.CheckBox
    Public WithEvents CarrierFrame As System.Windows.Forms.GroupBox
    Public WithEvents HorizontalDown As AxThreed.AxSSRibbon
    Public WithEvents Side As AxThreed.AxSSRibbon
    Public WithEvents Other As AxThreed.AxSSRibbon
    Public WithEvents Vertical As AxThreed.AxSSRibbon
    Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents _MountingLbl_3 As System.Windows.Forms.Label
    Public WithEvents LengthUnit As System.Windows.Forms.Label
    Public WithEvents _StrokeLbl_0 As System.Windows.Forms.Label
    Public WithEvents MountingLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents StrokeLbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PneumLoadOrient))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LinearSlides = New System.Windows.Forms.CheckBox
        Me.BC4 = New System.Windows.Forms.CheckBox
        Me.BC3 = New System.Windows.Forms.CheckBox
        Me.BC2 = New System.Windows.Forms.CheckBox
        Me.LongCarrier = New System.Windows.Forms.CheckBox
        Me.TwoDual180 = New System.Windows.Forms.CheckBox
        Me.Dual180 = New System.Windows.Forms.CheckBox
        Me.AuxCarrier = New System.Windows.Forms.CheckBox
        Me.Standard = New System.Windows.Forms.CheckBox
        Me.ActSelection = New System.Windows.Forms.GroupBox
        Me.HorizontalUp = New AxThreed.AxSSRibbon
        Me.CarrierFrame = New System.Windows.Forms.GroupBox
        Me.HorizontalDown = New AxThreed.AxSSRibbon
        Me.Side = New AxThreed.AxSSRibbon
        Me.Other = New AxThreed.AxSSRibbon
        Me.Vertical = New AxThreed.AxSSRibbon
        Me.Line4 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me._MountingLbl_3 = New System.Windows.Forms.Label
        Me.LengthUnit = New System.Windows.Forms.Label
        Me._StrokeLbl_0 = New System.Windows.Forms.Label
        Me.MountingLbl = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.StrokeLbl = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Strokelength2 = New System.Windows.Forms.TextBox
        Me.MXSeries = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ActSelection.SuspendLayout()
        CType(Me.HorizontalUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CarrierFrame.SuspendLayout()
        CType(Me.HorizontalDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Side, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Other, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vertical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MountingLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StrokeLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LinearSlides
        '
        Me.LinearSlides.BackColor = System.Drawing.Color.White
        Me.LinearSlides.Cursor = System.Windows.Forms.Cursors.Default
        Me.LinearSlides.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinearSlides.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LinearSlides.Location = New System.Drawing.Point(12, 84)
        Me.LinearSlides.Name = "LinearSlides"
        Me.LinearSlides.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LinearSlides.Size = New System.Drawing.Size(85, 16)
        Me.LinearSlides.TabIndex = 9
        Me.LinearSlides.Text = "LS"
        Me.ToolTip1.SetToolTip(Me.LinearSlides, "Low Profile, Low Deflection and consistent carrier tracking")
        Me.LinearSlides.UseVisualStyleBackColor = False
        '
        'BC4
        '
        Me.BC4.BackColor = System.Drawing.Color.White
        Me.BC4.Cursor = System.Windows.Forms.Cursors.Default
        Me.BC4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BC4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BC4.Location = New System.Drawing.Point(12, 61)
        Me.BC4.Name = "BC4"
        Me.BC4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BC4.Size = New System.Drawing.Size(99, 20)
        Me.BC4.TabIndex = 8
        Me.BC4.Text = "BC4"
        Me.ToolTip1.SetToolTip(Me.BC4, "Provides low breakaway and high speeds for supported and guided loads")
        Me.BC4.UseVisualStyleBackColor = False
        '
        'BC3
        '
        Me.BC3.BackColor = System.Drawing.Color.White
        Me.BC3.Cursor = System.Windows.Forms.Cursors.Default
        Me.BC3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BC3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BC3.Location = New System.Drawing.Point(12, 40)
        Me.BC3.Name = "BC3"
        Me.BC3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BC3.Size = New System.Drawing.Size(75, 20)
        Me.BC3.TabIndex = 7
        Me.BC3.Text = "BC3"
        Me.ToolTip1.SetToolTip(Me.BC3, "Handles high off-center loads with constantly smoother operation")
        Me.BC3.UseVisualStyleBackColor = False
        '
        'BC2
        '
        Me.BC2.BackColor = System.Drawing.Color.White
        Me.BC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.BC2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BC2.Location = New System.Drawing.Point(12, 20)
        Me.BC2.Name = "BC2"
        Me.BC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BC2.Size = New System.Drawing.Size(92, 19)
        Me.BC2.TabIndex = 6
        Me.BC2.Text = "BC2"
        Me.ToolTip1.SetToolTip(Me.BC2, "guides and support in-line and off-center loads")
        Me.BC2.UseVisualStyleBackColor = False
        '
        'LongCarrier
        '
        Me.LongCarrier.BackColor = System.Drawing.Color.White
        Me.LongCarrier.Cursor = System.Windows.Forms.Cursors.Default
        Me.LongCarrier.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LongCarrier.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LongCarrier.Location = New System.Drawing.Point(5, 98)
        Me.LongCarrier.Name = "LongCarrier"
        Me.LongCarrier.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LongCarrier.Size = New System.Drawing.Size(226, 21)
        Me.LongCarrier.TabIndex = 14
        Me.LongCarrier.Text = "Long Carrier (BC4 Only)"
        Me.ToolTip1.SetToolTip(Me.LongCarrier, "Increases My and Mz and has larger mounting surface")
        Me.LongCarrier.UseVisualStyleBackColor = False
        '
        'TwoDual180
        '
        Me.TwoDual180.BackColor = System.Drawing.Color.White
        Me.TwoDual180.Cursor = System.Windows.Forms.Cursors.Default
        Me.TwoDual180.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TwoDual180.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TwoDual180.Location = New System.Drawing.Point(5, 78)
        Me.TwoDual180.Name = "TwoDual180"
        Me.TwoDual180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TwoDual180.Size = New System.Drawing.Size(235, 21)
        Me.TwoDual180.TabIndex = 13
        Me.TwoDual180.Text = "Auxiliary Dual 180 (BC3 Only)"
        Me.ToolTip1.SetToolTip(Me.TwoDual180, "Greatly increases My and Mz for a Dual 180 (Dual 180 Auxiliary Carrier)")
        Me.TwoDual180.UseVisualStyleBackColor = False
        '
        'Dual180
        '
        Me.Dual180.BackColor = System.Drawing.Color.White
        Me.Dual180.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dual180.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dual180.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dual180.Location = New System.Drawing.Point(5, 58)
        Me.Dual180.Name = "Dual180"
        Me.Dual180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Dual180.Size = New System.Drawing.Size(226, 21)
        Me.Dual180.TabIndex = 12
        Me.Dual180.Text = "Dual 180 (BC3 Only)"
        Me.ToolTip1.SetToolTip(Me.Dual180, "All moments are increased for a single carrier")
        Me.Dual180.UseVisualStyleBackColor = False
        '
        'AuxCarrier
        '
        Me.AuxCarrier.BackColor = System.Drawing.Color.White
        Me.AuxCarrier.Cursor = System.Windows.Forms.Cursors.Default
        Me.AuxCarrier.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuxCarrier.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AuxCarrier.Location = New System.Drawing.Point(5, 38)
        Me.AuxCarrier.Name = "AuxCarrier"
        Me.AuxCarrier.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AuxCarrier.Size = New System.Drawing.Size(188, 21)
        Me.AuxCarrier.TabIndex = 11
        Me.AuxCarrier.Text = "Auxiliary Carrier"
        Me.ToolTip1.SetToolTip(Me.AuxCarrier, "Increases Moment(My) Capacity")
        Me.AuxCarrier.UseVisualStyleBackColor = False
        '
        'Standard
        '
        Me.Standard.BackColor = System.Drawing.Color.White
        Me.Standard.Checked = True
        Me.Standard.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Standard.Cursor = System.Windows.Forms.Cursors.Default
        Me.Standard.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Standard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Standard.Location = New System.Drawing.Point(5, 18)
        Me.Standard.Name = "Standard"
        Me.Standard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Standard.Size = New System.Drawing.Size(186, 21)
        Me.Standard.TabIndex = 10
        Me.Standard.Text = "Single"
        Me.ToolTip1.SetToolTip(Me.Standard, "Single carrier only")
        Me.Standard.UseVisualStyleBackColor = False
        '
        'ActSelection
        '
        Me.ActSelection.BackColor = System.Drawing.Color.White
        Me.ActSelection.Controls.Add(Me.LinearSlides)
        Me.ActSelection.Controls.Add(Me.BC4)
        Me.ActSelection.Controls.Add(Me.BC3)
        Me.ActSelection.Controls.Add(Me.BC2)
        Me.ActSelection.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActSelection.ForeColor = System.Drawing.Color.Black
        Me.ActSelection.Location = New System.Drawing.Point(12, 186)
        Me.ActSelection.Name = "ActSelection"
        Me.ActSelection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ActSelection.Size = New System.Drawing.Size(121, 184)
        Me.ActSelection.TabIndex = 14
        Me.ActSelection.TabStop = False
        Me.ActSelection.Text = "Select Model"
        '
        'HorizontalUp
        '
        Me.HorizontalUp.Location = New System.Drawing.Point(124, 52)
        Me.HorizontalUp.Name = "HorizontalUp"
        Me.HorizontalUp.OcxState = CType(resources.GetObject("HorizontalUp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.HorizontalUp.Size = New System.Drawing.Size(87, 56)
        Me.HorizontalUp.TabIndex = 1
        '
        'CarrierFrame
        '
        Me.CarrierFrame.BackColor = System.Drawing.Color.White
        Me.CarrierFrame.Controls.Add(Me.LongCarrier)
        Me.CarrierFrame.Controls.Add(Me.TwoDual180)
        Me.CarrierFrame.Controls.Add(Me.Dual180)
        Me.CarrierFrame.Controls.Add(Me.AuxCarrier)
        Me.CarrierFrame.Controls.Add(Me.Standard)
        Me.CarrierFrame.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CarrierFrame.ForeColor = System.Drawing.Color.Black
        Me.CarrierFrame.Location = New System.Drawing.Point(141, 186)
        Me.CarrierFrame.Name = "CarrierFrame"
        Me.CarrierFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CarrierFrame.Size = New System.Drawing.Size(248, 184)
        Me.CarrierFrame.TabIndex = 10
        Me.CarrierFrame.TabStop = False
        Me.CarrierFrame.Text = "Carrier Options"
        '
        'HorizontalDown
        '
        Me.HorizontalDown.Location = New System.Drawing.Point(123, 110)
        Me.HorizontalDown.Name = "HorizontalDown"
        Me.HorizontalDown.OcxState = CType(resources.GetObject("HorizontalDown.OcxState"), System.Windows.Forms.AxHost.State)
        Me.HorizontalDown.Size = New System.Drawing.Size(87, 56)
        Me.HorizontalDown.TabIndex = 4
        '
        'Side
        '
        Me.Side.Location = New System.Drawing.Point(213, 53)
        Me.Side.Name = "Side"
        Me.Side.OcxState = CType(resources.GetObject("Side.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Side.Size = New System.Drawing.Size(87, 56)
        Me.Side.TabIndex = 2
        '
        'Other
        '
        Me.Other.Location = New System.Drawing.Point(213, 111)
        Me.Other.Name = "Other"
        Me.Other.OcxState = CType(resources.GetObject("Other.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Other.Size = New System.Drawing.Size(87, 56)
        Me.Other.TabIndex = 5
        '
        'Vertical
        '
        Me.Vertical.Location = New System.Drawing.Point(305, 54)
        Me.Vertical.Name = "Vertical"
        Me.Vertical.OcxState = CType(resources.GetObject("Vertical.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Vertical.Size = New System.Drawing.Size(60, 113)
        Me.Vertical.TabIndex = 3
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(21, 180)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(365, 1)
        Me.Line4.TabIndex = 20
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(387, 40)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(1, 141)
        Me.Line3.TabIndex = 21
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(21, 39)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 141)
        Me.Line2.TabIndex = 22
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(22, 39)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(365, 1)
        Me.Line1.TabIndex = 23
        '
        '_MountingLbl_3
        '
        Me._MountingLbl_3.BackColor = System.Drawing.Color.Transparent
        Me._MountingLbl_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._MountingLbl_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me._MountingLbl_3.ForeColor = System.Drawing.Color.Black
        Me.MountingLbl.SetIndex(Me._MountingLbl_3, CType(3, Short))
        Me._MountingLbl_3.Location = New System.Drawing.Point(48, 77)
        Me._MountingLbl_3.Name = "_MountingLbl_3"
        Me._MountingLbl_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MountingLbl_3.Size = New System.Drawing.Size(70, 63)
        Me._MountingLbl_3.TabIndex = 13
        Me._MountingLbl_3.Text = "Mounting Orientation / Load Definition"
        Me._MountingLbl_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LengthUnit
        '
        Me.LengthUnit.BackColor = System.Drawing.Color.White
        Me.LengthUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.LengthUnit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LengthUnit.Location = New System.Drawing.Point(243, 12)
        Me.LengthUnit.Name = "LengthUnit"
        Me.LengthUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LengthUnit.Size = New System.Drawing.Size(77, 17)
        Me.LengthUnit.TabIndex = 12
        Me.LengthUnit.Text = "inches"
        '
        '_StrokeLbl_0
        '
        Me._StrokeLbl_0.BackColor = System.Drawing.Color.White
        Me._StrokeLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._StrokeLbl_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me._StrokeLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StrokeLbl.SetIndex(Me._StrokeLbl_0, CType(0, Short))
        Me._StrokeLbl_0.Location = New System.Drawing.Point(67, 13)
        Me._StrokeLbl_0.Name = "_StrokeLbl_0"
        Me._StrokeLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._StrokeLbl_0.Size = New System.Drawing.Size(103, 20)
        Me._StrokeLbl_0.TabIndex = 11
        Me._StrokeLbl_0.Text = "Stroke Length"
        '
        'Strokelength2
        '
        Me.Strokelength2.Location = New System.Drawing.Point(158, 11)
        Me.Strokelength2.Name = "Strokelength2"
        Me.Strokelength2.Size = New System.Drawing.Size(79, 22)
        Me.Strokelength2.TabIndex = 0
        Me.Strokelength2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MXSeries
        '
        Me.MXSeries.AutoSize = True
        Me.MXSeries.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MXSeries.ForeColor = System.Drawing.Color.Black
        Me.MXSeries.Location = New System.Drawing.Point(309, 383)
        Me.MXSeries.Name = "MXSeries"
        Me.MXSeries.Size = New System.Drawing.Size(63, 14)
        Me.MXSeries.TabIndex = 25
        Me.MXSeries.Text = "MX Series"
        Me.MXSeries.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 383)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(270, 14)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Note: MX Actuator Sizing Data is still in testing phase"
        Me.Label1.Visible = False
        '
        'PneumLoadOrient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(399, 406)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MXSeries)
        Me.Controls.Add(Me.Strokelength2)
        Me.Controls.Add(Me.ActSelection)
        Me.Controls.Add(Me.HorizontalUp)
        Me.Controls.Add(Me.CarrierFrame)
        Me.Controls.Add(Me.HorizontalDown)
        Me.Controls.Add(Me.Side)
        Me.Controls.Add(Me.Other)
        Me.Controls.Add(Me.Vertical)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me._MountingLbl_3)
        Me.Controls.Add(Me.LengthUnit)
        Me.Controls.Add(Me._StrokeLbl_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(200, 125)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(405, 438)
        Me.MinimizeBox = False
        Me.Name = "PneumLoadOrient"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stroke,Orientation,Carriers"
        Me.ActSelection.ResumeLayout(False)
        CType(Me.HorizontalUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CarrierFrame.ResumeLayout(False)
        CType(Me.HorizontalDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Side, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Other, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vertical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MountingLbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StrokeLbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Strokelength2 As System.Windows.Forms.TextBox
    Friend WithEvents MXSeries As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
