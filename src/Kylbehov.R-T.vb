' Works out the cooling need of a cold room from the fields on this form and shows each part and
' the total. Editing the room temperature recalculates every surface, the ventilation and the
' goods load. Writing the goods result into Totaltkylbehovvaror fires its own TextChanged, which
' runs Fläkt, Avfrostvärm and then Summanetto to add up Netto. Summaber turns Netto into Totalt
' using compressor time and a safety percentage. The KeyPress handlers let only digits, comma and
' backspace into input fields, with minus allowed in some, and refuse all typing in calculated
' fields.
Option Strict Off
Option Explicit On
Imports Artinsoft.VB6.Utils
Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms
Partial Class Kylbehov
	Inherits System.Windows.Forms.Form

	Public WithEvents Omgvägg1 As System.Windows.Forms.TextBox
	''' <summary>
	''' The two turnover buttons choose the goods factor per unit of Volym in Rumtemp_TextChanged:
	''' 15 or 2 for OmsättningN and 30 or 5 for OmsättningM, depending on whether the room is above
	''' -1 degree.
	''' </summary>
	Public WithEvents OmsättningM As System.Windows.Forms.RadioButton
	Public WithEvents OmsättningN As System.Windows.Forms.RadioButton
	''' <summary>
	''' Totalt and Säksum are written by Summaber, and their KeyPress handlers refuse every typed
	''' character.
	''' </summary>
	Public WithEvents Totalt As System.Windows.Forms.TextBox
	Public WithEvents Säksum As System.Windows.Forms.TextBox
	Public WithEvents Komptidsum As System.Windows.Forms.TextBox
	Public WithEvents Netto As System.Windows.Forms.TextBox
	Public WithEvents Övrigvärme As System.Windows.Forms.TextBox
	
	''' <summary>
	''' The order matters: all six surfaces and the ventilation are recalculated before the guard
	''' below, so they update even while the temperature is half typed. Each of them has its own
	''' guard for such text, as Tak shows.
	''' </summary>
	Private Sub Rumtemp_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Rumtemp.TextChanged
		' Stops the recalculation while the designer code sets the initial text of the controls.
		If isInitializingComponent Then
			Return
		End If
		Dim vLoc As String
		vLoc = ""
		On Error GoTo localerror
		
		Rumtemperatur = Rumtemp.Text
		' Rumtemp_Enter clears this flag and Rumtemp_Leave reads it, so it reports only edits made
		' during the current visit to the field.
		Rumtempändrat = True
		Vägg1()
		Vägg2()
		Vägg3()
		Vägg4()
		Golv()
		Tak()
		Ventvärme()
		
		' "-" and "-," are what the user types on the way to a negative number. CDbl would fail on
		' them, so the goods load waits until a full number is present.
		If Rumtemp.Text = "" Or Rumtemp.Text = "-," Or Volym.Text = "" Or Rumtemp.Text = "-" Then
			Exit Sub
		End If
		
		' When neither button is checked, the goods fields keep their previous values.
		If OmsättningN.Checked = True Then
			
			' Above -1 degree the goods are cooled down from 18 degrees with Cp 3.14. Example with
			' Volym 10, Rumtemp 4: weight 150, temperature drop 14, 150 / 24 * 3.14 * 14 / 3600 =
			' 0.0763, shown as 0.076.
			If CDbl(Rumtemp.Text) > -1 Then 
				Inlastvikt = CStr(CDbl(Volym.Text) * 15)
				Nedkyls = CStr(18 - CDbl(Rumtemp.Text))
				Cpvara = CStr(3.14)
				Varuin.Text = Inlastvikt
				spec.Text = Cpvara
				tempsänk.Text = Nedkyls
				' If this assignment changes the text, Totaltkylbehovvaror_TextChanged runs at
				' once and recalculates Netto.
				Totaltkylbehovvaror.Text = StringsHelper.Format(CDbl(Inlastvikt) / 24 * CDbl(Cpvara) * CDbl(Nedkyls) / 3600, "#0.0##")
			Else
				' At -1 degree or below the goods are cooled down from 5 degrees with Cp 3.
				' Example with Volym 10, Rumtemp -20: weight 20, temperature drop 25, 20 / 24 * 3
				' * 25 / 3600 = 0.0174, shown as 0.017.
				Inlastvikt = CStr(CDbl(Volym.Text) * 2)
				Nedkyls = CStr(5 - CDbl(Rumtemp.Text))
				Cpvara = CStr(3)
				Varuin.Text = Inlastvikt
				spec.Text = Cpvara
				tempsänk.Text = Nedkyls
				Totaltkylbehovvaror.Text = StringsHelper.Format(CDbl(Inlastvikt) / 24 * CDbl(Cpvara) * CDbl(Nedkyls) / 3600, "#0.0##")
			End If
		End If
		
		' Same formula as the N case, with the weight factors doubled or more: 30 instead of 15
		' and 5 instead of 2.
		If OmsättningM.Checked = True Then
			If CDbl(Rumtemp.Text) > -1 Then 
				Inlastvikt = CStr(CDbl(Volym.Text) * 30)
				Nedkyls = CStr(18 - CDbl(Rumtemp.Text))
				Cpvara = CStr(3.14)
				Varuin.Text = Inlastvikt
				spec.Text = Cpvara
				tempsänk.Text = Nedkyls
				Totaltkylbehovvaror.Text = StringsHelper.Format(CDbl(Inlastvikt) / 24 * CDbl(Cpvara) * CDbl(Nedkyls) / 3600, "#0.0##")
			Else
				Inlastvikt = CStr(CDbl(Volym.Text) * 5)
				Nedkyls = CStr(5 - CDbl(Rumtemp.Text))
				Cpvara = CStr(3)
				Varuin.Text = Inlastvikt
				spec.Text = Cpvara
				tempsänk.Text = Nedkyls
				Totaltkylbehovvaror.Text = StringsHelper.Format(CDbl(Inlastvikt) / 24 * CDbl(Cpvara) * CDbl(Nedkyls) / 3600, "#0.0##")
			End If
		End If
		Exit Sub
		
