<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class AllData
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
	Public WithEvents AirPressureLbl As System.Windows.Forms.Label
	Public WithEvents MomentsLbl As System.Windows.Forms.Label
	Public WithEvents Loadlbl As System.Windows.Forms.Label
	Public WithEvents ForcesLbl As System.Windows.Forms.Label
	Public WithEvents _PressureUnit_0 As System.Windows.Forms.Label
	Public WithEvents AirPressure As System.Windows.Forms.Label
	Public WithEvents Forces As System.Windows.Forms.Label
	Public WithEvents Moments As System.Windows.Forms.Label
	Public WithEvents Load_Renamed As System.Windows.Forms.Label
	Public WithEvents _ForceUnit_0 As System.Windows.Forms.Label
	Public WithEvents _MomentUnit_0 As System.Windows.Forms.Label
	Public WithEvents _LoadUnit_0 As System.Windows.Forms.Label
	Public WithEvents PeakLoadinglbl As System.Windows.Forms.Label
	Public WithEvents PeakLoading As System.Windows.Forms.Panel
	Public WithEvents txtName As System.Windows.Forms.TextBox
	Public WithEvents txtDescript As System.Windows.Forms.TextBox
	Public WithEvents Versionlbl As System.Windows.Forms.Label
	Public WithEvents PACycle As System.Windows.Forms.Label
	Public WithEvents PAWarning As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents txtRef As System.Windows.Forms.Label
	Public WithEvents OutputForceLbl As System.Windows.Forms.Label
	Public WithEvents OutputForce As System.Windows.Forms.Label
	Public WithEvents _Label3_1 As System.Windows.Forms.Label
	Public WithEvents ForceRequired As System.Windows.Forms.Label
	Public WithEvents AirFlowUnit As System.Windows.Forms.Label
	Public WithEvents CVvalue As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents _ForceUnit_2 As System.Windows.Forms.Label
	Public WithEvents _ForceUnit_1 As System.Windows.Forms.Label
	Public WithEvents AppDescriptlbl As System.Windows.Forms.Label
	Public WithEvents Engineerlbl As System.Windows.Forms.Label
	Public WithEvents Notes As System.Windows.Forms.Label
	Public WithEvents Line5 As System.Windows.Forms.Label
	Public WithEvents _TimeUnit_0 As System.Windows.Forms.Label
	Public WithEvents CycleTime As System.Windows.Forms.Label
	Public WithEvents CycleTimelbl As System.Windows.Forms.Label
	Public WithEvents OrientationLbl As System.Windows.Forms.Label
	Public WithEvents StrokeLengthLbl As System.Windows.Forms.Label
	Public WithEvents Weightlbl As System.Windows.Forms.Label
	Public WithEvents Config As System.Windows.Forms.Label
	Public WithEvents Configlbl As System.Windows.Forms.Label
	Public WithEvents Line4 As System.Windows.Forms.Label
	Public WithEvents VelocityUnit As System.Windows.Forms.Label
	Public WithEvents PeakSpeed As System.Windows.Forms.Label
	Public WithEvents PeakSpeedlbl As System.Windows.Forms.Label
	Public WithEvents _LengthUnit_1 As System.Windows.Forms.Label
	Public WithEvents StrokeUsed As System.Windows.Forms.Label
	Public WithEvents StrokeUsedlbl As System.Windows.Forms.Label
	Public WithEvents StrokeLength As System.Windows.Forms.Label
	Public WithEvents Orientation As System.Windows.Forms.Label
	Public WithEvents _LengthUnit_0 As System.Windows.Forms.Label
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents myLogo As System.Windows.Forms.PictureBox
	Public WithEvents _title_1 As System.Windows.Forms.Label
	Public WithEvents _title_0 As System.Windows.Forms.Label
	Public WithEvents Address As System.Windows.Forms.Label
	Public WithEvents Internet As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents _Line1_2 As System.Windows.Forms.Label
	Public WithEvents _LoadUnit_1 As System.Windows.Forms.Label
	Public WithEvents Weight As System.Windows.Forms.Label
	Public WithEvents ForceUnit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LengthUnit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Line1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LoadUnit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents MomentUnit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents PressureUnit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents TimeUnit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents title As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AllData))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PeakLoading = New System.Windows.Forms.Panel
        Me.AirPressureLbl = New System.Windows.Forms.Label
        Me.MomentsLbl = New System.Windows.Forms.Label
        Me.Loadlbl = New System.Windows.Forms.Label
        Me.ForcesLbl = New System.Windows.Forms.Label
        Me._PressureUnit_0 = New System.Windows.Forms.Label
        Me.AirPressure = New System.Windows.Forms.Label
        Me.Forces = New System.Windows.Forms.Label
        Me.Moments = New System.Windows.Forms.Label
        Me.Load_Renamed = New System.Windows.Forms.Label
        Me._ForceUnit_0 = New System.Windows.Forms.Label
        Me._MomentUnit_0 = New System.Windows.Forms.Label
        Me._LoadUnit_0 = New System.Windows.Forms.Label
        Me.PeakLoadinglbl = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtDescript = New System.Windows.Forms.TextBox
        Me.Versionlbl = New System.Windows.Forms.Label
        Me.PACycle = New System.Windows.Forms.Label
        Me.PAWarning = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtRef = New System.Windows.Forms.Label
        Me.OutputForceLbl = New System.Windows.Forms.Label
        Me.OutputForce = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me.ForceRequired = New System.Windows.Forms.Label
        Me.AirFlowUnit = New System.Windows.Forms.Label
        Me.CVvalue = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me._ForceUnit_2 = New System.Windows.Forms.Label
        Me._ForceUnit_1 = New System.Windows.Forms.Label
        Me.AppDescriptlbl = New System.Windows.Forms.Label
        Me.Engineerlbl = New System.Windows.Forms.Label
        Me.Notes = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me._TimeUnit_0 = New System.Windows.Forms.Label
        Me.CycleTime = New System.Windows.Forms.Label
        Me.CycleTimelbl = New System.Windows.Forms.Label
        Me.OrientationLbl = New System.Windows.Forms.Label
        Me.StrokeLengthLbl = New System.Windows.Forms.Label
        Me.Weightlbl = New System.Windows.Forms.Label
        Me.Config = New System.Windows.Forms.Label
        Me.Configlbl = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.VelocityUnit = New System.Windows.Forms.Label
        Me.PeakSpeed = New System.Windows.Forms.Label
        Me.PeakSpeedlbl = New System.Windows.Forms.Label
        Me._LengthUnit_1 = New System.Windows.Forms.Label
        Me.StrokeUsed = New System.Windows.Forms.Label
        Me.StrokeUsedlbl = New System.Windows.Forms.Label
        Me.StrokeLength = New System.Windows.Forms.Label
        Me.Orientation = New System.Windows.Forms.Label
        Me._LengthUnit_0 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.myLogo = New System.Windows.Forms.PictureBox
        Me._title_1 = New System.Windows.Forms.Label
        Me._title_0 = New System.Windows.Forms.Label
        Me.Address = New System.Windows.Forms.Label
        Me.Internet = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me._Line1_2 = New System.Windows.Forms.Label
        Me._LoadUnit_1 = New System.Windows.Forms.Label
        Me.Weight = New System.Windows.Forms.Label
        Me.ForceUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LengthUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LoadUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MomentUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.PressureUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.TimeUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.title = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Disclaimer = New System.Windows.Forms.Label
        Me.RodlessTipsLinkLabel = New System.Windows.Forms.LinkLabel
        Me.PeakLoading.SuspendLayout()
        CType(Me.myLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ForceUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MomentUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PressureUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.title, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PeakLoading
        '
        Me.PeakLoading.BackColor = System.Drawing.Color.White
        Me.PeakLoading.Controls.Add(Me.AirPressureLbl)
        Me.PeakLoading.Controls.Add(Me.MomentsLbl)
        Me.PeakLoading.Controls.Add(Me.Loadlbl)
        Me.PeakLoading.Controls.Add(Me.ForcesLbl)
        Me.PeakLoading.Controls.Add(Me._PressureUnit_0)
        Me.PeakLoading.Controls.Add(Me.AirPressure)
        Me.PeakLoading.Controls.Add(Me.Forces)
        Me.PeakLoading.Controls.Add(Me.Moments)
        Me.PeakLoading.Controls.Add(Me.Load_Renamed)
        Me.PeakLoading.Controls.Add(Me._ForceUnit_0)
        Me.PeakLoading.Controls.Add(Me._MomentUnit_0)
        Me.PeakLoading.Controls.Add(Me._LoadUnit_0)
        Me.PeakLoading.Controls.Add(Me.PeakLoadinglbl)
        Me.PeakLoading.Cursor = System.Windows.Forms.Cursors.Default
        Me.PeakLoading.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeakLoading.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PeakLoading.Location = New System.Drawing.Point(45, 503)
        Me.PeakLoading.Name = "PeakLoading"
        Me.PeakLoading.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PeakLoading.Size = New System.Drawing.Size(297, 116)
        Me.PeakLoading.TabIndex = 31
        Me.PeakLoading.Text = "Frame1"
        '
        'AirPressureLbl
        '
        Me.AirPressureLbl.AutoSize = True
        Me.AirPressureLbl.BackColor = System.Drawing.Color.White
        Me.AirPressureLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.AirPressureLbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AirPressureLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AirPressureLbl.Location = New System.Drawing.Point(16, 91)
        Me.AirPressureLbl.Name = "AirPressureLbl"
        Me.AirPressureLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AirPressureLbl.Size = New System.Drawing.Size(80, 16)
        Me.AirPressureLbl.TabIndex = 55
        Me.AirPressureLbl.Text = "Air Pressure"
        '
        'MomentsLbl
        '
        Me.MomentsLbl.AutoSize = True
        Me.MomentsLbl.BackColor = System.Drawing.Color.White
        Me.MomentsLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.MomentsLbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentsLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MomentsLbl.Location = New System.Drawing.Point(16, 46)
        Me.MomentsLbl.Name = "MomentsLbl"
        Me.MomentsLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MomentsLbl.Size = New System.Drawing.Size(70, 16)
        Me.MomentsLbl.TabIndex = 54
        Me.MomentsLbl.Text = "Mx,My,Mz"
        '
        'Loadlbl
        '
        Me.Loadlbl.AutoSize = True
        Me.Loadlbl.BackColor = System.Drawing.Color.White
        Me.Loadlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Loadlbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loadlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Loadlbl.Location = New System.Drawing.Point(16, 23)
        Me.Loadlbl.Name = "Loadlbl"
        Me.Loadlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Loadlbl.Size = New System.Drawing.Size(36, 16)
        Me.Loadlbl.TabIndex = 53
        Me.Loadlbl.Text = "Load"
        '
        'ForcesLbl
        '
        Me.ForcesLbl.AutoSize = True
        Me.ForcesLbl.BackColor = System.Drawing.Color.White
        Me.ForcesLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForcesLbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForcesLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ForcesLbl.Location = New System.Drawing.Point(16, 69)
        Me.ForcesLbl.Name = "ForcesLbl"
        Me.ForcesLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ForcesLbl.Size = New System.Drawing.Size(61, 16)
        Me.ForcesLbl.TabIndex = 52
        Me.ForcesLbl.Text = "Fx,Fy,Fz"
        '
        '_PressureUnit_0
        '
        Me._PressureUnit_0.BackColor = System.Drawing.Color.White
        Me._PressureUnit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._PressureUnit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PressureUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PressureUnit.SetIndex(Me._PressureUnit_0, CType(0, Short))
        Me._PressureUnit_0.Location = New System.Drawing.Point(255, 91)
        Me._PressureUnit_0.Name = "_PressureUnit_0"
        Me._PressureUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PressureUnit_0.Size = New System.Drawing.Size(41, 16)
        Me._PressureUnit_0.TabIndex = 51
        Me._PressureUnit_0.Text = "psi"
        '
        'AirPressure
        '
        Me.AirPressure.AutoSize = True
        Me.AirPressure.BackColor = System.Drawing.Color.White
        Me.AirPressure.Cursor = System.Windows.Forms.Cursors.Default
        Me.AirPressure.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AirPressure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AirPressure.Location = New System.Drawing.Point(144, 92)
        Me.AirPressure.Name = "AirPressure"
        Me.AirPressure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AirPressure.Size = New System.Drawing.Size(22, 16)
        Me.AirPressure.TabIndex = 50
        Me.AirPressure.Text = "90"
        '
        'Forces
        '
        Me.Forces.AutoSize = True
        Me.Forces.BackColor = System.Drawing.Color.White
        Me.Forces.Cursor = System.Windows.Forms.Cursors.Default
        Me.Forces.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Forces.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Forces.Location = New System.Drawing.Point(144, 69)
        Me.Forces.Name = "Forces"
        Me.Forces.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Forces.Size = New System.Drawing.Size(58, 16)
        Me.Forces.TabIndex = 38
        Me.Forces.Text = "23,34,56"
        '
        'Moments
        '
        Me.Moments.AutoSize = True
        Me.Moments.BackColor = System.Drawing.Color.White
        Me.Moments.Cursor = System.Windows.Forms.Cursors.Default
        Me.Moments.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Moments.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Moments.Location = New System.Drawing.Point(144, 46)
        Me.Moments.Name = "Moments"
        Me.Moments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Moments.Size = New System.Drawing.Size(79, 16)
        Me.Moments.TabIndex = 37
        Me.Moments.Text = "200,300,400"
        '
        'Load_Renamed
        '
        Me.Load_Renamed.AutoSize = True
        Me.Load_Renamed.BackColor = System.Drawing.Color.White
        Me.Load_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.Load_Renamed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Load_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Load_Renamed.Location = New System.Drawing.Point(144, 23)
        Me.Load_Renamed.Name = "Load_Renamed"
        Me.Load_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Load_Renamed.Size = New System.Drawing.Size(29, 16)
        Me.Load_Renamed.TabIndex = 36
        Me.Load_Renamed.Text = "400"
        '
        '_ForceUnit_0
        '
        Me._ForceUnit_0.BackColor = System.Drawing.Color.White
        Me._ForceUnit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ForceUnit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ForceUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ForceUnit.SetIndex(Me._ForceUnit_0, CType(0, Short))
        Me._ForceUnit_0.Location = New System.Drawing.Point(255, 69)
        Me._ForceUnit_0.Name = "_ForceUnit_0"
        Me._ForceUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ForceUnit_0.Size = New System.Drawing.Size(30, 18)
        Me._ForceUnit_0.TabIndex = 35
        Me._ForceUnit_0.Text = "lbs"
        '
        '_MomentUnit_0
        '
        Me._MomentUnit_0.BackColor = System.Drawing.Color.White
        Me._MomentUnit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._MomentUnit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MomentUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MomentUnit.SetIndex(Me._MomentUnit_0, CType(0, Short))
        Me._MomentUnit_0.Location = New System.Drawing.Point(255, 46)
        Me._MomentUnit_0.Name = "_MomentUnit_0"
        Me._MomentUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MomentUnit_0.Size = New System.Drawing.Size(30, 18)
        Me._MomentUnit_0.TabIndex = 34
        Me._MomentUnit_0.Text = "inlbs"
        '
        '_LoadUnit_0
        '
        Me._LoadUnit_0.BackColor = System.Drawing.Color.White
        Me._LoadUnit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadUnit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadUnit.SetIndex(Me._LoadUnit_0, CType(0, Short))
        Me._LoadUnit_0.Location = New System.Drawing.Point(255, 23)
        Me._LoadUnit_0.Name = "_LoadUnit_0"
        Me._LoadUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadUnit_0.Size = New System.Drawing.Size(30, 18)
        Me._LoadUnit_0.TabIndex = 33
        Me._LoadUnit_0.Text = "lbs"
        '
        'PeakLoadinglbl
        '
        Me.PeakLoadinglbl.BackColor = System.Drawing.Color.White
        Me.PeakLoadinglbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.PeakLoadinglbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeakLoadinglbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PeakLoadinglbl.Location = New System.Drawing.Point(6, 3)
        Me.PeakLoadinglbl.Name = "PeakLoadinglbl"
        Me.PeakLoadinglbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PeakLoadinglbl.Size = New System.Drawing.Size(240, 19)
        Me.PeakLoadinglbl.TabIndex = 32
        Me.PeakLoadinglbl.Text = "Peak Loading  in Profile"
        '
        'txtName
        '
        Me.txtName.AcceptsReturn = True
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtName.Location = New System.Drawing.Point(209, 149)
        Me.txtName.MaxLength = 0
        Me.txtName.Name = "txtName"
        Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtName.Size = New System.Drawing.Size(178, 20)
        Me.txtName.TabIndex = 4
        '
        'txtDescript
        '
        Me.txtDescript.AcceptsReturn = True
        Me.txtDescript.BackColor = System.Drawing.SystemColors.Window
        Me.txtDescript.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescript.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDescript.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescript.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescript.Location = New System.Drawing.Point(206, 186)
        Me.txtDescript.MaxLength = 0
        Me.txtDescript.Multiline = True
        Me.txtDescript.Name = "txtDescript"
        Me.txtDescript.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDescript.Size = New System.Drawing.Size(447, 99)
        Me.txtDescript.TabIndex = 2
        '
        'Versionlbl
        '
        Me.Versionlbl.AutoSize = True
        Me.Versionlbl.BackColor = System.Drawing.Color.White
        Me.Versionlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Versionlbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Versionlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Versionlbl.Location = New System.Drawing.Point(32, 723)
        Me.Versionlbl.Name = "Versionlbl"
        Me.Versionlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Versionlbl.Size = New System.Drawing.Size(39, 14)
        Me.Versionlbl.TabIndex = 58
        Me.Versionlbl.Text = "Label2"
        '
        'PACycle
        '
        Me.PACycle.AutoSize = True
        Me.PACycle.BackColor = System.Drawing.Color.White
        Me.PACycle.Cursor = System.Windows.Forms.Cursors.Default
        Me.PACycle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PACycle.ForeColor = System.Drawing.Color.Red
        Me.PACycle.Location = New System.Drawing.Point(69, 655)
        Me.PACycle.Name = "PACycle"
        Me.PACycle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PACycle.Size = New System.Drawing.Size(570, 14)
        Me.PACycle.TabIndex = 57
        Me.PACycle.Text = "Add 1 second for every motion to take in account seek time, valve response,etc.  " & _
            "The above cycle time is theoretical."
        Me.PACycle.Visible = False
        '
        'PAWarning
        '
        Me.PAWarning.AutoSize = True
        Me.PAWarning.BackColor = System.Drawing.Color.White
        Me.PAWarning.Cursor = System.Windows.Forms.Cursors.Default
        Me.PAWarning.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAWarning.ForeColor = System.Drawing.Color.Red
        Me.PAWarning.Location = New System.Drawing.Point(73, 452)
        Me.PAWarning.Name = "PAWarning"
        Me.PAWarning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PAWarning.Size = New System.Drawing.Size(85, 14)
        Me.PAWarning.TabIndex = 56
        Me.PAWarning.Text = "See Note Below"
        Me.PAWarning.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(415, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(26, 14)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "File:"
        '
        'txtRef
        '
        Me.txtRef.AutoSize = True
        Me.txtRef.BackColor = System.Drawing.Color.White
        Me.txtRef.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRef.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRef.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtRef.Location = New System.Drawing.Point(448, 151)
        Me.txtRef.Name = "txtRef"
        Me.txtRef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRef.Size = New System.Drawing.Size(0, 14)
        Me.txtRef.TabIndex = 48
        '
        'OutputForceLbl
        '
        Me.OutputForceLbl.AutoSize = True
        Me.OutputForceLbl.BackColor = System.Drawing.Color.White
        Me.OutputForceLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutputForceLbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputForceLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OutputForceLbl.Location = New System.Drawing.Point(361, 421)
        Me.OutputForceLbl.Name = "OutputForceLbl"
        Me.OutputForceLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutputForceLbl.Size = New System.Drawing.Size(159, 16)
        Me.OutputForceLbl.TabIndex = 47
        Me.OutputForceLbl.Text = "Estimated Force Available"
        Me.OutputForceLbl.Visible = False
        '
        'OutputForce
        '
        Me.OutputForce.AutoSize = True
        Me.OutputForce.BackColor = System.Drawing.Color.White
        Me.OutputForce.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutputForce.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputForce.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OutputForce.Location = New System.Drawing.Point(561, 422)
        Me.OutputForce.Name = "OutputForce"
        Me.OutputForce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutputForce.Size = New System.Drawing.Size(22, 16)
        Me.OutputForce.TabIndex = 46
        Me.OutputForce.Text = "10"
        Me.OutputForce.Visible = False
        '
        '_Label3_1
        '
        Me._Label3_1.AutoSize = True
        Me._Label3_1.BackColor = System.Drawing.Color.White
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(362, 446)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(159, 16)
        Me._Label3_1.TabIndex = 45
        Me._Label3_1.Text = "Estimated Force Required"
        Me._Label3_1.Visible = False
        '
        'ForceRequired
        '
        Me.ForceRequired.AutoSize = True
        Me.ForceRequired.BackColor = System.Drawing.Color.White
        Me.ForceRequired.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForceRequired.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceRequired.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ForceRequired.Location = New System.Drawing.Point(561, 446)
        Me.ForceRequired.Name = "ForceRequired"
        Me.ForceRequired.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ForceRequired.Size = New System.Drawing.Size(33, 16)
        Me.ForceRequired.TabIndex = 44
        Me.ForceRequired.Text = "23.3"
        Me.ForceRequired.Visible = False
        '
        'AirFlowUnit
        '
        Me.AirFlowUnit.BackColor = System.Drawing.Color.White
        Me.AirFlowUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.AirFlowUnit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AirFlowUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AirFlowUnit.Location = New System.Drawing.Point(641, 387)
        Me.AirFlowUnit.Name = "AirFlowUnit"
        Me.AirFlowUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AirFlowUnit.Size = New System.Drawing.Size(46, 15)
        Me.AirFlowUnit.TabIndex = 43
        Me.AirFlowUnit.Text = "cfm"
        '
        'CVvalue
        '
        Me.CVvalue.AutoSize = True
        Me.CVvalue.BackColor = System.Drawing.Color.White
        Me.CVvalue.Cursor = System.Windows.Forms.Cursors.Default
        Me.CVvalue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CVvalue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CVvalue.Location = New System.Drawing.Point(563, 389)
        Me.CVvalue.Name = "CVvalue"
        Me.CVvalue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CVvalue.Size = New System.Drawing.Size(33, 16)
        Me.CVvalue.TabIndex = 42
        Me.CVvalue.Text = "3.45"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(364, 387)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(162, 16)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Estimated Peak Air Usage"
        '
        '_ForceUnit_2
        '
        Me._ForceUnit_2.BackColor = System.Drawing.Color.White
        Me._ForceUnit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ForceUnit_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ForceUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ForceUnit.SetIndex(Me._ForceUnit_2, CType(2, Short))
        Me._ForceUnit_2.Location = New System.Drawing.Point(639, 446)
        Me._ForceUnit_2.Name = "_ForceUnit_2"
        Me._ForceUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ForceUnit_2.Size = New System.Drawing.Size(31, 15)
        Me._ForceUnit_2.TabIndex = 40
        Me._ForceUnit_2.Text = "lbs"
        Me._ForceUnit_2.Visible = False
        '
        '_ForceUnit_1
        '
        Me._ForceUnit_1.BackColor = System.Drawing.Color.White
        Me._ForceUnit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ForceUnit_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ForceUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ForceUnit.SetIndex(Me._ForceUnit_1, CType(1, Short))
        Me._ForceUnit_1.Location = New System.Drawing.Point(639, 419)
        Me._ForceUnit_1.Name = "_ForceUnit_1"
        Me._ForceUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ForceUnit_1.Size = New System.Drawing.Size(32, 16)
        Me._ForceUnit_1.TabIndex = 39
        Me._ForceUnit_1.Text = "lbs"
        Me._ForceUnit_1.Visible = False
        '
        'AppDescriptlbl
        '
        Me.AppDescriptlbl.BackColor = System.Drawing.Color.White
        Me.AppDescriptlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.AppDescriptlbl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppDescriptlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AppDescriptlbl.Location = New System.Drawing.Point(44, 185)
        Me.AppDescriptlbl.Name = "AppDescriptlbl"
        Me.AppDescriptlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AppDescriptlbl.Size = New System.Drawing.Size(159, 18)
        Me.AppDescriptlbl.TabIndex = 30
        Me.AppDescriptlbl.Text = "Application Description:"
        '
        'Engineerlbl
        '
        Me.Engineerlbl.BackColor = System.Drawing.Color.White
        Me.Engineerlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Engineerlbl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Engineerlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Engineerlbl.Location = New System.Drawing.Point(44, 146)
        Me.Engineerlbl.Name = "Engineerlbl"
        Me.Engineerlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Engineerlbl.Size = New System.Drawing.Size(158, 18)
        Me.Engineerlbl.TabIndex = 29
        Me.Engineerlbl.Text = "Engineering Performed By:"
        '
        'Notes
        '
        Me.Notes.AutoSize = True
        Me.Notes.BackColor = System.Drawing.Color.White
        Me.Notes.Cursor = System.Windows.Forms.Cursors.Default
        Me.Notes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notes.ForeColor = System.Drawing.Color.Red
        Me.Notes.Location = New System.Drawing.Point(44, 682)
        Me.Notes.Name = "Notes"
        Me.Notes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Notes.Size = New System.Drawing.Size(0, 14)
        Me.Notes.TabIndex = 28
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.Color.Red
        Me.Line5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Line5.ForeColor = System.Drawing.Color.Black
        Me.Line5.Location = New System.Drawing.Point(48, 652)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(606, 1)
        Me.Line5.TabIndex = 59
        Me.Line5.Text = "Line5"
        '
        '_TimeUnit_0
        '
        Me._TimeUnit_0.BackColor = System.Drawing.Color.White
        Me._TimeUnit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeUnit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeUnit.SetIndex(Me._TimeUnit_0, CType(0, Short))
        Me._TimeUnit_0.Location = New System.Drawing.Point(305, 435)
        Me._TimeUnit_0.Name = "_TimeUnit_0"
        Me._TimeUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeUnit_0.Size = New System.Drawing.Size(41, 18)
        Me._TimeUnit_0.TabIndex = 27
        Me._TimeUnit_0.Text = "s"
        '
        'CycleTime
        '
        Me.CycleTime.AutoSize = True
        Me.CycleTime.BackColor = System.Drawing.Color.White
        Me.CycleTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.CycleTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycleTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CycleTime.Location = New System.Drawing.Point(184, 435)
        Me.CycleTime.Name = "CycleTime"
        Me.CycleTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CycleTime.Size = New System.Drawing.Size(15, 16)
        Me.CycleTime.TabIndex = 26
        Me.CycleTime.Text = "0"
        '
        'CycleTimelbl
        '
        Me.CycleTimelbl.BackColor = System.Drawing.Color.White
        Me.CycleTimelbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.CycleTimelbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycleTimelbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CycleTimelbl.Location = New System.Drawing.Point(59, 435)
        Me.CycleTimelbl.Name = "CycleTimelbl"
        Me.CycleTimelbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CycleTimelbl.Size = New System.Drawing.Size(111, 18)
        Me.CycleTimelbl.TabIndex = 25
        Me.CycleTimelbl.Text = "Total Cycle Time"
        '
        'OrientationLbl
        '
        Me.OrientationLbl.AutoSize = True
        Me.OrientationLbl.BackColor = System.Drawing.Color.White
        Me.OrientationLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.OrientationLbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrientationLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OrientationLbl.Location = New System.Drawing.Point(59, 386)
        Me.OrientationLbl.Name = "OrientationLbl"
        Me.OrientationLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OrientationLbl.Size = New System.Drawing.Size(71, 16)
        Me.OrientationLbl.TabIndex = 24
        Me.OrientationLbl.Text = "Orientation"
        '
        'StrokeLengthLbl
        '
        Me.StrokeLengthLbl.AutoSize = True
        Me.StrokeLengthLbl.BackColor = System.Drawing.Color.White
        Me.StrokeLengthLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.StrokeLengthLbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StrokeLengthLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StrokeLengthLbl.Location = New System.Drawing.Point(59, 361)
        Me.StrokeLengthLbl.Name = "StrokeLengthLbl"
        Me.StrokeLengthLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StrokeLengthLbl.Size = New System.Drawing.Size(99, 16)
        Me.StrokeLengthLbl.TabIndex = 23
        Me.StrokeLengthLbl.Text = "Actuator Stroke"
        '
        'Weightlbl
        '
        Me.Weightlbl.AutoSize = True
        Me.Weightlbl.BackColor = System.Drawing.Color.White
        Me.Weightlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Weightlbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Weightlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Weightlbl.Location = New System.Drawing.Point(364, 360)
        Me.Weightlbl.Name = "Weightlbl"
        Me.Weightlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weightlbl.Size = New System.Drawing.Size(90, 16)
        Me.Weightlbl.TabIndex = 22
        Me.Weightlbl.Text = "Weight of Unit"
        '
        'Config
        '
        Me.Config.AutoSize = True
        Me.Config.BackColor = System.Drawing.Color.White
        Me.Config.Cursor = System.Windows.Forms.Cursors.Default
        Me.Config.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Config.Location = New System.Drawing.Point(173, 303)
        Me.Config.Name = "Config"
        Me.Config.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Config.Size = New System.Drawing.Size(44, 15)
        Me.Config.TabIndex = 21
        Me.Config.Text = "B3S10"
        '
        'Configlbl
        '
        Me.Configlbl.BackColor = System.Drawing.Color.White
        Me.Configlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Configlbl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Configlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Configlbl.Location = New System.Drawing.Point(50, 303)
        Me.Configlbl.Name = "Configlbl"
        Me.Configlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Configlbl.Size = New System.Drawing.Size(109, 18)
        Me.Configlbl.TabIndex = 20
        Me.Configlbl.Text = "Order String:"
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.Color.Red
        Me.Line4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Line4.ForeColor = System.Drawing.Color.Black
        Me.Line4.Location = New System.Drawing.Point(49, 296)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(606, 1)
        Me.Line4.TabIndex = 60
        Me.Line4.Text = "Line4"
        '
        'VelocityUnit
        '
        Me.VelocityUnit.BackColor = System.Drawing.Color.White
        Me.VelocityUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.VelocityUnit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VelocityUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VelocityUnit.Location = New System.Drawing.Point(304, 471)
        Me.VelocityUnit.Name = "VelocityUnit"
        Me.VelocityUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VelocityUnit.Size = New System.Drawing.Size(43, 18)
        Me.VelocityUnit.TabIndex = 19
        Me.VelocityUnit.Text = "in/s"
        '
        'PeakSpeed
        '
        Me.PeakSpeed.AutoSize = True
        Me.PeakSpeed.BackColor = System.Drawing.Color.White
        Me.PeakSpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.PeakSpeed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeakSpeed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PeakSpeed.Location = New System.Drawing.Point(183, 471)
        Me.PeakSpeed.Name = "PeakSpeed"
        Me.PeakSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PeakSpeed.Size = New System.Drawing.Size(33, 16)
        Me.PeakSpeed.TabIndex = 18
        Me.PeakSpeed.Text = "0.00"
        '
        'PeakSpeedlbl
        '
        Me.PeakSpeedlbl.BackColor = System.Drawing.Color.White
        Me.PeakSpeedlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.PeakSpeedlbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeakSpeedlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PeakSpeedlbl.Location = New System.Drawing.Point(58, 471)
        Me.PeakSpeedlbl.Name = "PeakSpeedlbl"
        Me.PeakSpeedlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PeakSpeedlbl.Size = New System.Drawing.Size(112, 18)
        Me.PeakSpeedlbl.TabIndex = 17
        Me.PeakSpeedlbl.Text = "Peak Speed"
        '
        '_LengthUnit_1
        '
        Me._LengthUnit_1.BackColor = System.Drawing.Color.White
        Me._LengthUnit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LengthUnit_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LengthUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LengthUnit.SetIndex(Me._LengthUnit_1, CType(1, Short))
        Me._LengthUnit_1.Location = New System.Drawing.Point(305, 410)
        Me._LengthUnit_1.Name = "_LengthUnit_1"
        Me._LengthUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LengthUnit_1.Size = New System.Drawing.Size(45, 18)
        Me._LengthUnit_1.TabIndex = 16
        Me._LengthUnit_1.Text = "in"
        '
        'StrokeUsed
        '
        Me.StrokeUsed.AutoSize = True
        Me.StrokeUsed.BackColor = System.Drawing.Color.White
        Me.StrokeUsed.Cursor = System.Windows.Forms.Cursors.Default
        Me.StrokeUsed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StrokeUsed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StrokeUsed.Location = New System.Drawing.Point(184, 410)
        Me.StrokeUsed.Name = "StrokeUsed"
        Me.StrokeUsed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StrokeUsed.Size = New System.Drawing.Size(40, 16)
        Me.StrokeUsed.TabIndex = 15
        Me.StrokeUsed.Text = "0.000"
        '
        'StrokeUsedlbl
        '
        Me.StrokeUsedlbl.BackColor = System.Drawing.Color.White
        Me.StrokeUsedlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.StrokeUsedlbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StrokeUsedlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StrokeUsedlbl.Location = New System.Drawing.Point(59, 411)
        Me.StrokeUsedlbl.Name = "StrokeUsedlbl"
        Me.StrokeUsedlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StrokeUsedlbl.Size = New System.Drawing.Size(107, 18)
        Me.StrokeUsedlbl.TabIndex = 14
        Me.StrokeUsedlbl.Text = "Stroke Used"
        '
        'StrokeLength
        '
        Me.StrokeLength.AutoSize = True
        Me.StrokeLength.BackColor = System.Drawing.Color.White
        Me.StrokeLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.StrokeLength.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StrokeLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StrokeLength.Location = New System.Drawing.Point(184, 361)
        Me.StrokeLength.Name = "StrokeLength"
        Me.StrokeLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StrokeLength.Size = New System.Drawing.Size(29, 16)
        Me.StrokeLength.TabIndex = 13
        Me.StrokeLength.Text = "100"
        '
        'Orientation
        '
        Me.Orientation.AutoSize = True
        Me.Orientation.BackColor = System.Drawing.Color.White
        Me.Orientation.Cursor = System.Windows.Forms.Cursors.Default
        Me.Orientation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Orientation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Orientation.Location = New System.Drawing.Point(184, 386)
        Me.Orientation.Name = "Orientation"
        Me.Orientation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Orientation.Size = New System.Drawing.Size(52, 16)
        Me.Orientation.TabIndex = 12
        Me.Orientation.Text = "Vertical"
        '
        '_LengthUnit_0
        '
        Me._LengthUnit_0.BackColor = System.Drawing.Color.White
        Me._LengthUnit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LengthUnit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LengthUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LengthUnit.SetIndex(Me._LengthUnit_0, CType(0, Short))
        Me._LengthUnit_0.Location = New System.Drawing.Point(305, 361)
        Me._LengthUnit_0.Name = "_LengthUnit_0"
        Me._LengthUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LengthUnit_0.Size = New System.Drawing.Size(30, 18)
        Me._LengthUnit_0.TabIndex = 11
        Me._LengthUnit_0.Text = "in"
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.Color.White
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(356, 335)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(230, 19)
        Me._Label3_0.TabIndex = 10
        Me._Label3_0.Text = "Computed Outputs"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(53, 337)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(230, 19)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Application Entered Data"
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.Color.Red
        Me.Line3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Line3.ForeColor = System.Drawing.Color.Black
        Me.Line3.Location = New System.Drawing.Point(49, 325)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(606, 1)
        Me.Line3.TabIndex = 61
        Me.Line3.Text = "Line3"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(49, 137)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(605, 1)
        Me.Line2.TabIndex = 62
        '
        'myLogo
        '
        Me.myLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.myLogo.Image = CType(resources.GetObject("myLogo.Image"), System.Drawing.Image)
        Me.myLogo.Location = New System.Drawing.Point(569, 54)
        Me.myLogo.Name = "myLogo"
        Me.myLogo.Size = New System.Drawing.Size(78, 78)
        Me.myLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.myLogo.TabIndex = 63
        Me.myLogo.TabStop = False
        '
        '_title_1
        '
        Me._title_1.BackColor = System.Drawing.Color.Transparent
        Me._title_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._title_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._title_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.title.SetIndex(Me._title_1, CType(1, Short))
        Me._title_1.Location = New System.Drawing.Point(369, 65)
        Me._title_1.Name = "_title_1"
        Me._title_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._title_1.Size = New System.Drawing.Size(190, 16)
        Me._title_1.TabIndex = 8
        Me._title_1.Text = "EXCELLENCE IN MOTION"
        '
        '_title_0
        '
        Me._title_0.BackColor = System.Drawing.Color.Transparent
        Me._title_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._title_0.Font = New System.Drawing.Font("Arial", 21.75!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._title_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.title.SetIndex(Me._title_0, CType(0, Short))
        Me._title_0.Location = New System.Drawing.Point(65, 53)
        Me._title_0.Name = "_title_0"
        Me._title_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._title_0.Size = New System.Drawing.Size(299, 30)
        Me._title_0.TabIndex = 7
        Me._title_0.Text = "Fenlenex, INC"
        '
        'Address
        '
        Me.Address.AutoSize = True
        Me.Address.BackColor = System.Drawing.Color.White
        Me.Address.Cursor = System.Windows.Forms.Cursors.Default
        Me.Address.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Address.Location = New System.Drawing.Point(66, 84)
        Me.Address.Name = "Address"
        Me.Address.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Address.Size = New System.Drawing.Size(384, 15)
        Me.Address.TabIndex = 6
        Me.Address.Text = "100 Example Road          Sampletown, ST 00000           1-800-555-0100"
        '
        'Internet
        '
        Me.Internet.BackColor = System.Drawing.Color.White
        Me.Internet.Cursor = System.Windows.Forms.Cursors.Default
        Me.Internet.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Internet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Internet.Location = New System.Drawing.Point(367, 99)
        Me.Internet.Name = "Internet"
        Me.Internet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Internet.Size = New System.Drawing.Size(180, 26)
        Me.Internet.TabIndex = 5
        Me.Internet.Text = "EMail: Help@Fenlenex.example                HTTP://WWW.FENLENEX.EXAMPLE"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(25, 654)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(46, 16)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Notes:"
        '
        '_Line1_2
        '
        Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_2, CType(2, Short))
        Me._Line1_2.Location = New System.Drawing.Point(354, 327)
        Me._Line1_2.Name = "_Line1_2"
        Me._Line1_2.Size = New System.Drawing.Size(1, 325)
        Me._Line1_2.TabIndex = 64
        '
        '_LoadUnit_1
        '
        Me._LoadUnit_1.BackColor = System.Drawing.Color.White
        Me._LoadUnit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadUnit_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadUnit.SetIndex(Me._LoadUnit_1, CType(1, Short))
        Me._LoadUnit_1.Location = New System.Drawing.Point(641, 362)
        Me._LoadUnit_1.Name = "_LoadUnit_1"
        Me._LoadUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadUnit_1.Size = New System.Drawing.Size(37, 18)
        Me._LoadUnit_1.TabIndex = 1
        Me._LoadUnit_1.Text = "lbs"
        '
        'Weight
        '
        Me.Weight.AutoSize = True
        Me.Weight.BackColor = System.Drawing.Color.White
        Me.Weight.Cursor = System.Windows.Forms.Cursors.Default
        Me.Weight.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Weight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Weight.Location = New System.Drawing.Point(563, 362)
        Me.Weight.Name = "Weight"
        Me.Weight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight.Size = New System.Drawing.Size(33, 16)
        Me.Weight.TabIndex = 0
        Me.Weight.Text = "34.5"
        '
        'Disclaimer
        '
        Me.Disclaimer.AutoSize = True
        Me.Disclaimer.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Disclaimer.ForeColor = System.Drawing.Color.Navy
        Me.Disclaimer.Location = New System.Drawing.Point(119, 669)
        Me.Disclaimer.Name = "Disclaimer"
        Me.Disclaimer.Size = New System.Drawing.Size(39, 14)
        Me.Disclaimer.TabIndex = 65
        Me.Disclaimer.Text = "Label2"
        '
        'RodlessTipsLinkLabel
        '
        Me.RodlessTipsLinkLabel.AutoSize = True
        Me.RodlessTipsLinkLabel.Location = New System.Drawing.Point(119, 734)
        Me.RodlessTipsLinkLabel.Name = "RodlessTipsLinkLabel"
        Me.RodlessTipsLinkLabel.Size = New System.Drawing.Size(271, 14)
        Me.RodlessTipsLinkLabel.TabIndex = 66
        Me.RodlessTipsLinkLabel.TabStop = True
        Me.RodlessTipsLinkLabel.Text = "http://www.fenlenex.example/rodlesstips/RodlessTips.cfm"
        '
        'AllData
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(701, 748)
        Me.ControlBox = False
        Me.Controls.Add(Me.RodlessTipsLinkLabel)
        Me.Controls.Add(Me.Disclaimer)
        Me.Controls.Add(Me.PeakLoading)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtDescript)
        Me.Controls.Add(Me.Versionlbl)
        Me.Controls.Add(Me.PACycle)
        Me.Controls.Add(Me.PAWarning)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtRef)
        Me.Controls.Add(Me.OutputForceLbl)
        Me.Controls.Add(Me.OutputForce)
        Me.Controls.Add(Me._Label3_1)
        Me.Controls.Add(Me.ForceRequired)
        Me.Controls.Add(Me.AirFlowUnit)
        Me.Controls.Add(Me.CVvalue)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me._ForceUnit_2)
        Me.Controls.Add(Me._ForceUnit_1)
        Me.Controls.Add(Me.AppDescriptlbl)
        Me.Controls.Add(Me.Engineerlbl)
        Me.Controls.Add(Me.Notes)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me._TimeUnit_0)
        Me.Controls.Add(Me.CycleTime)
        Me.Controls.Add(Me.CycleTimelbl)
        Me.Controls.Add(Me.OrientationLbl)
        Me.Controls.Add(Me.StrokeLengthLbl)
        Me.Controls.Add(Me.Weightlbl)
        Me.Controls.Add(Me.Config)
        Me.Controls.Add(Me.Configlbl)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.VelocityUnit)
        Me.Controls.Add(Me.PeakSpeed)
        Me.Controls.Add(Me.PeakSpeedlbl)
        Me.Controls.Add(Me._LengthUnit_1)
        Me.Controls.Add(Me.StrokeUsed)
        Me.Controls.Add(Me.StrokeUsedlbl)
        Me.Controls.Add(Me.StrokeLength)
        Me.Controls.Add(Me.Orientation)
        Me.Controls.Add(Me._LengthUnit_0)
        Me.Controls.Add(Me._Label3_0)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.myLogo)
        Me.Controls.Add(Me._title_1)
        Me.Controls.Add(Me._title_0)
        Me.Controls.Add(Me.Address)
        Me.Controls.Add(Me.Internet)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me._Line1_2)
        Me.Controls.Add(Me._LoadUnit_1)
        Me.Controls.Add(Me.Weight)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(707, 1055)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(707, 736)
        Me.Name = "AllData"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Data Report"
        Me.PeakLoading.ResumeLayout(False)
        Me.PeakLoading.PerformLayout()
        CType(Me.myLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ForceUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MomentUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PressureUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.title, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Disclaimer As System.Windows.Forms.Label
    Friend WithEvents RodlessTipsLinkLabel As System.Windows.Forms.LinkLabel
#End Region 
End Class
