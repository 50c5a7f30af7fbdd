' Event handlers for the Kylbehov form. They cover six surrounding-temperature fields (floor,
' ceiling and four walls), the three goods-turnover options and the computed Q transmission
' fields. Each temperature field filters keystrokes to a numeric form, selects its whole text on
' entry, warns on leave when the value looks implausible, and calls its own recalculation routine
' when the text changes. The turnover options record a choice in varorval, switch between the
' standard goods panels and the special ripening and cooling panels, and for the standard options
' write a goods cooling load into Totaltkylbehovvaror. The Q fields reject typing, so they change
' only from code, and each change re-runs Tottrans, while a QTransmission change re-runs the fan,
' defrost and net-sum routines in that order.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Globalization.CultureInfo
Imports Artinsoft.VB6.Utils

Partial Friend Class Kylbehov
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Opens the shared AboutBox instance modally, so the form waits until the box is closed.
	''' </summary>
	Public Sub Om2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Om2.Click
		AboutBox.DefInstance.ShowDialog()
	End Sub
	
	''' <summary>
	''' The isInitializingComponent guard stops Golv from running while the designer is still
	''' setting initial text, when other controls it may read could still be unset.
	''' </summary>
	Private Sub OmgGolv_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OmgGolv.TextChanged
		If isInitializingComponent Then Exit Sub
		Golv()
	End Sub
	
	''' <summary>
	''' Home followed by Shift+End selects the whole text, so the first digit typed replaces the old
	''' value instead of being appended to it.
	''' </summary>
	Private Sub OmgGolv_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OmgGolv.Enter
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Filters each keystroke to digits, comma, minus and backspace, and uses Enter to move focus
	''' to OmgTak. A rejected key is turned into code 0 and marked Handled, so it never reaches the
	''' text box.
	''' </summary>
	Private Sub OmgGolv_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles OmgGolv.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		' Enter is consumed here and later passes the filter below, because the filter lets code 0
		' through.
		If KeyAscii = 13 Then
			KeyAscii = 0
			OmgTak.Focus()
		End If
        ' A typed period becomes a comma, so both keys give the same decimal separator in the
        ' text.
        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        ' And binds tighter than Or, so this reads as above 57, or below 44 and not 0 or
        ' backspace, or exactly 47. Codes 44 to 57 pass except 47, which lets through comma,
        ' minus, period (already a comma) and the digits 0 to 9; a letter such as 65 fails the
        ' first test and is blocked.
        If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 Or KeyAscii = 47 Then
            KeyAscii = 0
            Call MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        ' Writing code 0 back gives a null character; together with Handled = True the text box
        ' ignores the key.
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub
	
	''' <summary>
	''' Only warns when the value looks implausible; the text is kept as typed and focus still moves
	''' on.
	''' </summary>
	Private Sub OmgGolv_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OmgGolv.Leave
		Dim textack As String
		Dim strval As String
		textack = ""
		strval = (OmgGolv.Text)
		' Val reads the leading number and stops at a comma, so "55,5" reads as 55 and warns,
		' "50,9" reads as 50 and does not, and an empty field reads as 0.
		If Val(strval) > 50 Or Val(strval) < - 40 Then
			textack = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(textack, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
	End Sub
	
	''' <summary>
	''' Same initialization guard as the floor field, then Tak recomputes for the ceiling value.
	''' </summary>
	Private Sub OmgTak_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OmgTak.TextChanged
		If isInitializingComponent Then Exit Sub
		Tak()
	End Sub
	
	''' <summary>
	''' Selects the full text on entry, as for the floor field.
	''' </summary>
	Private Sub OmgTak_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OmgTak.Enter
        System.Windows.Forms.SendKeys.Send("{Home}")
        System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Uses the same numeric filter as the floor field; Enter moves focus to VGT1 instead.
	''' </summary>
	Private Sub OmgTak_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles OmgTak.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			VGT1.Focus()
		End If
		If KeyAscii = 46 Then
            KeyAscii = 44
		End If
		
		If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 Or KeyAscii = 47 Then
			KeyAscii = 0
			Call MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		
		If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	''' <summary>
	''' Same plausibility check as the floor field, with limits 50 and -40.
	''' </summary>
	Private Sub OmgTak_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OmgTak.Leave
		Dim textack As String
		Dim strval As String
		textack = ""
		strval = (OmgTak.Text)
		
		If Val(strval) > 50 Or Val(strval) < - 40 Then
			textack = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(textack, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
	End Sub

    ''' <summary>
    ''' Vägg1 recomputes for wall 1 once the form has finished initializing.
    ''' </summary>
    Private Sub Omgvägg1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Omgvägg1.TextChanged
        If isInitializingComponent Then Exit Sub
        Vägg1()
    End Sub

    ''' <summary>
    ''' Selects the full text on entry, so typing replaces the old value.
    ''' </summary>
    Private Sub Omgvägg1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Omgvägg1.Enter
        System.Windows.Forms.SendKeys.Send("{Home}")
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same numeric filter; Enter passes focus along the wall chain, here to Omgvägg2.
    ''' </summary>
    Private Sub Omgvägg1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Omgvägg1.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Omgvägg2.Focus()
        End If
        If KeyAscii = 46 Then KeyAscii = 44
        If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 Or KeyAscii = 47 Then
            KeyAscii = 0
            Call MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Warns when Val of the text is above 50 or below -40; the text is left unchanged.
    ''' </summary>
    Private Sub Omgvägg1_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Omgvägg1.Leave
		Dim textack As String
		Dim strval As String
		textack = ""
		strval = (Omgvägg1.Text)
		
		If Val(strval) > 50 Or Val(strval) < - 40 Then
			textack = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(textack, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If

	End Sub
	
	''' <summary>
	''' Vägg2 recomputes for wall 2 after initialization.
	''' </summary>
	Private Sub Omgvägg2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Omgvägg2.TextChanged
		If isInitializingComponent Then Exit Sub
		Vägg2()
	End Sub
	
	''' <summary>
	''' Selects the whole text on entry.
	''' </summary>
	Private Sub Omgvägg2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Omgvägg2.Enter
        System.Windows.Forms.SendKeys.Send("{Home}")
        System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same numeric filter; Enter moves on to Omgvägg3.
	''' </summary>
	Private Sub Omgvägg2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Omgvägg2.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			Omgvägg3.Focus()
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		
		If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 Or KeyAscii = 47 Then
			KeyAscii = 0
			Call MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		
		If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	''' <summary>
	''' Same plausibility warning for wall 2.
	''' </summary>
	Private Sub Omgvägg2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Omgvägg2.Leave
		Dim textack As String
		Dim strval As String
		textack = ""
		strval = (Omgvägg2.Text)
		
		If Val(strval) > 50 Or Val(strval) < - 40 Then
			textack = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(textack, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Vägg3 recomputes for wall 3 after initialization.
    ''' </summary>
    Private Sub Omgvägg3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Omgvägg3.TextChanged
        If isInitializingComponent Then Exit Sub
        Vägg3()
    End Sub

    ''' <summary>
    ''' Selects the whole text on entry.
    ''' </summary>
    Private Sub Omgvägg3_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Omgvägg3.Enter
        System.Windows.Forms.SendKeys.Send("{Home}")
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same numeric filter; Enter moves on to Omgvägg4.
    ''' </summary>
    Private Sub Omgvägg3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Omgvägg3.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Omgvägg4.Focus()
        End If
        If KeyAscii = 46 Then KeyAscii = 44

        If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 Or KeyAscii = 47 Then
            KeyAscii = 0
            Call MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Same plausibility warning for wall 3.
    ''' </summary>
    Private Sub Omgvägg3_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Omgvägg3.Leave
        Dim textack As String
        Dim strval As String
        textack = ""
        strval = (Omgvägg3.Text)

        If Val(strval) > 50 Or Val(strval) < -40 Then
            textack = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(textack, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Vägg4 recomputes for wall 4 after initialization.
    ''' </summary>
    Private Sub Omgvägg4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Omgvägg4.TextChanged
        If isInitializingComponent Then Exit Sub
        Vägg4()
    End Sub

    ''' <summary>
    ''' Selects the whole text on entry.
    ''' </summary>
    Private Sub Omgvägg4_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Omgvägg4.Enter
        System.Windows.Forms.SendKeys.Send("{Home}")
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same numeric filter; Enter from the last wall sends focus to OmgGolv.
    ''' </summary>
    Private Sub Omgvägg4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Omgvägg4.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            OmgGolv.Focus()
        End If
        If KeyAscii = 46 Then KeyAscii = 44

        If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 Or KeyAscii = 47 Then
            KeyAscii = 0
            Call MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Same plausibility warning for wall 4.
    ''' </summary>
    Private Sub Omgvägg4_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Omgvägg4.Leave
        Dim textack As String
        Dim strval As String
        textack = ""
        strval = (Omgvägg4.Text)

        If Val(strval) > 50 Or Val(strval) < -40 Then
            textack = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(textack, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub
	
	
	''' <summary>
	''' Selects the option that sets varorval to "2", shows the standard goods panels, hides and
	''' zeroes the ripening and cooling fields, then fills in goods weight, temperature drop and
	''' specific heat from Volym and Rumtemp.
	''' </summary>
	Private Sub OmsättningM_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OmsättningM.CheckedChanged
		' CheckedChanged fires for the button being cleared as well as the one being set; only the
		' newly checked button does the work.
		If (eventSender.Checked) Then
			If isInitializingComponent Then Exit Sub
			Dim Felnr As String
			' From here on, a failure such as a type mismatch in the arithmetic jumps to the
			' handler label instead of raising an exception.
			On Error GoTo omsättningm_error
			varorval = "2"
			Lab1.Visible = True
			Lab2.Visible = True
			Lab3.Visible = True
			Pan1.Visible = True
			Pan2.Visible = True
			Pan3.Visible = True
			Varuin.Visible = True
			spec.Visible = True
			tempsänk.Visible = True
			' The ripening and cooling values are reset to 0 before being hidden, so values left
			' over from the special option do not stay in those fields.
			Mogningsvärmevaror.Text = 0
			Nedkylningvaror.Text = 0
			Viktmogning.Visible = False
			Mogningsvärme1.Visible = False
			Mogningsvärmevaror.Visible = False
			Nedkylningvaror.Visible = False
			Label45.Visible = False
			Label47.Visible = False
            Label1.Visible = False
			Label48.Visible = False
			Panelmogning.Visible = False
			Panelnedkylning.Visible = False
			
            ' An empty field or a lone "-" or "-," while a negative number is being typed leaves
            ' the goods fields as they were, since none of these can be converted yet.
            If Rumtemp.Text = "" Or Volym.Text = "" Or Rumtemp.Text = "-" Or Rumtemp.Text = "-," Then Exit Sub
			
			' Values above -1 take the first branch, so -0.5 counts as a cooler and -1 as a
			' freezer-type room with a 5-based temperature drop.
			If CDbl(Rumtemp.Text) > - 1 Then
				
				' With Option Strict Off the text is converted to a number here, and text that
				' cannot be converted raises error 13.
				Inlastvikt = Volym.Text * 30
				Nedkyls = 18 - Rumtemp.Text
				Cpvara = 3.14
				tempsänk.Text = Nedkyls
				Varuin.Text = Inlastvikt
				spec.Text = Cpvara
				' Load is weight / 24 × cp × drop / 3600. With Volym 10 and Rumtemp 4: weight 300,
				' drop 14, and 300 / 24 × 3.14 × 14 / 3600 ≈ 0.1526, shown as "0.153" with at
				' least one and at most three decimals.
				Totaltkylbehovvaror.Text = StringsHelper.Format((CDbl(Inlastvikt) / 24 * CDbl(Cpvara) * CDbl(Nedkyls)) / 3600, "#0.0##")
				
			Else
				
				' With Volym 10 and Rumtemp -20: weight 50, drop 5 - (-20) = 25, and 50 / 24 × 3 ×
				' 25 / 3600 ≈ 0.0434, shown as "0.043".
				Inlastvikt = Volym.Text * 5
				Nedkyls = 5 - Rumtemp.Text
				Cpvara = 3
				tempsänk.Text = Nedkyls
				Varuin.Text = Inlastvikt
				spec.Text = Cpvara
				Totaltkylbehovvaror.Text = StringsHelper.Format((CDbl(Inlastvikt) / 24 * CDbl(Cpvara) * CDbl(Nedkyls)) / 3600, "#0.0##")
				
			End If
			' Leaves before the handler label, so it runs only when an error sends control there.
			Exit Sub
			
omsättningm_error: 
			' Error 13 is a type mismatch, raised when Volym or Rumtemp holds text that cannot be
			' read as a number. The goods fields then keep what they held, as for an empty field.
			If Err.Number = 13 Then
                MessageBox.Show("Fel, kontrollera inslagna värden", Application.ProductName)
				Exit Sub
			End If
			' Any other error is reported with its number and description, and Resume Next
			' continues with the statement after the one that failed, so the rest of the updates
			' still run.
			Felnr = "Oväntat fel #" & Str(Err.Number) & Err.Description
			MessageBox.Show(Felnr, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
			Resume Next
		End If
	End Sub
	
	''' <summary>
	''' Works like the option above, but sets varorval to "1" and uses the factors 15 and 2 for
	''' goods weight in place of 30 and 5.
	''' </summary>
	Private Sub OmsättningN_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OmsättningN.CheckedChanged
		If (eventSender.Checked) Then
			If isInitializingComponent Then Exit Sub
			Dim Felnr As String
			On Error GoTo omsättningn_error
			varorval = "1"
			Lab1.Visible = True
			Lab2.Visible = True
			Lab3.Visible = True
			Pan1.Visible = True
			Pan2.Visible = True
			Pan3.Visible = True
			Varuin.Visible = True
			spec.Visible = True
			tempsänk.Visible = True
			Mogningsvärmevaror.Text = 0
			Nedkylningvaror.Text = 0
			Viktmogning.Visible = False
			Mogningsvärme1.Visible = False
			Mogningsvärmevaror.Visible = False
			Nedkylningvaror.Visible = False
			Label45.Visible = False
			Label47.Visible = False
            Label1.Visible = False
			Label48.Visible = False
			Panelmogning.Visible = False
			Panelnedkylning.Visible = False
			
            ' Unlike the option above, this guard does not cover "-,", so that text reaches CDbl
            ' and is handled as error 13.
            If Rumtemp.Text = "" Or Volym.Text = "" Or Rumtemp.Text = "-" Then Exit Sub
			
			If CDbl(Rumtemp.Text) > - 1 Then
				
				' With Volym 10 and Rumtemp 4: weight 150, drop 14, and 150 / 24 × 3.14 × 14 /
				' 3600 ≈ 0.0763, shown as "0.076".
				Inlastvikt = Volym.Text * 15
				Nedkyls = 18 - Rumtemp.Text
				Cpvara = 3.14
				Varuin.Text = Inlastvikt
				spec.Text = Cpvara
				tempsänk.Text = Nedkyls
				Totaltkylbehovvaror.Text = StringsHelper.Format((CDbl(Inlastvikt) / 24 * CDbl(Cpvara) * CDbl(Nedkyls)) / 3600, "#0.0##")
				
			Else
				
				' With Volym 10 and Rumtemp -20: weight 20, drop 25, and 20 / 24 × 3 × 25 / 3600 ≈
				' 0.0174, shown as "0.017".
				Inlastvikt = Volym.Text * 2
				Nedkyls = 5 - Rumtemp.Text
				Cpvara = 3
				tempsänk.Text = Nedkyls
				Varuin.Text = Inlastvikt
				spec.Text = Cpvara
				Totaltkylbehovvaror.Text = StringsHelper.Format((CDbl(Inlastvikt) / 24 * CDbl(Cpvara) * CDbl(Nedkyls)) / 3600, "#0.0##")
				
			End If
			Exit Sub
			
omsättningn_error: 
			' A type mismatch shows a message and leaves the goods fields partly updated; any
			' other error is reported, and Resume Next continues the updates.
			If Err.Number = 13 Then
                MessageBox.Show("Fel, kontrollera inslagna värden", Application.ProductName)
				Exit Sub
			End If
			Felnr = "Oväntat fel #" & Str(Err.Number) & Err.Description
			MessageBox.Show(Felnr, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
			Resume Next
			
		End If
	End Sub
	
	''' <summary>
	''' Sets varorval to "3", then hides and clears the standard goods fields, shows the ripening
	''' and cooling inputs on a window-coloured background, and resets them and the goods total to
	''' "0". Nothing is calculated here.
	''' </summary>
	Private Sub OmsättningSpec_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OmsättningSpec.CheckedChanged
		If (eventSender.Checked) Then
			If isInitializingComponent Then Exit Sub
			Dim Felnr As String
			On Error GoTo omsättningspec_error
			varorval = "3"
			Lab1.Visible = False
			Lab2.Visible = False
			Lab3.Visible = False
			Pan1.Visible = False
			Pan2.Visible = False
			Pan3.Visible = False
			' Clearing happens before hiding, so a later switch back shows no stale weight, drop
			' or specific heat.
			tempsänk.Text = ""
			Varuin.Text = ""
			spec.Text = ""
			Varuin.Visible = False
			spec.Visible = False
			tempsänk.Visible = False
			Viktmogning.Visible = True
			Mogningsvärme1.Visible = True
			Mogningsvärmevaror.Visible = True
			Nedkylningvaror.Visible = True
			Mogningsvärmevaror.BackColor = System.Drawing.SystemColors.Window
			Nedkylningvaror.BackColor = System.Drawing.SystemColors.Window
			Label45.Visible = True
			Label47.Visible = True
            Label1.Visible = True
			Label48.Visible = True
			Panelmogning.Visible = True
			Panelnedkylning.Visible = True
			' Starting from "0" gives the user editable fields that already hold a number.
			Mogningsvärmevaror.Text = "0"
			Nedkylningvaror.Text = "0"
			Totaltkylbehovvaror.Text = "0"
			Exit Sub
			
omsättningspec_error: 
			' Here a type mismatch also resumes at the next statement instead of leaving, so the
			' remaining visibility and reset steps still run.
			If Err.Number = 13 Then
                MessageBox.Show("Fel, kontrollera inslagna värden", Application.ProductName)
				Resume Next
			End If
			Felnr = "Oväntat fel #" & Str(Err.Number) & Err.Description
			MessageBox.Show(Felnr, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
			Resume Next
		End If
	End Sub
	
	''' <summary>
	''' Enter on this option moves focus to Viktmogning, the first special-goods input; other keys
	''' are passed through unchanged.
	''' </summary>
	Private Sub OmsättningSpec_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles OmsättningSpec.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			Viktmogning.Focus()
		End If
		If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub
	
	''' <summary>
	''' QGolv cannot be typed into, so this fires only when code writes a new value, and each write
	''' re-runs Tottrans.
	''' </summary>
	Private Sub QGolv_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles QGolv.TextChanged
		If isInitializingComponent Then Exit Sub
		Tottrans()
	End Sub
	
	''' <summary>
	''' The Delete key is marked Handled, so it cannot clear the computed value; the KeyCode and
	''' Shift locals do not affect the result.
	''' </summary>
	Private Sub QGolv_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles QGolv.KeyDown
		Dim KeyCode As Integer = eventArgs.KeyCode
		Dim Shift As Integer = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Delete Then
            KeyCode = 35
            eventArgs.Handled = True
        End If
	End Sub
	
	
	''' <summary>
	''' Every keystroke is suppressed: Enter silently, any other key with a notice that the field is
	''' computed and may not be changed.
	''' </summary>
	Private Sub QGolv_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles QGolv.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		Dim Frageasvar As String
		Frageasvar = ""
		If KeyAscii = 13 Then
			KeyAscii = 0
		Else
			KeyAscii = 0
			Frageasvar = "Detta fält har fått sitt värde beräknat och får ej ändras."
            MessageBox.Show(Frageasvar, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		
		If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub
	
	''' <summary>
	''' Each code change to QTak re-runs Tottrans, as for the floor.
	''' </summary>
	Private Sub QTak_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles QTak.TextChanged
		If isInitializingComponent Then Exit Sub
		Tottrans()
	End Sub
	
    ''' <summary>
    ''' Delete is marked Handled, as for QGolv.
    ''' </summary>
    Private Sub QTak_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles QTak.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Delete Then
            KeyCode = 35
            eventArgs.Handled = True
        End If
    End Sub
	
	
	''' <summary>
	''' Blocks all typing, as for QGolv.
	''' </summary>
	Private Sub QTak_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles QTak.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		Dim Frageasvar As String
		Frageasvar = ""
		If KeyAscii = 13 Then
			KeyAscii = 0
		Else
			KeyAscii = 0
			Frageasvar = "Detta fält har fått sitt värde beräknat och får ej ändras."
            MessageBox.Show(Frageasvar, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		
		If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub
	
	
    ''' <summary>
    ''' The order is fixed here: Fläkt, then Avfrostvärm, then Summanetto runs last once both have
    ''' run.
    ''' </summary>
    Private Sub QTransmission_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles QTransmission.TextChanged
        If isInitializingComponent Then Exit Sub
        Fläkt()
        Avfrostvärm()
        Summanetto()

    End Sub
	
    ''' <summary>
    ''' Delete is marked Handled, so the computed transmission value cannot be cleared from the
    ''' keyboard.
    ''' </summary>
    Private Sub QTransmission_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles QTransmission.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Delete Then
            KeyCode = 35
            eventArgs.Handled = True
        End If
    End Sub
	

    ''' <summary>
    ''' Blocks all typing; only Enter passes without a notice.
    ''' </summary>
    Private Sub QTransmission_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles QTransmission.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Dim Frageasvar As String
        Frageasvar = ""
        If KeyAscii = 13 Then
            KeyAscii = 0
        Else
            KeyAscii = 0
            Frageasvar = "Detta fält har fått sitt värde beräknat och får ej ändras."
            MessageBox.Show(Frageasvar, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub


	
    ''' <summary>
    ''' Each code change to QVägg1 re-runs Tottrans.
    ''' </summary>
    Private Sub QVägg1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles QVägg1.TextChanged
        If isInitializingComponent Then Exit Sub
        Tottrans()
    End Sub

    ''' <summary>
    ''' Delete is marked Handled, as for the other Q fields.
    ''' </summary>
    Private Sub QVägg1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles QVägg1.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Delete Then
            KeyCode = 35
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Blocks all typing, as for the other Q fields.
    ''' </summary>
    Private Sub QVägg1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles QVägg1.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Dim Frageasvar As String
        Frageasvar = ""
        If KeyAscii = 13 Then
            KeyAscii = 0
        Else
            KeyAscii = 0
            Frageasvar = "Detta fält har fått sitt värde beräknat och får ej ändras."
            MessageBox.Show(Frageasvar, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Each code change to QVägg2 re-runs Tottrans.
    ''' </summary>
    Private Sub QVägg2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles QVägg2.TextChanged
        If isInitializingComponent Then Exit Sub
        Tottrans()
    End Sub

    ''' <summary>
    ''' Delete is marked Handled.
    ''' </summary>
    Private Sub QVägg2_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles QVägg2.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Delete Then
            KeyCode = 35
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Blocks all typing.
    ''' </summary>
    Private Sub QVägg2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles QVägg2.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Dim Frageasvar As String
        Frageasvar = ""
        If KeyAscii = 13 Then
            KeyAscii = 0
        Else
            KeyAscii = 0
            Frageasvar = "Detta fält har fått sitt värde beräknat och får ej ändras."
            MessageBox.Show(Frageasvar, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Each code change to QVägg3 re-runs Tottrans.
    ''' </summary>
    Private Sub QVägg3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles QVägg3.TextChanged
        If isInitializingComponent Then Exit Sub
        Tottrans()
    End Sub

    ''' <summary>
    ''' Delete is marked Handled.
    ''' </summary>
    Private Sub QVägg3_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles QVägg3.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Delete Then
            KeyCode = 35
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Blocks all typing.
    ''' </summary>
    Private Sub QVägg3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles QVägg3.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Dim Frageasvar As String
        Frageasvar = ""
        If KeyAscii = 13 Then
            KeyAscii = 0
        Else
            KeyAscii = 0
            Frageasvar = "Detta fält har fått sitt värde beräknat och får ej ändras."
            MessageBox.Show(Frageasvar, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Each code change to QVägg4 re-runs Tottrans.
    ''' </summary>
    Private Sub QVägg4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles QVägg4.TextChanged
        If isInitializingComponent Then Exit Sub
        Tottrans()
    End Sub

    ''' <summary>
    ''' Delete is marked Handled.
    ''' </summary>
    Private Sub QVägg4_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles QVägg4.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Delete Then
            KeyCode = 35
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Blocks all typing; Enter is dropped without the notice shown for other keys.
    ''' </summary>
    Private Sub QVägg4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles QVägg4.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Dim Frageasvar As String
        Frageasvar = ""
        If KeyAscii = 13 Then
            KeyAscii = 0
        Else
            KeyAscii = 0
            Frageasvar = "Detta fält har fått sitt värde beräknat och får ej ändras."
            MessageBox.Show(Frageasvar, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

End Class
