<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Info
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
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
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Public WithEvents lblInfo As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Info))
		Me.cmdOK = New System.Windows.Forms.Button()
		Me.lblInfo = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'cmdOK
		'
		Me.cmdOK.Location = New System.Drawing.Point(344, 240)
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.Size = New System.Drawing.Size(73, 24)
		Me.cmdOK.TabIndex = 0
		Me.cmdOK.Text = "OK"
		'
		'lblInfo
		'
		Me.lblInfo.Location = New System.Drawing.Point(16, 16)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.Size = New System.Drawing.Size(400, 216)
		Me.lblInfo.TabIndex = 1
		Me.lblInfo.Text = "Detta program beräknar kylbehovet för ett givet kyl- eller frysrum." & vbLf & vbLf & _
		  "För att göra datorprogrammet enkelt att använda har vissa förenklingar gjorts i beräkningar och antal indataparametrar. " & _
		  "Detta medför att användaren måste kontrollera resultatet och att" & vbLf & _
		  "ANVÄNDAREN ENSAMT ANSVARAR FÖR RIKTIGHETEN I RESULTATET." & vbLf & vbLf & _
		  "Information om hur programmet fungerar finns i hjälpavsnitten som nås genom att klicka på menyn(?) eller genom att trycka på F1." & vbLf & vbLf & _
		  "Har ni frågor om detta program kan ni maila dataprogram@caltavex.se"
		'
		'Info
		'
		Me.AcceptButton = Me.cmdOK
		Me.ClientSize = New System.Drawing.Size(432, 276)
		Me.Controls.Add(Me.cmdOK)
		Me.Controls.Add(Me.lblInfo)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Info"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Information"
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
