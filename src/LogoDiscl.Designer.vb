Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class LogoDiscl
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
    Public WithEvents Logo As System.Windows.Forms.PictureBox
    Public WithEvents Disclaimer As System.Windows.Forms.Label
    Public WithEvents Accept As System.Windows.Forms.Button
    Public WithEvents Decline As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Logo = New System.Windows.Forms.PictureBox
        Me.Disclaimer = New System.Windows.Forms.Label
        Me.Accept = New System.Windows.Forms.Button
        Me.Decline = New System.Windows.Forms.Button
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Logo
        '
        Me.Logo.Image = My.Resources.Resources.MXP_Cover_1_CRW_2224angle
        Me.Logo.Location = New System.Drawing.Point(12, 12)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(456, 150)
        Me.Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Logo.TabIndex = 3
        Me.Logo.TabStop = False
        '
        'Disclaimer
        '
        Me.Disclaimer.BackColor = System.Drawing.Color.White
        Me.Disclaimer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Disclaimer.Location = New System.Drawing.Point(12, 172)
        Me.Disclaimer.Name = "Disclaimer"
        Me.Disclaimer.Size = New System.Drawing.Size(456, 110)
        Me.Disclaimer.TabIndex = 2
        Me.Disclaimer.Text = "This program helps to choose a Fenlenex pneumatic actuator. Its results are estimates " & _
            "worked out from the data you enter and from catalogue ratings; they are no guarantee " & _
            "that an actuator suits an application. The user remains responsible for checking the " & _
            "selection, the loads, the speeds and the safety of the machine. Fenlenex accepts no " & _
            "liability for damage arising from the use of these results." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Click Accept to agree and go on, or Decline to leave the program."
        '
        'Accept
        '
        Me.Accept.BackColor = System.Drawing.Color.LightGray
        Me.Accept.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Accept.Location = New System.Drawing.Point(288, 292)
        Me.Accept.Name = "Accept"
        Me.Accept.Size = New System.Drawing.Size(82, 32)
        Me.Accept.TabIndex = 0
        Me.Accept.Text = "Accept"
        Me.Accept.UseVisualStyleBackColor = False
        '
        'Decline
        '
        Me.Decline.BackColor = System.Drawing.Color.LightGray
        Me.Decline.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Decline.Location = New System.Drawing.Point(386, 292)
        Me.Decline.Name = "Decline"
        Me.Decline.Size = New System.Drawing.Size(82, 32)
        Me.Decline.TabIndex = 1
        Me.Decline.Text = "Decline"
        Me.Decline.UseVisualStyleBackColor = False
        '
        'LogoDiscl
        '
        Me.AcceptButton = Me.Accept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(480, 336)
        Me.ControlBox = False
        Me.Controls.Add(Me.Logo)
        Me.Controls.Add(Me.Disclaimer)
        Me.Controls.Add(Me.Accept)
        Me.Controls.Add(Me.Decline)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LogoDiscl"
        Me.ShowInTaskbar = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fenlenex Pneumatic Sizing and Selection Software"
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
