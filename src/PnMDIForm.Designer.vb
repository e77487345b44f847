<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class PnMDIForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			Static fTerminateCalled As Boolean
			If Not fTerminateCalled Then
				MDIForm_Terminate()
				fTerminateCalled = True
			End If
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public AllDialogsOpen As System.Windows.Forms.OpenFileDialog
	Public AllDialogsSave As System.Windows.Forms.SaveFileDialog
	Public AllDialogsPrint As System.Windows.Forms.PrintDialog
	Public WithEvents PAImageList As System.Windows.Forms.ImageList
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PnMDIForm))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.AllDialogsOpen = New System.Windows.Forms.OpenFileDialog()
		Me.AllDialogsSave = New System.Windows.Forms.SaveFileDialog()
		Me.AllDialogsPrint = New System.Windows.Forms.PrintDialog()
		Me.PAImageList = New System.Windows.Forms.ImageList(Me.components)
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
		Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuSep0 = New System.Windows.Forms.ToolStripSeparator()
		Me.mnuPrintSetup = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuSep1 = New System.Windows.Forms.ToolStripSeparator()
		Me.mnuPDF = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuSep2 = New System.Windows.Forms.ToolStripSeparator()
		Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuProgramFlow = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuOrientation = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuProfile = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuSizing = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuSettings = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuLanguage = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuSystem = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuReportSetup = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuPassword = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuProfileEdit = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuDeleteProfile = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuInsertProfile = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuBreakApart = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuCopySegs = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuPasteSegs = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuPasteEnd = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuVersion = New System.Windows.Forms.ToolStripMenuItem()
		Me.Presslbl = New System.Windows.Forms.Label()
		Me.btnPrevious = New System.Windows.Forms.Button()
		Me.btnNext = New System.Windows.Forms.Button()
		Me.ElToolbar = New System.Windows.Forms.ToolStrip()
		Me.btnNew = New System.Windows.Forms.ToolStripButton()
		Me.btnOpen = New System.Windows.Forms.ToolStripButton()
		Me.btnSave = New System.Windows.Forms.ToolStripButton()
		Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
		Me.btnPrint = New System.Windows.Forms.ToolStripButton()
		Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
		Me.btnActuator = New System.Windows.Forms.ToolStripButton()
		Me.btnMotion = New System.Windows.Forms.ToolStripButton()
		Me.btnSize = New System.Windows.Forms.ToolStripButton()
		Me.btnOptions = New System.Windows.Forms.ToolStripButton()
		Me.MainMenu1.SuspendLayout()
		Me.ElToolbar.SuspendLayout()
		Me.SuspendLayout()
		'
		'PAImageList
		'
		Me.PAImageList.ImageStream = CType(resources.GetObject("PAImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.PAImageList.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.PAImageList.Images.SetKeyName(0, "")
		Me.PAImageList.Images.SetKeyName(1, "")
		Me.PAImageList.Images.SetKeyName(2, "")
		Me.PAImageList.Images.SetKeyName(3, "")
		Me.PAImageList.Images.SetKeyName(4, "")
		Me.PAImageList.Images.SetKeyName(5, "")
		Me.PAImageList.Images.SetKeyName(6, "")
		Me.PAImageList.Images.SetKeyName(7, "")
		Me.PAImageList.Images.SetKeyName(8, "")
		Me.PAImageList.Images.SetKeyName(9, "")
		Me.PAImageList.Images.SetKeyName(10, "")
		Me.PAImageList.Images.SetKeyName(11, "")
		'
		'MainMenu1
		'
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuSettings, Me.mnuProfileEdit, Me.mnuAbout, Me.mnuProgramFlow})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Padding = New System.Windows.Forms.Padding(6, 2, 0, 0)
		Me.MainMenu1.Size = New System.Drawing.Size(737, 24)
		Me.MainMenu1.TabIndex = 1
		'
		'mnuFile
		'
		Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuOpen, Me.mnuSave, Me.mnuSaveAs, Me.mnuSep0, Me.mnuPrintSetup, Me.mnuPrint, Me.mnuSep1, Me.mnuPDF, Me.mnuSep2, Me.mnuExit})
		Me.mnuFile.MergeAction = System.Windows.Forms.MergeAction.Remove
		Me.mnuFile.Name = "mnuFile"
		Me.mnuFile.Size = New System.Drawing.Size(35, 22)
		Me.mnuFile.Text = "File"
		'
		'mnuNew
		'
		Me.mnuNew.Name = "mnuNew"
		Me.mnuNew.Size = New System.Drawing.Size(180, 22)
		Me.mnuNew.Text = "New"
		'
		'mnuOpen
		'
		Me.mnuOpen.Name = "mnuOpen"
		Me.mnuOpen.Size = New System.Drawing.Size(180, 22)
		Me.mnuOpen.Text = "Open"
		'
		'mnuSave
		'
		Me.mnuSave.Name = "mnuSave"
		Me.mnuSave.Size = New System.Drawing.Size(180, 22)
		Me.mnuSave.Text = "Save"
		'
		'mnuSaveAs
		'
		Me.mnuSaveAs.Name = "mnuSaveAs"
		Me.mnuSaveAs.Size = New System.Drawing.Size(180, 22)
		Me.mnuSaveAs.Text = "Save As"
		'
		'mnuSep0
		'
		Me.mnuSep0.Name = "mnuSep0"
		Me.mnuSep0.Size = New System.Drawing.Size(177, 6)
		'
		'mnuPrintSetup
		'
		Me.mnuPrintSetup.Name = "mnuPrintSetup"
		Me.mnuPrintSetup.Size = New System.Drawing.Size(180, 22)
		Me.mnuPrintSetup.Text = "Printer Setup"
		'
		'mnuPrint
		'
		Me.mnuPrint.Name = "mnuPrint"
		Me.mnuPrint.Size = New System.Drawing.Size(180, 22)
		Me.mnuPrint.Text = "Print"
		'
		'mnuSep1
		'
		Me.mnuSep1.Name = "mnuSep1"
		Me.mnuSep1.Size = New System.Drawing.Size(177, 6)
		'
		'mnuPDF
		'
		Me.mnuPDF.Name = "mnuPDF"
		Me.mnuPDF.Size = New System.Drawing.Size(180, 22)
		Me.mnuPDF.Text = "Save Report to PDF"
		'
		'mnuSep2
		'
		Me.mnuSep2.Name = "mnuSep2"
		Me.mnuSep2.Size = New System.Drawing.Size(177, 6)
		'
		'mnuExit
		'
		Me.mnuExit.Name = "mnuExit"
		Me.mnuExit.Size = New System.Drawing.Size(180, 22)
		Me.mnuExit.Text = "Exit"
		'
		'mnuProgramFlow
		'
		Me.mnuProgramFlow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOrientation, Me.mnuProfile, Me.mnuSizing})
		Me.mnuProgramFlow.MergeAction = System.Windows.Forms.MergeAction.Remove
		Me.mnuProgramFlow.Name = "mnuProgramFlow"
		Me.mnuProgramFlow.Size = New System.Drawing.Size(84, 22)
		Me.mnuProgramFlow.Text = "Program Flow"
		Me.mnuProgramFlow.Visible = False
		'
		'mnuOrientation
		'
		Me.mnuOrientation.Enabled = False
		Me.mnuOrientation.Name = "mnuOrientation"
		Me.mnuOrientation.Size = New System.Drawing.Size(252, 22)
		Me.mnuOrientation.Text = "Orientation, Stroke, Model, Carrier"
		'
		'mnuProfile
		'
		Me.mnuProfile.Enabled = False
		Me.mnuProfile.Name = "mnuProfile"
		Me.mnuProfile.Size = New System.Drawing.Size(252, 22)
		Me.mnuProfile.Text = "Motion, Load, Forces"
		'
		'mnuSizing
		'
		Me.mnuSizing.Enabled = False
		Me.mnuSizing.Name = "mnuSizing"
		Me.mnuSizing.Size = New System.Drawing.Size(252, 22)
		Me.mnuSizing.Text = "Size Application"
		'
		'mnuSettings
		'
		Me.mnuSettings.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLanguage, Me.mnuSystem, Me.mnuReportSetup, Me.mnuPassword})
		Me.mnuSettings.MergeAction = System.Windows.Forms.MergeAction.Remove
		Me.mnuSettings.Name = "mnuSettings"
		Me.mnuSettings.Size = New System.Drawing.Size(101, 22)
		Me.mnuSettings.Text = "Program Settings"
		'
		'mnuLanguage
		'
		Me.mnuLanguage.Name = "mnuLanguage"
		Me.mnuLanguage.Size = New System.Drawing.Size(160, 22)
		Me.mnuLanguage.Text = "Monetary"
		'
		'mnuSystem
		'
		Me.mnuSystem.Name = "mnuSystem"
		Me.mnuSystem.Size = New System.Drawing.Size(160, 22)
		Me.mnuSystem.Text = "Sizing Settings"
		'
		'mnuReportSetup
		'
		Me.mnuReportSetup.Name = "mnuReportSetup"
		Me.mnuReportSetup.Size = New System.Drawing.Size(160, 22)
		Me.mnuReportSetup.Text = "Report Setup"
		'
		'mnuPassword
		'
		Me.mnuPassword.Name = "mnuPassword"
		Me.mnuPassword.Size = New System.Drawing.Size(160, 22)
		Me.mnuPassword.Text = "Enter Password"
		'
		'mnuProfileEdit
		'
		Me.mnuProfileEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDeleteProfile, Me.mnuInsertProfile, Me.mnuBreakApart, Me.mnuCopySegs, Me.mnuPasteSegs, Me.mnuPasteEnd})
		Me.mnuProfileEdit.MergeAction = System.Windows.Forms.MergeAction.Remove
		Me.mnuProfileEdit.Name = "mnuProfileEdit"
		Me.mnuProfileEdit.Size = New System.Drawing.Size(84, 22)
		Me.mnuProfileEdit.Text = "Profile Editing"
		'
		'mnuDeleteProfile
		'
		Me.mnuDeleteProfile.Name = "mnuDeleteProfile"
		Me.mnuDeleteProfile.Size = New System.Drawing.Size(236, 22)
		Me.mnuDeleteProfile.Text = "Delete Segment/Profile"
		'
		'mnuInsertProfile
		'
		Me.mnuInsertProfile.Name = "mnuInsertProfile"
		Me.mnuInsertProfile.Size = New System.Drawing.Size(236, 22)
		Me.mnuInsertProfile.Text = "Insert Segment/Profile"
		'
		'mnuBreakApart
		'
		Me.mnuBreakApart.Name = "mnuBreakApart"
		Me.mnuBreakApart.Size = New System.Drawing.Size(236, 22)
		Me.mnuBreakApart.Text = "Break Apart Profile"
		'
		'mnuCopySegs
		'
		Me.mnuCopySegs.Name = "mnuCopySegs"
		Me.mnuCopySegs.Size = New System.Drawing.Size(236, 22)
		Me.mnuCopySegs.Text = "Copy Selected Segments"
		'
		'mnuPasteSegs
		'
		Me.mnuPasteSegs.Name = "mnuPasteSegs"
		Me.mnuPasteSegs.Size = New System.Drawing.Size(236, 22)
		Me.mnuPasteSegs.Text = "Paste Before Selected Segment"
		'
		'mnuPasteEnd
		'
		Me.mnuPasteEnd.Name = "mnuPasteEnd"
		Me.mnuPasteEnd.Size = New System.Drawing.Size(236, 22)
		Me.mnuPasteEnd.Text = "Paste At End of Profile"
		'
		'mnuAbout
		'
		Me.mnuAbout.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuVersion})
		Me.mnuAbout.MergeAction = System.Windows.Forms.MergeAction.Remove
		Me.mnuAbout.Name = "mnuAbout"
		Me.mnuAbout.Size = New System.Drawing.Size(48, 22)
		Me.mnuAbout.Text = "About"
		'
		'mnuVersion
		'
		Me.mnuVersion.Name = "mnuVersion"
		Me.mnuVersion.Size = New System.Drawing.Size(167, 22)
		Me.mnuVersion.Text = "Version and Links"
		'
		'Presslbl
		'
		Me.Presslbl.BackColor = System.Drawing.Color.White
		Me.Presslbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.Presslbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Presslbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Presslbl.Location = New System.Drawing.Point(408, 30)
		Me.Presslbl.Name = "Presslbl"
		Me.Presslbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Presslbl.Size = New System.Drawing.Size(133, 18)
		Me.Presslbl.TabIndex = 3
		Me.Presslbl.Text = "Press F1 for Help"
		'
		'btnPrevious
		'
		Me.btnPrevious.BackColor = System.Drawing.Color.LightGray
		Me.btnPrevious.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnPrevious.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnPrevious.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnPrevious.Location = New System.Drawing.Point(451, 45)
		Me.btnPrevious.Name = "btnPrevious"
		Me.btnPrevious.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnPrevious.Size = New System.Drawing.Size(95, 40)
		Me.btnPrevious.TabIndex = 2
		Me.btnPrevious.Text = "Previous"
		Me.btnPrevious.UseVisualStyleBackColor = False
		'
		'btnNext
		'
		Me.btnNext.BackColor = System.Drawing.Color.LightGray
		Me.btnNext.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnNext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnNext.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnNext.Location = New System.Drawing.Point(552, 45)
		Me.btnNext.Name = "btnNext"
		Me.btnNext.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnNext.Size = New System.Drawing.Size(95, 40)
		Me.btnNext.TabIndex = 1
		Me.btnNext.Text = "Next"
		Me.btnNext.UseVisualStyleBackColor = False
		'
		'ElToolbar
		'
		Me.ElToolbar.AutoSize = False
		Me.ElToolbar.Dock = System.Windows.Forms.DockStyle.None
		Me.ElToolbar.ImageScalingSize = New System.Drawing.Size(48, 48)
		Me.ElToolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNew, Me.btnOpen, Me.btnSave, Me.ToolStripSeparator1, Me.btnPrint, Me.ToolStripSeparator2, Me.btnActuator, Me.btnMotion, Me.btnSize, Me.btnOptions})
		Me.ElToolbar.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
		Me.ElToolbar.Location = New System.Drawing.Point(0, 25)
		Me.ElToolbar.Name = "ElToolbar"
		Me.ElToolbar.Size = New System.Drawing.Size(205, 49)
		Me.ElToolbar.TabIndex = 5
		Me.ElToolbar.Text = "ToolStrip1"
		'
		'btnNew
		'
		Me.btnNew.AutoSize = False
		Me.btnNew.Image = CType(resources.GetObject("btnNew.Image"), System.Drawing.Image)
		Me.btnNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.btnNew.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnNew.Name = "btnNew"
		Me.btnNew.Size = New System.Drawing.Size(48, 48)
		Me.btnNew.Text = "New"
		Me.btnNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		'
		'btnOpen
		'
		Me.btnOpen.AutoSize = False
		Me.btnOpen.Image = CType(resources.GetObject("btnOpen.Image"), System.Drawing.Image)
		Me.btnOpen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.btnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnOpen.Name = "btnOpen"
		Me.btnOpen.Size = New System.Drawing.Size(48, 48)
		Me.btnOpen.Text = "Open"
		Me.btnOpen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		'
		'btnSave
		'
		Me.btnSave.AutoSize = False
		Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
		Me.btnSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.btnSave.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnSave.Name = "btnSave"
		Me.btnSave.Size = New System.Drawing.Size(48, 48)
		Me.btnSave.Text = "Save"
		Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		'
		'ToolStripSeparator1
		'
		Me.ToolStripSeparator1.AutoSize = False
		Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
		Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 50)
		'
		'btnPrint
		'
		Me.btnPrint.AutoSize = False
		Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
		Me.btnPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnPrint.Name = "btnPrint"
		Me.btnPrint.Size = New System.Drawing.Size(48, 48)
		Me.btnPrint.Text = "Print"
		Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		'
		'ToolStripSeparator2
		'
		Me.ToolStripSeparator2.AutoSize = False
		Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
		Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 50)
		'
		'btnActuator
		'
		Me.btnActuator.AutoSize = False
		Me.btnActuator.Image = CType(resources.GetObject("btnActuator.Image"), System.Drawing.Image)
		Me.btnActuator.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.btnActuator.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnActuator.Name = "btnActuator"
		Me.btnActuator.Size = New System.Drawing.Size(48, 48)
		Me.btnActuator.Text = "Actuator"
		Me.btnActuator.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.btnActuator.ToolTipText = "Actuator"
		Me.btnActuator.Visible = False
		'
		'btnMotion
		'
		Me.btnMotion.AutoSize = False
		Me.btnMotion.Image = CType(resources.GetObject("btnMotion.Image"), System.Drawing.Image)
		Me.btnMotion.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.btnMotion.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnMotion.Name = "btnMotion"
		Me.btnMotion.Size = New System.Drawing.Size(48, 48)
		Me.btnMotion.Text = "Motion"
		Me.btnMotion.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.btnMotion.Visible = False
		'
		'btnSize
		'
		Me.btnSize.AutoSize = False
		Me.btnSize.Image = CType(resources.GetObject("btnSize.Image"), System.Drawing.Image)
		Me.btnSize.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.btnSize.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnSize.Name = "btnSize"
		Me.btnSize.Size = New System.Drawing.Size(48, 48)
		Me.btnSize.Text = "Size"
		Me.btnSize.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.btnSize.Visible = False
		'
		'btnOptions
		'
		Me.btnOptions.AutoSize = False
		Me.btnOptions.Image = CType(resources.GetObject("btnOptions.Image"), System.Drawing.Image)
		Me.btnOptions.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.btnOptions.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnOptions.Name = "btnOptions"
		Me.btnOptions.Size = New System.Drawing.Size(48, 48)
		Me.btnOptions.Text = "Options"
		Me.btnOptions.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.btnOptions.Visible = False
		'
		'PnMDIForm
		'
		Me.BackColor = System.Drawing.Color.White
		Me.BackgroundImage = My.Resources.Resources.MXP_Cover_1_CRW_2224angle
		Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.ClientSize = New System.Drawing.Size(737, 529)
		Me.Controls.Add(Me.ElToolbar)
		Me.Controls.Add(Me.Presslbl)
		Me.Controls.Add(Me.btnPrevious)
		Me.Controls.Add(Me.MainMenu1)
		Me.Controls.Add(Me.btnNext)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.ForeColor = System.Drawing.Color.Black
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.IsMdiContainer = True
		Me.Location = New System.Drawing.Point(111, 57)
		Me.Name = "PnMDIForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "Fenlenex Pneumatic Sizing and Selection Software"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me.MainMenu1.ResumeLayout(False)
		Me.MainMenu1.PerformLayout()
		Me.ElToolbar.ResumeLayout(False)
		Me.ElToolbar.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
    Public WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSep0 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuPrintSetup As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuPDF As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSep2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuOrientation As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuProfile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSizing As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuProgramFlow As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuLanguage As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSystem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuReportSetup As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPassword As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSettings As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuDeleteProfile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuInsertProfile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuBreakApart As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuCopySegs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPasteSegs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPasteEnd As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuProfileEdit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuVersion As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents Presslbl As System.Windows.Forms.Label
    Public WithEvents btnPrevious As System.Windows.Forms.Button
    Public WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents ElToolbar As System.Windows.Forms.ToolStrip
    Friend WithEvents btnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnActuator As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnMotion As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSize As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOptions As System.Windows.Forms.ToolStripButton

#End Region
End Class
