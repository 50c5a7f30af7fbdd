' Dialog that collects a project name and a plant name and hands them to KYLBEH1 as Proj and Anl.
' The window is centred when it loads. Pressing Command1 copies both text boxes and hides the
' form. DefInstance keeps one shared instance, so the same form, with its last text, returns until
' it is disposed.
Option Strict Off
Option Explicit On
Friend Class SkrivutHuv
	Inherits System.Windows.Forms.Form
	
	'List Dir (* Project Name: KYLBEHOV;               *)
	'List Dir (* File Name   : U_SKRIV.FRM             *)
	'List Dir (*                                      *)
	'List Dir (* Version     : 1.00                   *)
	'List Dir (* Date (Rev)  : 6-Dec-1995             *)
	'List Dir (*                                      *)
	'List Dir (* DESCRIPTION: Screen dialogue for    *)
	'List Dir (*              writing the header     *)
	
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As SkrivutHuv
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Builds a new form only when none exists or the held one is disposed; the initializing flag
	''' is true only while the constructor runs.
	''' </summary>
	Public Shared Property DefInstance() As SkrivutHuv
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New SkrivutHuv()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As SkrivutHuv)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
	''' <summary>
	''' Records this form as ActivateHelper's active form, skipping the write when it is already
	''' recorded.
	''' </summary>
	Private Sub SkrivutHuv_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		Dim eventSenderForm As System.Windows.Forms.Form = eventSender
		If Artinsoft.VB6.Gui.ActivateHelper.myActiveForm Is eventSenderForm Then Exit Sub
		Artinsoft.VB6.Gui.ActivateHelper.myActiveForm = eventSenderForm
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		KYLBEH1.Proj = Projekt.Text
		KYLBEH1.Anl = Anlaggning.Text
		' Hiding rather than closing keeps the instance undisposed, so DefInstance hands back the
		' same form with the entered text.
		Me.Hide()
	End Sub
	
	Private Sub SkrivutHuv_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Me.Left = CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2)
		Me.Top = CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2)
	End Sub
	
	
	Private Sub Anlaggning_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Anlaggning.TextChanged
		
	End Sub
	
	Private Sub Projekt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Projekt.TextChanged
		
	End Sub
End Class
