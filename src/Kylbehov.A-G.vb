' Event handlers for this form keep derived text boxes in step with typed inputs. A TextChanged
' handler recalculates a value and writes it into another box, whose own TextChanged handler
' passes the change on, so one keystroke can update several totals in turn. Nearly identical
' KeyPress filters allow only digits, comma and backspace, and Enter moves focus to the next
' field. Defrost, fan and lighting values are normally computed, but typing into them sets a "1"
' flag in KYLBEH1 that stops the computed value from overwriting the typed one until a checkbox or
' source field sets it back to "0". The Command3D buttons store the chosen surface in
' KYLBEH1.Väljare and open värmegenomgångstal, and Activated copies the value it leaves in
' KYLBEH1.VGGT1 into the matching VGT box.
Imports Artinsoft.VB6.Gui
Imports Artinsoft.VB6.Utils
Imports System.Drawing.Printing
Partial Friend Class Kylbehov
	Inherits System.Windows.Forms.Form

	Private Sub Avfrostv_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Avfrostv.TextChanged
		If isInitializingComponent Then Exit Sub
		Övrigvärmeavg()
	End Sub
	
	''' <summary>
	''' Shift+End selects from the caret to the end of the text. Unlike the other Enter handlers, no
	''' {Home} is sent first, so the selection starts wherever the caret already is.
	''' </summary>
	Private Sub Avfrostv_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Avfrostv.Enter
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Enter moves focus on to Komptid. Every other key, even one rejected further down, sets
	''' Avfrostfast to "1", so Avfrostvärm stops overwriting a value the user typed.
	''' </summary>
	Private Sub Avfrostv_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Avfrostv.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
		Else
			KYLBEH1.Avfrostfast = "1"
		End If
		If KeyAscii = 13 Then
			KeyAscii = 0
			Komptid.Focus()
		End If
		' A typed period becomes a comma, so "3.5" is entered as "3,5", which suits the
		' comma-decimal texts such as "0,0" used elsewhere in this form.
		If KeyAscii = 46 Then KeyAscii = Asc(",")
		' VB's And binds tighter than Or. The test rejects codes above 57, codes below 44 other
		' than 0 and backspace (8), and '/' (47). That leaves digits, comma, minus and backspace,
		' and the next line then drops minus silently.
		If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 Or KeyAscii = 47 Then
			KeyAscii = 0
			System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		' The possibly rewritten character, such as the comma made from a period, is written back.
		' Handled only suppresses the codes zeroed above.
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub Avfrostval_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Avfrostval.CheckStateChanged
		
		' The flag is cleared before Avfrostvärm runs, because Avfrostvärm exits early while it is
		' "1". Toggling the checkbox is therefore how a typed defrost value gives way to the
		' computed one again.
		KYLBEH1.Avfrostfast = "0" ''Tillåt beräkning
		
		If Avfrostval.CheckState <> CheckState.Unchecked Then
			Avfrostv.Visible = True
			Label14.Visible = True
			Avfrostvärm()
		Else
			' Setting the text raises Avfrostv_TextChanged, which already calls Övrigvärmeavg. The
			' call after End If makes sure it also runs in the checked branch.
			Avfrostv.Text = "0,0"
			Avfrostv.Visible = False
			Label14.Visible = False
		End If
		
		Övrigvärmeavg()
	End Sub
	
	''' <summary>
	''' The defrost value is 5 % of the sum of the three totals. For example, 10 + 20 + 30 = 60
	''' gives 3, formatted as "3,0" because "#0.0##" keeps one to three decimals. Nothing is
	''' computed while any total is empty or the value is locked by a typed entry.
	''' </summary>
	Private Sub Avfrostvärm()
		Dim x As String = ""
		
		On Error GoTo fel
		If Ventilationsvärme.Text = "" Or Totaltkylbehovvaror.Text = "" Or QTransmission.Text = "" Or KYLBEH1.Avfrostfast = "1" Then Exit Sub
		If Avfrostval.Checked = True Then
			Avfrostv.Text = StringsHelper.Format(0.05 * (CDbl(Ventilationsvärme.Text) + CDbl(Totaltkylbehovvaror.Text) + CDbl(QTransmission.Text)), "#0.0##")
		End If
		
		Exit Sub
		
fel: 
		' Error 13 is VB's type mismatch, raised when CDbl meets text that is not a number. Resume
		' Next carries on after the failing statement, which here reaches Exit Sub. Every handler
		' in this form with a fel label follows this pattern.
		If Err.Number = 13 Then
			System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
			Resume Next
		End If
		x = "Oväntat fel #" & Str(Err.Number) & Err.Description
		System.Windows.Forms.MessageBox.Show(x, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
		Resume Next
		
	End Sub
	
	Private Sub Avsluta_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Avsluta.Click
		' Environment.Exit ends the process at once, so FormClosing handlers of open forms do not
		' run.
		Environment.Exit(0)
	End Sub
	
	Public Sub Avsluta1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Avsluta1.Click
		Environment.Exit(0)
	End Sub
	
	Private Sub Belyseffekt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Belyseffekt.TextChanged
		If isInitializingComponent Then Exit Sub
		Övrigvärmeavg()
	End Sub
	
	Private Sub Belyseffekt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Belyseffekt.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Typing a lighting value directly clears both source fields and then sets belysfast to "1".
	''' The order matters: clearing the fields raises their TextChanged handlers, which set
	''' belysfast to "0", so setting it last keeps the typed value locked.
	''' </summary>
	Private Sub Belyseffekt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Belyseffekt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
		Else
			Belysning.Text = ""
			Belystid.Text = ""
			KYLBEH1.belysfast = "1"
		End If
		If KeyAscii = 13 Then
			KeyAscii = 0
			Människor.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = Asc(",")
		If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 Or KeyAscii = 47 Then
			KeyAscii = 0
			System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub Belysning_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Belysning.TextChanged
		If isInitializingComponent Then Exit Sub
		Dim x As String = ""
		On Error GoTo fel
		KYLBEH1.belysfast = "0"
		' The check for a lone "." keeps CDbl from failing on text that got past the KeyPress
		' filter, for example by pasting.
		If Belystid.Text = "" Or Belysning.Text = "" Or Belysning.Text = "." Or Yta.Text = "" Or KYLBEH1.belysfast = "1" Then Exit Sub
		' The lighting value is 0.001 × Yta × Belysning × Belystid / 24. For example, Yta 20,
		' Belysning 10 and Belystid 12 give 0.001 × 20 × 10 × 12 / 24 = 0.1, shown as "0,1".
		Belyseffekt.Text = StringsHelper.Format(0.001 * CDbl(Yta.Text) * CDbl(Belysning.Text) * CDbl(Belystid.Text) / 24, "#0.0##")
		Exit Sub
