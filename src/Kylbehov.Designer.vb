Partial Class Kylbehov
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kylbehov))
		Me.ToolTipMain = New System.Windows.Forms.ToolTip(Me.components)
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip
		Me.Arkiv = New System.Windows.Forms.ToolStripMenuItem
		Me.Skrivut = New System.Windows.Forms.ToolStripMenuItem
		Me.Delning2 = New System.Windows.Forms.ToolStripSeparator
		Me.Avsluta1 = New System.Windows.Forms.ToolStripMenuItem
		Me.Visa = New System.Windows.Forms.ToolStripMenuItem
		Me.Databaslivsm = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuContens = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuPart1 = New System.Windows.Forms.ToolStripMenuItem
		Me.Mnuinstru = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuPart2 = New System.Windows.Forms.ToolStripMenuItem
		Me.MnuVGGT = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuPart3 = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuPart4 = New System.Windows.Forms.ToolStripMenuItem
		Me.Mnuspec = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuPart5 = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuPart6 = New System.Windows.Forms.ToolStripMenuItem
		Me.bind1 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuHelpOnHelp = New System.Windows.Forms.ToolStripMenuItem
		Me.Information = New System.Windows.Forms.ToolStripMenuItem
		Me.Om2 = New System.Windows.Forms.ToolStripMenuItem
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me.Inkommandeluft = New System.Windows.Forms.TextBox
		Me.DörrOfta = New System.Windows.Forms.RadioButton
		Me.Ventilationsvärme = New System.Windows.Forms.TextBox
		Me.DörrNormal = New System.Windows.Forms.RadioButton
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me.QTransmission = New System.Windows.Forms.TextBox
		Me.QTak = New System.Windows.Forms.TextBox
		Me.QGolv = New System.Windows.Forms.TextBox
		Me.QVägg4 = New System.Windows.Forms.TextBox
		Me.QVägg3 = New System.Windows.Forms.TextBox
		Me.QVägg2 = New System.Windows.Forms.TextBox
		Me.QVägg1 = New System.Windows.Forms.TextBox
		Me.Command3D6 = New System.Windows.Forms.Button
		Me.Command3D5 = New System.Windows.Forms.Button
		Me.Command3D4 = New System.Windows.Forms.Button
		Me.Command3D3 = New System.Windows.Forms.Button
		Me.Command3D2 = New System.Windows.Forms.Button
		Me.Command3D1 = New System.Windows.Forms.Button
		Me.VGT6 = New System.Windows.Forms.TextBox
		Me.VGT5 = New System.Windows.Forms.TextBox
		Me.VGT4 = New System.Windows.Forms.TextBox
		Me.VGT3 = New System.Windows.Forms.TextBox
		Me.VGT2 = New System.Windows.Forms.TextBox
		Me.VGT1 = New System.Windows.Forms.TextBox
		Me.OmgTak = New System.Windows.Forms.TextBox
		Me.OmgGolv = New System.Windows.Forms.TextBox
		Me.Omgvägg4 = New System.Windows.Forms.TextBox
		Me.Omgvägg3 = New System.Windows.Forms.TextBox
		Me.Omgvägg2 = New System.Windows.Forms.TextBox
		Me.Omgvägg1 = New System.Windows.Forms.TextBox
		Me.Yta = New System.Windows.Forms.TextBox
		Me.Volym = New System.Windows.Forms.TextBox
		Me.Rumtemp = New System.Windows.Forms.TextBox
		Me.Höjd = New System.Windows.Forms.TextBox
		Me.Bredd = New System.Windows.Forms.TextBox
		Me.Längd = New System.Windows.Forms.TextBox
		Me.Label73 = New System.Windows.Forms.Label
		Me.Label72 = New System.Windows.Forms.Label
		Me.Label71 = New System.Windows.Forms.Label
		Me.Label70 = New System.Windows.Forms.Label
		Me.Label69 = New System.Windows.Forms.Label
		Me.Label68 = New System.Windows.Forms.Label
		Me.Label67 = New System.Windows.Forms.Label
		Me.Label66 = New System.Windows.Forms.Label
		Me.Label65 = New System.Windows.Forms.Label
		Me.Label64 = New System.Windows.Forms.Label
		Me.Label63 = New System.Windows.Forms.Label
		Me.Label62 = New System.Windows.Forms.Label
		Me.Label61 = New System.Windows.Forms.Label
		Me.Label60 = New System.Windows.Forms.Label
		Me.Label59 = New System.Windows.Forms.Label
		Me.Label58 = New System.Windows.Forms.Label
		Me.Label57 = New System.Windows.Forms.Label
		Me.Label56 = New System.Windows.Forms.Label
		Me.Label55 = New System.Windows.Forms.Label
		Me.Label54 = New System.Windows.Forms.Label
		Me.Label53 = New System.Windows.Forms.Label
		Me.Label52 = New System.Windows.Forms.Label
		Me.Label50 = New System.Windows.Forms.Label
		Me.Label49 = New System.Windows.Forms.Label
		Me.Label46 = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.CMDialog1Open = New System.Windows.Forms.OpenFileDialog
		Me.CMDialog1Save = New System.Windows.Forms.SaveFileDialog
		Me.CMDialog1Font = New System.Windows.Forms.FontDialog
		Me.CMDialog1Color = New System.Windows.Forms.ColorDialog
		Me.CMDialog1Print = New System.Windows.Forms.PrintDialog
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.Viktmogning = New System.Windows.Forms.TextBox
		Me.Mogningsvärme1 = New System.Windows.Forms.TextBox
		Me.Nedkylningvaror = New System.Windows.Forms.TextBox
		Me.Mogningsvärmevaror = New System.Windows.Forms.TextBox
		Me.Totaltkylbehovvaror = New System.Windows.Forms.TextBox
		Me.tempsänk = New System.Windows.Forms.TextBox
		Me.spec = New System.Windows.Forms.TextBox
		Me.Varuin = New System.Windows.Forms.TextBox
		Me.Varorspec = New System.Windows.Forms.RadioButton
		Me.OmsättningSpec = New System.Windows.Forms.RadioButton
		Me.OmsättningM = New System.Windows.Forms.RadioButton
		Me.OmsättningN = New System.Windows.Forms.RadioButton
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.Panelmogning = New System.Windows.Forms.Label
		Me.Panelnedkylning = New System.Windows.Forms.Label
		Me.Label48 = New System.Windows.Forms.Label
		Me.Label47 = New System.Windows.Forms.Label
		Me.Label51 = New System.Windows.Forms.Label
		Me.Lab3 = New System.Windows.Forms.Label
		Me.Lab2 = New System.Windows.Forms.Label
		Me.Lab1 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.Pan3 = New System.Windows.Forms.Label
		Me.Pan2 = New System.Windows.Forms.Label
		Me.Pan1 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Säkfaktor = New System.Windows.Forms.TextBox
		Me.Komptid = New System.Windows.Forms.TextBox
		Me.Avsluta = New System.Windows.Forms.Button
		Me.Skrivutknp = New System.Windows.Forms.Button
		Me.Totalt = New System.Windows.Forms.TextBox
		Me.Säksum = New System.Windows.Forms.TextBox
		Me.Komptidsum = New System.Windows.Forms.TextBox
		Me.Netto = New System.Windows.Forms.TextBox
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Fläktval = New System.Windows.Forms.CheckBox
		Me.Avfrostval = New System.Windows.Forms.CheckBox
		Me.Övrigvärme = New System.Windows.Forms.TextBox
		Me.Människor = New System.Windows.Forms.TextBox
		Me.Fläktmotorer = New System.Windows.Forms.TextBox
		Me.Avfrostv = New System.Windows.Forms.TextBox
		Me.Belyseffekt = New System.Windows.Forms.TextBox
		Me.Belystid = New System.Windows.Forms.TextBox
		Me.Belysning = New System.Windows.Forms.TextBox
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
		Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
		Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
		Me.HelpHtmlLocal = New System.Windows.Forms.HelpProvider
		Me.MainMenu1.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'MainMenu1
		'
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Arkiv, Me.Visa, Me.mnuHelp})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(642, 24)
		Me.MainMenu1.TabIndex = 135
		'
		'Arkiv
		'
		Me.Arkiv.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Skrivut, Me.Delning2, Me.Avsluta1})
		Me.Arkiv.Name = "Arkiv"
		Me.Arkiv.Size = New System.Drawing.Size(46, 20)
		Me.Arkiv.Text = "Arkiv"
		'
		'Skrivut
		'
		Me.Skrivut.Name = "Skrivut"
		Me.Skrivut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
		Me.Skrivut.Size = New System.Drawing.Size(154, 22)
		Me.Skrivut.Text = "Skriv &ut"
		'
		'Delning2
		'
		Me.Delning2.Name = "Delning2"
		Me.Delning2.Size = New System.Drawing.Size(151, 6)
		'
		'Avsluta1
		'
		Me.Avsluta1.Name = "Avsluta1"
		Me.Avsluta1.Size = New System.Drawing.Size(154, 22)
		Me.Avsluta1.Text = "&Avsluta"
		'
		'Visa
		'
		Me.Visa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Databaslivsm})
		Me.Visa.Name = "Visa"
		Me.Visa.Size = New System.Drawing.Size(40, 20)
		Me.Visa.Text = "Visa"
		'
		'Databaslivsm
		'
		Me.Databaslivsm.Name = "Databaslivsm"
		Me.Databaslivsm.Size = New System.Drawing.Size(155, 22)
		Me.Databaslivsm.Text = "&Livsmedelsdata"
		'
		'mnuHelp
		'
		Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuContens, Me.mnuPart1, Me.Mnuinstru, Me.mnuPart2, Me.MnuVGGT, Me.mnuPart3, Me.mnuPart4, Me.Mnuspec, Me.mnuPart5, Me.mnuPart6, Me.bind1, Me.mnuHelpOnHelp, Me.Information, Me.Om2})
		Me.mnuHelp.Name = "mnuHelp"
		Me.mnuHelp.Size = New System.Drawing.Size(24, 20)
		Me.mnuHelp.Text = "&?"
		'
		'mnuContens
		'
		Me.mnuContens.Name = "mnuContens"
		Me.mnuContens.Size = New System.Drawing.Size(231, 22)
		Me.mnuContens.Text = "&Innehåll"
		'
		'mnuPart1
		'
		Me.mnuPart1.Name = "mnuPart1"
		Me.mnuPart1.Size = New System.Drawing.Size(231, 22)
		Me.mnuPart1.Text = "&Allmänt"
		'
		'Mnuinstru
		'
		Me.Mnuinstru.Name = "Mnuinstru"
		Me.Mnuinstru.Size = New System.Drawing.Size(231, 22)
		Me.Mnuinstru.Text = "&Snabbinstruktion"
		'
		'mnuPart2
		'
		Me.mnuPart2.Name = "mnuPart2"
		Me.mnuPart2.Size = New System.Drawing.Size(231, 22)
		Me.mnuPart2.Text = "&Transmission"
		'
		'MnuVGGT
		'
		Me.MnuVGGT.Name = "MnuVGGT"
		Me.MnuVGGT.Size = New System.Drawing.Size(231, 22)
		Me.MnuVGGT.Text = "V&ärmegenomgångstal"
		'
		'mnuPart3
		'
		Me.mnuPart3.Name = "mnuPart3"
		Me.mnuPart3.Size = New System.Drawing.Size(231, 22)
		Me.mnuPart3.Text = "&Ventilationsvärme"
		'
		'mnuPart4
		'
		Me.mnuPart4.Name = "mnuPart4"
		Me.mnuPart4.Size = New System.Drawing.Size(231, 22)
		Me.mnuPart4.Text = "&Kylbehov för varor"
		'
		'Mnuspec
		'
		Me.Mnuspec.Name = "Mnuspec"
		Me.Mnuspec.Size = New System.Drawing.Size(231, 22)
		Me.Mnuspec.Text = "Kylb&ehov för varor, specifierat"
		'
		'mnuPart5
		'
		Me.mnuPart5.Name = "mnuPart5"
		Me.mnuPart5.Size = New System.Drawing.Size(231, 22)
		Me.mnuPart5.Text = "&Övrig värme"
		'
		'mnuPart6
		'
		Me.mnuPart6.Name = "mnuPart6"
		Me.mnuPart6.Size = New System.Drawing.Size(231, 22)
		Me.mnuPart6.Text = "Totalt k&ylbehov"
		'
		'bind1
		'
		Me.bind1.Name = "bind1"
		Me.bind1.Size = New System.Drawing.Size(228, 6)
		'
		'mnuHelpOnHelp
		'
		Me.mnuHelpOnHelp.Name = "mnuHelpOnHelp"
		Me.mnuHelpOnHelp.Size = New System.Drawing.Size(231, 22)
		Me.mnuHelpOnHelp.Text = "&Hjälp för Hjälpsystemet"
		'
		'Information
		'
		Me.Information.Name = "Information"
		Me.Information.Size = New System.Drawing.Size(231, 22)
		Me.Information.Text = "I&nformation"
		'
		'Om2
		'
		Me.Om2.Name = "Om2"
		Me.Om2.Size = New System.Drawing.Size(231, 22)
		Me.Om2.Text = "&Om"
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Controls.Add(Me.Inkommandeluft)
		Me.Frame5.Controls.Add(Me.DörrOfta)
		Me.Frame5.Controls.Add(Me.Ventilationsvärme)
		Me.Frame5.Controls.Add(Me.DörrNormal)
		Me.Frame5.Controls.Add(Me.Label10)
		Me.Frame5.Controls.Add(Me.Label9)
		Me.Frame5.Controls.Add(Me.Label6)
		Me.Frame5.Controls.Add(Me.Label5)
		Me.Frame5.Controls.Add(Me.Label4)
		Me.Frame5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Frame5, "html\ventilationsverme.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Frame5, System.Windows.Forms.HelpNavigator.Topic)
		Me.Frame5.Location = New System.Drawing.Point(0, 385)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Frame5, True)
		Me.Frame5.Size = New System.Drawing.Size(310, 111)
		Me.Frame5.TabIndex = 134
		Me.Frame5.TabStop = False
		'
		'Inkommandeluft
		'
		Me.Inkommandeluft.AcceptsReturn = True
		Me.Inkommandeluft.BackColor = System.Drawing.SystemColors.Window
		Me.Inkommandeluft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Inkommandeluft.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Inkommandeluft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Inkommandeluft.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Inkommandeluft, "html\ventilationsverme.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Inkommandeluft, System.Windows.Forms.HelpNavigator.Topic)
		Me.HelpHtmlLocal.SetHelpString(Me.Inkommandeluft, "")
		Me.Inkommandeluft.Location = New System.Drawing.Point(107, 45)
		Me.Inkommandeluft.MaxLength = 0
		Me.Inkommandeluft.Name = "Inkommandeluft"
		Me.Inkommandeluft.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Inkommandeluft, True)
		Me.Inkommandeluft.Size = New System.Drawing.Size(27, 20)
		Me.Inkommandeluft.TabIndex = 24
		Me.Inkommandeluft.Text = "20"
		Me.Inkommandeluft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DörrOfta
		'
		Me.DörrOfta.BackColor = System.Drawing.SystemColors.Control
		Me.DörrOfta.Cursor = System.Windows.Forms.Cursors.Default
		Me.DörrOfta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DörrOfta.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.DörrOfta, "html\ventilationsverme.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.DörrOfta, System.Windows.Forms.HelpNavigator.Topic)
		Me.HelpHtmlLocal.SetHelpString(Me.DörrOfta, "")
		Me.DörrOfta.Location = New System.Drawing.Point(196, 16)
		Me.DörrOfta.Name = "DörrOfta"
		Me.DörrOfta.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.DörrOfta, True)
		Me.DörrOfta.Size = New System.Drawing.Size(48, 19)
		Me.DörrOfta.TabIndex = 23
		Me.DörrOfta.TabStop = True
		Me.DörrOfta.Text = "Ofta"
		Me.DörrOfta.UseVisualStyleBackColor = False
		'
		'Ventilationsvärme
		'
		Me.Ventilationsvärme.AcceptsReturn = True
		Me.Ventilationsvärme.BackColor = System.Drawing.SystemColors.Control
		Me.Ventilationsvärme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Ventilationsvärme.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Ventilationsvärme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Ventilationsvärme.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Ventilationsvärme, "html\ventilationsverme.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Ventilationsvärme, System.Windows.Forms.HelpNavigator.Topic)
		Me.HelpHtmlLocal.SetHelpString(Me.Ventilationsvärme, "")
		Me.Ventilationsvärme.Location = New System.Drawing.Point(140, 75)
		Me.Ventilationsvärme.MaxLength = 0
		Me.Ventilationsvärme.Name = "Ventilationsvärme"
		Me.Ventilationsvärme.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Ventilationsvärme, True)
		Me.Ventilationsvärme.Size = New System.Drawing.Size(55, 20)
		Me.Ventilationsvärme.TabIndex = 139
		Me.Ventilationsvärme.TabStop = False
		Me.Ventilationsvärme.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DörrNormal
		'
		Me.DörrNormal.BackColor = System.Drawing.SystemColors.Control
		Me.DörrNormal.Cursor = System.Windows.Forms.Cursors.Default
		Me.DörrNormal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DörrNormal.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.DörrNormal, "html\ventilationsverme.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.DörrNormal, System.Windows.Forms.HelpNavigator.Topic)
		Me.DörrNormal.Location = New System.Drawing.Point(113, 16)
		Me.DörrNormal.Name = "DörrNormal"
		Me.DörrNormal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.DörrNormal, True)
		Me.DörrNormal.Size = New System.Drawing.Size(77, 19)
		Me.DörrNormal.TabIndex = 22
		Me.DörrNormal.TabStop = True
		Me.DörrNormal.Text = "Normalt"
		Me.DörrNormal.UseVisualStyleBackColor = False
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label10.Location = New System.Drawing.Point(133, 45)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(21, 19)
		Me.Label10.TabIndex = 59
		Me.Label10.Text = "°C"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label9.Location = New System.Drawing.Point(193, 75)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(24, 19)
		Me.Label9.TabIndex = 138
		Me.Label9.Text = "kW"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label6.Location = New System.Drawing.Point(7, 75)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(134, 19)
		Me.Label6.TabIndex = 137
		Me.Label6.Text = "Ventilationsvärme:"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.Location = New System.Drawing.Point(7, 45)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(94, 19)
		Me.Label5.TabIndex = 136
		Me.Label5.Text = "Inkommande luft:"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.Location = New System.Drawing.Point(7, 16)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(107, 19)
		Me.Label4.TabIndex = 135
		Me.Label4.Text = "Antal dörröppningar:"
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Controls.Add(Me.QTransmission)
		Me.Frame4.Controls.Add(Me.QTak)
		Me.Frame4.Controls.Add(Me.QGolv)
		Me.Frame4.Controls.Add(Me.QVägg4)
		Me.Frame4.Controls.Add(Me.QVägg3)
		Me.Frame4.Controls.Add(Me.QVägg2)
		Me.Frame4.Controls.Add(Me.QVägg1)
		Me.Frame4.Controls.Add(Me.Command3D6)
		Me.Frame4.Controls.Add(Me.Command3D5)
		Me.Frame4.Controls.Add(Me.Command3D4)
		Me.Frame4.Controls.Add(Me.Command3D3)
		Me.Frame4.Controls.Add(Me.Command3D2)
		Me.Frame4.Controls.Add(Me.Command3D1)
		Me.Frame4.Controls.Add(Me.VGT6)
		Me.Frame4.Controls.Add(Me.VGT5)
		Me.Frame4.Controls.Add(Me.VGT4)
		Me.Frame4.Controls.Add(Me.VGT3)
		Me.Frame4.Controls.Add(Me.VGT2)
		Me.Frame4.Controls.Add(Me.VGT1)
		Me.Frame4.Controls.Add(Me.OmgTak)
		Me.Frame4.Controls.Add(Me.OmgGolv)
		Me.Frame4.Controls.Add(Me.Omgvägg4)
		Me.Frame4.Controls.Add(Me.Omgvägg3)
		Me.Frame4.Controls.Add(Me.Omgvägg2)
		Me.Frame4.Controls.Add(Me.Omgvägg1)
		Me.Frame4.Controls.Add(Me.Yta)
		Me.Frame4.Controls.Add(Me.Volym)
		Me.Frame4.Controls.Add(Me.Rumtemp)
		Me.Frame4.Controls.Add(Me.Höjd)
		Me.Frame4.Controls.Add(Me.Bredd)
		Me.Frame4.Controls.Add(Me.Längd)
		Me.Frame4.Controls.Add(Me.Label73)
		Me.Frame4.Controls.Add(Me.Label72)
		Me.Frame4.Controls.Add(Me.Label71)
		Me.Frame4.Controls.Add(Me.Label70)
		Me.Frame4.Controls.Add(Me.Label69)
		Me.Frame4.Controls.Add(Me.Label68)
		Me.Frame4.Controls.Add(Me.Label67)
		Me.Frame4.Controls.Add(Me.Label66)
		Me.Frame4.Controls.Add(Me.Label65)
		Me.Frame4.Controls.Add(Me.Label64)
		Me.Frame4.Controls.Add(Me.Label63)
		Me.Frame4.Controls.Add(Me.Label62)
		Me.Frame4.Controls.Add(Me.Label61)
		Me.Frame4.Controls.Add(Me.Label60)
		Me.Frame4.Controls.Add(Me.Label59)
		Me.Frame4.Controls.Add(Me.Label58)
		Me.Frame4.Controls.Add(Me.Label57)
		Me.Frame4.Controls.Add(Me.Label56)
		Me.Frame4.Controls.Add(Me.Label55)
		Me.Frame4.Controls.Add(Me.Label54)
		Me.Frame4.Controls.Add(Me.Label53)
		Me.Frame4.Controls.Add(Me.Label52)
		Me.Frame4.Controls.Add(Me.Label50)
		Me.Frame4.Controls.Add(Me.Label49)
		Me.Frame4.Controls.Add(Me.Label46)
		Me.Frame4.Controls.Add(Me.Label44)
		Me.Frame4.Controls.Add(Me.Label13)
		Me.Frame4.Controls.Add(Me.Label11)
		Me.Frame4.Controls.Add(Me.Label8)
		Me.Frame4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Frame4, "html\transmission1.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Frame4, System.Windows.Forms.HelpNavigator.Topic)
		Me.Frame4.Location = New System.Drawing.Point(0, 24)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Frame4, True)
		Me.Frame4.Size = New System.Drawing.Size(310, 362)
		Me.Frame4.TabIndex = 104
		Me.Frame4.TabStop = False
		'
		'QTransmission
		'
		Me.QTransmission.AcceptsReturn = True
		Me.QTransmission.BackColor = System.Drawing.SystemColors.Control
		Me.QTransmission.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.QTransmission.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QTransmission.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QTransmission.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.QTransmission, "html\transmission1.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.QTransmission, System.Windows.Forms.HelpNavigator.Topic)
		Me.QTransmission.Location = New System.Drawing.Point(213, 325)
		Me.QTransmission.MaxLength = 0
		Me.QTransmission.Multiline = True
		Me.QTransmission.Name = "QTransmission"
		Me.QTransmission.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.QTransmission, True)
		Me.QTransmission.Size = New System.Drawing.Size(55, 19)
		Me.QTransmission.TabIndex = 52
		Me.QTransmission.TabStop = False
		Me.QTransmission.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'QTak
		'
		Me.QTak.AcceptsReturn = True
		Me.QTak.BackColor = System.Drawing.SystemColors.Control
		Me.QTak.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.QTak.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QTak.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QTak.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QTak.Location = New System.Drawing.Point(229, 296)
		Me.QTak.MaxLength = 0
		Me.QTak.Multiline = True
		Me.QTak.Name = "QTak"
		Me.QTak.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QTak.Size = New System.Drawing.Size(39, 19)
		Me.QTak.TabIndex = 53
		Me.QTak.TabStop = False
		Me.QTak.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'QGolv
		'
		Me.QGolv.AcceptsReturn = True
		Me.QGolv.BackColor = System.Drawing.SystemColors.Control
		Me.QGolv.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.QGolv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QGolv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QGolv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QGolv.Location = New System.Drawing.Point(229, 272)
		Me.QGolv.MaxLength = 0
		Me.QGolv.Multiline = True
		Me.QGolv.Name = "QGolv"
		Me.QGolv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QGolv.Size = New System.Drawing.Size(39, 19)
		Me.QGolv.TabIndex = 54
		Me.QGolv.TabStop = False
		Me.QGolv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'QVägg4
		'
		Me.QVägg4.AcceptsReturn = True
		Me.QVägg4.BackColor = System.Drawing.SystemColors.Control
		Me.QVägg4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.QVägg4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QVägg4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QVägg4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QVägg4.Location = New System.Drawing.Point(229, 248)
		Me.QVägg4.MaxLength = 0
		Me.QVägg4.Multiline = True
		Me.QVägg4.Name = "QVägg4"
		Me.QVägg4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QVägg4.Size = New System.Drawing.Size(39, 19)
		Me.QVägg4.TabIndex = 55
		Me.QVägg4.TabStop = False
		Me.QVägg4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'QVägg3
		'
		Me.QVägg3.AcceptsReturn = True
		Me.QVägg3.BackColor = System.Drawing.SystemColors.Control
		Me.QVägg3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.QVägg3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QVägg3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QVägg3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QVägg3.Location = New System.Drawing.Point(229, 224)
		Me.QVägg3.MaxLength = 0
		Me.QVägg3.Multiline = True
		Me.QVägg3.Name = "QVägg3"
		Me.QVägg3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QVägg3.Size = New System.Drawing.Size(39, 19)
		Me.QVägg3.TabIndex = 49
		Me.QVägg3.TabStop = False
		Me.QVägg3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'QVägg2
		'
		Me.QVägg2.AcceptsReturn = True
		Me.QVägg2.BackColor = System.Drawing.SystemColors.Control
		Me.QVägg2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.QVägg2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QVägg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QVägg2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QVägg2.Location = New System.Drawing.Point(229, 200)
		Me.QVägg2.MaxLength = 0
		Me.QVägg2.Multiline = True
		Me.QVägg2.Name = "QVägg2"
		Me.QVägg2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QVägg2.Size = New System.Drawing.Size(39, 19)
		Me.QVägg2.TabIndex = 50
		Me.QVägg2.TabStop = False
		Me.QVägg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'QVägg1
		'
		Me.QVägg1.AcceptsReturn = True
		Me.QVägg1.BackColor = System.Drawing.SystemColors.Control
		Me.QVägg1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.QVägg1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QVägg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QVägg1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QVägg1.Location = New System.Drawing.Point(229, 176)
		Me.QVägg1.MaxLength = 0
		Me.QVägg1.Multiline = True
		Me.QVägg1.Name = "QVägg1"
		Me.QVägg1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QVägg1.Size = New System.Drawing.Size(39, 19)
		Me.QVägg1.TabIndex = 51
		Me.QVägg1.TabStop = False
		Me.QVägg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Command3D6
		'
		Me.Command3D6.BackColor = System.Drawing.SystemColors.Control
		Me.Command3D6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3D6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command3D6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3D6.Location = New System.Drawing.Point(173, 296)
		Me.Command3D6.Name = "Command3D6"
		Me.Command3D6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3D6.Size = New System.Drawing.Size(28, 20)
		Me.Command3D6.TabIndex = 21
		Me.Command3D6.Text = "?"
		Me.Command3D6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Command3D6.UseVisualStyleBackColor = False
		'
		'Command3D5
		'
		Me.Command3D5.BackColor = System.Drawing.SystemColors.Control
		Me.Command3D5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3D5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command3D5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3D5.Location = New System.Drawing.Point(173, 272)
		Me.Command3D5.Name = "Command3D5"
		Me.Command3D5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3D5.Size = New System.Drawing.Size(28, 20)
		Me.Command3D5.TabIndex = 20
		Me.Command3D5.Text = "?"
		Me.Command3D5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Command3D5.UseVisualStyleBackColor = False
		'
		'Command3D4
		'
		Me.Command3D4.BackColor = System.Drawing.SystemColors.Control
		Me.Command3D4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3D4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command3D4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3D4.Location = New System.Drawing.Point(173, 248)
		Me.Command3D4.Name = "Command3D4"
		Me.Command3D4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3D4.Size = New System.Drawing.Size(28, 20)
		Me.Command3D4.TabIndex = 19
		Me.Command3D4.Text = "?"
		Me.Command3D4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Command3D4.UseVisualStyleBackColor = False
		'
		'Command3D3
		'
		Me.Command3D3.BackColor = System.Drawing.SystemColors.Control
		Me.Command3D3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3D3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command3D3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3D3.Location = New System.Drawing.Point(173, 224)
		Me.Command3D3.Name = "Command3D3"
		Me.Command3D3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3D3.Size = New System.Drawing.Size(28, 20)
		Me.Command3D3.TabIndex = 18
		Me.Command3D3.Text = "?"
		Me.Command3D3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Command3D3.UseVisualStyleBackColor = False
		'
		'Command3D2
		'
		Me.Command3D2.BackColor = System.Drawing.SystemColors.Control
		Me.Command3D2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3D2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command3D2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3D2.Location = New System.Drawing.Point(173, 200)
		Me.Command3D2.Name = "Command3D2"
		Me.Command3D2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3D2.Size = New System.Drawing.Size(28, 20)
		Me.Command3D2.TabIndex = 17
		Me.Command3D2.Text = "?"
		Me.Command3D2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Command3D2.UseVisualStyleBackColor = False
		'
		'Command3D1
		'
		Me.Command3D1.BackColor = System.Drawing.SystemColors.Control
		Me.Command3D1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3D1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command3D1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3D1.Location = New System.Drawing.Point(173, 176)
		Me.Command3D1.Name = "Command3D1"
		Me.Command3D1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3D1.Size = New System.Drawing.Size(28, 20)
		Me.Command3D1.TabIndex = 16
		Me.Command3D1.Text = "?"
		Me.Command3D1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Command3D1.UseVisualStyleBackColor = False
		'
		'VGT6
		'
		Me.VGT6.AcceptsReturn = True
		Me.VGT6.BackColor = System.Drawing.SystemColors.Window
		Me.VGT6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.VGT6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VGT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VGT6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.VGT6, "html\transmission1.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.VGT6, System.Windows.Forms.HelpNavigator.Topic)
		Me.VGT6.Location = New System.Drawing.Point(139, 296)
		Me.VGT6.MaxLength = 0
		Me.VGT6.Name = "VGT6"
		Me.VGT6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.VGT6, True)
		Me.VGT6.Size = New System.Drawing.Size(34, 20)
		Me.VGT6.TabIndex = 15
		Me.VGT6.Text = "0,424"
		'
		'VGT5
		'
		Me.VGT5.AcceptsReturn = True
		Me.VGT5.BackColor = System.Drawing.SystemColors.Window
		Me.VGT5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.VGT5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VGT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VGT5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.VGT5, "html\transmission1.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.VGT5, System.Windows.Forms.HelpNavigator.Topic)
		Me.VGT5.Location = New System.Drawing.Point(139, 272)
		Me.VGT5.MaxLength = 0
		Me.VGT5.Name = "VGT5"
		Me.VGT5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.VGT5, True)
		Me.VGT5.Size = New System.Drawing.Size(34, 20)
		Me.VGT5.TabIndex = 14
		Me.VGT5.Text = "0,424"
		'
		'VGT4
		'
		Me.VGT4.AcceptsReturn = True
		Me.VGT4.BackColor = System.Drawing.SystemColors.Window
		Me.VGT4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.VGT4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VGT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VGT4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.VGT4, "html\transmission1.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.VGT4, System.Windows.Forms.HelpNavigator.Topic)
		Me.VGT4.Location = New System.Drawing.Point(139, 248)
		Me.VGT4.MaxLength = 0
		Me.VGT4.Name = "VGT4"
		Me.VGT4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.VGT4, True)
		Me.VGT4.Size = New System.Drawing.Size(34, 20)
		Me.VGT4.TabIndex = 13
		Me.VGT4.Text = "0,424"
		'
		'VGT3
		'
		Me.VGT3.AcceptsReturn = True
		Me.VGT3.BackColor = System.Drawing.SystemColors.Window
		Me.VGT3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.VGT3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VGT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VGT3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.VGT3, "html\transmission1.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.VGT3, System.Windows.Forms.HelpNavigator.Topic)
		Me.VGT3.Location = New System.Drawing.Point(139, 224)
		Me.VGT3.MaxLength = 0
		Me.VGT3.Name = "VGT3"
		Me.VGT3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.VGT3, True)
		Me.VGT3.Size = New System.Drawing.Size(34, 20)
		Me.VGT3.TabIndex = 12
		Me.VGT3.Text = "0,424"
		'
		'VGT2
		'
		Me.VGT2.AcceptsReturn = True
		Me.VGT2.BackColor = System.Drawing.SystemColors.Window
		Me.VGT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.VGT2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VGT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VGT2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.VGT2, "html\transmission1.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.VGT2, System.Windows.Forms.HelpNavigator.Topic)
		Me.VGT2.Location = New System.Drawing.Point(139, 200)
		Me.VGT2.MaxLength = 0
		Me.VGT2.Name = "VGT2"
		Me.VGT2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.VGT2, True)
		Me.VGT2.Size = New System.Drawing.Size(34, 20)
		Me.VGT2.TabIndex = 11
		Me.VGT2.Text = "0,424"
		'
		'VGT1
		'
		Me.VGT1.AcceptsReturn = True
		Me.VGT1.BackColor = System.Drawing.SystemColors.Window
		Me.VGT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.VGT1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VGT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VGT1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.VGT1, "html\transmission1.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.VGT1, System.Windows.Forms.HelpNavigator.Topic)
		Me.VGT1.Location = New System.Drawing.Point(139, 176)
		Me.VGT1.MaxLength = 0
		Me.VGT1.Name = "VGT1"
		Me.VGT1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.VGT1, True)
		Me.VGT1.Size = New System.Drawing.Size(34, 20)
		Me.VGT1.TabIndex = 10
		Me.VGT1.Text = "0,424"
		'
		'OmgTak
		'
		Me.OmgTak.AcceptsReturn = True
		Me.OmgTak.BackColor = System.Drawing.SystemColors.Window
		Me.OmgTak.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.OmgTak.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.OmgTak.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OmgTak.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.OmgTak, "html\transmission1.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.OmgTak, System.Windows.Forms.HelpNavigator.Topic)
		Me.OmgTak.Location = New System.Drawing.Point(86, 296)
		Me.OmgTak.MaxLength = 0
		Me.OmgTak.Name = "OmgTak"
		Me.OmgTak.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.OmgTak, True)
		Me.OmgTak.Size = New System.Drawing.Size(28, 20)
		Me.OmgTak.TabIndex = 9
		Me.OmgTak.Text = "20"
		Me.OmgTak.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'OmgGolv
		'
		Me.OmgGolv.AcceptsReturn = True
		Me.OmgGolv.BackColor = System.Drawing.SystemColors.Window
		Me.OmgGolv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.OmgGolv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.OmgGolv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OmgGolv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.OmgGolv, "html\transmission1.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.OmgGolv, System.Windows.Forms.HelpNavigator.Topic)
		Me.OmgGolv.Location = New System.Drawing.Point(86, 272)
		Me.OmgGolv.MaxLength = 0
		Me.OmgGolv.Name = "OmgGolv"
		Me.OmgGolv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.OmgGolv, True)
		Me.OmgGolv.Size = New System.Drawing.Size(28, 20)
		Me.OmgGolv.TabIndex = 8
		Me.OmgGolv.Text = "20"
		Me.OmgGolv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Omgvägg4
		'
		Me.Omgvägg4.AcceptsReturn = True
		Me.Omgvägg4.BackColor = System.Drawing.SystemColors.Window
		Me.Omgvägg4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Omgvägg4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Omgvägg4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Omgvägg4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Omgvägg4, "html\transmission1.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Omgvägg4, System.Windows.Forms.HelpNavigator.Topic)
		Me.Omgvägg4.Location = New System.Drawing.Point(86, 248)
		Me.Omgvägg4.MaxLength = 0
		Me.Omgvägg4.Name = "Omgvägg4"
		Me.Omgvägg4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Omgvägg4, True)
		Me.Omgvägg4.Size = New System.Drawing.Size(28, 20)
		Me.Omgvägg4.TabIndex = 7
		Me.Omgvägg4.Text = "20"
		Me.Omgvägg4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Omgvägg3
		'
		Me.Omgvägg3.AcceptsReturn = True
		Me.Omgvägg3.BackColor = System.Drawing.SystemColors.Window
		Me.Omgvägg3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Omgvägg3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Omgvägg3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Omgvägg3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Omgvägg3, "html\transmission1.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Omgvägg3, System.Windows.Forms.HelpNavigator.Topic)
		Me.Omgvägg3.Location = New System.Drawing.Point(86, 224)
		Me.Omgvägg3.MaxLength = 0
		Me.Omgvägg3.Name = "Omgvägg3"
		Me.Omgvägg3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Omgvägg3, True)
		Me.Omgvägg3.Size = New System.Drawing.Size(28, 20)
		Me.Omgvägg3.TabIndex = 6
		Me.Omgvägg3.Text = "20"
		Me.Omgvägg3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Omgvägg2
		'
		Me.Omgvägg2.AcceptsReturn = True
		Me.Omgvägg2.BackColor = System.Drawing.SystemColors.Window
		Me.Omgvägg2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Omgvägg2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Omgvägg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Omgvägg2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Omgvägg2, "html\transmission1.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Omgvägg2, System.Windows.Forms.HelpNavigator.Topic)
		Me.Omgvägg2.Location = New System.Drawing.Point(86, 200)
		Me.Omgvägg2.MaxLength = 0
		Me.Omgvägg2.Name = "Omgvägg2"
		Me.Omgvägg2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Omgvägg2, True)
		Me.Omgvägg2.Size = New System.Drawing.Size(28, 20)
		Me.Omgvägg2.TabIndex = 5
		Me.Omgvägg2.Text = "20"
		Me.Omgvägg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Omgvägg1
		'
		Me.Omgvägg1.AcceptsReturn = True
		Me.Omgvägg1.BackColor = System.Drawing.SystemColors.Window
		Me.Omgvägg1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Omgvägg1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Omgvägg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Omgvägg1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Omgvägg1, "html\transmission1.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Omgvägg1, System.Windows.Forms.HelpNavigator.Topic)
		Me.Omgvägg1.Location = New System.Drawing.Point(86, 176)
		Me.Omgvägg1.MaxLength = 0
		Me.Omgvägg1.Name = "Omgvägg1"
		Me.Omgvägg1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Omgvägg1, True)
		Me.Omgvägg1.Size = New System.Drawing.Size(28, 20)
		Me.Omgvägg1.TabIndex = 4
		Me.Omgvägg1.Text = "20"
		Me.Omgvägg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Yta
		'
		Me.Yta.AcceptsReturn = True
		Me.Yta.BackColor = System.Drawing.SystemColors.Control
		Me.Yta.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Yta.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Yta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Yta.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Yta.Location = New System.Drawing.Point(221, 58)
		Me.Yta.MaxLength = 0
		Me.Yta.Multiline = True
		Me.Yta.Name = "Yta"
		Me.Yta.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Yta.Size = New System.Drawing.Size(34, 19)
		Me.Yta.TabIndex = 116
		Me.Yta.TabStop = False
		Me.Yta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Volym
		'
		Me.Volym.AcceptsReturn = True
		Me.Volym.BackColor = System.Drawing.SystemColors.Control
		Me.Volym.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Volym.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Volym.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Volym.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Volym.Location = New System.Drawing.Point(221, 34)
		Me.Volym.MaxLength = 0
		Me.Volym.Multiline = True
		Me.Volym.Name = "Volym"
		Me.Volym.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Volym.Size = New System.Drawing.Size(34, 19)
		Me.Volym.TabIndex = 115
		Me.Volym.TabStop = False
		Me.Volym.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Rumtemp
		'
		Me.Rumtemp.AcceptsReturn = True
		Me.Rumtemp.BackColor = System.Drawing.SystemColors.Window
		Me.Rumtemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Rumtemp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Rumtemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Rumtemp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Rumtemp.Location = New System.Drawing.Point(114, 96)
		Me.Rumtemp.MaxLength = 0
		Me.Rumtemp.Name = "Rumtemp"
		Me.Rumtemp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Rumtemp.Size = New System.Drawing.Size(27, 20)
		Me.Rumtemp.TabIndex = 3
		Me.Rumtemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Höjd
		'
		Me.Höjd.AcceptsReturn = True
		Me.Höjd.BackColor = System.Drawing.SystemColors.Window
		Me.Höjd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Höjd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Höjd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Höjd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Höjd.Location = New System.Drawing.Point(60, 72)
		Me.Höjd.MaxLength = 0
		Me.Höjd.Name = "Höjd"
		Me.Höjd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Höjd.Size = New System.Drawing.Size(33, 20)
		Me.Höjd.TabIndex = 2
		Me.Höjd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Bredd
		'
		Me.Bredd.AcceptsReturn = True
		Me.Bredd.BackColor = System.Drawing.SystemColors.Window
		Me.Bredd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Bredd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Bredd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Bredd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Bredd.Location = New System.Drawing.Point(60, 48)
		Me.Bredd.MaxLength = 0
		Me.Bredd.Name = "Bredd"
		Me.Bredd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Bredd.Size = New System.Drawing.Size(33, 20)
		Me.Bredd.TabIndex = 1
		Me.Bredd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Längd
		'
		Me.Längd.AcceptsReturn = True
		Me.Längd.BackColor = System.Drawing.SystemColors.Window
		Me.Längd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Längd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Längd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Längd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Längd.Location = New System.Drawing.Point(60, 24)
		Me.Längd.MaxLength = 0
		Me.Längd.Name = "Längd"
		Me.Längd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Längd.Size = New System.Drawing.Size(33, 20)
		Me.Längd.TabIndex = 0
		Me.Längd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label73
		'
		Me.Label73.BackColor = System.Drawing.SystemColors.Control
		Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label73.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label73.Location = New System.Drawing.Point(270, 325)
		Me.Label73.Name = "Label73"
		Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label73.Size = New System.Drawing.Size(25, 19)
		Me.Label73.TabIndex = 56
		Me.Label73.Text = "kW"
		Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label72
		'
		Me.Label72.BackColor = System.Drawing.SystemColors.Control
		Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label72.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label72.Location = New System.Drawing.Point(7, 325)
		Me.Label72.Name = "Label72"
		Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label72.Size = New System.Drawing.Size(166, 19)
		Me.Label72.TabIndex = 57
		Me.Label72.Text = "Transmissionsvärme:"
		'
		'Label71
		'
		Me.Label71.BackColor = System.Drawing.SystemColors.Control
		Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label71.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label71.Location = New System.Drawing.Point(113, 296)
		Me.Label71.Name = "Label71"
		Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label71.Size = New System.Drawing.Size(16, 19)
		Me.Label71.TabIndex = 133
		Me.Label71.Text = "°C"
		Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label70
		'
		Me.Label70.BackColor = System.Drawing.SystemColors.Control
		Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label70.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label70.Location = New System.Drawing.Point(113, 272)
		Me.Label70.Name = "Label70"
		Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label70.Size = New System.Drawing.Size(16, 19)
		Me.Label70.TabIndex = 132
		Me.Label70.Text = "°C"
		Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label69
		'
		Me.Label69.BackColor = System.Drawing.SystemColors.Control
		Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label69.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label69.Location = New System.Drawing.Point(113, 248)
		Me.Label69.Name = "Label69"
		Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label69.Size = New System.Drawing.Size(16, 19)
		Me.Label69.TabIndex = 131
		Me.Label69.Text = "°C"
		Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label68
		'
		Me.Label68.BackColor = System.Drawing.SystemColors.Control
		Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label68.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label68.Location = New System.Drawing.Point(113, 224)
		Me.Label68.Name = "Label68"
		Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label68.Size = New System.Drawing.Size(16, 19)
		Me.Label68.TabIndex = 130
		Me.Label68.Text = "°C"
		Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label67
		'
		Me.Label67.BackColor = System.Drawing.SystemColors.Control
		Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label67.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label67.Location = New System.Drawing.Point(113, 200)
		Me.Label67.Name = "Label67"
		Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label67.Size = New System.Drawing.Size(16, 19)
		Me.Label67.TabIndex = 129
		Me.Label67.Text = "°C"
		Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label66
		'
		Me.Label66.BackColor = System.Drawing.SystemColors.Control
		Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label66.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label66.Location = New System.Drawing.Point(113, 176)
		Me.Label66.Name = "Label66"
		Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label66.Size = New System.Drawing.Size(16, 19)
		Me.Label66.TabIndex = 128
		Me.Label66.Text = "°C"
		Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label65
		'
		Me.Label65.BackColor = System.Drawing.SystemColors.Control
		Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label65.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label65.Location = New System.Drawing.Point(10, 296)
		Me.Label65.Name = "Label65"
		Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label65.Size = New System.Drawing.Size(70, 19)
		Me.Label65.TabIndex = 127
		Me.Label65.Text = "Tak  B*L"
		Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label64
		'
		Me.Label64.BackColor = System.Drawing.SystemColors.Control
		Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label64.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label64.Location = New System.Drawing.Point(10, 272)
		Me.Label64.Name = "Label64"
		Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label64.Size = New System.Drawing.Size(70, 19)
		Me.Label64.TabIndex = 126
		Me.Label64.Text = "Golv B*L"
		Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label63
		'
		Me.Label63.BackColor = System.Drawing.SystemColors.Control
		Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label63.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label63.Location = New System.Drawing.Point(10, 248)
		Me.Label63.Name = "Label63"
		Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label63.Size = New System.Drawing.Size(70, 19)
		Me.Label63.TabIndex = 125
		Me.Label63.Text = "Vägg 4 B*H"
		Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label62
		'
		Me.Label62.BackColor = System.Drawing.SystemColors.Control
		Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label62.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label62.Location = New System.Drawing.Point(10, 224)
		Me.Label62.Name = "Label62"
		Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label62.Size = New System.Drawing.Size(70, 19)
		Me.Label62.TabIndex = 124
		Me.Label62.Text = "Vägg 3 B*H"
		Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label61
		'
		Me.Label61.BackColor = System.Drawing.SystemColors.Control
		Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label61.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label61.Location = New System.Drawing.Point(10, 200)
		Me.Label61.Name = "Label61"
		Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label61.Size = New System.Drawing.Size(70, 19)
		Me.Label61.TabIndex = 123
		Me.Label61.Text = "Vägg 2 L*H"
		Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label60
		'
		Me.Label60.BackColor = System.Drawing.SystemColors.Control
		Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label60.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label60.Location = New System.Drawing.Point(10, 176)
		Me.Label60.Name = "Label60"
		Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label60.Size = New System.Drawing.Size(70, 19)
		Me.Label60.TabIndex = 122
		Me.Label60.Text = "Vägg 1 L*H"
		Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label59
		'
		Me.Label59.BackColor = System.Drawing.SystemColors.Control
		Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label59.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label59.Location = New System.Drawing.Point(218, 128)
		Me.Label59.Name = "Label59"
		Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label59.Size = New System.Drawing.Size(77, 40)
		Me.Label59.TabIndex = 121
		Me.Label59.Text = "Värmeflöde kW"
		Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label58
		'
		Me.Label58.BackColor = System.Drawing.SystemColors.Control
		Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label58.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label58.Location = New System.Drawing.Point(140, 128)
		Me.Label58.Name = "Label58"
		Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label58.Size = New System.Drawing.Size(72, 40)
		Me.Label58.TabIndex = 120
		Me.Label58.Text = "Värmegenom- gångstal W/m²K"
		Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label57
		'
		Me.Label57.BackColor = System.Drawing.SystemColors.Control
		Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label57.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label57.Location = New System.Drawing.Point(54, 128)
		Me.Label57.Name = "Label57"
		Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label57.Size = New System.Drawing.Size(80, 40)
		Me.Label57.TabIndex = 119
		Me.Label57.Text = "Omgivande Temperaturer °C"
		Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label56
		'
		Me.Label56.BackColor = System.Drawing.SystemColors.Control
		Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label56.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label56.Location = New System.Drawing.Point(261, 56)
		Me.Label56.Name = "Label56"
		Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label56.Size = New System.Drawing.Size(19, 19)
		Me.Label56.TabIndex = 118
		Me.Label56.Text = "m²"
		Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label55
		'
		Me.Label55.BackColor = System.Drawing.SystemColors.Control
		Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label55.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label55.Location = New System.Drawing.Point(261, 32)
		Me.Label55.Name = "Label55"
		Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label55.Size = New System.Drawing.Size(19, 19)
		Me.Label55.TabIndex = 117
		Me.Label55.Text = "m³"
		Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label54
		'
		Me.Label54.BackColor = System.Drawing.SystemColors.Control
		Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label54.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label54.Location = New System.Drawing.Point(180, 56)
		Me.Label54.Name = "Label54"
		Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label54.Size = New System.Drawing.Size(39, 19)
		Me.Label54.TabIndex = 114
		Me.Label54.Text = "Yta:"
		Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label53
		'
		Me.Label53.BackColor = System.Drawing.SystemColors.Control
		Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.Location = New System.Drawing.Point(180, 32)
		Me.Label53.Name = "Label53"
		Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label53.Size = New System.Drawing.Size(39, 19)
		Me.Label53.TabIndex = 113
		Me.Label53.Text = "Volym:"
		Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label52
		'
		Me.Label52.BackColor = System.Drawing.SystemColors.Control
		Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label52.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label52.Location = New System.Drawing.Point(7, 96)
		Me.Label52.Name = "Label52"
		Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label52.Size = New System.Drawing.Size(100, 19)
		Me.Label52.TabIndex = 112
		Me.Label52.Text = "Rumstemperatur:"
		Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label50
		'
		Me.Label50.BackColor = System.Drawing.SystemColors.Control
		Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label50.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label50.Location = New System.Drawing.Point(7, 72)
		Me.Label50.Name = "Label50"
		Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label50.Size = New System.Drawing.Size(47, 19)
		Me.Label50.TabIndex = 111
		Me.Label50.Text = "Höjd  H"
		Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label49
		'
		Me.Label49.BackColor = System.Drawing.SystemColors.Control
		Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label49.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label49.Location = New System.Drawing.Point(7, 48)
		Me.Label49.Name = "Label49"
		Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label49.Size = New System.Drawing.Size(47, 19)
		Me.Label49.TabIndex = 110
		Me.Label49.Text = "Bredd B"
		Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label46
		'
		Me.Label46.BackColor = System.Drawing.SystemColors.Control
		Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label46.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label46.Location = New System.Drawing.Point(140, 96)
		Me.Label46.Name = "Label46"
		Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label46.Size = New System.Drawing.Size(27, 19)
		Me.Label46.TabIndex = 109
		Me.Label46.Text = "°C"
		Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label44
		'
		Me.Label44.BackColor = System.Drawing.SystemColors.Control
		Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label44.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label44.Location = New System.Drawing.Point(93, 72)
		Me.Label44.Name = "Label44"
		Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label44.Size = New System.Drawing.Size(14, 19)
		Me.Label44.TabIndex = 108
		Me.Label44.Text = "m"
		Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label13.Location = New System.Drawing.Point(93, 48)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(14, 19)
		Me.Label13.TabIndex = 107
		Me.Label13.Text = "m"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label11.Location = New System.Drawing.Point(93, 24)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(14, 19)
		Me.Label11.TabIndex = 106
		Me.Label11.Text = "m"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label8.Location = New System.Drawing.Point(7, 24)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(47, 19)
		Me.Label8.TabIndex = 105
		Me.Label8.Text = "Längd L"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.Viktmogning)
		Me.Frame3.Controls.Add(Me.Mogningsvärme1)
		Me.Frame3.Controls.Add(Me.Nedkylningvaror)
		Me.Frame3.Controls.Add(Me.Mogningsvärmevaror)
		Me.Frame3.Controls.Add(Me.Totaltkylbehovvaror)
		Me.Frame3.Controls.Add(Me.tempsänk)
		Me.Frame3.Controls.Add(Me.spec)
		Me.Frame3.Controls.Add(Me.Varuin)
		Me.Frame3.Controls.Add(Me.Varorspec)
		Me.Frame3.Controls.Add(Me.OmsättningSpec)
		Me.Frame3.Controls.Add(Me.OmsättningM)
		Me.Frame3.Controls.Add(Me.OmsättningN)
		Me.Frame3.Controls.Add(Me.Label1)
		Me.Frame3.Controls.Add(Me.Label45)
		Me.Frame3.Controls.Add(Me.Panelmogning)
		Me.Frame3.Controls.Add(Me.Panelnedkylning)
		Me.Frame3.Controls.Add(Me.Label48)
		Me.Frame3.Controls.Add(Me.Label47)
		Me.Frame3.Controls.Add(Me.Label51)
		Me.Frame3.Controls.Add(Me.Lab3)
		Me.Frame3.Controls.Add(Me.Lab2)
		Me.Frame3.Controls.Add(Me.Lab1)
		Me.Frame3.Controls.Add(Me.Label43)
		Me.Frame3.Controls.Add(Me.Pan3)
		Me.Frame3.Controls.Add(Me.Pan2)
		Me.Frame3.Controls.Add(Me.Pan1)
		Me.Frame3.Controls.Add(Me.Label7)
		Me.Frame3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Frame3, "html\kylbehovvaror.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Frame3, System.Windows.Forms.HelpNavigator.Topic)
		Me.Frame3.Location = New System.Drawing.Point(310, 24)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Frame3, True)
		Me.Frame3.Size = New System.Drawing.Size(328, 162)
		Me.Frame3.TabIndex = 88
		Me.Frame3.TabStop = False
		'
		'Viktmogning
		'
		Me.Viktmogning.AcceptsReturn = True
		Me.Viktmogning.BackColor = System.Drawing.SystemColors.Window
		Me.Viktmogning.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Viktmogning.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Viktmogning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Viktmogning.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Viktmogning, "html\kylbehovvaror.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Viktmogning, System.Windows.Forms.HelpNavigator.Topic)
		Me.Viktmogning.Location = New System.Drawing.Point(99, 64)
		Me.Viktmogning.MaxLength = 0
		Me.Viktmogning.Name = "Viktmogning"
		Me.Viktmogning.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Viktmogning, True)
		Me.Viktmogning.Size = New System.Drawing.Size(31, 20)
		Me.Viktmogning.TabIndex = 29
		Me.Viktmogning.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Mogningsvärme1
		'
		Me.Mogningsvärme1.AcceptsReturn = True
		Me.Mogningsvärme1.BackColor = System.Drawing.SystemColors.Window
		Me.Mogningsvärme1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Mogningsvärme1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Mogningsvärme1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Mogningsvärme1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Mogningsvärme1, "html\kylbehovvaror.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Mogningsvärme1, System.Windows.Forms.HelpNavigator.Topic)
		Me.Mogningsvärme1.Location = New System.Drawing.Point(152, 64)
		Me.Mogningsvärme1.MaxLength = 0
		Me.Mogningsvärme1.Name = "Mogningsvärme1"
		Me.Mogningsvärme1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Mogningsvärme1, True)
		Me.Mogningsvärme1.Size = New System.Drawing.Size(32, 20)
		Me.Mogningsvärme1.TabIndex = 30
		Me.Mogningsvärme1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Nedkylningvaror
		'
		Me.Nedkylningvaror.AcceptsReturn = True
		Me.Nedkylningvaror.BackColor = System.Drawing.SystemColors.Window
		Me.Nedkylningvaror.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Nedkylningvaror.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Nedkylningvaror.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Nedkylningvaror.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Nedkylningvaror, "html\kylbehovvaror.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Nedkylningvaror, System.Windows.Forms.HelpNavigator.Topic)
		Me.Nedkylningvaror.Location = New System.Drawing.Point(240, 103)
		Me.Nedkylningvaror.MaxLength = 0
		Me.Nedkylningvaror.Name = "Nedkylningvaror"
		Me.Nedkylningvaror.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Nedkylningvaror, True)
		Me.Nedkylningvaror.Size = New System.Drawing.Size(34, 20)
		Me.Nedkylningvaror.TabIndex = 32
		Me.Nedkylningvaror.Text = "0"
		Me.Nedkylningvaror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Mogningsvärmevaror
		'
		Me.Mogningsvärmevaror.AcceptsReturn = True
		Me.Mogningsvärmevaror.BackColor = System.Drawing.SystemColors.Window
		Me.Mogningsvärmevaror.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Mogningsvärmevaror.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Mogningsvärmevaror.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Mogningsvärmevaror.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Mogningsvärmevaror, "html\kylbehovvaror.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Mogningsvärmevaror, System.Windows.Forms.HelpNavigator.Topic)
		Me.Mogningsvärmevaror.Location = New System.Drawing.Point(240, 64)
		Me.Mogningsvärmevaror.MaxLength = 0
		Me.Mogningsvärmevaror.Name = "Mogningsvärmevaror"
		Me.Mogningsvärmevaror.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Mogningsvärmevaror, True)
		Me.Mogningsvärmevaror.Size = New System.Drawing.Size(34, 20)
		Me.Mogningsvärmevaror.TabIndex = 31
		Me.Mogningsvärmevaror.TabStop = False
		Me.Mogningsvärmevaror.Text = "0"
		Me.Mogningsvärmevaror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Totaltkylbehovvaror
		'
		Me.Totaltkylbehovvaror.AcceptsReturn = True
		Me.Totaltkylbehovvaror.BackColor = System.Drawing.SystemColors.Control
		Me.Totaltkylbehovvaror.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Totaltkylbehovvaror.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Totaltkylbehovvaror.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Totaltkylbehovvaror.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Totaltkylbehovvaror, "html\kylbehovvaror.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Totaltkylbehovvaror, System.Windows.Forms.HelpNavigator.Topic)
		Me.Totaltkylbehovvaror.Location = New System.Drawing.Point(227, 128)
		Me.Totaltkylbehovvaror.MaxLength = 0
		Me.Totaltkylbehovvaror.Name = "Totaltkylbehovvaror"
		Me.Totaltkylbehovvaror.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Totaltkylbehovvaror, True)
		Me.Totaltkylbehovvaror.Size = New System.Drawing.Size(47, 20)
		Me.Totaltkylbehovvaror.TabIndex = 100
		Me.Totaltkylbehovvaror.TabStop = False
		Me.Totaltkylbehovvaror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'tempsänk
		'
		Me.tempsänk.AcceptsReturn = True
		Me.tempsänk.BackColor = System.Drawing.SystemColors.Control
		Me.tempsänk.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.tempsänk.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tempsänk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tempsänk.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tempsänk.Location = New System.Drawing.Point(189, 104)
		Me.tempsänk.MaxLength = 0
		Me.tempsänk.Name = "tempsänk"
		Me.tempsänk.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tempsänk.Size = New System.Drawing.Size(39, 13)
		Me.tempsänk.TabIndex = 96
		Me.tempsänk.TabStop = False
		Me.tempsänk.Text = "0"
		Me.tempsänk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'spec
		'
		Me.spec.AcceptsReturn = True
		Me.spec.BackColor = System.Drawing.SystemColors.Control
		Me.spec.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.spec.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.spec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.spec.ForeColor = System.Drawing.SystemColors.WindowText
		Me.spec.Location = New System.Drawing.Point(189, 80)
		Me.spec.MaxLength = 0
		Me.spec.Name = "spec"
		Me.spec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.spec.Size = New System.Drawing.Size(39, 13)
		Me.spec.TabIndex = 95
		Me.spec.TabStop = False
		Me.spec.Text = "0"
		Me.spec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Varuin
		'
		Me.Varuin.AcceptsReturn = True
		Me.Varuin.BackColor = System.Drawing.SystemColors.Control
		Me.Varuin.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Varuin.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Varuin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Varuin.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Varuin.Location = New System.Drawing.Point(189, 56)
		Me.Varuin.MaxLength = 0
		Me.Varuin.Name = "Varuin"
		Me.Varuin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Varuin.Size = New System.Drawing.Size(39, 13)
		Me.Varuin.TabIndex = 94
		Me.Varuin.TabStop = False
		Me.Varuin.Text = "0"
		Me.Varuin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Varorspec
		'
		Me.Varorspec.BackColor = System.Drawing.SystemColors.Control
		Me.Varorspec.Cursor = System.Windows.Forms.Cursors.Default
		Me.Varorspec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Varorspec.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Varorspec, "html\varordatabas.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Varorspec, System.Windows.Forms.HelpNavigator.Topic)
		Me.Varorspec.Location = New System.Drawing.Point(240, 32)
		Me.Varorspec.Name = "Varorspec"
		Me.Varorspec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Varorspec, True)
		Me.Varorspec.Size = New System.Drawing.Size(77, 19)
		Me.Varorspec.TabIndex = 28
		Me.Varorspec.TabStop = True
		Me.Varorspec.Text = "Välj varor"
		Me.Varorspec.UseVisualStyleBackColor = False
		'
		'OmsättningSpec
		'
		Me.OmsättningSpec.BackColor = System.Drawing.SystemColors.Control
		Me.OmsättningSpec.Cursor = System.Windows.Forms.Cursors.Default
		Me.OmsättningSpec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OmsättningSpec.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.OmsättningSpec, "html\kylbehovvaror.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.OmsättningSpec, System.Windows.Forms.HelpNavigator.Topic)
		Me.OmsättningSpec.Location = New System.Drawing.Point(143, 32)
		Me.OmsättningSpec.Name = "OmsättningSpec"
		Me.OmsättningSpec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.OmsättningSpec, True)
		Me.OmsättningSpec.Size = New System.Drawing.Size(91, 19)
		Me.OmsättningSpec.TabIndex = 27
		Me.OmsättningSpec.TabStop = True
		Me.OmsättningSpec.Text = "Egna värden"
		Me.OmsättningSpec.UseVisualStyleBackColor = False
		'
		'OmsättningM
		'
		Me.OmsättningM.BackColor = System.Drawing.SystemColors.Control
		Me.OmsättningM.Cursor = System.Windows.Forms.Cursors.Default
		Me.OmsättningM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OmsättningM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.OmsättningM, "html\kylbehovvaror.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.OmsättningM, System.Windows.Forms.HelpNavigator.Topic)
		Me.OmsättningM.Location = New System.Drawing.Point(80, 32)
		Me.OmsättningM.Name = "OmsättningM"
		Me.OmsättningM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.OmsättningM, True)
		Me.OmsättningM.Size = New System.Drawing.Size(57, 19)
		Me.OmsättningM.TabIndex = 26
		Me.OmsättningM.TabStop = True
		Me.OmsättningM.Text = "Stor"
		Me.OmsättningM.UseVisualStyleBackColor = False
		'
		'OmsättningN
		'
		Me.OmsättningN.BackColor = System.Drawing.SystemColors.Control
		Me.OmsättningN.Cursor = System.Windows.Forms.Cursors.Default
		Me.OmsättningN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OmsättningN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.OmsättningN, "html\kylbehovvaror.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.OmsättningN, System.Windows.Forms.HelpNavigator.Topic)
		Me.OmsättningN.Location = New System.Drawing.Point(7, 32)
		Me.OmsättningN.Name = "OmsättningN"
		Me.OmsättningN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.OmsättningN, True)
		Me.OmsättningN.Size = New System.Drawing.Size(67, 19)
		Me.OmsättningN.TabIndex = 25
		Me.OmsättningN.TabStop = True
		Me.OmsättningN.Text = "Normal"
		Me.OmsättningN.UseVisualStyleBackColor = False
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.Location = New System.Drawing.Point(185, 64)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(34, 19)
		Me.Label1.TabIndex = 58
		Me.Label1.Text = "W/Kg"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label45
		'
		Me.Label45.BackColor = System.Drawing.SystemColors.Control
		Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label45.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label45.Location = New System.Drawing.Point(128, 64)
		Me.Label45.Name = "Label45"
		Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label45.Size = New System.Drawing.Size(19, 19)
		Me.Label45.TabIndex = 62
		Me.Label45.Text = "Kg"
		Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panelmogning
		'
		Me.Panelmogning.BackColor = System.Drawing.SystemColors.Control
		Me.Panelmogning.Cursor = System.Windows.Forms.Cursors.Default
		Me.Panelmogning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Panelmogning.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Panelmogning.Location = New System.Drawing.Point(10, 56)
		Me.Panelmogning.Name = "Panelmogning"
		Me.Panelmogning.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Panelmogning.Size = New System.Drawing.Size(84, 50)
		Me.Panelmogning.TabIndex = 63
		Me.Panelmogning.Text = "Mogningsvärme på varor som lagras i kylrum."
		'
		'Panelnedkylning
		'
		Me.Panelnedkylning.BackColor = System.Drawing.SystemColors.Control
		Me.Panelnedkylning.Cursor = System.Windows.Forms.Cursors.Default
		Me.Panelnedkylning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Panelnedkylning.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Panelnedkylning.Location = New System.Drawing.Point(7, 103)
		Me.Panelnedkylning.Name = "Panelnedkylning"
		Me.Panelnedkylning.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Panelnedkylning.Size = New System.Drawing.Size(113, 17)
		Me.Panelnedkylning.TabIndex = 64
		Me.Panelnedkylning.Text = "Nedkylning av varor:"
		'
		'Label48
		'
		Me.Label48.BackColor = System.Drawing.SystemColors.Control
		Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label48.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label48.Location = New System.Drawing.Point(280, 64)
		Me.Label48.Name = "Label48"
		Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label48.Size = New System.Drawing.Size(25, 19)
		Me.Label48.TabIndex = 103
		Me.Label48.Text = "kW"
		Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label47
		'
		Me.Label47.BackColor = System.Drawing.SystemColors.Control
		Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label47.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label47.Location = New System.Drawing.Point(280, 103)
		Me.Label47.Name = "Label47"
		Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label47.Size = New System.Drawing.Size(25, 19)
		Me.Label47.TabIndex = 102
		Me.Label47.Text = "kW"
		Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label51
		'
		Me.Label51.BackColor = System.Drawing.SystemColors.Control
		Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label51.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label51.Location = New System.Drawing.Point(280, 128)
		Me.Label51.Name = "Label51"
		Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label51.Size = New System.Drawing.Size(25, 19)
		Me.Label51.TabIndex = 101
		Me.Label51.Text = "kW"
		Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Lab3
		'
		Me.Lab3.BackColor = System.Drawing.SystemColors.Control
		Me.Lab3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Lab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lab3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lab3.Location = New System.Drawing.Point(234, 104)
		Me.Lab3.Name = "Lab3"
		Me.Lab3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Lab3.Size = New System.Drawing.Size(44, 19)
		Me.Lab3.TabIndex = 99
		Me.Lab3.Text = "K"
		'
		'Lab2
		'
		Me.Lab2.BackColor = System.Drawing.SystemColors.Control
		Me.Lab2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Lab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lab2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lab2.Location = New System.Drawing.Point(234, 80)
		Me.Lab2.Name = "Lab2"
		Me.Lab2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Lab2.Size = New System.Drawing.Size(44, 19)
		Me.Lab2.TabIndex = 98
		Me.Lab2.Text = "KJ/KgK"
		'
		'Lab1
		'
		Me.Lab1.BackColor = System.Drawing.SystemColors.Control
		Me.Lab1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Lab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lab1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lab1.Location = New System.Drawing.Point(234, 56)
		Me.Lab1.Name = "Lab1"
		Me.Lab1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Lab1.Size = New System.Drawing.Size(44, 19)
		Me.Lab1.TabIndex = 97
		Me.Lab1.Text = "Kg/dygn"
		'
		'Label43
		'
		Me.Label43.BackColor = System.Drawing.SystemColors.Control
		Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label43.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label43.Location = New System.Drawing.Point(7, 128)
		Me.Label43.Name = "Label43"
		Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label43.Size = New System.Drawing.Size(168, 19)
		Me.Label43.TabIndex = 93
		Me.Label43.Text = "Kylbehov för varor:"
		'
		'Pan3
		'
		Me.Pan3.BackColor = System.Drawing.SystemColors.Control
		Me.Pan3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Pan3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Pan3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Pan3.Location = New System.Drawing.Point(7, 104)
		Me.Pan3.Name = "Pan3"
		Me.Pan3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Pan3.Size = New System.Drawing.Size(147, 19)
		Me.Pan3.TabIndex = 92
		Me.Pan3.Text = "Temperatursänkning på vara:"
		'
		'Pan2
		'
		Me.Pan2.BackColor = System.Drawing.SystemColors.Control
		Me.Pan2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Pan2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Pan2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Pan2.Location = New System.Drawing.Point(7, 80)
		Me.Pan2.Name = "Pan2"
		Me.Pan2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Pan2.Size = New System.Drawing.Size(147, 19)
		Me.Pan2.TabIndex = 91
		Me.Pan2.Text = "Specifikvärme:"
		Me.Pan2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Pan1
		'
		Me.Pan1.BackColor = System.Drawing.SystemColors.Control
		Me.Pan1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Pan1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Pan1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Pan1.Location = New System.Drawing.Point(7, 54)
		Me.Pan1.Name = "Pan1"
		Me.Pan1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Pan1.Size = New System.Drawing.Size(147, 19)
		Me.Pan1.TabIndex = 90
		Me.Pan1.Text = "Varuinlastning:"
		Me.Pan1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.Location = New System.Drawing.Point(7, 8)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(267, 17)
		Me.Label7.TabIndex = 89
		Me.Label7.Text = "Omsättning av varor."
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.Säkfaktor)
		Me.Frame2.Controls.Add(Me.Komptid)
		Me.Frame2.Controls.Add(Me.Avsluta)
		Me.Frame2.Controls.Add(Me.Skrivutknp)
		Me.Frame2.Controls.Add(Me.Totalt)
		Me.Frame2.Controls.Add(Me.Säksum)
		Me.Frame2.Controls.Add(Me.Komptidsum)
		Me.Frame2.Controls.Add(Me.Netto)
		Me.Frame2.Controls.Add(Me.Label42)
		Me.Frame2.Controls.Add(Me.Label41)
		Me.Frame2.Controls.Add(Me.Label40)
		Me.Frame2.Controls.Add(Me.Label39)
		Me.Frame2.Controls.Add(Me.Label38)
		Me.Frame2.Controls.Add(Me.Label35)
		Me.Frame2.Controls.Add(Me.Label28)
		Me.Frame2.Controls.Add(Me.Label20)
		Me.Frame2.Controls.Add(Me.Label3)
		Me.Frame2.Controls.Add(Me.Label2)
		Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Frame2, "html\totalkyl.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Frame2, System.Windows.Forms.HelpNavigator.Topic)
		Me.Frame2.Location = New System.Drawing.Point(310, 335)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Frame2, True)
		Me.Frame2.Size = New System.Drawing.Size(328, 162)
		Me.Frame2.TabIndex = 75
		Me.Frame2.TabStop = False
		'
		'Säkfaktor
		'
		Me.Säkfaktor.AcceptsReturn = True
		Me.Säkfaktor.BackColor = System.Drawing.SystemColors.Window
		Me.Säkfaktor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Säkfaktor.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Säkfaktor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Säkfaktor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Säkfaktor, "html\totalkyl.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Säkfaktor, System.Windows.Forms.HelpNavigator.Topic)
		Me.Säkfaktor.Location = New System.Drawing.Point(110, 64)
		Me.Säkfaktor.MaxLength = 0
		Me.Säkfaktor.Name = "Säkfaktor"
		Me.Säkfaktor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Säkfaktor, True)
		Me.Säkfaktor.Size = New System.Drawing.Size(28, 20)
		Me.Säkfaktor.TabIndex = 42
		Me.Säkfaktor.Text = "10,0"
		Me.Säkfaktor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Komptid
		'
		Me.Komptid.AcceptsReturn = True
		Me.Komptid.BackColor = System.Drawing.SystemColors.Window
		Me.Komptid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Komptid.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Komptid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Komptid.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Komptid, "html\totalkyl.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Komptid, System.Windows.Forms.HelpNavigator.Topic)
		Me.Komptid.Location = New System.Drawing.Point(160, 40)
		Me.Komptid.MaxLength = 0
		Me.Komptid.Name = "Komptid"
		Me.Komptid.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Komptid, True)
		Me.Komptid.Size = New System.Drawing.Size(32, 20)
		Me.Komptid.TabIndex = 41
		Me.Komptid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Avsluta
		'
		Me.Avsluta.BackColor = System.Drawing.SystemColors.Control
		Me.Avsluta.Cursor = System.Windows.Forms.Cursors.Default
		Me.Avsluta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Avsluta.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Avsluta.Location = New System.Drawing.Point(140, 120)
		Me.Avsluta.Name = "Avsluta"
		Me.Avsluta.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Avsluta.Size = New System.Drawing.Size(82, 28)
		Me.Avsluta.TabIndex = 44
		Me.Avsluta.Text = "Avsluta"
		Me.Avsluta.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Avsluta.UseVisualStyleBackColor = False
		'
		'Skrivutknp
		'
		Me.Skrivutknp.BackColor = System.Drawing.SystemColors.Control
		Me.Skrivutknp.Cursor = System.Windows.Forms.Cursors.Default
		Me.Skrivutknp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Skrivutknp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Skrivutknp.Location = New System.Drawing.Point(47, 120)
		Me.Skrivutknp.Name = "Skrivutknp"
		Me.Skrivutknp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Skrivutknp.Size = New System.Drawing.Size(81, 28)
		Me.Skrivutknp.TabIndex = 43
		Me.Skrivutknp.Text = "Skriv ut"
		Me.Skrivutknp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Skrivutknp.UseVisualStyleBackColor = False
		'
		'Totalt
		'
		Me.Totalt.AcceptsReturn = True
		Me.Totalt.BackColor = System.Drawing.SystemColors.Control
		Me.Totalt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Totalt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Totalt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Totalt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Totalt, "html\totalkyl.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Totalt, System.Windows.Forms.HelpNavigator.Topic)
		Me.Totalt.Location = New System.Drawing.Point(213, 88)
		Me.Totalt.MaxLength = 0
		Me.Totalt.Name = "Totalt"
		Me.Totalt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Totalt, True)
		Me.Totalt.Size = New System.Drawing.Size(67, 21)
		Me.Totalt.TabIndex = 84
		Me.Totalt.TabStop = False
		Me.Totalt.Text = "0.000"
		Me.Totalt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Säksum
		'
		Me.Säksum.AcceptsReturn = True
		Me.Säksum.BackColor = System.Drawing.SystemColors.Control
		Me.Säksum.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Säksum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Säksum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Säksum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Säksum.Location = New System.Drawing.Point(247, 67)
		Me.Säksum.MaxLength = 0
		Me.Säksum.Name = "Säksum"
		Me.Säksum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Säksum.Size = New System.Drawing.Size(33, 13)
		Me.Säksum.TabIndex = 83
		Me.Säksum.TabStop = False
		'
		'Komptidsum
		'
		Me.Komptidsum.AcceptsReturn = True
		Me.Komptidsum.BackColor = System.Drawing.SystemColors.Control
		Me.Komptidsum.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Komptidsum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Komptidsum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Komptidsum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Komptidsum.Location = New System.Drawing.Point(247, 43)
		Me.Komptidsum.MaxLength = 0
		Me.Komptidsum.Name = "Komptidsum"
		Me.Komptidsum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Komptidsum.Size = New System.Drawing.Size(33, 13)
		Me.Komptidsum.TabIndex = 82
		Me.Komptidsum.TabStop = False
		'
		'Netto
		'
		Me.Netto.AcceptsReturn = True
		Me.Netto.BackColor = System.Drawing.SystemColors.Control
		Me.Netto.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Netto.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Netto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Netto.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Netto, "html\totalkyl.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Netto, System.Windows.Forms.HelpNavigator.Topic)
		Me.Netto.Location = New System.Drawing.Point(247, 19)
		Me.Netto.MaxLength = 0
		Me.Netto.Name = "Netto"
		Me.Netto.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Netto, True)
		Me.Netto.Size = New System.Drawing.Size(33, 13)
		Me.Netto.TabIndex = 77
		Me.Netto.TabStop = False
		'
		'Label42
		'
		Me.Label42.BackColor = System.Drawing.SystemColors.Control
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label42.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label42.Location = New System.Drawing.Point(140, 64)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(20, 20)
		Me.Label42.TabIndex = 60
		Me.Label42.Text = "%"
		Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label41
		'
		Me.Label41.BackColor = System.Drawing.SystemColors.Control
		Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label41.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label41.Location = New System.Drawing.Point(193, 40)
		Me.Label41.Name = "Label41"
		Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label41.Size = New System.Drawing.Size(25, 20)
		Me.Label41.TabIndex = 61
		Me.Label41.Text = "Tim"
		Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label40
		'
		Me.Label40.BackColor = System.Drawing.SystemColors.Control
		Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label40.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label40.Location = New System.Drawing.Point(7, 88)
		Me.Label40.Name = "Label40"
		Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label40.Size = New System.Drawing.Size(200, 20)
		Me.Label40.TabIndex = 87
		Me.Label40.Text = "Totalt kyleffektbehov för rummet:"
		Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label39
		'
		Me.Label39.BackColor = System.Drawing.SystemColors.Control
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label39.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label39.Location = New System.Drawing.Point(7, 64)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(88, 20)
		Me.Label39.TabIndex = 86
		Me.Label39.Text = "Säkerhetsfaktor:"
		Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label38
		'
		Me.Label38.BackColor = System.Drawing.SystemColors.Control
		Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label38.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label38.Location = New System.Drawing.Point(7, 40)
		Me.Label38.Name = "Label38"
		Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label38.Size = New System.Drawing.Size(147, 20)
		Me.Label38.TabIndex = 85
		Me.Label38.Text = "Kompressorns drifttid/24tim"
		Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label35
		'
		Me.Label35.BackColor = System.Drawing.SystemColors.Control
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label35.Location = New System.Drawing.Point(280, 88)
		Me.Label35.Name = "Label35"
		Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label35.Size = New System.Drawing.Size(26, 20)
		Me.Label35.TabIndex = 81
		Me.Label35.Text = "kW"
		Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label28
		'
		Me.Label28.BackColor = System.Drawing.SystemColors.Control
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label28.Location = New System.Drawing.Point(280, 64)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(26, 20)
		Me.Label28.TabIndex = 80
		Me.Label28.Text = "kW"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label20
		'
		Me.Label20.BackColor = System.Drawing.SystemColors.Control
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label20.Location = New System.Drawing.Point(280, 40)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(26, 20)
		Me.Label20.TabIndex = 79
		Me.Label20.Text = "kW"
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.Location = New System.Drawing.Point(280, 16)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(26, 20)
		Me.Label3.TabIndex = 78
		Me.Label3.Text = "kW"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.Location = New System.Drawing.Point(7, 16)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(68, 20)
		Me.Label2.TabIndex = 76
		Me.Label2.Text = "Nettobehov:"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.Fläktval)
		Me.Frame1.Controls.Add(Me.Avfrostval)
		Me.Frame1.Controls.Add(Me.Övrigvärme)
		Me.Frame1.Controls.Add(Me.Människor)
		Me.Frame1.Controls.Add(Me.Fläktmotorer)
		Me.Frame1.Controls.Add(Me.Avfrostv)
		Me.Frame1.Controls.Add(Me.Belyseffekt)
		Me.Frame1.Controls.Add(Me.Belystid)
		Me.Frame1.Controls.Add(Me.Belysning)
		Me.Frame1.Controls.Add(Me.Label34)
		Me.Frame1.Controls.Add(Me.Label33)
		Me.Frame1.Controls.Add(Me.Label32)
		Me.Frame1.Controls.Add(Me.Label31)
		Me.Frame1.Controls.Add(Me.Label29)
		Me.Frame1.Controls.Add(Me.Label12)
		Me.Frame1.Controls.Add(Me.Label14)
		Me.Frame1.Controls.Add(Me.Label19)
		Me.Frame1.Controls.Add(Me.Label18)
		Me.Frame1.Controls.Add(Me.Label17)
		Me.Frame1.Controls.Add(Me.Label16)
		Me.Frame1.Controls.Add(Me.Label15)
		Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Frame1, "html\ovrigvarme.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Frame1, System.Windows.Forms.HelpNavigator.Topic)
		Me.Frame1.Location = New System.Drawing.Point(310, 185)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Frame1, True)
		Me.Frame1.Size = New System.Drawing.Size(328, 150)
		Me.Frame1.TabIndex = 65
		Me.Frame1.TabStop = False
		'
		'Fläktval
		'
		Me.Fläktval.BackColor = System.Drawing.SystemColors.Control
		Me.Fläktval.Cursor = System.Windows.Forms.Cursors.Default
		Me.Fläktval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Fläktval.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Fläktval.Location = New System.Drawing.Point(7, 70)
		Me.Fläktval.Name = "Fläktval"
		Me.Fläktval.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Fläktval.Size = New System.Drawing.Size(84, 20)
		Me.Fläktval.TabIndex = 38
		Me.Fläktval.Text = "Fläktar:"
		Me.Fläktval.UseVisualStyleBackColor = False
		'
		'Avfrostval
		'
		Me.Avfrostval.BackColor = System.Drawing.SystemColors.Control
		Me.Avfrostval.Cursor = System.Windows.Forms.Cursors.Default
		Me.Avfrostval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Avfrostval.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Avfrostval.Location = New System.Drawing.Point(7, 45)
		Me.Avfrostval.Name = "Avfrostval"
		Me.Avfrostval.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Avfrostval.Size = New System.Drawing.Size(97, 20)
		Me.Avfrostval.TabIndex = 36
		Me.Avfrostval.Text = "Avfrost. värme:"
		Me.Avfrostval.UseVisualStyleBackColor = False
		'
		'Övrigvärme
		'
		Me.Övrigvärme.AcceptsReturn = True
		Me.Övrigvärme.BackColor = System.Drawing.SystemColors.Control
		Me.Övrigvärme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Övrigvärme.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Övrigvärme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Övrigvärme.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Övrigvärme, "html\ovrigvarme.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Övrigvärme, System.Windows.Forms.HelpNavigator.Topic)
		Me.Övrigvärme.Location = New System.Drawing.Point(226, 120)
		Me.Övrigvärme.MaxLength = 0
		Me.Övrigvärme.Name = "Övrigvärme"
		Me.Övrigvärme.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Övrigvärme, True)
		Me.Övrigvärme.Size = New System.Drawing.Size(48, 20)
		Me.Övrigvärme.TabIndex = 45
		Me.Övrigvärme.TabStop = False
		Me.Övrigvärme.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Människor
		'
		Me.Människor.AcceptsReturn = True
		Me.Människor.BackColor = System.Drawing.SystemColors.Window
		Me.Människor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Människor.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Människor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Människor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Människor, "html\ovrigvarme.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Människor, System.Windows.Forms.HelpNavigator.Topic)
		Me.Människor.Location = New System.Drawing.Point(240, 95)
		Me.Människor.MaxLength = 0
		Me.Människor.Name = "Människor"
		Me.Människor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Människor, True)
		Me.Människor.Size = New System.Drawing.Size(33, 20)
		Me.Människor.TabIndex = 40
		Me.Människor.Text = "0,000"
		Me.Människor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Fläktmotorer
		'
		Me.Fläktmotorer.AcceptsReturn = True
		Me.Fläktmotorer.BackColor = System.Drawing.SystemColors.Window
		Me.Fläktmotorer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Fläktmotorer.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Fläktmotorer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Fläktmotorer.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Fläktmotorer, "html\ovrigvarme.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Fläktmotorer, System.Windows.Forms.HelpNavigator.Topic)
		Me.Fläktmotorer.Location = New System.Drawing.Point(240, 70)
		Me.Fläktmotorer.MaxLength = 0
		Me.Fläktmotorer.Name = "Fläktmotorer"
		Me.Fläktmotorer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Fläktmotorer, True)
		Me.Fläktmotorer.Size = New System.Drawing.Size(33, 20)
		Me.Fläktmotorer.TabIndex = 39
		Me.Fläktmotorer.Text = " 0,000"
		Me.Fläktmotorer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Avfrostv
		'
		Me.Avfrostv.AcceptsReturn = True
		Me.Avfrostv.BackColor = System.Drawing.SystemColors.Window
		Me.Avfrostv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Avfrostv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Avfrostv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Avfrostv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Avfrostv, "html\ovrigvarme.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Avfrostv, System.Windows.Forms.HelpNavigator.Topic)
		Me.Avfrostv.Location = New System.Drawing.Point(240, 45)
		Me.Avfrostv.MaxLength = 0
		Me.Avfrostv.Name = "Avfrostv"
		Me.Avfrostv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Avfrostv, True)
		Me.Avfrostv.Size = New System.Drawing.Size(33, 20)
		Me.Avfrostv.TabIndex = 37
		Me.Avfrostv.Text = " 0,000"
		Me.Avfrostv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Belyseffekt
		'
		Me.Belyseffekt.AcceptsReturn = True
		Me.Belyseffekt.BackColor = System.Drawing.SystemColors.Window
		Me.Belyseffekt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Belyseffekt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Belyseffekt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Belyseffekt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Belyseffekt, "html\ovrigvarme.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Belyseffekt, System.Windows.Forms.HelpNavigator.Topic)
		Me.Belyseffekt.Location = New System.Drawing.Point(240, 20)
		Me.Belyseffekt.MaxLength = 0
		Me.Belyseffekt.Name = "Belyseffekt"
		Me.Belyseffekt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Belyseffekt, True)
		Me.Belyseffekt.Size = New System.Drawing.Size(33, 20)
		Me.Belyseffekt.TabIndex = 35
		Me.Belyseffekt.TabStop = False
		Me.Belyseffekt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Belystid
		'
		Me.Belystid.AcceptsReturn = True
		Me.Belystid.BackColor = System.Drawing.SystemColors.Window
		Me.Belystid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Belystid.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Belystid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Belystid.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Belystid, "html\ovrigvarme.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Belystid, System.Windows.Forms.HelpNavigator.Topic)
		Me.Belystid.Location = New System.Drawing.Point(176, 20)
		Me.Belystid.MaxLength = 0
		Me.Belystid.Name = "Belystid"
		Me.Belystid.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Belystid, True)
		Me.Belystid.Size = New System.Drawing.Size(19, 20)
		Me.Belystid.TabIndex = 34
		Me.Belystid.Text = "12"
		Me.Belystid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Belysning
		'
		Me.Belysning.AcceptsReturn = True
		Me.Belysning.BackColor = System.Drawing.SystemColors.Window
		Me.Belysning.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Belysning.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Belysning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Belysning.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocal.SetHelpKeyword(Me.Belysning, "html\ovrigvarme.htm")
		Me.HelpHtmlLocal.SetHelpNavigator(Me.Belysning, System.Windows.Forms.HelpNavigator.Topic)
		Me.Belysning.Location = New System.Drawing.Point(79, 20)
		Me.Belysning.MaxLength = 0
		Me.Belysning.Name = "Belysning"
		Me.Belysning.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocal.SetShowHelp(Me.Belysning, True)
		Me.Belysning.Size = New System.Drawing.Size(25, 20)
		Me.Belysning.TabIndex = 33
		Me.Belysning.Text = "10"
		Me.Belysning.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label34
		'
		Me.Label34.BackColor = System.Drawing.SystemColors.Control
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label34.Location = New System.Drawing.Point(280, 95)
		Me.Label34.Name = "Label34"
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label34.Size = New System.Drawing.Size(26, 20)
		Me.Label34.TabIndex = 46
		Me.Label34.Text = "kW"
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.SystemColors.Control
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label33.Location = New System.Drawing.Point(7, 120)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(121, 20)
		Me.Label33.TabIndex = 47
		Me.Label33.Text = "Övrig värmeavgivning:"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label32
		'
		Me.Label32.BackColor = System.Drawing.SystemColors.Control
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label32.Location = New System.Drawing.Point(7, 95)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(54, 20)
		Me.Label32.TabIndex = 48
		Me.Label32.Text = "Övrigt:"
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label31
		'
		Me.Label31.BackColor = System.Drawing.SystemColors.Control
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label31.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label31.Location = New System.Drawing.Point(280, 120)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(26, 20)
		Me.Label31.TabIndex = 74
		Me.Label31.Text = "kW"
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label29
		'
		Me.Label29.BackColor = System.Drawing.Color.Silver
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label29.Location = New System.Drawing.Point(247, 841)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(25, 19)
		Me.Label29.TabIndex = 73
		Me.Label29.Text = "kW"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label12.Location = New System.Drawing.Point(280, 70)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(26, 20)
		Me.Label12.TabIndex = 72
		Me.Label12.Text = "kW"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label14.Location = New System.Drawing.Point(280, 45)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(26, 20)
		Me.Label14.TabIndex = 71
		Me.Label14.Text = "kW"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.SystemColors.Control
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label19.Location = New System.Drawing.Point(280, 20)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(26, 20)
		Me.Label19.TabIndex = 70
		Me.Label19.Text = "kW"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label18.Location = New System.Drawing.Point(196, 20)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(38, 20)
		Me.Label18.TabIndex = 69
		Me.Label18.Text = "Tim"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label17.Location = New System.Drawing.Point(134, 20)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(41, 20)
		Me.Label17.TabIndex = 68
		Me.Label17.Text = "Drifttid"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label16.Location = New System.Drawing.Point(105, 20)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(33, 20)
		Me.Label16.TabIndex = 67
		Me.Label16.Text = "W/m²"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label15.Location = New System.Drawing.Point(7, 20)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(66, 20)
		Me.Label15.TabIndex = 66
		Me.Label15.Text = "Belysning:"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PrintPreviewDialog1
		'
		Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
		Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
		Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
		Me.PrintPreviewDialog1.Enabled = True
		Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
		Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
		Me.PrintPreviewDialog1.Visible = False
		'
		'HelpHtmlLocal
		'
		Me.HelpHtmlLocal.HelpNamespace = "KylbehHelp.chm"
		'
		'Kylbehov
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(642, 497)
		Me.Controls.Add(Me.Frame5)
		Me.Controls.Add(Me.Frame4)
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.MainMenu1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(33, 124)
		Me.Name = "Kylbehov"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Kylbehov Ver 3.0"
		Me.MainMenu1.ResumeLayout(False)
		Me.MainMenu1.PerformLayout()
		Me.Frame5.ResumeLayout(False)
		Me.Frame5.PerformLayout()
		Me.Frame4.ResumeLayout(False)
		Me.Frame4.PerformLayout()
		Me.Frame3.ResumeLayout(False)
		Me.Frame3.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
