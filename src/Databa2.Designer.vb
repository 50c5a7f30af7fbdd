<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Databa2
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
		isInitializingComponent = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		isInitializingComponent = False
	End Sub
	'Form overrides dispose to clean up the component list.
	Private Sub ReleaseResources(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		Dispose(True)
	End Sub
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
	Public WithEvents Avsluta As System.Windows.Forms.Button
	Public WithEvents Sökefter As System.Windows.Forms.TextBox
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Databa2))
        Me.ToolTipMain = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.SavepostTxt = New System.Windows.Forms.Button
        Me.MogningTextBox = New System.Windows.Forms.TextBox
        Me.FysikaliskadataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBKylbDS = New kylbeh30B.DBkylbDS
        Me.VattenTextBox = New System.Windows.Forms.TextBox
        Me.DensiTextBox = New System.Windows.Forms.TextBox
        Me.FryspTextBox = New System.Windows.Forms.TextBox
        Me.CpfrysTextBox = New System.Windows.Forms.TextBox
        Me.CplatTextBox = New System.Windows.Forms.TextBox
        Me.CpkylTextBox = New System.Windows.Forms.TextBox
        Me.VaraTextBox = New System.Windows.Forms.TextBox
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorSave = New System.Windows.Forms.ToolStripButton
        Me.Avsluta = New System.Windows.Forms.Button
        Me.Sökefter = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.FysikaliskadataTableAdapter = New kylbeh30B.DBkylbDSTableAdapters.fysikaliskadataTableAdapter
        Me.TableAdapterManager = New kylbeh30B.DBkylbDSTableAdapters.TableAdapterManager
        Me.Frame1.SuspendLayout()
        CType(Me.FysikaliskadataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBKylbDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.SavepostTxt)
        Me.Frame1.Controls.Add(Me.MogningTextBox)
        Me.Frame1.Controls.Add(Me.VattenTextBox)
        Me.Frame1.Controls.Add(Me.DensiTextBox)
        Me.Frame1.Controls.Add(Me.FryspTextBox)
        Me.Frame1.Controls.Add(Me.CpfrysTextBox)
        Me.Frame1.Controls.Add(Me.CplatTextBox)
        Me.Frame1.Controls.Add(Me.CpkylTextBox)
        Me.Frame1.Controls.Add(Me.VaraTextBox)
        Me.Frame1.Controls.Add(Me.BindingNavigator1)
        Me.Frame1.Controls.Add(Me.Avsluta)
        Me.Frame1.Controls.Add(Me.Sökefter)
        Me.Frame1.Controls.Add(Me.Label9)
        Me.Frame1.Controls.Add(Me.Label8)
        Me.Frame1.Controls.Add(Me.Label7)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame1.Location = New System.Drawing.Point(0, 0)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(743, 203)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'SavepostTxt
        '
        Me.SavepostTxt.BackColor = System.Drawing.SystemColors.Control
        Me.SavepostTxt.Cursor = System.Windows.Forms.Cursors.Default
        Me.SavepostTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavepostTxt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SavepostTxt.Location = New System.Drawing.Point(266, 147)
        Me.SavepostTxt.Name = "SavepostTxt"
        Me.SavepostTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SavepostTxt.Size = New System.Drawing.Size(61, 33)
        Me.SavepostTxt.TabIndex = 31
        Me.SavepostTxt.Text = "Save"
        Me.SavepostTxt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.SavepostTxt.UseVisualStyleBackColor = False
        '
        'MogningTextBox
        '
        Me.MogningTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FysikaliskadataBindingSource, "Mogning", True))
        Me.MogningTextBox.Location = New System.Drawing.Point(642, 100)
        Me.MogningTextBox.Name = "MogningTextBox"
        Me.MogningTextBox.Size = New System.Drawing.Size(78, 20)
        Me.MogningTextBox.TabIndex = 30
        '
        'FysikaliskadataBindingSource
        '
        Me.FysikaliskadataBindingSource.DataMember = "fysikaliskadata"
        Me.FysikaliskadataBindingSource.DataSource = Me.DBKylbDS
        '
        'DBKylbDS
        '
        Me.DBKylbDS.DataSetName = "DBKylbDS"
        Me.DBKylbDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VattenTextBox
        '
        Me.VattenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FysikaliskadataBindingSource, "Vatten", True))
        Me.VattenTextBox.Location = New System.Drawing.Point(556, 100)
        Me.VattenTextBox.Name = "VattenTextBox"
        Me.VattenTextBox.Size = New System.Drawing.Size(80, 20)
        Me.VattenTextBox.TabIndex = 29
        '
        'DensiTextBox
        '
        Me.DensiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FysikaliskadataBindingSource, "Densi", True))
        Me.DensiTextBox.Location = New System.Drawing.Point(479, 100)
        Me.DensiTextBox.Name = "DensiTextBox"
        Me.DensiTextBox.Size = New System.Drawing.Size(67, 20)
        Me.DensiTextBox.TabIndex = 28
        '
        'FryspTextBox
        '
        Me.FryspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FysikaliskadataBindingSource, "Frysp", True))
        Me.FryspTextBox.Location = New System.Drawing.Point(412, 100)
        Me.FryspTextBox.Name = "FryspTextBox"
        Me.FryspTextBox.Size = New System.Drawing.Size(61, 20)
        Me.FryspTextBox.TabIndex = 27
        '
        'CpfrysTextBox
        '
        Me.CpfrysTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FysikaliskadataBindingSource, "Cpfrys", True))
        Me.CpfrysTextBox.Location = New System.Drawing.Point(345, 100)
        Me.CpfrysTextBox.Name = "CpfrysTextBox"
        Me.CpfrysTextBox.Size = New System.Drawing.Size(61, 20)
        Me.CpfrysTextBox.TabIndex = 26
        '
        'CplatTextBox
        '
        Me.CplatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FysikaliskadataBindingSource, "Cplat", True))
        Me.CplatTextBox.Location = New System.Drawing.Point(240, 100)
        Me.CplatTextBox.Name = "CplatTextBox"
        Me.CplatTextBox.Size = New System.Drawing.Size(97, 20)
        Me.CplatTextBox.TabIndex = 25
        '
        'CpkylTextBox
        '
        Me.CpkylTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FysikaliskadataBindingSource, "Cpkyl", True))
        Me.CpkylTextBox.Location = New System.Drawing.Point(160, 100)
        Me.CpkylTextBox.Name = "CpkylTextBox"
        Me.CpkylTextBox.Size = New System.Drawing.Size(74, 20)
        Me.CpkylTextBox.TabIndex = 24
        '
        'VaraTextBox
        '
        Me.VaraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FysikaliskadataBindingSource, "Vara", True))
        Me.VaraTextBox.Location = New System.Drawing.Point(91, 100)
        Me.VaraTextBox.Name = "VaraTextBox"
        Me.VaraTextBox.Size = New System.Drawing.Size(61, 20)
        Me.VaraTextBox.TabIndex = 23
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator1.BindingSource = Me.FysikaliskadataBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorSave})
        Me.BindingNavigator1.Location = New System.Drawing.Point(3, 16)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(737, 25)
        Me.BindingNavigator1.TabIndex = 22
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSave
        '
        Me.BindingNavigatorSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorSave.Image = CType(resources.GetObject("BindingNavigatorSave.Image"), System.Drawing.Image)
        Me.BindingNavigatorSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorSave.Name = "BindingNavigatorSave"
        Me.BindingNavigatorSave.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorSave.Text = "Save"
        '
        'Avsluta
        '
        Me.Avsluta.BackColor = System.Drawing.SystemColors.Control
        Me.Avsluta.Cursor = System.Windows.Forms.Cursors.Default
        Me.Avsluta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Avsluta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Avsluta.Location = New System.Drawing.Point(345, 147)
        Me.Avsluta.Name = "Avsluta"
        Me.Avsluta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Avsluta.Size = New System.Drawing.Size(61, 33)
        Me.Avsluta.TabIndex = 3
        Me.Avsluta.Text = "Avsluta"
        Me.Avsluta.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Avsluta.UseVisualStyleBackColor = False
        '
        'Sökefter
        '
        Me.Sökefter.AcceptsReturn = True
        Me.Sökefter.BackColor = System.Drawing.SystemColors.Window
        Me.Sökefter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sökefter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Sökefter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sökefter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Sökefter.Location = New System.Drawing.Point(5, 96)
        Me.Sökefter.MaxLength = 0
        Me.Sökefter.Name = "Sökefter"
        Me.Sökefter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Sökefter.Size = New System.Drawing.Size(80, 20)
        Me.Sökefter.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(5, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(80, 33)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Sök en vara"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(91, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(61, 33)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = " Vara"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(642, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(78, 33)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Mognings- värme [W/Kg]"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(556, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(80, 33)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Vatten- innehåll "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(479, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(67, 33)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Densitet [Kg/m3]"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(412, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(61, 33)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Frys-temp [Grader C]"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(342, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(64, 33)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Cp frysning [KJ/KgK]"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(239, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(97, 33)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Stelnings värme  [KJ/Kg]"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(160, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(73, 33)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Cp kylning [KJ/KgK]"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FysikaliskadataTableAdapter
        '
        Me.FysikaliskadataTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.fysikaliskadataTableAdapter = Me.FysikaliskadataTableAdapter
        Me.TableAdapterManager.UpdateOrder = kylbeh30B.DBkylbDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Databa2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(739, 204)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(-1, 146)
        Me.Name = "Databa2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Databas för livsmedel"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.FysikaliskadataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBKylbDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DBKylbDS As kylbeh30B.DBkylbDS
    Friend WithEvents FysikaliskadataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FysikaliskadataTableAdapter As kylbeh30B.DBkylbDSTableAdapters.fysikaliskadataTableAdapter
    Friend WithEvents TableAdapterManager As kylbeh30B.DBkylbDSTableAdapters.TableAdapterManager
    Friend WithEvents MogningTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VattenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DensiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FryspTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CpfrysTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CplatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CpkylTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VaraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigatorSave As System.Windows.Forms.ToolStripButton
    Public WithEvents SavepostTxt As System.Windows.Forms.Button
#End Region
End Class
