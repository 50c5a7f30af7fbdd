Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the main window built as the program builds it, and the events that a
''' user's focus changes would raise.
''' </summary>
Module Hjälp
	''' <summary>
	''' A new main window with the room 5 × 4 × 3 m at the given temperature typed in. Its Load
	''' (the start-up messages) does not run, so the pins it clears are cleared here.
	''' </summary>
	Function NyttRum(ByVal rumtemp As String) As Kylbehov
		KYLBEH1.Fläktfast = "0"
		KYLBEH1.Avfrostfast = "0"
		KYLBEH1.belysfast = "0"
		Dim f As New Kylbehov()
		f.OmsättningN.Checked = True
		f.Längd.Text = "5"
		f.Bredd.Text = "4"
		f.Höjd.Text = "3"
		f.Rumtemp.Text = rumtemp
		Return f
	End Function

	''' <summary>
	''' Raises an event such as Leave or Activated through the control's own On… method.
	''' </summary>
	Sub Höj(ByVal control As Control, ByVal händelse As String)
		control.GetType().GetMethod("On" & händelse, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {GetType(EventArgs)}, Nothing).Invoke(control, New Object() {EventArgs.Empty})
	End Sub

	''' <summary>
	''' Runs the steps and answers each message box they show; gives the boxes' captions.
	''' </summary>
	Function Meddelanden(ByVal steg As Action) As List(Of String)
		Dim rubriker As New List(Of String)
		Dim svar As New Timer()
		svar.Interval = 100
		AddHandler svar.Tick, Sub()
			For Each öppen As Form In Application.OpenForms
				If öppen.GetType().Name = "MessageBoxForm" Then
					rubriker.Add(öppen.Text)
					öppen.Close()
					Exit Sub
				End If
			Next
		End Sub
		svar.Start()
		Try
			steg()
		Finally
			svar.Stop()
		End Try
		Return rubriker
	End Function

	''' <summary>
	''' A fresh data folder, set as Kylbehov_Load sets it.
	''' </summary>
	Function NyDatamapp() As String
		Dim mapp As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "kylbehov-test-" & Guid.NewGuid().ToString("N"))
		AppDomain.CurrentDomain.SetData("DataDirectory", mapp)
		Return mapp
	End Function
End Module
