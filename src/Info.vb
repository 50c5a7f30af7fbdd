Option Strict Off
Option Explicit On
Friend Class Info
	Inherits System.Windows.Forms.Form
	
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As Info
	''' <summary>
	''' True only while the getter constructs a new instance.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Recreated when missing or disposed; OK closes and so disposes the dialog, and the next
	''' access builds a new one.
	''' </summary>
	Public Shared Property DefInstance() As Info
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Info()
				m_InitializingDefInstance = False
			End If
			' Assigning to the property name sets the getter's return value.
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As Info)
			' Setting Nothing makes the next read build a fresh dialog.
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
	Private Sub Info_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		' Activated also fires when focus comes back to this same form; the shared myActiveForm
		' remembers the last activated form, so the handler goes on only after another form held
		' focus.
		If Artinsoft.VB6.Gui.ActivateHelper.myActiveForm Is eventSender Then Exit Sub
		Artinsoft.VB6.Gui.ActivateHelper.myActiveForm = CType(eventSender, System.Windows.Forms.Form)
	End Sub
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		Me.Close()
	End Sub
End Class
