Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class AllReport
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = PnMDIForm
        PnMDIForm.Show()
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
    Public WithEvents Expires As AxEditLib.AxfpDateTime
    Public WithEvents txtRef As System.Windows.Forms.TextBox
    Public WithEvents ExRate As AxEditLib.AxfpDoubleSingle
    Public WithEvents ExchangeRatelbl As System.Windows.Forms.Label
    Public WithEvents Monetary As System.Windows.Forms.Label
    Public WithEvents ExData As System.Windows.Forms.Panel
    Public WithEvents DistLogo As System.Windows.Forms.PictureBox
    Public WithEvents Abbrevs As System.Windows.Forms.TextBox
    Public WithEvents Prices As System.Windows.Forms.TextBox
    Public WithEvents Descriptions As System.Windows.Forms.TextBox
    Public WithEvents SpecialDescription As System.Windows.Forms.TextBox
    Public WithEvents txtCustom As System.Windows.Forms.TextBox
    Public WithEvents txtDistrib As System.Windows.Forms.TextBox
    Public WithEvents txtQuote As System.Windows.Forms.TextBox
    Public WithEvents Customerlbl As System.Windows.Forms.Label
    Public WithEvents Distributorlbl As System.Windows.Forms.Label
    Public WithEvents Filelbl As System.Windows.Forms.Label
    Public WithEvents Header As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Internet As System.Windows.Forms.Label
    Public WithEvents Options As System.Windows.Forms.Label
    Public WithEvents _Line1_2 As System.Windows.Forms.Label
    Public WithEvents Pricelbl As System.Windows.Forms.Label
    Public WithEvents DescriptionList As System.Windows.Forms.Label
    Public WithEvents TotalPrice As System.Windows.Forms.Label
    Public WithEvents Address As System.Windows.Forms.Label
    Public WithEvents _title_0 As System.Windows.Forms.Label
    Public WithEvents _title_1 As System.Windows.Forms.Label
    Public WithEvents myLogo As System.Windows.Forms.PictureBox
    Public WithEvents _Line1_0 As System.Windows.Forms.Label
    Public WithEvents _Line1_1 As System.Windows.Forms.Label
    Public WithEvents config As System.Windows.Forms.Label
    Public WithEvents _Line1_7 As System.Windows.Forms.Label
    Public WithEvents Configurator As System.Windows.Forms.Label
    Public WithEvents DateSized As System.Windows.Forms.Label
    Public WithEvents _Line1_8 As System.Windows.Forms.Label
    Public WithEvents DateLbl As System.Windows.Forms.Label
    Public WithEvents Quotelbl As System.Windows.Forms.Label
    Public WithEvents Price As System.Windows.Forms.Label
    Public WithEvents _Delivery_1 As System.Windows.Forms.Label
    Public WithEvents _Delivery_0 As System.Windows.Forms.Label
    Public WithEvents _Delivery_2 As System.Windows.Forms.Label
    Public WithEvents ListPrice As System.Windows.Forms.Label
    Public WithEvents Delivery As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents title As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AllReport))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Expires = New AxEditLib.AxfpDateTime
        Me.txtRef = New System.Windows.Forms.TextBox
        Me.ExData = New System.Windows.Forms.Panel
        Me.ExRate = New AxEditLib.AxfpDoubleSingle
        Me.ExchangeRatelbl = New System.Windows.Forms.Label
        Me.Monetary = New System.Windows.Forms.Label
        Me.DistLogo = New System.Windows.Forms.PictureBox
        Me.Abbrevs = New System.Windows.Forms.TextBox
        Me.Prices = New System.Windows.Forms.TextBox
        Me.Descriptions = New System.Windows.Forms.TextBox
        Me.SpecialDescription = New System.Windows.Forms.TextBox
        Me.txtCustom = New System.Windows.Forms.TextBox
        Me.txtDistrib = New System.Windows.Forms.TextBox
        Me.txtQuote = New System.Windows.Forms.TextBox
        Me.Customerlbl = New System.Windows.Forms.Label
        Me.Distributorlbl = New System.Windows.Forms.Label
        Me.Filelbl = New System.Windows.Forms.Label
        Me.Header = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Internet = New System.Windows.Forms.Label
        Me.Options = New System.Windows.Forms.Label
        Me._Line1_2 = New System.Windows.Forms.Label
        Me.Pricelbl = New System.Windows.Forms.Label
        Me.DescriptionList = New System.Windows.Forms.Label
        Me.TotalPrice = New System.Windows.Forms.Label
        Me.Address = New System.Windows.Forms.Label
        Me._title_0 = New System.Windows.Forms.Label
        Me._title_1 = New System.Windows.Forms.Label
        Me.myLogo = New System.Windows.Forms.PictureBox
        Me._Line1_0 = New System.Windows.Forms.Label
        Me._Line1_1 = New System.Windows.Forms.Label
        Me.config = New System.Windows.Forms.Label
        Me._Line1_7 = New System.Windows.Forms.Label
        Me.Configurator = New System.Windows.Forms.Label
        Me.DateSized = New System.Windows.Forms.Label
        Me._Line1_8 = New System.Windows.Forms.Label
        Me.DateLbl = New System.Windows.Forms.Label
        Me.Quotelbl = New System.Windows.Forms.Label
        Me.Price = New System.Windows.Forms.Label
        Me._Delivery_1 = New System.Windows.Forms.Label
        Me._Delivery_0 = New System.Windows.Forms.Label
        Me._Delivery_2 = New System.Windows.Forms.Label
        Me.ListPrice = New System.Windows.Forms.Label
        Me.Delivery = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.title = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        CType(Me.Expires, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExData.SuspendLayout()
        CType(Me.ExRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.myLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Delivery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.title, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Expires
        '
        Me.Expires.Location = New System.Drawing.Point(444, 260)
        Me.Expires.Name = "Expires"
        Me.Expires.OcxState = CType(resources.GetObject("Expires.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Expires.Size = New System.Drawing.Size(57, 19)
        Me.Expires.TabIndex = 36
        '
        'txtRef
        '
        Me.txtRef.AcceptsReturn = True
        Me.txtRef.BackColor = System.Drawing.SystemColors.Window
        Me.txtRef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRef.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRef.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRef.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRef.Location = New System.Drawing.Point(423, 136)
        Me.txtRef.MaxLength = 0
        Me.txtRef.Name = "txtRef"
        Me.txtRef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRef.Size = New System.Drawing.Size(169, 20)
        Me.txtRef.TabIndex = 32
        '
        'ExData
        '
        Me.ExData.BackColor = System.Drawing.Color.White
        Me.ExData.Controls.Add(Me.ExRate)
        Me.ExData.Controls.Add(Me.ExchangeRatelbl)
        Me.ExData.Controls.Add(Me.Monetary)
        Me.ExData.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExData.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExData.Location = New System.Drawing.Point(37, 758)
        Me.ExData.Name = "ExData"
        Me.ExData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExData.Size = New System.Drawing.Size(396, 24)
        Me.ExData.TabIndex = 26
        Me.ExData.Text = "Frame1"
        '
        'ExRate
        '
        Me.ExRate.Location = New System.Drawing.Point(205, 10)
        Me.ExRate.Name = "ExRate"
        Me.ExRate.OcxState = CType(resources.GetObject("ExRate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ExRate.Size = New System.Drawing.Size(57, 13)
        Me.ExRate.TabIndex = 27
        '
        'ExchangeRatelbl
        '
        Me.ExchangeRatelbl.AutoSize = True
        Me.ExchangeRatelbl.BackColor = System.Drawing.Color.White
        Me.ExchangeRatelbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExchangeRatelbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExchangeRatelbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExchangeRatelbl.Location = New System.Drawing.Point(0, 9)
        Me.ExchangeRatelbl.Name = "ExchangeRatelbl"
        Me.ExchangeRatelbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExchangeRatelbl.Size = New System.Drawing.Size(179, 14)
        Me.ExchangeRatelbl.TabIndex = 29
        Me.ExchangeRatelbl.Text = "Exchange Rate Used: 1 US Dollar = "
        '
        'Monetary
        '
        Me.Monetary.AutoSize = True
        Me.Monetary.BackColor = System.Drawing.Color.White
        Me.Monetary.Cursor = System.Windows.Forms.Cursors.Default
        Me.Monetary.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Monetary.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Monetary.Location = New System.Drawing.Point(272, 9)
        Me.Monetary.Name = "Monetary"
        Me.Monetary.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Monetary.Size = New System.Drawing.Size(39, 14)
        Me.Monetary.TabIndex = 28
        Me.Monetary.Text = "Label2"
        '
        'DistLogo
        '
        Me.DistLogo.BackColor = System.Drawing.Color.White
        Me.DistLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.DistLogo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistLogo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DistLogo.Location = New System.Drawing.Point(351, 167)
        Me.DistLogo.Name = "DistLogo"
        Me.DistLogo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DistLogo.Size = New System.Drawing.Size(264, 83)
        Me.DistLogo.TabIndex = 25
        Me.DistLogo.TabStop = False
        '
        'Abbrevs
        '
        Me.Abbrevs.AcceptsReturn = True
        Me.Abbrevs.BackColor = System.Drawing.Color.White
        Me.Abbrevs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Abbrevs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Abbrevs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrevs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Abbrevs.Location = New System.Drawing.Point(45, 431)
        Me.Abbrevs.MaxLength = 0
        Me.Abbrevs.Multiline = True
        Me.Abbrevs.Name = "Abbrevs"
        Me.Abbrevs.ReadOnly = True
        Me.Abbrevs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Abbrevs.Size = New System.Drawing.Size(110, 266)
        Me.Abbrevs.TabIndex = 19
        '
        'Prices
        '
        Me.Prices.AcceptsReturn = True
        Me.Prices.BackColor = System.Drawing.Color.White
        Me.Prices.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Prices.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Prices.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prices.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Prices.Location = New System.Drawing.Point(152, 434)
        Me.Prices.MaxLength = 0
        Me.Prices.Multiline = True
        Me.Prices.Name = "Prices"
        Me.Prices.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Prices.Size = New System.Drawing.Size(87, 262)
        Me.Prices.TabIndex = 18
        '
        'Descriptions
        '
        Me.Descriptions.AcceptsReturn = True
        Me.Descriptions.BackColor = System.Drawing.Color.White
        Me.Descriptions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Descriptions.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Descriptions.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descriptions.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Descriptions.Location = New System.Drawing.Point(267, 431)
        Me.Descriptions.MaxLength = 0
        Me.Descriptions.Multiline = True
        Me.Descriptions.Name = "Descriptions"
        Me.Descriptions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Descriptions.Size = New System.Drawing.Size(366, 267)
        Me.Descriptions.TabIndex = 17
        '
        'SpecialDescription
        '
        Me.SpecialDescription.AcceptsReturn = True
        Me.SpecialDescription.BackColor = System.Drawing.Color.White
        Me.SpecialDescription.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SpecialDescription.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SpecialDescription.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecialDescription.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SpecialDescription.Location = New System.Drawing.Point(41, 699)
        Me.SpecialDescription.MaxLength = 0
        Me.SpecialDescription.Multiline = True
        Me.SpecialDescription.Name = "SpecialDescription"
        Me.SpecialDescription.ReadOnly = True
        Me.SpecialDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpecialDescription.Size = New System.Drawing.Size(570, 61)
        Me.SpecialDescription.TabIndex = 16
        '
        'txtCustom
        '
        Me.txtCustom.AcceptsReturn = True
        Me.txtCustom.BackColor = System.Drawing.SystemColors.Window
        Me.txtCustom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCustom.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCustom.Location = New System.Drawing.Point(156, 261)
        Me.txtCustom.MaxLength = 0
        Me.txtCustom.Multiline = True
        Me.txtCustom.Name = "txtCustom"
        Me.txtCustom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCustom.Size = New System.Drawing.Size(181, 74)
        Me.txtCustom.TabIndex = 1
        '
        'txtDistrib
        '
        Me.txtDistrib.AcceptsReturn = True
        Me.txtDistrib.BackColor = System.Drawing.SystemColors.Window
        Me.txtDistrib.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDistrib.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDistrib.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDistrib.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDistrib.Location = New System.Drawing.Point(156, 168)
        Me.txtDistrib.MaxLength = 0
        Me.txtDistrib.Multiline = True
        Me.txtDistrib.Name = "txtDistrib"
        Me.txtDistrib.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDistrib.Size = New System.Drawing.Size(178, 84)
        Me.txtDistrib.TabIndex = 0
        '
        'txtQuote
        '
        Me.txtQuote.AcceptsReturn = True
        Me.txtQuote.BackColor = System.Drawing.SystemColors.Window
        Me.txtQuote.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtQuote.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtQuote.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuote.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQuote.Location = New System.Drawing.Point(113, 376)
        Me.txtQuote.MaxLength = 0
        Me.txtQuote.Name = "txtQuote"
        Me.txtQuote.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtQuote.Size = New System.Drawing.Size(441, 13)
        Me.txtQuote.TabIndex = 2
        Me.txtQuote.Text = "$"
        '
        'Customerlbl
        '
        Me.Customerlbl.AutoSize = True
        Me.Customerlbl.BackColor = System.Drawing.Color.White
        Me.Customerlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Customerlbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Customerlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Customerlbl.Location = New System.Drawing.Point(44, 259)
        Me.Customerlbl.Name = "Customerlbl"
        Me.Customerlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Customerlbl.Size = New System.Drawing.Size(64, 16)
        Me.Customerlbl.TabIndex = 35
        Me.Customerlbl.Text = "Customer"
        '
        'Distributorlbl
        '
        Me.Distributorlbl.AutoSize = True
        Me.Distributorlbl.BackColor = System.Drawing.Color.White
        Me.Distributorlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Distributorlbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Distributorlbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Distributorlbl.Location = New System.Drawing.Point(44, 166)
        Me.Distributorlbl.Name = "Distributorlbl"
        Me.Distributorlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Distributorlbl.Size = New System.Drawing.Size(67, 16)
        Me.Distributorlbl.TabIndex = 34
        Me.Distributorlbl.Text = "Distributor"
        '
        'Filelbl
        '
        Me.Filelbl.BackColor = System.Drawing.Color.White
        Me.Filelbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Filelbl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Filelbl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Filelbl.Location = New System.Drawing.Point(345, 138)
        Me.Filelbl.Name = "Filelbl"
        Me.Filelbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Filelbl.Size = New System.Drawing.Size(52, 15)
        Me.Filelbl.TabIndex = 33
        Me.Filelbl.Text = "File:"
        '
        'Header
        '
        Me.Header.BackColor = System.Drawing.Color.White
        Me.Header.Cursor = System.Windows.Forms.Cursors.Default
        Me.Header.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Header.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Header.Location = New System.Drawing.Point(492, 1)
        Me.Header.Name = "Header"
        Me.Header.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Header.Size = New System.Drawing.Size(197, 19)
        Me.Header.TabIndex = 31
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(346, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(181, 14)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Pneumatic Products "
        '
        'Internet
        '
        Me.Internet.BackColor = System.Drawing.Color.White
        Me.Internet.Cursor = System.Windows.Forms.Cursors.Default
        Me.Internet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Internet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Internet.Location = New System.Drawing.Point(346, 104)
        Me.Internet.Name = "Internet"
        Me.Internet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Internet.Size = New System.Drawing.Size(188, 28)
        Me.Internet.TabIndex = 24
        Me.Internet.Text = "EMail: Help@motion-products.example   HTTP://WWW.MOTION-PRODUCTS.EXAMPLE"
        '
        'Options
        '
        Me.Options.AutoSize = True
        Me.Options.BackColor = System.Drawing.Color.White
        Me.Options.Cursor = System.Windows.Forms.Cursors.Default
        Me.Options.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Options.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Options.Location = New System.Drawing.Point(42, 404)
        Me.Options.Name = "Options"
        Me.Options.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Options.Size = New System.Drawing.Size(54, 18)
        Me.Options.TabIndex = 23
        Me.Options.Text = "Option"
        '
        '_Line1_2
        '
        Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_2, CType(2, Short))
        Me._Line1_2.Location = New System.Drawing.Point(40, 430)
        Me._Line1_2.Name = "_Line1_2"
        Me._Line1_2.Size = New System.Drawing.Size(591, 1)
        Me._Line1_2.TabIndex = 37
        '
        'Pricelbl
        '
        Me.Pricelbl.BackColor = System.Drawing.Color.White
        Me.Pricelbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pricelbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pricelbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Pricelbl.Location = New System.Drawing.Point(178, 404)
        Me.Pricelbl.Name = "Pricelbl"
        Me.Pricelbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pricelbl.Size = New System.Drawing.Size(73, 15)
        Me.Pricelbl.TabIndex = 22
        Me.Pricelbl.Text = "Price"
        '
        'DescriptionList
        '
        Me.DescriptionList.AutoSize = True
        Me.DescriptionList.BackColor = System.Drawing.Color.White
        Me.DescriptionList.Cursor = System.Windows.Forms.Cursors.Default
        Me.DescriptionList.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DescriptionList.Location = New System.Drawing.Point(264, 404)
        Me.DescriptionList.Name = "DescriptionList"
        Me.DescriptionList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DescriptionList.Size = New System.Drawing.Size(88, 18)
        Me.DescriptionList.TabIndex = 21
        Me.DescriptionList.Text = "Description"
        '
        'TotalPrice
        '
        Me.TotalPrice.BackColor = System.Drawing.Color.White
        Me.TotalPrice.Cursor = System.Windows.Forms.Cursors.Default
        Me.TotalPrice.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPrice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TotalPrice.Location = New System.Drawing.Point(43, 684)
        Me.TotalPrice.Name = "TotalPrice"
        Me.TotalPrice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TotalPrice.Size = New System.Drawing.Size(243, 19)
        Me.TotalPrice.TabIndex = 20
        Me.TotalPrice.Visible = False
        '
        'Address
        '
        Me.Address.AutoSize = True
        Me.Address.BackColor = System.Drawing.Color.White
        Me.Address.Cursor = System.Windows.Forms.Cursors.Default
        Me.Address.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Address.Location = New System.Drawing.Point(43, 78)
        Me.Address.Name = "Address"
        Me.Address.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Address.Size = New System.Drawing.Size(384, 15)
        Me.Address.TabIndex = 13
        Me.Address.Text = "100 Example Road          Springfield, ST 00000           1-800-555-0100"
        '
        '_title_0
        '
        Me._title_0.BackColor = System.Drawing.Color.Transparent
        Me._title_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._title_0.Font = New System.Drawing.Font("Arial", 20.25!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._title_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.title.SetIndex(Me._title_0, CType(0, Short))
        Me._title_0.Location = New System.Drawing.Point(42, 47)
        Me._title_0.Name = "_title_0"
        Me._title_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._title_0.Size = New System.Drawing.Size(264, 30)
        Me._title_0.TabIndex = 12
        Me._title_0.Text = "Fenlenex, INC"
        '
        '_title_1
        '
        Me._title_1.BackColor = System.Drawing.Color.Transparent
        Me._title_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._title_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._title_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.title.SetIndex(Me._title_1, CType(1, Short))
        Me._title_1.Location = New System.Drawing.Point(346, 53)
        Me._title_1.Name = "_title_1"
        Me._title_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._title_1.Size = New System.Drawing.Size(192, 15)
        Me._title_1.TabIndex = 11
        Me._title_1.Text = "EXCELLENCE IN MOTION"
        '
        'myLogo
        '
        Me.myLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.myLogo.Image = CType(resources.GetObject("myLogo.Image"), System.Drawing.Image)
        Me.myLogo.Location = New System.Drawing.Point(546, 48)
        Me.myLogo.Name = "myLogo"
        Me.myLogo.Size = New System.Drawing.Size(78, 78)
        Me.myLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.myLogo.TabIndex = 38
        Me.myLogo.TabStop = False
        '
        '_Line1_0
        '
        Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_0, CType(0, Short))
        Me._Line1_0.Location = New System.Drawing.Point(38, 349)
        Me._Line1_0.Name = "_Line1_0"
        Me._Line1_0.Size = New System.Drawing.Size(585, 1)
        Me._Line1_0.TabIndex = 39
        '
        '_Line1_1
        '
        Me._Line1_1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_1, CType(1, Short))
        Me._Line1_1.Location = New System.Drawing.Point(45, 160)
        Me._Line1_1.Name = "_Line1_1"
        Me._Line1_1.Size = New System.Drawing.Size(585, 1)
        Me._Line1_1.TabIndex = 40
        '
        'config
        '
        Me.config.AutoSize = True
        Me.config.BackColor = System.Drawing.Color.White
        Me.config.Cursor = System.Windows.Forms.Cursors.Default
        Me.config.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.config.ForeColor = System.Drawing.SystemColors.ControlText
        Me.config.Location = New System.Drawing.Point(44, 352)
        Me.config.Name = "config"
        Me.config.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.config.Size = New System.Drawing.Size(85, 16)
        Me.config.TabIndex = 10
        Me.config.Text = "Configurator: "
        '
        '_Line1_7
        '
        Me._Line1_7.BackColor = System.Drawing.Color.Black
        Me.Line1.SetIndex(Me._Line1_7, CType(7, Short))
        Me._Line1_7.Location = New System.Drawing.Point(38, 372)
        Me._Line1_7.Name = "_Line1_7"
        Me._Line1_7.Size = New System.Drawing.Size(585, 1)
        Me._Line1_7.TabIndex = 41
        '
        'Configurator
        '
        Me.Configurator.AutoSize = True
        Me.Configurator.BackColor = System.Drawing.Color.White
        Me.Configurator.Cursor = System.Windows.Forms.Cursors.Default
        Me.Configurator.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Configurator.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Configurator.Location = New System.Drawing.Point(132, 352)
        Me.Configurator.Name = "Configurator"
        Me.Configurator.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Configurator.Size = New System.Drawing.Size(0, 15)
        Me.Configurator.TabIndex = 9
        '
        'DateSized
        '
        Me.DateSized.AutoSize = True
        Me.DateSized.BackColor = System.Drawing.Color.White
        Me.DateSized.Cursor = System.Windows.Forms.Cursors.Default
        Me.DateSized.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateSized.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DateSized.Location = New System.Drawing.Point(101, 141)
        Me.DateSized.Name = "DateSized"
        Me.DateSized.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateSized.Size = New System.Drawing.Size(0, 15)
        Me.DateSized.TabIndex = 8
        '
        '_Line1_8
        '
        Me._Line1_8.BackColor = System.Drawing.Color.Black
        Me.Line1.SetIndex(Me._Line1_8, CType(8, Short))
        Me._Line1_8.Location = New System.Drawing.Point(38, 396)
        Me._Line1_8.Name = "_Line1_8"
        Me._Line1_8.Size = New System.Drawing.Size(585, 1)
        Me._Line1_8.TabIndex = 42
        '
        'DateLbl
        '
        Me.DateLbl.BackColor = System.Drawing.Color.White
        Me.DateLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.DateLbl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DateLbl.Location = New System.Drawing.Point(44, 140)
        Me.DateLbl.Name = "DateLbl"
        Me.DateLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateLbl.Size = New System.Drawing.Size(47, 14)
        Me.DateLbl.TabIndex = 6
        Me.DateLbl.Text = "Date:"
        '
        'Quotelbl
        '
        Me.Quotelbl.AutoSize = True
        Me.Quotelbl.BackColor = System.Drawing.Color.White
        Me.Quotelbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Quotelbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quotelbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Quotelbl.Location = New System.Drawing.Point(344, 262)
        Me.Quotelbl.Name = "Quotelbl"
        Me.Quotelbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Quotelbl.Size = New System.Drawing.Size(78, 14)
        Me.Quotelbl.TabIndex = 4
        Me.Quotelbl.Text = "Quote Expires:"
        '
        'Price
        '
        Me.Price.AutoSize = True
        Me.Price.BackColor = System.Drawing.Color.White
        Me.Price.Cursor = System.Windows.Forms.Cursors.Default
        Me.Price.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Price.Location = New System.Drawing.Point(113, 377)
        Me.Price.Name = "Price"
        Me.Price.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Price.Size = New System.Drawing.Size(33, 16)
        Me.Price.TabIndex = 3
        Me.Price.Text = "34.5"
        '
        '_Delivery_1
        '
        Me._Delivery_1.BackColor = System.Drawing.Color.White
        Me._Delivery_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Delivery_1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Delivery_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Delivery.SetIndex(Me._Delivery_1, CType(1, Short))
        Me._Delivery_1.Location = New System.Drawing.Point(34, 6)
        Me._Delivery_1.Name = "_Delivery_1"
        Me._Delivery_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Delivery_1.Size = New System.Drawing.Size(443, 30)
        Me._Delivery_1.TabIndex = 14
        Me._Delivery_1.Text = "Standard 5 Day Delivery "
        Me._Delivery_1.Visible = False
        '
        '_Delivery_0
        '
        Me._Delivery_0.BackColor = System.Drawing.Color.White
        Me._Delivery_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Delivery_0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Delivery_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Delivery.SetIndex(Me._Delivery_0, CType(0, Short))
        Me._Delivery_0.Location = New System.Drawing.Point(49, 11)
        Me._Delivery_0.Name = "_Delivery_0"
        Me._Delivery_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Delivery_0.Size = New System.Drawing.Size(442, 30)
        Me._Delivery_0.TabIndex = 5
        Me._Delivery_0.Text = "Modified Standard: Standard 5 day delivery does not apply"
        Me._Delivery_0.Visible = False
        '
        '_Delivery_2
        '
        Me._Delivery_2.BackColor = System.Drawing.Color.White
        Me._Delivery_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Delivery_2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Delivery_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Delivery.SetIndex(Me._Delivery_2, CType(2, Short))
        Me._Delivery_2.Location = New System.Drawing.Point(51, 10)
        Me._Delivery_2.Name = "_Delivery_2"
        Me._Delivery_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Delivery_2.Size = New System.Drawing.Size(451, 30)
        Me._Delivery_2.TabIndex = 15
        Me._Delivery_2.Text = "Special Screw: 6 week Delivery"
        Me._Delivery_2.Visible = False
        '
        'ListPrice
        '
        Me.ListPrice.AutoSize = True
        Me.ListPrice.BackColor = System.Drawing.Color.White
        Me.ListPrice.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListPrice.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListPrice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListPrice.Location = New System.Drawing.Point(45, 377)
        Me.ListPrice.Name = "ListPrice"
        Me.ListPrice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListPrice.Size = New System.Drawing.Size(42, 16)
        Me.ListPrice.TabIndex = 7
        Me.ListPrice.Text = "Price:"
        '
        'AllReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(648, 842)
        Me.ControlBox = False
        Me.Controls.Add(Me.Expires)
        Me.Controls.Add(Me.txtRef)
        Me.Controls.Add(Me.ExData)
        Me.Controls.Add(Me.DistLogo)
        Me.Controls.Add(Me.Abbrevs)
        Me.Controls.Add(Me.Prices)
        Me.Controls.Add(Me.Descriptions)
        Me.Controls.Add(Me.SpecialDescription)
        Me.Controls.Add(Me.txtCustom)
        Me.Controls.Add(Me.txtDistrib)
        Me.Controls.Add(Me.txtQuote)
        Me.Controls.Add(Me.Customerlbl)
        Me.Controls.Add(Me.Distributorlbl)
        Me.Controls.Add(Me.Filelbl)
        Me.Controls.Add(Me.Header)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Internet)
        Me.Controls.Add(Me.Options)
        Me.Controls.Add(Me._Line1_2)
        Me.Controls.Add(Me.Pricelbl)
        Me.Controls.Add(Me.DescriptionList)
        Me.Controls.Add(Me.TotalPrice)
        Me.Controls.Add(Me.Address)
        Me.Controls.Add(Me._title_0)
        Me.Controls.Add(Me._title_1)
        Me.Controls.Add(Me.myLogo)
        Me.Controls.Add(Me._Line1_0)
        Me.Controls.Add(Me._Line1_1)
        Me.Controls.Add(Me.config)
        Me.Controls.Add(Me._Line1_7)
        Me.Controls.Add(Me.Configurator)
        Me.Controls.Add(Me.DateSized)
        Me.Controls.Add(Me._Line1_8)
        Me.Controls.Add(Me.DateLbl)
        Me.Controls.Add(Me.Quotelbl)
        Me.Controls.Add(Me.Price)
        Me.Controls.Add(Me._Delivery_1)
        Me.Controls.Add(Me._Delivery_0)
        Me.Controls.Add(Me._Delivery_2)
        Me.Controls.Add(Me.ListPrice)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(854, 1074)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(654, 874)
        Me.Name = "AllReport"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Sizing Report"
        CType(Me.Expires, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExData.ResumeLayout(False)
        Me.ExData.PerformLayout()
        CType(Me.ExRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.myLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Delivery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.title, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