fel: 
		If Err.Number = 13 Then
			System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
			Resume Next
		End If
		x = "Oväntat fel #" & Str(Err.Number) & Err.Description
		System.Windows.Forms.MessageBox.Show(x, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
		Resume Next
	End Sub
	
	Private Sub Belysning_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Belysning.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	Private Sub Belysning_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Belysning.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			Belystid.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = Asc(",")
		If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 Or KeyAscii = 47 Then
			KeyAscii = 0
			System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub Belysning_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Belysning.Leave
		Dim x As String = ""
		' AndAlso keeps CDbl from running on non-numeric text. The value is only warned about, not
		' changed, when it is above 55 or below 0.
		If IsNumeric(Belysning.Text) AndAlso (CDbl(Belysning.Text) > 55 Or CDbl(Belysning.Text) < 0) Then
			x = "Kontrollera om angivet värde stämmer "
			System.Windows.Forms.MessageBox.Show(x, "Orimligt värde?", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
		End If
	End Sub
	
	Private Sub Belystid_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Belystid.TextChanged
		If isInitializingComponent Then Exit Sub
		Dim x As String = ""
		On Error GoTo fel
		KYLBEH1.belysfast = "0"
		' Unlike Belysning_TextChanged, this handler does not check belysfast, so a change to the
		' operating time always recomputes Belyseffekt. It has just set the flag to "0" anyway.
		If Belystid.Text = "" Or Belysning.Text = "" Or Yta.Text = "" Then Exit Sub
		Belyseffekt.Text = StringsHelper.Format(0.001 * CDbl(Yta.Text) * CDbl(Belysning.Text) * CDbl(Belystid.Text) / 24, "#0.0##")
		Exit Sub
fel: 
		If Err.Number = 13 Then
			System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
			Resume Next
		End If
		x = "Oväntat fel #" & Str(Err.Number) & Err.Description
		System.Windows.Forms.MessageBox.Show(x, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
		Resume Next
	End Sub
	
	Private Sub Belystid_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Belystid.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	Private Sub Belystid_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Belystid.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			Människor.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = Asc(",")
		If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 Or KeyAscii = 47 Then
			KeyAscii = 0
			System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub Belystid_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Belystid.Leave
		Dim x As String = ""
		' Values outside 0–24 only trigger a warning. The text is left as typed and still takes
		' part in the lighting calculation.
		If IsNumeric(Belystid.Text) AndAlso (CDbl(Belystid.Text) > 24 Or CDbl(Belystid.Text) < 0) Then
			x = "Drifttiden för Belysningen skall vara "
			x = x & vbLf & "mellan 0 och 24 timmar."
			System.Windows.Forms.MessageBox.Show(x, "Drifttid för belysning", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
		End If
	End Sub
	
	Private Sub Bredd_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Bredd.TextChanged
		If isInitializingComponent Then Exit Sub
		Dim x As String = ""
		On Error GoTo fel
		' Volume and floor area wait until all three dimensions are filled, so typing the first
		' dimension causes no conversion error.
		If Bredd.Text = "" Or Höjd.Text = "" Or Längd.Text = "" Then
			Exit Sub
		End If
		' Assigning a Double to Text relies on implicit conversion. For example, Längd 5, Bredd 4
		' and Höjd 3 give Volym "60" and Yta "20". The surface routines are called afterwards.
		' Golv, for one, reads Längd and Bredd directly, not Yta.
		Volym.Text = CDbl(Längd.Text) * CDbl(Bredd.Text) * CDbl(Höjd.Text)
		Yta.Text = CDbl(Längd.Text) * CDbl(Bredd.Text)
		Vägg3()
		Vägg4()
		Golv()
		Tak()
		
		Exit Sub
fel: 
		If Err.Number = 13 Then
			System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
			Resume Next
		End If
		x = "Oväntat fel #" & Str(Err.Number) & Err.Description
		System.Windows.Forms.MessageBox.Show(x, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
		Resume Next
	End Sub
	
	Private Sub Bredd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Bredd.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	Private Sub Bredd_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Bredd.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			Höjd.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = Asc(",")
		If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 Or KeyAscii = 47 Then
			KeyAscii = 0
			System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub Bredd_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Bredd.Leave
		Dim x As String = ""
		' Val never raises an error: it reads only the leading number and recognises only a period
		' as the decimal point. "4,5" is therefore checked as 4, and non-numeric text as 0.
		If Val(Bredd.Text) > 100 Or Val(Bredd.Text) < 0 Then
			x = "Kontrollera om Bredden är rimlig"
			System.Windows.Forms.MessageBox.Show(x, "Orimligt värde?", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
		End If
	End Sub
	
	Private Sub Command3D1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3D1.Click
		' Väljare tells Kylbehov_Activated which VGT box receives KYLBEH1.VGGT1 when this form is
		' activated again. Buttons 1–6 map to VGT1–VGT6.
		KYLBEH1.Väljare = 1
		värmegenomgångstal.DefInstance.Show()
		
	End Sub
	
	Private Sub Command3D2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3D2.Click
		KYLBEH1.Väljare = 2
		värmegenomgångstal.DefInstance.Show()
	End Sub
	
	Private Sub Command3D3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3D3.Click
		KYLBEH1.Väljare = 3
		värmegenomgångstal.DefInstance.Show()
	End Sub
	
	Private Sub Command3D4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3D4.Click
		KYLBEH1.Väljare = 4
		värmegenomgångstal.DefInstance.Show()
	End Sub
	
	Private Sub Command3D5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3D5.Click
		KYLBEH1.Väljare = 5
		värmegenomgångstal.DefInstance.Show()
	End Sub
	
	Private Sub Command3D6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3D6.Click
		
		KYLBEH1.Väljare = 6
		värmegenomgångstal.DefInstance.Show()
		
	End Sub
	
	Public Sub Databaslivsm_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Databaslivsm.Click
		Databa2.DefInstance.Show()
	End Sub
	
	Private Sub DörrNormal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DörrNormal.CheckedChanged
		' The event fires on both radio buttons when the choice switches, once for the one losing
		' its check and once for the one gaining it. Testing Checked runs Ventvärme only once per
		' switch. eventSender is Object, so Checked is resolved late-bound at run time.
		If eventSender.Checked Then
			If isInitializingComponent Then Exit Sub
			Ventvärme()
		End If
	End Sub
	
	Private Sub DörrOfta_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DörrOfta.CheckedChanged
		If eventSender.Checked Then
			If isInitializingComponent Then Exit Sub
			Ventvärme()
		End If
	End Sub
	
	''' <summary>
	''' The fan value is 8 % of the same three totals Avfrostvärm uses. For example, a sum of 60
	''' gives 4.8, shown as "4,8". It is skipped while Fläktfast is "1" or the checkbox is off.
	''' </summary>
	Private Sub Fläkt()
		Dim x As String = ""
		
		On Error GoTo fel
		
		If Ventilationsvärme.Text = "" Or Totaltkylbehovvaror.Text = "" Or QTransmission.Text = "" Or KYLBEH1.Fläktfast = "1" Then Exit Sub
		If Fläktval.Checked = True Then
			Fläktmotorer.Text = StringsHelper.Format(0.08 * (CDbl(Ventilationsvärme.Text) + CDbl(Totaltkylbehovvaror.Text) + CDbl(QTransmission.Text)), "#0.0##")
		End If
		
		Exit Sub
		
fel: 
		If Err.Number = 13 Then
			System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
			Resume Next
		End If
		x = "Oväntat fel #" & Str(Err.Number) & Err.Description
		System.Windows.Forms.MessageBox.Show(x, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
		Resume Next
	End Sub
	
	Private Sub Fläktmotorer_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Fläktmotorer.TextChanged
		If isInitializingComponent Then Exit Sub
		Övrigvärmeavg()
	End Sub
	
	Private Sub Fläktmotorer_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Fläktmotorer.Enter
		
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	Private Sub Fläktmotorer_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Fläktmotorer.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
		Else
			KYLBEH1.Fläktfast = "1"
		End If
		If KeyAscii = 13 Then
			KeyAscii = 0
			Komptid.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = Asc(",")
		If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 Or KeyAscii = 47 Then
			KeyAscii = 0
			System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
		End If
		If KeyAscii = 45 Then KeyAscii = 0
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub Fläktval_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Fläktval.CheckStateChanged
		' The flag is reset so that the Fläkt call below may compute. When the box is checked,
		' Fläkt's write to Fläktmotorer raises Fläktmotorer_TextChanged and then Övrigvärmeavg.
		' When it is unchecked, Fläkt does nothing, so Övrigvärmeavg is called directly here.
		KYLBEH1.Fläktfast = "0" ''Tillåt
		If Fläktval.CheckState <> CheckState.Unchecked Then
			Fläktmotorer.Visible = True
			Label12.Visible = True
		Else
			Fläktmotorer.Text = "0,0"
			Fläktmotorer.Visible = False
			Label12.Visible = False
			Övrigvärmeavg()
			
		End If
		Fläkt()
		
	End Sub
	
	Private Sub Kylbehov_Activated(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Me.Activated
		' The handler does its work only when this form is not already the recorded active form,
		' then records it. Focus changes within the form therefore do not repeat the copy.
		If ActivateHelper.myActiveForm IsNot eventSender Then
			ActivateHelper.myActiveForm = CType(eventSender, Form)
			' Väljare is not reset here, so every later activation from another form copies VGGT1
			' into the same VGT box again. A value of 7 copies nothing.
			If KYLBEH1.Väljare = 1 Then
				VGT1.Text = KYLBEH1.VGGT1
			ElseIf KYLBEH1.Väljare = 2 Then 
				VGT2.Text = KYLBEH1.VGGT1
			ElseIf KYLBEH1.Väljare = 3 Then 
				VGT3.Text = KYLBEH1.VGGT1
			ElseIf KYLBEH1.Väljare = 4 Then 
				VGT4.Text = KYLBEH1.VGGT1
			ElseIf KYLBEH1.Väljare = 5 Then 
				VGT5.Text = KYLBEH1.VGGT1
			ElseIf KYLBEH1.Väljare = 6 Then 
				VGT6.Text = KYLBEH1.VGGT1
			ElseIf KYLBEH1.Väljare = 7 Then 
			End If
			
			' Copies the goods totals back once after the other form has set Uppdatera, so later
			' activations keep values typed since. The ripening inputs are cleared to show the
			' totals replaced them; clearing them selects "3", so the report is set back to "4".
			If KYLBEH1.Uppdatera Then
				KYLBEH1.Uppdatera = False
				Mogningsvärmevaror.Text = KYLBEH1.Mognadsvärmetot
				Nedkylningvaror.Text = KYLBEH1.kylbehovvaror
				Viktmogning.Text = ""
				Mogningsvärme1.Text = ""
				KYLBEH1.VarorVal = "4"
			End If
		End If
		
	End Sub
	
	Private Sub Kylbehov_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
	End Sub
	
	Private Sub Kylbehov_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' ADO.NET replaces |DataDirectory| in connection strings with this value, so data files
		' resolve under the user's application-data folder.
		AppDomain.CurrentDomain.SetData("DataDirectory", System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) & "\Kylbehov3")
		' Today's date is compared with a fixed cutoff. From that day on, a notice is shown at
		' every start.
		If #3/28/2010# <= DateTime.Today Then
			System.Windows.Forms.MessageBox.Show("Denna betaversion av Energiberäkningar är snart inaktuell. Kontrollera om det finns uppdatering på www.caltavex.se", My.Application.Info.Title)
		End If
		
		Dim mess As String
		mess = "Detta program är utvecklat av Talveto Beltelin och beräknar kylbehovet för ett givet kyl eller frysrum."
		mess = mess & vbLf
		mess = mess & "För att göra datorprogrammet enkelt att använda har vissa förenklingar"
		mess = mess & " gjords i beräkningar och antal indataparametrar."
		mess = mess & vbLf
		mess = mess & "Detta medför att användaren måste kontrollera resultatet och att"
		mess = mess & vbLf
		mess = mess & "ANVÄNDAREN ENSAMT ANSVARAR FÖR RIKTIGHETEN I RESULTATET."
		mess = mess & vbLf
		mess = mess & "Information om hur programmet fungerar finns i"
		mess = mess & " hjälpavsnitten som nås genom att klicka på menyn(?) eller genom att trycka på F1"
		mess = mess & vbLf
		mess = mess & "Hoppas att programmet underlättar era kylbehovsberäkningar "
		mess = mess & "och om ni har frågor om detta program kan ni maila dataprogram@caltavex.se"
		System.Windows.Forms.MessageBox.Show(mess, "Viktig information", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
		KYLBEH1.Sökväg = My.Application.Info.DirectoryPath
		' This centres the form on the primary screen. For example, a 1920-pixel-wide screen and
		' an 800-pixel-wide form give Left = (1920 − 800) / 2 = 560.
		Me.Left = CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2)
		Me.Top = CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2)
		Me.Text = My.Application.Info.Title
		
		Fläktmotorer.Visible = False
		Label12.Visible = False
		
		Avfrostv.Visible = False
		Label14.Visible = False
		
		' All three lock flags start at "0", so defrost, fan and lighting values are computed
		' until the user types into them.
		KYLBEH1.Fläktfast = "0"
		KYLBEH1.Avfrostfast = "0"
		KYLBEH1.belysfast = "0"
		Varuin.Visible = False
		spec.Visible = False
		tempsänk.Visible = False
		Lab1.Visible = False
		Lab2.Visible = False
		Lab3.Visible = False
		Pan1.Visible = False
		Pan2.Visible = False
		Pan3.Visible = False
		KYLBEH1.VGTForval = False
		KYLBEH1.ÄndraVägg1 = False
		KYLBEH1.ÄndraVägg2 = False
		KYLBEH1.ÄndraVägg3 = False
		KYLBEH1.ÄndraVägg4 = False
		KYLBEH1.ÄndraTak = False
		KYLBEH1.ÄndraGolv = False
		KYLBEH1.Ändranågon = False
		Me.Show()
		
		' Setting this after Me.Show raises the radio button's CheckedChanged event once the form
		' is already visible.
		OmsättningN.Checked = True
		
	End Sub
	
	''' <summary>
	''' The floor value is 0.001 × (OmgGolv − Rumtemp) × VGT5 × Längd × Bredd. For example, OmgGolv
	''' 10, Rumtemp −20, VGT5 0.3 and a 5 × 4 floor give 0.001 × 30 × 0.3 × 20 = 0.18, shown as
	''' "0,18".
	''' </summary>
	Private Sub Golv()
		Dim x As String = ""
		On Error GoTo fel
		
		'' kylbehov kan vara negat. och bör angivas med minustecken
		'' därför inga tester avsedda för när värdet anges på annat sätt än positivt heltal eller decimaltal
		If Rumtemp.Text = "" Or Rumtemp.Text = "-," Or VGT5.Text = "" Or OmgGolv.Text = "-" Or OmgGolv.Text = "" Or Längd.Text = "" Or Bredd.Text = "" Or Rumtemp.Text = "-" Then
			Exit Sub
		End If
		QGolv.Text = StringsHelper.Format(0.001 * (CDbl(OmgGolv.Text) - CDbl(Rumtemp.Text)) * CDbl(VGT5.Text) * CDbl(Längd.Text) * CDbl(Bredd.Text), "#0.###")
		Exit Sub
		
fel: 
		If Err.Number = 13 Then
			System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
			Resume Next
		End If
		x = "Oväntat fel #" & Str(Err.Number) & Err.Description
		System.Windows.Forms.MessageBox.Show(x, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
		Resume Next
	End Sub
End Class
