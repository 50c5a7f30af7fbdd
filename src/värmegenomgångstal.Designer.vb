<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class värmegenomgångstal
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
	Public ToolTipMain As System.Windows.Forms.ToolTip
    Public WithEvents OKVärme As System.Windows.Forms.Button
    Public WithEvents AvbrytVärme As System.Windows.Forms.Button
    Public WithEvents VGGT As System.Windows.Forms.TextBox
    Public WithEvents Kvärde4 As System.Windows.Forms.TextBox
    Public WithEvents Kvärde3 As System.Windows.Forms.TextBox
    Public WithEvents Kvärde2 As System.Windows.Forms.TextBox
    Public WithEvents Kvärde1 As System.Windows.Forms.TextBox
    Public WithEvents Material4 As System.Windows.Forms.ComboBox
    Public WithEvents Material3 As System.Windows.Forms.ComboBox
    Public WithEvents Material2 As System.Windows.Forms.ComboBox
    Public WithEvents Material1 As System.Windows.Forms.ComboBox
    Public WithEvents Materialtjocklek4 As System.Windows.Forms.TextBox
    Public WithEvents Materialtjocklek3 As System.Windows.Forms.TextBox
    Public WithEvents Materialtjocklek2 As System.Windows.Forms.TextBox
    Public WithEvents Materialtjocklek1 As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Sol As System.Windows.Forms.CheckBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(värmegenomgångstal))
		Me.ToolTipMain = New System.Windows.Forms.ToolTip(components)
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.OKVärme = New System.Windows.Forms.Button
		Me.AvbrytVärme = New System.Windows.Forms.Button
		Me.VGGT = New System.Windows.Forms.TextBox
		Me.Kvärde4 = New System.Windows.Forms.TextBox
		Me.Kvärde3 = New System.Windows.Forms.TextBox
		Me.Kvärde2 = New System.Windows.Forms.TextBox
		Me.Kvärde1 = New System.Windows.Forms.TextBox
		Me.Material4 = New System.Windows.Forms.ComboBox
		Me.Material3 = New System.Windows.Forms.ComboBox
		Me.Material2 = New System.Windows.Forms.ComboBox
		Me.Material1 = New System.Windows.Forms.ComboBox
		Me.Materialtjocklek4 = New System.Windows.Forms.TextBox
		Me.Materialtjocklek3 = New System.Windows.Forms.TextBox
		Me.Materialtjocklek2 = New System.Windows.Forms.TextBox
		Me.Materialtjocklek1 = New System.Windows.Forms.TextBox
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Sol = New System.Windows.Forms.CheckBox
		Me.HelpHtmlLocalVGT = New System.Windows.Forms.HelpProvider
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(OKVärme)
		Me.Frame2.Controls.Add(AvbrytVärme)
		Me.Frame2.Controls.Add(VGGT)
		Me.Frame2.Controls.Add(Kvärde4)
		Me.Frame2.Controls.Add(Kvärde3)
		Me.Frame2.Controls.Add(Kvärde2)
		Me.Frame2.Controls.Add(Kvärde1)
		Me.Frame2.Controls.Add(Material4)
		Me.Frame2.Controls.Add(Material3)
		Me.Frame2.Controls.Add(Material2)
		Me.Frame2.Controls.Add(Material1)
		Me.Frame2.Controls.Add(Materialtjocklek4)
		Me.Frame2.Controls.Add(Materialtjocklek3)
		Me.Frame2.Controls.Add(Materialtjocklek2)
		Me.Frame2.Controls.Add(Materialtjocklek1)
		Me.Frame2.Controls.Add(Label14)
		Me.Frame2.Controls.Add(Label12)
		Me.Frame2.Controls.Add(Label6)
		Me.Frame2.Controls.Add(Label3)
		Me.Frame2.Controls.Add(Label1)
		Me.Frame2.Controls.Add(Label4)
		Me.Frame2.Controls.Add(Label2)
		Me.Frame2.Controls.Add(Label13)
		Me.Frame2.Controls.Add(Label18)
		Me.Frame2.Controls.Add(Label17)
		Me.Frame2.Controls.Add(Label16)
		Me.Frame2.Controls.Add(Label15)
		Me.Frame2.Controls.Add(Label9)
		Me.Frame2.Controls.Add(Label8)
		Me.Frame2.Controls.Add(Label5)
		Me.Frame2.Controls.Add(Label11)
		Me.Frame2.Controls.Add(Label10)
		Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.Frame2, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.Frame2, System.Windows.Forms.HelpNavigator.Topic)
		Me.Frame2.Location = New System.Drawing.Point(0, 56)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.Frame2, True)
		Me.Frame2.Size = New System.Drawing.Size(444, 241)
		Me.Frame2.TabIndex = 24
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Konstruktion"
		'
		'OKVärme
		'
		Me.OKVärme.BackColor = System.Drawing.SystemColors.Control
		Me.OKVärme.Cursor = System.Windows.Forms.Cursors.Default
		Me.OKVärme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OKVärme.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OKVärme.Location = New System.Drawing.Point(237, 194)
		Me.OKVärme.Name = "OKVärme"
		Me.OKVärme.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OKVärme.Size = New System.Drawing.Size(67, 33)
		Me.OKVärme.TabIndex = 9
		Me.OKVärme.Text = "OK"
		Me.OKVärme.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.OKVärme.UseVisualStyleBackColor = False
		'
		'AvbrytVärme
		'
		Me.AvbrytVärme.BackColor = System.Drawing.SystemColors.Control
		Me.AvbrytVärme.Cursor = System.Windows.Forms.Cursors.Default
		Me.AvbrytVärme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AvbrytVärme.ForeColor = System.Drawing.SystemColors.ControlText
		Me.AvbrytVärme.Location = New System.Drawing.Point(137, 194)
		Me.AvbrytVärme.Name = "AvbrytVärme"
		Me.AvbrytVärme.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AvbrytVärme.Size = New System.Drawing.Size(67, 33)
		Me.AvbrytVärme.TabIndex = 10
		Me.AvbrytVärme.Text = "Avbryt"
		Me.AvbrytVärme.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.AvbrytVärme.UseVisualStyleBackColor = False
		'
		'VGGT
		'
		Me.VGGT.AcceptsReturn = True
		Me.VGGT.BackColor = System.Drawing.SystemColors.Control
		Me.VGGT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.VGGT.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VGGT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VGGT.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.VGGT, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.VGGT, System.Windows.Forms.HelpNavigator.Topic)
		Me.VGGT.Location = New System.Drawing.Point(287, 160)
		Me.VGGT.MaxLength = 0
		Me.VGGT.Name = "VGGT"
		Me.VGGT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.VGGT, True)
		Me.VGGT.Size = New System.Drawing.Size(47, 20)
		Me.VGGT.TabIndex = 11
		Me.VGGT.TabStop = False
		'
		'Kvärde4
		'
		Me.Kvärde4.AcceptsReturn = True
		Me.Kvärde4.BackColor = System.Drawing.SystemColors.Control
		Me.Kvärde4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Kvärde4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Kvärde4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Kvärde4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.Kvärde4, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.Kvärde4, System.Windows.Forms.HelpNavigator.Topic)
		Me.Kvärde4.Location = New System.Drawing.Point(287, 128)
		Me.Kvärde4.MaxLength = 0
		Me.Kvärde4.Name = "Kvärde4"
		Me.Kvärde4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.Kvärde4, True)
		Me.Kvärde4.Size = New System.Drawing.Size(41, 20)
		Me.Kvärde4.TabIndex = 12
		Me.Kvärde4.TabStop = False
		'
		'Kvärde3
		'
		Me.Kvärde3.AcceptsReturn = True
		Me.Kvärde3.BackColor = System.Drawing.SystemColors.Control
		Me.Kvärde3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Kvärde3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Kvärde3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Kvärde3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.Kvärde3, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.Kvärde3, System.Windows.Forms.HelpNavigator.Topic)
		Me.Kvärde3.Location = New System.Drawing.Point(287, 104)
		Me.Kvärde3.MaxLength = 0
		Me.Kvärde3.Name = "Kvärde3"
		Me.Kvärde3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.Kvärde3, True)
		Me.Kvärde3.Size = New System.Drawing.Size(41, 20)
		Me.Kvärde3.TabIndex = 13
		Me.Kvärde3.TabStop = False
		'
		'Kvärde2
		'
		Me.Kvärde2.AcceptsReturn = True
		Me.Kvärde2.BackColor = System.Drawing.SystemColors.Control
		Me.Kvärde2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Kvärde2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Kvärde2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Kvärde2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.Kvärde2, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.Kvärde2, System.Windows.Forms.HelpNavigator.Topic)
		Me.Kvärde2.Location = New System.Drawing.Point(287, 80)
		Me.Kvärde2.MaxLength = 0
		Me.Kvärde2.Name = "Kvärde2"
		Me.Kvärde2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.Kvärde2, True)
		Me.Kvärde2.Size = New System.Drawing.Size(41, 20)
		Me.Kvärde2.TabIndex = 14
		Me.Kvärde2.TabStop = False
		'
		'Kvärde1
		'
		Me.Kvärde1.AcceptsReturn = True
		Me.Kvärde1.BackColor = System.Drawing.SystemColors.Control
		Me.Kvärde1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Kvärde1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Kvärde1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Kvärde1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.Kvärde1, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.Kvärde1, System.Windows.Forms.HelpNavigator.Topic)
		Me.Kvärde1.Location = New System.Drawing.Point(287, 56)
		Me.Kvärde1.MaxLength = 0
		Me.Kvärde1.Name = "Kvärde1"
		Me.Kvärde1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.Kvärde1, True)
		Me.Kvärde1.Size = New System.Drawing.Size(41, 20)
		Me.Kvärde1.TabIndex = 15
		Me.Kvärde1.TabStop = False
		'
		'Material4
		'
		Me.Material4.BackColor = System.Drawing.Color.White
		Me.Material4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Material4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Material4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Material4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.Material4, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.Material4, System.Windows.Forms.HelpNavigator.Topic)
		Me.Material4.Location = New System.Drawing.Point(146, 128)
		Me.Material4.Name = "Material4"
		Me.Material4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.Material4, True)
		Me.Material4.Size = New System.Drawing.Size(101, 21)
		Me.Material4.Sorted = True
		Me.Material4.TabIndex = 7
		'
		'Material3
		'
		Me.Material3.BackColor = System.Drawing.Color.White
		Me.Material3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Material3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Material3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Material3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.Material3, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.Material3, System.Windows.Forms.HelpNavigator.Topic)
		Me.Material3.Location = New System.Drawing.Point(146, 104)
		Me.Material3.Name = "Material3"
		Me.Material3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.Material3, True)
		Me.Material3.Size = New System.Drawing.Size(101, 21)
		Me.Material3.Sorted = True
		Me.Material3.TabIndex = 5
		'
		'Material2
		'
		Me.Material2.BackColor = System.Drawing.Color.White
		Me.Material2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Material2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Material2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Material2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.Material2, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.Material2, System.Windows.Forms.HelpNavigator.Topic)
		Me.Material2.Location = New System.Drawing.Point(146, 80)
		Me.Material2.Name = "Material2"
		Me.Material2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.Material2, True)
		Me.Material2.Size = New System.Drawing.Size(101, 21)
		Me.Material2.Sorted = True
		Me.Material2.TabIndex = 3
		'
		'Material1
		'
		Me.Material1.BackColor = System.Drawing.Color.White
		Me.Material1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Material1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Material1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Material1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.Material1, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.Material1, System.Windows.Forms.HelpNavigator.Topic)
		Me.Material1.Location = New System.Drawing.Point(146, 56)
		Me.Material1.Name = "Material1"
		Me.Material1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.Material1, True)
		Me.Material1.Size = New System.Drawing.Size(101, 21)
		Me.Material1.Sorted = True
		Me.Material1.TabIndex = 1
		'
		'Materialtjocklek4
		'
		Me.Materialtjocklek4.AcceptsReturn = True
		Me.Materialtjocklek4.BackColor = System.Drawing.SystemColors.Window
		Me.Materialtjocklek4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Materialtjocklek4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Materialtjocklek4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Materialtjocklek4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.Materialtjocklek4, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.Materialtjocklek4, System.Windows.Forms.HelpNavigator.Topic)
		Me.Materialtjocklek4.Location = New System.Drawing.Point(60, 128)
		Me.Materialtjocklek4.MaxLength = 0
		Me.Materialtjocklek4.Name = "Materialtjocklek4"
		Me.Materialtjocklek4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.Materialtjocklek4, True)
		Me.Materialtjocklek4.Size = New System.Drawing.Size(34, 20)
		Me.Materialtjocklek4.TabIndex = 6
		Me.Materialtjocklek4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Materialtjocklek3
		'
		Me.Materialtjocklek3.AcceptsReturn = True
		Me.Materialtjocklek3.BackColor = System.Drawing.SystemColors.Window
		Me.Materialtjocklek3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Materialtjocklek3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Materialtjocklek3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Materialtjocklek3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.Materialtjocklek3, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.Materialtjocklek3, System.Windows.Forms.HelpNavigator.Topic)
		Me.Materialtjocklek3.Location = New System.Drawing.Point(60, 104)
		Me.Materialtjocklek3.MaxLength = 0
		Me.Materialtjocklek3.Name = "Materialtjocklek3"
		Me.Materialtjocklek3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.Materialtjocklek3, True)
		Me.Materialtjocklek3.Size = New System.Drawing.Size(34, 20)
		Me.Materialtjocklek3.TabIndex = 4
		Me.Materialtjocklek3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Materialtjocklek2
		'
		Me.Materialtjocklek2.AcceptsReturn = True
		Me.Materialtjocklek2.BackColor = System.Drawing.SystemColors.Window
		Me.Materialtjocklek2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Materialtjocklek2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Materialtjocklek2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Materialtjocklek2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.Materialtjocklek2, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.Materialtjocklek2, System.Windows.Forms.HelpNavigator.Topic)
		Me.Materialtjocklek2.Location = New System.Drawing.Point(60, 80)
		Me.Materialtjocklek2.MaxLength = 0
		Me.Materialtjocklek2.Name = "Materialtjocklek2"
		Me.Materialtjocklek2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.Materialtjocklek2, True)
		Me.Materialtjocklek2.Size = New System.Drawing.Size(34, 20)
		Me.Materialtjocklek2.TabIndex = 2
		Me.Materialtjocklek2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Materialtjocklek1
		'
		Me.Materialtjocklek1.AcceptsReturn = True
		Me.Materialtjocklek1.BackColor = System.Drawing.SystemColors.Window
		Me.Materialtjocklek1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Materialtjocklek1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Materialtjocklek1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Materialtjocklek1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.Materialtjocklek1, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.Materialtjocklek1, System.Windows.Forms.HelpNavigator.Topic)
		Me.Materialtjocklek1.Location = New System.Drawing.Point(60, 56)
		Me.Materialtjocklek1.MaxLength = 0
		Me.Materialtjocklek1.Name = "Materialtjocklek1"
		Me.Materialtjocklek1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.Materialtjocklek1, True)
		Me.Materialtjocklek1.Size = New System.Drawing.Size(34, 20)
		Me.Materialtjocklek1.TabIndex = 0
		Me.Materialtjocklek1.Text = "70"
		Me.Materialtjocklek1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label14.Location = New System.Drawing.Point(47, 160)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(187, 20)
		Me.Label14.TabIndex = 16
		Me.Label14.Text = "Totala värmegenomgångstalet"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label12.Location = New System.Drawing.Point(340, 160)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(48, 20)
		Me.Label12.TabIndex = 17
		Me.Label12.Text = "W/m² K"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label6.Location = New System.Drawing.Point(334, 128)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(47, 17)
		Me.Label6.TabIndex = 18
		Me.Label6.Text = "W/m² K"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.Location = New System.Drawing.Point(334, 104)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(47, 17)
		Me.Label3.TabIndex = 19
		Me.Label3.Text = "W/m² K"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.Location = New System.Drawing.Point(334, 80)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(47, 17)
		Me.Label1.TabIndex = 20
		Me.Label1.Text = "W/m² K"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.Location = New System.Drawing.Point(334, 56)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(47, 17)
		Me.Label4.TabIndex = 21
		Me.Label4.Text = "W/m² K"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.Location = New System.Drawing.Point(287, 32)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(55, 17)
		Me.Label2.TabIndex = 22
		Me.Label2.Text = "U-värde"
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label13.Location = New System.Drawing.Point(153, 32)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(94, 17)
		Me.Label13.TabIndex = 34
		Me.Label13.Text = "Material"
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label18.Location = New System.Drawing.Point(93, 128)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(24, 20)
		Me.Label18.TabIndex = 33
		Me.Label18.Text = "mm"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label17.Location = New System.Drawing.Point(93, 104)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(24, 20)
		Me.Label17.TabIndex = 32
		Me.Label17.Text = "mm"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label16.Location = New System.Drawing.Point(93, 80)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(24, 20)
		Me.Label16.TabIndex = 31
		Me.Label16.Text = "mm"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label15.Location = New System.Drawing.Point(93, 56)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(24, 20)
		Me.Label15.TabIndex = 30
		Me.Label15.Text = "mm"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label9.Location = New System.Drawing.Point(13, 128)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(48, 20)
		Me.Label9.TabIndex = 29
		Me.Label9.Text = "Skikt 4:"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label8.Location = New System.Drawing.Point(13, 104)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(48, 20)
		Me.Label8.TabIndex = 28
		Me.Label8.Text = "Skikt 3:"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.Location = New System.Drawing.Point(13, 80)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(48, 20)
		Me.Label5.TabIndex = 27
		Me.Label5.Text = "Skikt 2:"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label11.Location = New System.Drawing.Point(13, 56)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(48, 20)
		Me.Label11.TabIndex = 26
		Me.Label11.Text = "Skikt 1:"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label10.Location = New System.Drawing.Point(33, 32)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(95, 17)
		Me.Label10.TabIndex = 25
		Me.Label10.Text = "Materialtjocklek"
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Sol)
		Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.Frame1, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.Frame1, System.Windows.Forms.HelpNavigator.Topic)
		Me.Frame1.Location = New System.Drawing.Point(0, 0)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.Frame1, True)
		Me.Frame1.Size = New System.Drawing.Size(450, 57)
		Me.Frame1.TabIndex = 23
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Solinstrålning"
		'
		'Sol
		'
		Me.Sol.BackColor = System.Drawing.SystemColors.Control
		Me.Sol.Cursor = System.Windows.Forms.Cursors.Default
		Me.Sol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Sol.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HelpHtmlLocalVGT.SetHelpKeyword(Me.Sol, "html\vermegenomgangsmodul.htm")
		Me.HelpHtmlLocalVGT.SetHelpNavigator(Me.Sol, System.Windows.Forms.HelpNavigator.Topic)
		Me.Sol.Location = New System.Drawing.Point(20, 16)
		Me.Sol.Name = "Sol"
		Me.Sol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpHtmlLocalVGT.SetShowHelp(Me.Sol, True)
		Me.Sol.Size = New System.Drawing.Size(94, 25)
		Me.Sol.TabIndex = 8
		Me.Sol.Text = "Solstrålning"
		Me.Sol.UseVisualStyleBackColor = False
		'
		'HelpHtmlLocalVGT
		'
		Me.HelpHtmlLocalVGT.HelpNamespace = "KylbehHelp.chm"
		'
		'värmegenomgångstal
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(447, 295)
		Me.Controls.Add(Frame2)
		Me.Controls.Add(Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(137, 108)
		Me.Name = "värmegenomgångstal"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Värmegenomgångstal"
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents HelpHtmlLocalVGT As System.Windows.Forms.HelpProvider
#End Region
End Class
