' Declares the controls of a Windows Forms window and keeps one shared default instance of it.
' Main starts the message loop on the My.Forms instance. The constructor makes the first instance
' the shared default when DefInstance builds it or when this class declares the assembly's entry
' point, so DefInstance and the running form then refer to the same object. DefInstance builds a
' fresh form whenever the stored one is missing or disposed. Closing the form disposes it, which
' releases the designer's component container.
Option Strict Off

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Kylbehov
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Holds the shared default form. DefInstance replaces it once it is disposed, and the property
	''' setter can overwrite it.
	''' </summary>
	Private Shared m_vb6FormDefInstance As Kylbehov
	''' <summary>
	''' True only while DefInstance's getter is running New, so the constructor knows to register
	''' itself as the default.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach handlers to these fields, and assigning a new object
    ''' to one of them moves its handlers to that object.
    ''' </summary>
    Public ToolTipMain As System.Windows.Forms.ToolTip
    Public WithEvents Skrivut As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Delning2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents Avsluta1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Arkiv As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Databaslivsm As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Visa As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuContens As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPart1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnuinstru As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPart2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MnuVGGT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OmgGolv As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These dialog fields are declared without WithEvents, so no Handles clause can bind their
    ''' events.
    ''' </summary>
    Public CMDialog1Open As System.Windows.Forms.OpenFileDialog
    Public CMDialog1Save As System.Windows.Forms.SaveFileDialog
    Public CMDialog1Font As System.Windows.Forms.FontDialog
    Public CMDialog1Color As System.Windows.Forms.ColorDialog
    Public CMDialog1Print As System.Windows.Forms.PrintDialog
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Frame4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Panelmogning As System.Windows.Forms.Label
    Friend WithEvents Panelnedkylning As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Lab3 As System.Windows.Forms.Label
    Friend WithEvents Lab2 As System.Windows.Forms.Label
    Friend WithEvents Lab1 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Pan3 As System.Windows.Forms.Label
    Friend WithEvents Pan2 As System.Windows.Forms.Label
    Friend WithEvents Pan1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
    Friend WithEvents Avsluta As System.Windows.Forms.Button
    Friend WithEvents Skrivutknp As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
    Friend WithEvents Fläktval As System.Windows.Forms.CheckBox
    Friend WithEvents Avfrostval As System.Windows.Forms.CheckBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents HelpHtmlLocal As System.Windows.Forms.HelpProvider

	''' <summary>
	''' True only while InitializeComponent runs inside New.
	''' </summary>
	Private isInitializingComponent As Boolean

	''' <summary>
	''' Windows Forms needs a single-threaded apartment for its COM-based dialogs and controls.
	''' </summary>
	<System.STAThread()> _
	Public Shared Sub Main()
		' My.Forms creates the form here. Because this class declares the entry point, New stores
		' that same object as the default instance.
		System.Windows.Forms.Application.Run(My.Forms.Kylbehov)
	End Sub

	Public Shared Property DefInstance() As Kylbehov
		Get
			' For example, closing the form fires Closed, which disposes it and turns IsDisposed
			' True. The next read then builds a new form instead of returning the disposed one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' New reads this flag to register itself. Clearing it afterwards keeps later
				' direct New calls from being treated as DefInstance builds.
				m_InitializingDefInstance = True
				' When the field was Nothing, New has already stored Me in it. This assignment
				' also covers the disposed case, where the field was not Nothing and New left it
				' alone.
				m_vb6FormDefInstance = New Kylbehov()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As Kylbehov)
			' The setter accepts any form, including Nothing, and Nothing makes the next Get build
			' a new one.
			m_vb6FormDefInstance = Value
		End Set
	End Property

	Public Sub New()
		MyBase.New()
		' Only a form built while the field is Nothing can become the default. Once the field
		' holds a form, even a disposed one, other constructions leave it unchanged.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' If the entry point cannot be read, for example when EntryPoint is Nothing in a
				' library assembly, the exception is swallowed so construction still continues.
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
		isInitializingComponent = True
		InitializeComponent()
		isInitializingComponent = False
	End Sub

	'Form overrides dispose to clean up the component list.
	Private Sub ReleaseResources(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
		' Disposing on Closed marks the form IsDisposed, so DefInstance rebuilds it on the next
		' access.
		Dispose(True)
	End Sub

	''' <summary>
	''' Disposing is True for explicit calls, which also release the component container. Otherwise
	''' only the base class cleanup runs.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs in both cases so the form's window handle and child controls are
		' released.
		MyBase.Dispose(Disposing)
	End Sub
End Class
