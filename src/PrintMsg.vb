' Shows a centred window while printing and closes it once the shared CancelPrinting flag becomes
' nonzero. Load clears the flag and forces the window onto the screen. A timer then checks the
' flag on each tick, so the window closes only after other code sets the flag.
Option Strict Off
Option Explicit On
Friend Class PrintMsg
	Inherits System.Windows.Forms.Form
	
	'List Dir (* Project Name: KYLBEHOV;                    *)
	'List Dir (* File Name   : U_PRINT.FRM                 *)
	'List Dir (*                                           *)
	'List Dir (* Version     : 1.00                        *)
	'List Dir (*                                           *)
	'List Dir (* Date (Rev)  : 6-Dec-1995                  *)
	
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As PrintMsg
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Returns one shared form, building a new one when none exists or the last one was disposed,
	''' so after Close the next access yields a fresh window.
	''' </summary>
	Public Shared Property DefInstance() As PrintMsg
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PrintMsg()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As PrintMsg)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
	Private Sub PrintMsg_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		Dim eventSenderForm As System.Windows.Forms.Form = eventSender
		If Artinsoft.VB6.Gui.ActivateHelper.myActiveForm Is eventSenderForm Then Exit Sub
		Artinsoft.VB6.Gui.ActivateHelper.myActiveForm = eventSenderForm
	End Sub
	
	Private Sub PrintMsg_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Centres the form on the primary screen: a 1024-pixel screen and a 300-pixel form give
		' (1024 - 300) / 2 = 362.
		Me.Left = CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2)
		Me.Top = CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2)
		' Clearing the flag here stops a nonzero value left from an earlier run from closing the
		' new window at the first tick.
		CancelPrinting = 0
		Me.Show()
		' DoEvents lets the shown window paint at once rather than waiting for the message loop.
		System.Windows.Forms.Application.DoEvents()
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		If CancelPrinting Then Me.Close()
	End Sub
End Class
