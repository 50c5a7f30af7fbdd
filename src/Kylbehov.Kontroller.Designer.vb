Partial Class Kylbehov
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents mnuPart3 As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuPart4 As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents Mnuspec As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuPart5 As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuPart6 As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents bind1 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuHelpOnHelp As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents Information As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents Om2 As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Public WithEvents Inkommandeluft As System.Windows.Forms.TextBox
	Public WithEvents DörrOfta As System.Windows.Forms.RadioButton
	Public WithEvents Ventilationsvärme As System.Windows.Forms.TextBox
	Public WithEvents DörrNormal As System.Windows.Forms.RadioButton
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents QTransmission As System.Windows.Forms.TextBox
	Public WithEvents QTak As System.Windows.Forms.TextBox
	Public WithEvents QGolv As System.Windows.Forms.TextBox
	Public WithEvents QVägg4 As System.Windows.Forms.TextBox
	Public WithEvents QVägg3 As System.Windows.Forms.TextBox
	Public WithEvents QVägg2 As System.Windows.Forms.TextBox
	Public WithEvents QVägg1 As System.Windows.Forms.TextBox
	Public WithEvents Command3D6 As System.Windows.Forms.Button
	Public WithEvents Command3D5 As System.Windows.Forms.Button
	Public WithEvents Command3D4 As System.Windows.Forms.Button
	Public WithEvents Command3D3 As System.Windows.Forms.Button
	Public WithEvents Command3D2 As System.Windows.Forms.Button
	Public WithEvents Command3D1 As System.Windows.Forms.Button
	Public WithEvents VGT6 As System.Windows.Forms.TextBox
	Public WithEvents VGT5 As System.Windows.Forms.TextBox
	Public WithEvents VGT4 As System.Windows.Forms.TextBox
	Public WithEvents VGT3 As System.Windows.Forms.TextBox
	Public WithEvents VGT2 As System.Windows.Forms.TextBox
	Public WithEvents VGT1 As System.Windows.Forms.TextBox
	Public WithEvents OmgTak As System.Windows.Forms.TextBox
#End Region 
End Class