' A temperature that cannot be converted leaves the goods fields as they were. Any other error
' resumes with the statement after the one that failed.
localerror: 
		If Err.Number = 13 Then
			System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
			Exit Sub
		Else
			vLoc = "Oväntat fel #" & Str(Err.Number) & Err.Description
			System.Windows.Forms.MessageBox.Show(vLoc, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
			Resume Next
		End If
	End Sub
	
	''' <summary>
	''' Sending Home and then Shift+End selects the whole text, so the first key typed replaces the
	''' old value.
	''' </summary>
	Private Sub Rumtemp_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Rumtemp.Enter
		Rumtempändrat = False
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Return moves to Omgvägg1. A period becomes a comma before the check, so both can be used as
	''' the decimal sign.
	''' </summary>
	Private Sub Rumtemp_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Rumtemp.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			KeyAscii = 0
			Omgvägg1.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		' And binds tighter than Or, so the test reads: above '9', or below ',' and neither 0 nor
		' backspace, or '/'. Minus (45) is left through, so negative room temperatures can be
		' entered.
		If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> System.Windows.Forms.Keys.Back Or KeyAscii = 47 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		' For a rejected key, KeyChar becomes 0 and Handled is set, so nothing is inserted.
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub Rumtemp_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Rumtemp.Leave
		Dim vLoc As String
		vLoc = ""
		' The warning appears only when VarorVal is "4" and the temperature was edited during this
		' visit.
		If VarorVal = "4" Then
			If Rumtempändrat = True Then
				vLoc = "Om du har ändrat rumstemperaturen måste"
				vLoc = vLoc & vbLf & "beräkningen av kylbehovet för Varorna göras om."
				MessageBox.Show(vLoc, "Kylbehov för varor", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
			End If
		End If
		Rumtempändrat = False
		
		
		' Values outside -50 to 20 only produce a warning and are kept.
		If Val(Rumtemp.Text) > 20 Or Val(Rumtemp.Text) < - 50 Then
			vLoc = "Kontrollera om angivet värde stämmer "
			MessageBox.Show(vLoc, "Orimligt värde?", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
		End If
		' VGTForval makes the defaults below apply at most once. It is set after the first leave
		' whatever the temperature was, so a later change to below -2 leaves the six VGT fields
		' alone.
		If VGTForval = True Then Exit Sub
		' Below -2 degrees every VGT field is overwritten with 0,03, including values the user
		' typed.
		If Val(Rumtemp.Text) < - 2 Then
			VGT1.Text = "0,03"
			VGT2.Text = "0,03"
			VGT3.Text = "0,03"
			VGT4.Text = "0,03"
			VGT5.Text = "0,03"
			VGT6.Text = "0,03"
		End If
		VGTForval = True
	End Sub
	
	''' <summary>
	''' Only this button checks that Netto holds a value; Skrivutknp_Click opens the print steps
	''' without that check.
	''' </summary>
	Public Sub Skrivut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Skrivut.Click
		If Netto.Text = "" Then
			MsgBox("Data måste anges innan utskrift")
		Else
			Skrivut1()
		End If
	End Sub
	
	''' <summary>
	''' Shows the SkrivutHuv dialog first and then a preview of PrintDocument1. Any exception from
	''' the preview is shown as a message instead of being passed on.
	''' </summary>
	Private Sub Skrivut1()
		Dim vLoc As String
		vLoc = ""
		SkrivutHuv.DefInstance.ShowDialog()
		' SkrivutHuv ends with Hide, and Mono enables the forms that ShowDialog disabled only when
		' the dialog closes.
		For Each öppen As Form In Application.OpenForms
			öppen.Enabled = True
		Next
		Try
			PrintPreviewDialog1.Document = PrintDocument1
			PrintPreviewDialog1.ShowDialog()
		Catch exc As Exception
			MsgBox("Failed to print document." & vbCrLf & exc.Message)
		End Try
	End Sub
	
	''' <summary>
	''' Mono's print preview gives its Print button no action; this hands the click to the
	''' document, as the preview does by itself on Windows (where its tool bar is no ToolBar).
	''' </summary>
	Private Sub PrintPreviewDialog1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PrintPreviewDialog1.Load
		' The handler is removed before it is added, so a second Load of the dialog still leaves
		' one handler. Two handlers would print the document twice.
		For Each verktyg As Control In PrintPreviewDialog1.Controls
			If TypeOf verktyg Is ToolBar Then
				RemoveHandler CType(verktyg, ToolBar).ButtonClick, AddressOf Förhandsvisning_ButtonClick
				AddHandler CType(verktyg, ToolBar).ButtonClick, AddressOf Förhandsvisning_ButtonClick
			End If
		Next
	End Sub
	
	Private Sub Förhandsvisning_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ToolBarButtonClickEventArgs)
		' The preview leaves its own controller on the document, which would only draw the pages
		' again.
		If eventArgs.Button Is CType(eventSender, ToolBar).Buttons(0) Then
			PrintPreviewDialog1.Document.PrintController = New System.Drawing.Printing.StandardPrintController()
			PrintPreviewDialog1.Document.Print()
		End If
	End Sub
	
	Private Sub Skrivutknp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Skrivutknp.Click
		Skrivut1()
	End Sub
	
	''' <summary>
	''' Marks Delete as handled so that it cannot clear the calculated value. The same pattern is
	''' used for Säksum, tempsänk, Totalt and Totaltkylbehovvaror.
	''' </summary>
	Private Sub spec_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles spec.KeyDown
		Dim KeyCode As Integer = eventArgs.KeyCode
		Dim Shift As Integer = eventArgs.KeyData \ &H10000
		If KeyCode = Keys.Delete Then
			KeyCode = Keys.End
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Every key is refused. Return is dropped silently and any other key brings up a message. The
	''' other calculated fields use the same handler pattern.
	''' </summary>
	Private Sub spec_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles spec.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		Dim vLoc As String
		vLoc = ""
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			KeyAscii = 0
		Else
			KeyAscii = 0
			vLoc = "Detta fält har fått sitt värde beräknat och får ej ändras."
			MessageBox.Show(vLoc, "Beräknade fält", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	''' <summary>
	''' The running-time part is Netto * (24 / Komptid - 1), and the safety part is Säkfaktor
	''' percent of Netto plus the running-time part. Example with Netto 2, Komptid 16, Säkfaktor 10:
	''' 2 * 0.5 = 1, then 3 * 0.10 = 0.3, and Totalt = 3.3.
	''' </summary>
	Private Sub Summaber()
		Dim vLoc As String
		vLoc = ""
		On Error GoTo localerror
		koll = Säkfaktor.Text
		
		' An empty Komptid, or one that is "0" or "0,", ends the method before 24 / Komptid is
		' evaluated. The method also stops when Ingenoll returns True for the safety factor text,
		' or when Netto is empty.
		If Ingenoll(koll) = True Or Netto.Text = "" Or Komptid.Text = "" Or Komptid.Text = "0" Or Komptid.Text = "0," Then
			Exit Sub
		End If
		' -1 eftersom summa nu innehåller dygnskylbehovet ovan.
		
		Komptidsumma = StringsHelper.Format(CDbl(Netto.Text) * ((24 / CDbl(Komptid.Text)) - 1), "#0.###")
		Komptidsum.Text = Komptidsumma
		säk = CDbl(Komptidsumma) + CDbl(Netto.Text)
		Säksumma = StringsHelper.Format(CDbl(säk) * (CDbl(Säkfaktor.Text) / 100), "#0.###")
		Säksum.Text = Säksumma
		'OK, nu är allting inslaget och det är bara att summera.
		
		If CDbl(Netto.Text) < 10 Then
			Totalt.Text = StringsHelper.Format(CDbl(Netto.Text) + CDbl(Säksumma) + CDbl(Komptidsumma), "#0.0##")
		Else
			Totalt.Text = StringsHelper.Format(CDbl(Netto.Text) + CDbl(Säksumma) + CDbl(Komptidsumma), "#0.0")
		End If
		Exit Sub
		
localerror: 
		' Unlike Rumtemp_TextChanged, a conversion error here resumes at the next statement, so
		' the following steps still run and can raise further messages.
		If Err.Number = 13 Then
			System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
			Resume Next
		Else
			vLoc = "Oväntat fel #" & Str(Err.Number) & Err.Description
			System.Windows.Forms.MessageBox.Show(vLoc, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
			Resume Next
		End If
	End Sub
	
	''' <summary>
	''' Netto is written only when all four parts hold text. Otherwise it keeps its earlier value.
	''' </summary>
	Private Sub Summanetto()
		Dim vLoc As String
		vLoc = ""
		On Error GoTo localerror
		
		If QTransmission.Text = "" Or Ventilationsvärme.Text = "" Or Totaltkylbehovvaror.Text = "" Or Övrigvärme.Text = "" Then
			Exit Sub
		End If
		Netto.Text = StringsHelper.Format(CDbl(QTransmission.Text) + CDbl(Ventilationsvärme.Text) + CDbl(Totaltkylbehovvaror.Text) + CDbl(Övrigvärme.Text), "#0.###")
		Exit Sub
		
localerror: 
		If Err.Number = 13 Then
			System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
			Resume Next
		Else
			vLoc = "Oväntat fel #" & Str(Err.Number) & Err.Description
			System.Windows.Forms.MessageBox.Show(vLoc, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
			Resume Next
		End If
	End Sub
	
	Private Sub Säkfaktor_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Säkfaktor.TextChanged
		If isInitializingComponent Then
			Return
		End If
		' Runs on every keystroke, so Totalt follows the safety percentage as it is typed.
		Summaber()
	End Sub
	
	Private Sub Säkfaktor_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Säkfaktor.Enter
		SendKeys.Send("{Home}")
		SendKeys.Send("+({end})")
	End Sub
	
	Private Sub Säkfaktor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Säkfaktor.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			KeyAscii = 0
			' Return moves to Totalt; otherwise this filter works like the one for Rumtemp.
			Totalt.Focus()
		End If
		If KeyAscii = 46 Then
			KeyAscii = 44
		End If
		If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> System.Windows.Forms.Keys.Back Or KeyAscii = 47 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
		End If
		' Minus gets past the digit check above and is dropped here without a message, so a
		' negative percentage cannot be typed.
		If KeyAscii = 45 Then
			KeyAscii = 0
		End If
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	''' <summary>
	''' This only warns. Values outside 1.9 to 200 are kept and used. A field that holds no number
	''' counts as 0 and is warned about.
	''' </summary>
	Private Sub Säkfaktor_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Säkfaktor.Leave
		Dim vLoc As String
		vLoc = ""
		' kontroll av värden
		If StringsHelper.ToDoubleSafe(Säkfaktor.Text) > 200 Or StringsHelper.ToDoubleSafe(Säkfaktor.Text) < 1.9 Then
			vLoc = "Kontrollera om angivet värde stämmer "
			MessageBox.Show(vLoc, "Orimligt värde?", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
		End If
	End Sub
	
	Private Sub Säksum_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Säksum.KeyDown
		Dim KeyCode As Integer = eventArgs.KeyCode
		Dim Shift As Integer = eventArgs.KeyData \ &H10000
		If KeyCode = Keys.Delete Then
			KeyCode = Keys.End
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Säksum_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Säksum.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		Dim vLoc As String
		vLoc = ""
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			KeyAscii = 0
		Else
			KeyAscii = 0
			vLoc = "Detta fält har fått sitt värde beräknat och får ej ändras."
			MessageBox.Show(vLoc, "Beräknade fält", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	''' <summary>
	''' Roof load is (OmgTak - Rumtemp) * VGT6 * Längd * Bredd, scaled by 0.001. Example: 20
	''' outside, 4 inside, VGT6 0.3, 5 by 4: 16 * 0.3 * 20 * 0.001 = 0.096.
	''' </summary>
	Private Sub Tak()
		Dim vLoc As String
		vLoc = ""
		On Error GoTo localerror
		
		' Empty or half-typed values ("-", "-,") end the method and leave QTak as it was.
		If Rumtemp.Text = "" Or Rumtemp.Text = "-," Or VGT6.Text = "" Or OmgTak.Text = "-" Or OmgTak.Text = "" Or Längd.Text = "" Or Bredd.Text = "" Or Rumtemp.Text = "-" Then
			Exit Sub
		End If
		' 0,001 ger kW och inte W som de andra
		QTak.Text = StringsHelper.Format(0.001 * (CDbl(OmgTak.Text) - CDbl(Rumtemp.Text)) * CDbl(VGT6.Text) * CDbl(Längd.Text) * CDbl(Bredd.Text), "#0.###")
		Exit Sub
		
localerror: 
		If Err.Number = 13 Then
			System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
			Resume Next
		Else
			vLoc = "Oväntat fel #" & Str(Err.Number) & Err.Description
			System.Windows.Forms.MessageBox.Show(vLoc, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
			Resume Next
		End If
	End Sub
	
	Private Sub tempsänk_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles tempsänk.KeyDown
		Dim KeyCode As Integer = eventArgs.KeyCode
		Dim Shift As Integer = eventArgs.KeyData \ &H10000
		If KeyCode = Keys.Delete Then
			KeyCode = Keys.End
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub tempsänk_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tempsänk.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		Dim vLoc As String
		vLoc = ""
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			KeyAscii = 0
		Else
			KeyAscii = 0
			vLoc = "Detta fält har fått sitt värde beräknat och får ej ändras."
			MessageBox.Show(vLoc, "Beräknade fält", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub Totalt_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Totalt.KeyDown
		Dim KeyCode As Integer = eventArgs.KeyCode
		Dim Shift As Integer = eventArgs.KeyData \ &H10000
		If KeyCode = Keys.Delete Then
			KeyCode = Keys.End
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Totalt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Totalt.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		Dim vLoc As String
		vLoc = ""
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			KeyAscii = 0
		Else
			KeyAscii = 0
			vLoc = "Detta fält har fått sitt värde beräknat och får ej ändras."
			MessageBox.Show(vLoc, "Beräknade fält", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub Totaltkylbehovvaror_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Totaltkylbehovvaror.TextChanged
		If isInitializingComponent Then
			Return
		End If
		' Summanetto runs last, after Fläkt and Avfrostvärm have run.
		Fläkt()
		Avfrostvärm()
		Summanetto()
	End Sub
	
	Private Sub Totaltkylbehovvaror_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Totaltkylbehovvaror.KeyDown
		Dim KeyCode As Integer = eventArgs.KeyCode
		Dim Shift As Integer = eventArgs.KeyData \ &H10000
		If KeyCode = Keys.Delete Then
			KeyCode = Keys.End
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Totaltkylbehovvaror_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Totaltkylbehovvaror.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		Dim vLoc As String
		vLoc = ""
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			KeyAscii = 0
		Else
			KeyAscii = 0
			vLoc = "Detta fält har fått sitt värde beräknat och får ej ändras."
			MessageBox.Show(vLoc, "Beräknade fält", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub

	''' <summary>
	''' Adds up the six surface loads, skipping any that are empty, and formats the sum. Example:
	''' QVägg1 0.2 and QTak 0.096 with the rest empty gives 0.296.
	''' </summary>
	Private Sub Tottrans()
		Dim vLoc As String
		vLoc = ""
		On Error GoTo localerror

		' Starting from 0 means the sum always begins again, so results from earlier calls are not
		' added twice.
		QTransmission.Text = 0
		If QVägg1.Text = "" Then
		Else
			' With Option Strict Off, each running total is turned back into text for the field
			' and parsed again with CDbl on the next step.
			QTransmission.Text = CDbl(QTransmission.Text) + CDbl(QVägg1.Text)
		End If
		If QVägg2.Text = "" Then
		Else
			QTransmission.Text = CDbl(QTransmission.Text) + CDbl(QVägg2.Text)
		End If
		If QVägg3.Text = "" Then
		Else
			QTransmission.Text = CDbl(QTransmission.Text) + CDbl(QVägg3.Text)
		End If
		If QVägg4.Text = "" Then
		Else
			QTransmission.Text = CDbl(QTransmission.Text) + CDbl(QVägg4.Text)
		End If
		If QGolv.Text = "" Then
		Else
			QTransmission.Text = CDbl(QTransmission.Text) + CDbl(QGolv.Text)
		End If
		If QTak.Text = "" Then
		Else
			QTransmission.Text = CDbl(QTransmission.Text) + CDbl(QTak.Text)
		End If
		QTransmission.Text = StringsHelper.Format(QTransmission.Text, "#0.0##")
		Exit Sub

localerror:
		If Err.Number = 13 Then
			System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
			Resume Next
		Else
			vLoc = "Oväntat fel #" & Str(Err.Number) & Err.Description
			System.Windows.Forms.MessageBox.Show(vLoc, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
			Resume Next
		End If
	End Sub

End Class
