<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Databa1
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			End If
		End If
		'This call is required by the Windows Form Designer.
		isInitializingComponent = True
		InitializeComponent()
		isInitializingComponent = False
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
	Friend WithEvents DBKylbDS As kylbeh30B.DBkylbDS
	Friend WithEvents FysikaliskadataTableAdapter As kylbeh30B.DBkylbDSTableAdapters.fysikaliskadataTableAdapter
	Public WithEvents vara1 As System.Windows.Forms.ComboBox
	Public WithEvents Vara2 As System.Windows.Forms.ComboBox
	Public WithEvents Vara3 As System.Windows.Forms.ComboBox
	Public WithEvents Vara4 As System.Windows.Forms.ComboBox
	Public WithEvents Intemp1 As System.Windows.Forms.TextBox
	Public WithEvents Intemp2 As System.Windows.Forms.TextBox
	Public WithEvents Intemp3 As System.Windows.Forms.TextBox
	Public WithEvents Intemp4 As System.Windows.Forms.TextBox
	Public WithEvents Nedtid1 As System.Windows.Forms.TextBox
	Public WithEvents Nedtid2 As System.Windows.Forms.TextBox
	Public WithEvents Nedtid3 As System.Windows.Forms.TextBox
	Public WithEvents Nedtid4 As System.Windows.Forms.TextBox
	Public WithEvents Invikt1 As System.Windows.Forms.TextBox
	Public WithEvents Invikt2 As System.Windows.Forms.TextBox
	Public WithEvents Invikt3 As System.Windows.Forms.TextBox
	Public WithEvents Invikt4 As System.Windows.Forms.TextBox
	Public WithEvents Mogning24h1 As System.Windows.Forms.TextBox
	Public WithEvents Mogning24h2 As System.Windows.Forms.TextBox
	Public WithEvents Mogning24h3 As System.Windows.Forms.TextBox
	Public WithEvents Mogning24h4 As System.Windows.Forms.TextBox
	Public WithEvents Nedkyl1 As System.Windows.Forms.TextBox
	Public WithEvents Nedkyl2 As System.Windows.Forms.TextBox
	Public WithEvents Nedkyl3 As System.Windows.Forms.TextBox
	Public WithEvents Nedkyl4 As System.Windows.Forms.TextBox
	Public WithEvents Infrys1 As System.Windows.Forms.TextBox
	Public WithEvents Infrys2 As System.Windows.Forms.TextBox
	Public WithEvents Infrys3 As System.Windows.Forms.TextBox
	Public WithEvents Infrys4 As System.Windows.Forms.TextBox
	Public WithEvents Underkyl1 As System.Windows.Forms.TextBox
	Public WithEvents Underkyl2 As System.Windows.Forms.TextBox
	Public WithEvents Underkyl3 As System.Windows.Forms.TextBox
	Public WithEvents Underkyl4 As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents OK As System.Windows.Forms.Button
	Public WithEvents Avsluta As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Databa1))
		Me.DBKylbDS = New kylbeh30B.DBkylbDS()
		Me.FysikaliskadataTableAdapter = New kylbeh30B.DBkylbDSTableAdapters.fysikaliskadataTableAdapter()
		Me.vara1 = New System.Windows.Forms.ComboBox()
		Me.Vara2 = New System.Windows.Forms.ComboBox()
		Me.Vara3 = New System.Windows.Forms.ComboBox()
		Me.Vara4 = New System.Windows.Forms.ComboBox()
		Me.Intemp1 = New System.Windows.Forms.TextBox()
		Me.Intemp2 = New System.Windows.Forms.TextBox()
		Me.Intemp3 = New System.Windows.Forms.TextBox()
		Me.Intemp4 = New System.Windows.Forms.TextBox()
		Me.Nedtid1 = New System.Windows.Forms.TextBox()
		Me.Nedtid2 = New System.Windows.Forms.TextBox()
		Me.Nedtid3 = New System.Windows.Forms.TextBox()
		Me.Nedtid4 = New System.Windows.Forms.TextBox()
		Me.Invikt1 = New System.Windows.Forms.TextBox()
		Me.Invikt2 = New System.Windows.Forms.TextBox()
		Me.Invikt3 = New System.Windows.Forms.TextBox()
		Me.Invikt4 = New System.Windows.Forms.TextBox()
		Me.Mogning24h1 = New System.Windows.Forms.TextBox()
		Me.Mogning24h2 = New System.Windows.Forms.TextBox()
		Me.Mogning24h3 = New System.Windows.Forms.TextBox()
		Me.Mogning24h4 = New System.Windows.Forms.TextBox()
		Me.Nedkyl1 = New System.Windows.Forms.TextBox()
		Me.Nedkyl2 = New System.Windows.Forms.TextBox()
		Me.Nedkyl3 = New System.Windows.Forms.TextBox()
		Me.Nedkyl4 = New System.Windows.Forms.TextBox()
		Me.Infrys1 = New System.Windows.Forms.TextBox()
		Me.Infrys2 = New System.Windows.Forms.TextBox()
		Me.Infrys3 = New System.Windows.Forms.TextBox()
		Me.Infrys4 = New System.Windows.Forms.TextBox()
		Me.Underkyl1 = New System.Windows.Forms.TextBox()
		Me.Underkyl2 = New System.Windows.Forms.TextBox()
		Me.Underkyl3 = New System.Windows.Forms.TextBox()
		Me.Underkyl4 = New System.Windows.Forms.TextBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.OK = New System.Windows.Forms.Button()
		Me.Avsluta = New System.Windows.Forms.Button()
		CType(Me.DBKylbDS, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'DBKylbDS
		'
		Me.DBKylbDS.DataSetName = "DBKylbDS"
		Me.DBKylbDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'FysikaliskadataTableAdapter
		'
		Me.FysikaliskadataTableAdapter.ClearBeforeFill = True
		'
		'vara1
		'
		Me.vara1.Location = New System.Drawing.Point(168, 16)
		Me.vara1.Name = "vara1"
		Me.vara1.Size = New System.Drawing.Size(104, 20)
		Me.vara1.TabIndex = 0
		Me.vara1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		'
		'Vara2
		'
		Me.Vara2.Location = New System.Drawing.Point(280, 16)
		Me.Vara2.Name = "Vara2"
		Me.Vara2.Size = New System.Drawing.Size(104, 20)
		Me.Vara2.TabIndex = 4
		Me.Vara2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		'
		'Vara3
		'
		Me.Vara3.Location = New System.Drawing.Point(392, 16)
		Me.Vara3.Name = "Vara3"
		Me.Vara3.Size = New System.Drawing.Size(104, 20)
		Me.Vara3.TabIndex = 8
		Me.Vara3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		'
		'Vara4
		'
		Me.Vara4.Location = New System.Drawing.Point(504, 16)
		Me.Vara4.Name = "Vara4"
		Me.Vara4.Size = New System.Drawing.Size(104, 20)
		Me.Vara4.TabIndex = 12
		Me.Vara4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		'
		'Intemp1
		'
		Me.Intemp1.Location = New System.Drawing.Point(168, 48)
		Me.Intemp1.Name = "Intemp1"
		Me.Intemp1.Size = New System.Drawing.Size(104, 20)
		Me.Intemp1.TabIndex = 1
		'
		'Intemp2
		'
		Me.Intemp2.Location = New System.Drawing.Point(280, 48)
		Me.Intemp2.Name = "Intemp2"
		Me.Intemp2.Size = New System.Drawing.Size(104, 20)
		Me.Intemp2.TabIndex = 5
		'
		'Intemp3
		'
		Me.Intemp3.Location = New System.Drawing.Point(392, 48)
		Me.Intemp3.Name = "Intemp3"
		Me.Intemp3.Size = New System.Drawing.Size(104, 20)
		Me.Intemp3.TabIndex = 9
		'
		'Intemp4
		'
		Me.Intemp4.Location = New System.Drawing.Point(504, 48)
		Me.Intemp4.Name = "Intemp4"
		Me.Intemp4.Size = New System.Drawing.Size(104, 20)
		Me.Intemp4.TabIndex = 13
		'
		'Nedtid1
		'
		Me.Nedtid1.Location = New System.Drawing.Point(168, 80)
		Me.Nedtid1.Name = "Nedtid1"
		Me.Nedtid1.Size = New System.Drawing.Size(104, 20)
		Me.Nedtid1.TabIndex = 2
		'
		'Nedtid2
		'
		Me.Nedtid2.Location = New System.Drawing.Point(280, 80)
		Me.Nedtid2.Name = "Nedtid2"
		Me.Nedtid2.Size = New System.Drawing.Size(104, 20)
		Me.Nedtid2.TabIndex = 6
		'
		'Nedtid3
		'
		Me.Nedtid3.Location = New System.Drawing.Point(392, 80)
		Me.Nedtid3.Name = "Nedtid3"
		Me.Nedtid3.Size = New System.Drawing.Size(104, 20)
		Me.Nedtid3.TabIndex = 10
		'
		'Nedtid4
		'
		Me.Nedtid4.Location = New System.Drawing.Point(504, 80)
		Me.Nedtid4.Name = "Nedtid4"
		Me.Nedtid4.Size = New System.Drawing.Size(104, 20)
		Me.Nedtid4.TabIndex = 14
		'
		'Invikt1
		'
		Me.Invikt1.Location = New System.Drawing.Point(168, 112)
		Me.Invikt1.Name = "Invikt1"
		Me.Invikt1.Size = New System.Drawing.Size(104, 20)
		Me.Invikt1.TabIndex = 3
		'
		'Invikt2
		'
		Me.Invikt2.Location = New System.Drawing.Point(280, 112)
		Me.Invikt2.Name = "Invikt2"
		Me.Invikt2.Size = New System.Drawing.Size(104, 20)
		Me.Invikt2.TabIndex = 7
		'
		'Invikt3
		'
		Me.Invikt3.Location = New System.Drawing.Point(392, 112)
		Me.Invikt3.Name = "Invikt3"
		Me.Invikt3.Size = New System.Drawing.Size(104, 20)
		Me.Invikt3.TabIndex = 11
		'
		'Invikt4
		'
		Me.Invikt4.Location = New System.Drawing.Point(504, 112)
		Me.Invikt4.Name = "Invikt4"
		Me.Invikt4.Size = New System.Drawing.Size(104, 20)
		Me.Invikt4.TabIndex = 15
		'
		'Mogning24h1
		'
		Me.Mogning24h1.Location = New System.Drawing.Point(168, 144)
		Me.Mogning24h1.Name = "Mogning24h1"
		Me.Mogning24h1.Size = New System.Drawing.Size(104, 20)
		Me.Mogning24h1.TabIndex = 16
		Me.Mogning24h1.ReadOnly = True
		Me.Mogning24h1.TabStop = False
		'
		'Mogning24h2
		'
		Me.Mogning24h2.Location = New System.Drawing.Point(280, 144)
		Me.Mogning24h2.Name = "Mogning24h2"
		Me.Mogning24h2.Size = New System.Drawing.Size(104, 20)
		Me.Mogning24h2.TabIndex = 17
		Me.Mogning24h2.ReadOnly = True
		Me.Mogning24h2.TabStop = False
		'
		'Mogning24h3
		'
		Me.Mogning24h3.Location = New System.Drawing.Point(392, 144)
		Me.Mogning24h3.Name = "Mogning24h3"
		Me.Mogning24h3.Size = New System.Drawing.Size(104, 20)
		Me.Mogning24h3.TabIndex = 18
		Me.Mogning24h3.ReadOnly = True
		Me.Mogning24h3.TabStop = False
		'
		'Mogning24h4
		'
		Me.Mogning24h4.Location = New System.Drawing.Point(504, 144)
		Me.Mogning24h4.Name = "Mogning24h4"
		Me.Mogning24h4.Size = New System.Drawing.Size(104, 20)
		Me.Mogning24h4.TabIndex = 19
		Me.Mogning24h4.ReadOnly = True
		Me.Mogning24h4.TabStop = False
		'
		'Nedkyl1
		'
		Me.Nedkyl1.Location = New System.Drawing.Point(168, 176)
		Me.Nedkyl1.Name = "Nedkyl1"
		Me.Nedkyl1.Size = New System.Drawing.Size(104, 20)
		Me.Nedkyl1.TabIndex = 20
		Me.Nedkyl1.ReadOnly = True
		Me.Nedkyl1.TabStop = False
		'
		'Nedkyl2
		'
		Me.Nedkyl2.Location = New System.Drawing.Point(280, 176)
		Me.Nedkyl2.Name = "Nedkyl2"
		Me.Nedkyl2.Size = New System.Drawing.Size(104, 20)
		Me.Nedkyl2.TabIndex = 21
		Me.Nedkyl2.ReadOnly = True
		Me.Nedkyl2.TabStop = False
		'
		'Nedkyl3
		'
		Me.Nedkyl3.Location = New System.Drawing.Point(392, 176)
		Me.Nedkyl3.Name = "Nedkyl3"
		Me.Nedkyl3.Size = New System.Drawing.Size(104, 20)
		Me.Nedkyl3.TabIndex = 22
		Me.Nedkyl3.ReadOnly = True
		Me.Nedkyl3.TabStop = False
		'
		'Nedkyl4
		'
		Me.Nedkyl4.Location = New System.Drawing.Point(504, 176)
		Me.Nedkyl4.Name = "Nedkyl4"
		Me.Nedkyl4.Size = New System.Drawing.Size(104, 20)
		Me.Nedkyl4.TabIndex = 23
		Me.Nedkyl4.ReadOnly = True
		Me.Nedkyl4.TabStop = False
		'
		'Infrys1
		'
		Me.Infrys1.Location = New System.Drawing.Point(168, 208)
		Me.Infrys1.Name = "Infrys1"
		Me.Infrys1.Size = New System.Drawing.Size(104, 20)
		Me.Infrys1.TabIndex = 24
		Me.Infrys1.ReadOnly = True
		Me.Infrys1.TabStop = False
		'
		'Infrys2
		'
		Me.Infrys2.Location = New System.Drawing.Point(280, 208)
		Me.Infrys2.Name = "Infrys2"
		Me.Infrys2.Size = New System.Drawing.Size(104, 20)
		Me.Infrys2.TabIndex = 25
		Me.Infrys2.ReadOnly = True
		Me.Infrys2.TabStop = False
		'
		'Infrys3
		'
		Me.Infrys3.Location = New System.Drawing.Point(392, 208)
		Me.Infrys3.Name = "Infrys3"
		Me.Infrys3.Size = New System.Drawing.Size(104, 20)
		Me.Infrys3.TabIndex = 26
		Me.Infrys3.ReadOnly = True
		Me.Infrys3.TabStop = False
		'
		'Infrys4
		'
		Me.Infrys4.Location = New System.Drawing.Point(504, 208)
		Me.Infrys4.Name = "Infrys4"
		Me.Infrys4.Size = New System.Drawing.Size(104, 20)
		Me.Infrys4.TabIndex = 27
		Me.Infrys4.ReadOnly = True
		Me.Infrys4.TabStop = False
		'
		'Underkyl1
		'
		Me.Underkyl1.Location = New System.Drawing.Point(168, 240)
		Me.Underkyl1.Name = "Underkyl1"
		Me.Underkyl1.Size = New System.Drawing.Size(104, 20)
		Me.Underkyl1.TabIndex = 28
		Me.Underkyl1.ReadOnly = True
		Me.Underkyl1.TabStop = False
		'
		'Underkyl2
		'
		Me.Underkyl2.Location = New System.Drawing.Point(280, 240)
		Me.Underkyl2.Name = "Underkyl2"
		Me.Underkyl2.Size = New System.Drawing.Size(104, 20)
		Me.Underkyl2.TabIndex = 29
		Me.Underkyl2.ReadOnly = True
		Me.Underkyl2.TabStop = False
		'
		'Underkyl3
		'
		Me.Underkyl3.Location = New System.Drawing.Point(392, 240)
		Me.Underkyl3.Name = "Underkyl3"
		Me.Underkyl3.Size = New System.Drawing.Size(104, 20)
		Me.Underkyl3.TabIndex = 30
		Me.Underkyl3.ReadOnly = True
		Me.Underkyl3.TabStop = False
		'
		'Underkyl4
		'
		Me.Underkyl4.Location = New System.Drawing.Point(504, 240)
		Me.Underkyl4.Name = "Underkyl4"
		Me.Underkyl4.Size = New System.Drawing.Size(104, 20)
		Me.Underkyl4.TabIndex = 31
		Me.Underkyl4.ReadOnly = True
		Me.Underkyl4.TabStop = False
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(8, 19)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(156, 20)
		Me.Label1.TabIndex = 32
		Me.Label1.Text = "Vara"
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(8, 51)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(156, 20)
		Me.Label2.TabIndex = 33
		Me.Label2.Text = "Inlastningstemp.[°C]"
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(8, 83)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(156, 20)
		Me.Label3.TabIndex = 34
		Me.Label3.Text = "Nedkylningstid[Tim]"
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(8, 115)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(156, 20)
		Me.Label4.TabIndex = 35
		Me.Label4.Text = "Varuinlastning[Kg]"
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(8, 147)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(156, 20)
		Me.Label5.TabIndex = 36
		Me.Label5.Text = "Mognadsvärme[kW]"
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(8, 179)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(156, 20)
		Me.Label6.TabIndex = 37
		Me.Label6.Text = "Nedkylning[kW]"
		'
		'Label7
		'
		Me.Label7.Location = New System.Drawing.Point(8, 211)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(156, 20)
		Me.Label7.TabIndex = 38
		Me.Label7.Text = "Infrysning[kW]"
		'
		'Label8
		'
		Me.Label8.Location = New System.Drawing.Point(8, 243)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(156, 20)
		Me.Label8.TabIndex = 39
		Me.Label8.Text = "Underkylning[kW]"
		'
		'OK
		'
		Me.OK.Location = New System.Drawing.Point(392, 280)
		Me.OK.Name = "OK"
		Me.OK.Size = New System.Drawing.Size(73, 24)
		Me.OK.TabIndex = 40
		Me.OK.Text = "OK"
		'
		'Avsluta
		'
		Me.Avsluta.Location = New System.Drawing.Point(480, 280)
		Me.Avsluta.Name = "Avsluta"
		Me.Avsluta.Size = New System.Drawing.Size(73, 24)
		Me.Avsluta.TabIndex = 41
		Me.Avsluta.Text = "Avsluta"
		'
		'Databa1
		'
		Me.ClientSize = New System.Drawing.Size(624, 320)
		Me.Controls.Add(Me.vara1)
		Me.Controls.Add(Me.Vara2)
		Me.Controls.Add(Me.Vara3)
		Me.Controls.Add(Me.Vara4)
		Me.Controls.Add(Me.Intemp1)
		Me.Controls.Add(Me.Intemp2)
		Me.Controls.Add(Me.Intemp3)
		Me.Controls.Add(Me.Intemp4)
		Me.Controls.Add(Me.Nedtid1)
		Me.Controls.Add(Me.Nedtid2)
		Me.Controls.Add(Me.Nedtid3)
		Me.Controls.Add(Me.Nedtid4)
		Me.Controls.Add(Me.Invikt1)
		Me.Controls.Add(Me.Invikt2)
		Me.Controls.Add(Me.Invikt3)
		Me.Controls.Add(Me.Invikt4)
		Me.Controls.Add(Me.Mogning24h1)
		Me.Controls.Add(Me.Mogning24h2)
		Me.Controls.Add(Me.Mogning24h3)
		Me.Controls.Add(Me.Mogning24h4)
		Me.Controls.Add(Me.Nedkyl1)
		Me.Controls.Add(Me.Nedkyl2)
		Me.Controls.Add(Me.Nedkyl3)
		Me.Controls.Add(Me.Nedkyl4)
		Me.Controls.Add(Me.Infrys1)
		Me.Controls.Add(Me.Infrys2)
		Me.Controls.Add(Me.Infrys3)
		Me.Controls.Add(Me.Infrys4)
		Me.Controls.Add(Me.Underkyl1)
		Me.Controls.Add(Me.Underkyl2)
		Me.Controls.Add(Me.Underkyl3)
		Me.Controls.Add(Me.Underkyl4)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.OK)
		Me.Controls.Add(Me.Avsluta)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Databa1"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Kylbehov för varor"
		CType(Me.DBKylbDS, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
