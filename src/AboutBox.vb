Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class AboutBox
	Inherits System.Windows.Forms.Form
	
#Region "Upgrade Support "
	''' <summary>
	''' Shared default instance returned by DefInstance; assigning Nothing through the setter makes
	''' the next Get build a fresh form.
	''' </summary>
	Private Shared m_vb6FormDefInstance As AboutBox
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As AboutBox
		Get
			' ReleaseResources disposes the form on close, so a new instance is built here instead
			' of returning the disposed one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The constructor reads this flag to store the new form as the default instance.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New AboutBox
				' Cleared right after construction, so the flag is set only while the default
				' instance is being built.
				m_InitializingDefInstance = False
			End If
			' Assigning to the property name sets the value the Get returns.
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As AboutBox)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	Private Sub AboutBox_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		' Activated can fire repeatedly, so the shared active-form field is written only when a
		' different form becomes active.
		If Artinsoft.VB6.Gui.ActivateHelper.myActiveForm Is eventSender Then Exit Sub
		Artinsoft.VB6.Gui.ActivateHelper.myActiveForm = CType(eventSender, System.Windows.Forms.Form)
	End Sub
	
	Private Sub AboutBox_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		'Set up the dialog labels

        Me.Text = "Om " & My.Application.Info.Title
        Me.lblAppName.Text = My.Application.Info.Title
        Me.lblVersion.Text = "Version " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "  Revision " & My.Application.Info.Version.Revision
        ' The description label shows the title, the same text as lblAppName.
        Me.lblDescription.Text = My.Application.Info.Title
		Me.lblComments.Text = My.Application.Info.Description
        Me.lblCompany.Text = My.Application.Info.CompanyName
        Me.lblCopyright.Text = Chr(169).ToString & " " & My.Application.Info.Copyright & " All Rights Reserved."
        Me.lblTrademark.Text = My.Application.Info.Trademark

	End Sub
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		Me.Close()
	End Sub
	
	Private Sub lblVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVersion.Click
		
	End Sub
End Class
