<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	Private Sub ReleaseResources(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		Dispose(True)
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
	Public ToolTipMain As System.Windows.Forms.ToolTip
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents lblComments As System.Windows.Forms.Label
	Public WithEvents imgAppIcon As System.Windows.Forms.PictureBox
	Public WithEvents lblTrademark As System.Windows.Forms.Label
	Public WithEvents lblCopyright As System.Windows.Forms.Label
	Public WithEvents lblCompany As System.Windows.Forms.Label
	Public WithEvents lblAppName As System.Windows.Forms.Label
	Public WithEvents lblVersion As System.Windows.Forms.Label
	Public WithEvents lblDescription As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutBox))
		Me.ToolTipMain = New System.Windows.Forms.ToolTip(components)
		Me.cmdOK = New System.Windows.Forms.Button()
		Me.Line2 = New System.Windows.Forms.Label()
		Me.Line1 = New System.Windows.Forms.Label()
		Me.lblComments = New System.Windows.Forms.Label()
		Me.imgAppIcon = New System.Windows.Forms.PictureBox()
		Me.lblTrademark = New System.Windows.Forms.Label()
		Me.lblCopyright = New System.Windows.Forms.Label()
		Me.lblCompany = New System.Windows.Forms.Label()
		Me.lblAppName = New System.Windows.Forms.Label()
		Me.lblVersion = New System.Windows.Forms.Label()
		Me.lblDescription = New System.Windows.Forms.Label()
		CType(Me.imgAppIcon, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdOK
		'
		Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOK.Location = New System.Drawing.Point(280, 288)
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOK.Size = New System.Drawing.Size(73, 24)
		Me.cmdOK.TabIndex = 3
		Me.cmdOK.Text = "OK"
		Me.cmdOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.cmdOK.UseVisualStyleBackColor = False
		'
		'Line2
		'
		Me.Line2.BackColor = System.Drawing.Color.Red
		Me.Line2.Enabled = False
		Me.Line2.Location = New System.Drawing.Point(64, 200)
		Me.Line2.Name = "Line2"
		Me.Line2.Size = New System.Drawing.Size(288, 1)
		Me.Line2.TabIndex = 4
		'
		'Line1
		'
		Me.Line1.BackColor = System.Drawing.Color.Red
		Me.Line1.Enabled = False
		Me.Line1.Location = New System.Drawing.Point(64, 120)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(288, 1)
		Me.Line1.TabIndex = 5
		'
		'lblComments
		'
		Me.lblComments.BackColor = System.Drawing.SystemColors.Control
		Me.lblComments.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblComments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblComments.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblComments.Location = New System.Drawing.Point(64, 96)
		Me.lblComments.Name = "lblComments"
		Me.lblComments.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblComments.Size = New System.Drawing.Size(273, 17)
		Me.lblComments.TabIndex = 7
		Me.lblComments.Text = "Comments"
		'
		'imgAppIcon
		'
		Me.imgAppIcon.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgAppIcon.Location = New System.Drawing.Point(8, 24)
		Me.imgAppIcon.Name = "imgAppIcon"
		Me.imgAppIcon.Size = New System.Drawing.Size(41, 41)
		Me.imgAppIcon.TabIndex = 8
		Me.imgAppIcon.TabStop = False
		'
		'lblTrademark
		'
		Me.lblTrademark.BackColor = System.Drawing.SystemColors.Control
		Me.lblTrademark.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTrademark.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTrademark.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblTrademark.Location = New System.Drawing.Point(64, 176)
		Me.lblTrademark.Name = "lblTrademark"
		Me.lblTrademark.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTrademark.Size = New System.Drawing.Size(273, 16)
		Me.lblTrademark.TabIndex = 6
		Me.lblTrademark.Text = "® Trademark"
		'
		'lblCopyright
		'
		Me.lblCopyright.BackColor = System.Drawing.SystemColors.Control
		Me.lblCopyright.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCopyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCopyright.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblCopyright.Location = New System.Drawing.Point(64, 160)
		Me.lblCopyright.Name = "lblCopyright"
		Me.lblCopyright.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCopyright.Size = New System.Drawing.Size(273, 16)
		Me.lblCopyright.TabIndex = 5
		Me.lblCopyright.Text = "© Copyright.  All rights reserved."
		'
		'lblCompany
		'
		Me.lblCompany.BackColor = System.Drawing.SystemColors.Control
		Me.lblCompany.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCompany.Font = New System.Drawing.Font("Times New Roman", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCompany.ForeColor = System.Drawing.Color.Blue
		Me.lblCompany.Location = New System.Drawing.Point(64, 128)
		Me.lblCompany.Name = "lblCompany"
		Me.lblCompany.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCompany.Size = New System.Drawing.Size(273, 33)
		Me.lblCompany.TabIndex = 4
		Me.lblCompany.Text = "Company Name"
		'
		'lblAppName
		'
		Me.lblAppName.BackColor = System.Drawing.SystemColors.Control
		Me.lblAppName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAppName.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAppName.ForeColor = System.Drawing.Color.Blue
		Me.lblAppName.Location = New System.Drawing.Point(64, 18)
		Me.lblAppName.Name = "lblAppName"
		Me.lblAppName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAppName.Size = New System.Drawing.Size(271, 30)
		Me.lblAppName.TabIndex = 0
		Me.lblAppName.Text = "Kylbehov 2.5"
		Me.lblAppName.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblVersion
		'
		Me.lblVersion.BackColor = System.Drawing.SystemColors.Control
		Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVersion.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblVersion.Location = New System.Drawing.Point(64, 56)
		Me.lblVersion.Name = "lblVersion"
		Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblVersion.Size = New System.Drawing.Size(273, 16)
		Me.lblVersion.TabIndex = 1
		Me.lblVersion.Text = "Major Version, Minor Version + Revision"
		'
		'lblDescription
		'
		Me.lblDescription.BackColor = System.Drawing.SystemColors.Control
		Me.lblDescription.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDescription.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblDescription.Location = New System.Drawing.Point(66, 74)
		Me.lblDescription.Name = "lblDescription"
		Me.lblDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDescription.Size = New System.Drawing.Size(273, 16)
		Me.lblDescription.TabIndex = 2
		Me.lblDescription.Text = "File  Description"
		'
		'AboutBox
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(390, 326)
		Me.Controls.Add(Me.cmdOK)
		Me.Controls.Add(Me.Line2)
		Me.Controls.Add(Me.Line1)
		Me.Controls.Add(Me.lblComments)
		Me.Controls.Add(Me.imgAppIcon)
		Me.Controls.Add(Me.lblTrademark)
		Me.Controls.Add(Me.lblCopyright)
		Me.Controls.Add(Me.lblCompany)
		Me.Controls.Add(Me.lblAppName)
		Me.Controls.Add(Me.lblVersion)
		Me.Controls.Add(Me.lblDescription)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(148, 172)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "AboutBox"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Om"
		CType(Me.imgAppIcon, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
