' Runs the room dimension, ventilation, goods-load and compressor-time fields of the form through
' their keyboard, focus and text-change events. Each numeric box selects its whole text on entry,
' filters keys to digits and a decimal comma, moves focus to a fixed next field on Enter and warns
' on leaving when the value looks out of range. Text changes cascade: length or height recompute
' Volym and Yta and then call the wall, floor and roof routines, Mogningsvärme1 fills
' Mogningsvärmevaror, and either goods part refreshes Totaltkylbehovvaror. Netto and Komptidsum
' refuse typing, and the two goods fields do so only while Varorspec is checked. Each TextChanged
' handler here returns at once while isInitializingComponent is set, and some of them write
' form-level values such as VarorVal, Inlastvikt, Nedkyls and Cpvara.
Option Strict Off
Option Explicit On
Imports Artinsoft.VB6.Utils
Partial Friend Class Kylbehov
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Yta and Volym are written by the dimension handlers as length times width and as length
    ''' times width times height; Volym also feeds the reference load computed when Nedkylningvaror
    ''' loses focus.
    ''' </summary>
    Public WithEvents Yta As System.Windows.Forms.TextBox
    Public WithEvents Volym As System.Windows.Forms.TextBox
    Public WithEvents Rumtemp As System.Windows.Forms.TextBox
    Public WithEvents Höjd As System.Windows.Forms.TextBox
    Public WithEvents Bredd As System.Windows.Forms.TextBox
    Public WithEvents Längd As System.Windows.Forms.TextBox
    Public WithEvents Viktmogning As System.Windows.Forms.TextBox
    Public WithEvents Mogningsvärme1 As System.Windows.Forms.TextBox
    Public WithEvents Nedkylningvaror As System.Windows.Forms.TextBox
    Public WithEvents Mogningsvärmevaror As System.Windows.Forms.TextBox
    Public WithEvents Totaltkylbehovvaror As System.Windows.Forms.TextBox
    Public WithEvents tempsänk As System.Windows.Forms.TextBox
    Public WithEvents spec As System.Windows.Forms.TextBox
    Public WithEvents Varuin As System.Windows.Forms.TextBox
    ''' <summary>
    ''' While Varorspec is checked, Nedkylningvaror and Mogningsvärmevaror refuse typed keys and the
    ''' Delete key; otherwise they take numbers like the other input fields.
    ''' </summary>
    Public WithEvents Varorspec As System.Windows.Forms.RadioButton
    Public WithEvents OmsättningSpec As System.Windows.Forms.RadioButton
    Public WithEvents Säkfaktor As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Komptid gets a default from Netto_TextChanged when it is empty and is reset to 16 by
    ''' Komptid_Leave when outside 1 to 24; each change reaches Summaber through
    ''' Komptid_TextChanged.
    ''' </summary>
    Public WithEvents Komptid As System.Windows.Forms.TextBox
    Public WithEvents Belysning As System.Windows.Forms.TextBox
    Private Sub Höjd_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Höjd.TextChanged
        Const FEL_TYPMISMATCH As Integer = 13
        If isInitializingComponent Then 'Raising the TextChanged event while initializing may cause
            Exit Sub
        End If
        Dim strMessage As String = ""
        On Error GoTo ErrorHandler
        ' Nothing is computed until all three dimensions hold text; the early exit also skips the
        ' wall routines below, so they run only once volume and area could be set.
        If Bredd.Text = "" Or Höjd.Text = "" Or Längd.Text = "" Then
            Exit Sub
        Else
            ' For example Längd 10, Bredd 5 and Höjd 3 give Volym 150 and Yta 50; text that CDbl
            ' cannot read raises error 13 and jumps to ErrorHandler.
            Volym.Text = CStr(CDbl(Längd.Text) * CDbl(Bredd.Text) * CDbl(Höjd.Text))
            Yta.Text = CStr(CDbl(Längd.Text) * CDbl(Bredd.Text))
        End If
        ' These also run after a handled conversion error, because Resume Next continues with the
        ' statement after the one that failed rather than leaving the handler.
        Call Vägg1()
        Call Vägg2()
        Call Vägg3()
        Call Vägg4()
        Exit Sub
ErrorHandler:
        ' Type mismatch (13) gets a plain check-your-input box; since Resume Next returns to the
        ' statement after the failing one, a bad value can show one box per failing line.
        If Err.Number = FEL_TYPMISMATCH Then
            System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
            Resume Next
        End If
        ' Any other error is shown with its number and description, and execution likewise resumes
        ' after the failing statement.
        strMessage = "Oväntat fel #" & Str(Err.Number) & Err.Description
        System.Windows.Forms.MessageBox.Show(strMessage, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        Resume Next
    End Sub
    Private Sub Höjd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Höjd.Enter
        ' Home followed by Shift+End selects the whole text, so the first typed key replaces the
        ' old value instead of adding to it.
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub
    Private Sub Höjd_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Höjd.KeyPress
        ' Setting KeyAscii to 0 marks the key as rejected; at the end that becomes Handled = True,
        ' and the value is written back as the character to insert.
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        ' Enter (13) is swallowed and moves focus to Rumtemp, so Enter walks the user through the
        ' fields in a fixed order.
        If KeyAscii = 13 Then
            KeyAscii = 0
            Rumtemp.Focus()
        End If
        ' A period (46) becomes a comma, so either key types the comma used as decimal separator.
        If KeyAscii = 46 Then
            KeyAscii = Asc(",")
        End If
        ' After this test only digits 48 to 57, comma 44, minus 45, backspace 8 and the zeroed
        ' Enter remain; for example a letter such as a (97) is above 57 and a plus sign (43) below
        ' 44, so both are dropped with a message, while the slash (47) is the one code inside the
        ' range that is refused.
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If
        ' Minus passes the test above, so it is removed here and height cannot be typed as
        ' negative.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        ' Writing the converted code back is what makes a typed period show up as a comma.
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
    Private Sub Höjd_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Höjd.Leave
        Dim Meddelande As String = ""
        ' Val reads from the start and stops at the first character it cannot use, and it does not
        ' take a comma as decimal point: empty text reads as 0, which warns, and a height of 2
        ' comma 5 is checked as 2. The value is kept either way.
        If Val(Höjd.Text) > 20 Or Val(Höjd.Text) < 1 Then
            Meddelande = "Kontrollera om höjden är rimlig"
            System.Windows.Forms.MessageBox.Show(Meddelande, "Orimligt värde?", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If
    End Sub
    Public Sub Information_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Information.Click
        ' Info opens modally through its default instance, so this form waits until it closes.
        Info.DefInstance.ShowDialog()
    End Sub
    Private Sub Inkommandeluft_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Inkommandeluft.TextChanged
        If isInitializingComponent Then 'Raising the TextChanged event while initializing may cause
            Exit Sub
        End If
        ' Each text change, so each accepted keystroke, calls Ventvärme.
        Call Ventvärme()
    End Sub
    Private Sub Inkommandeluft_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Inkommandeluft.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub
    Private Sub Inkommandeluft_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Inkommandeluft.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            ' Enter moves on to the OmsättningSpec radio button rather than to another text box.
            OmsättningSpec.Focus()
        End If
        If KeyAscii = 46 Then
            KeyAscii = Asc(",")
        End If
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If
        ' Unlike the other numeric KeyPress handlers here, nothing drops the minus sign, so this
        ' field takes negative values, which Inkommandeluft_Leave checks against -40.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
    Private Sub Inkommandeluft_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Inkommandeluft.Leave
        Dim Meddelande As String = ""
        ' AndAlso skips the conversion when the field holds no number, such as a lone "-".
        If IsNumeric(Inkommandeluft.Text) AndAlso (CDbl(Inkommandeluft.Text) > 40 Or CDbl(Inkommandeluft.Text) < -40) Then
            Meddelande = "Kontrollera om angivet värde stämmer "
            System.Windows.Forms.MessageBox.Show(Meddelande, "Orimligt värde?", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If
    End Sub
    Private Sub Komptid_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Komptid.TextChanged
        If isInitializingComponent Then 'Raising the TextChanged event while initializing may cause
            Exit Sub
        End If
        ' Each change of compressor time, whether typed or set by Komptid_Leave or
        ' Netto_TextChanged, recomputes through Summaber.
        Call Summaber()
    End Sub
    Private Sub Komptid_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Komptid.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub
    Private Sub Komptid_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Komptid.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Säkfaktor.Focus()
        End If
        If KeyAscii = 46 Then
            KeyAscii = Asc(",")
        End If
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
    Private Sub Komptid_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Komptid.Leave
        Dim Meddelande As String = ""
        ' IsNumeric guards the conversions, so text that is no number gets no check; for example
        ' 30 is above 24 and 0 below 1, and both are replaced.
        If IsNumeric(Komptid.Text) AndAlso (CDbl(Komptid.Text) > 24 Or CDbl(Komptid.Text) < 1) Then
            Meddelande = "Drifttiden för kompressorn skall vara "
            Meddelande = Meddelande & vbLf & "mellan 1 och 24 timmar."
            System.Windows.Forms.MessageBox.Show(Meddelande, "Drifttid", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
            ' The reset value goes through Komptid_TextChanged, so Summaber runs again with 16.
            Komptid.Text = CStr(16)
        End If
    End Sub
    Private Sub Komptidsum_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Komptidsum.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        ' KeyCode 46 is Keys.Delete, which raises no KeyPress, so the read-only rule for that key
        ' is applied here by marking the event handled.
        If KeyCode = 46 Then
            KeyCode = 35
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub Komptidsum_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Komptidsum.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Dim Meddelande As String = ""
        ' Every key is rejected; only keys other than Enter show the read-only message, and Enter
        ' moves focus nowhere.
        If KeyAscii = 13 Then
            KeyAscii = 0
        Else
            KeyAscii = 0
            Meddelande = "Detta fält har fått sitt värde beräknat och får ej ändras."
            System.Windows.Forms.MessageBox.Show(Meddelande, "Beräknade fält", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
    Private Sub Längd_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Längd.TextChanged
        Const FEL_TYPMISMATCH As Integer = 13
        If isInitializingComponent Then 'Raising the TextChanged event while initializing may cause
            Exit Sub
        End If
        Dim strMessage As String = ""
        On Error GoTo ErrorHandler
        ' Same guard and error handling as in Höjd_TextChanged; it fires on every keystroke in
        ' Längd, so each partial value is converted as it is typed.
        If Bredd.Text = "" Or Höjd.Text = "" Or Längd.Text = "" Then
            Exit Sub
        Else
            Volym.Text = CStr(CDbl(Längd.Text) * CDbl(Bredd.Text) * CDbl(Höjd.Text))
            Yta.Text = CStr(CDbl(Längd.Text) * CDbl(Bredd.Text))
        End If
        ' After a length change the calls are Vägg1, Vägg2, Golv and Tak, while a height change
        ' calls Vägg1 to Vägg4, so Golv and Tak are not called when only height changes, nor Vägg3
        ' and Vägg4 when only length changes.
        Call Vägg1()
        Call Vägg2()
        Call Golv()
        Call Tak()
        Exit Sub
ErrorHandler:
        If Err.Number = FEL_TYPMISMATCH Then
            System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
            Resume Next
        End If
        strMessage = "Oväntat fel #" & Str(Err.Number) & Err.Description
        System.Windows.Forms.MessageBox.Show(strMessage, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        Resume Next
    End Sub
    Private Sub Längd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Längd.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub
    Private Sub Längd_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Längd.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            ' Enter takes the user from length to Bredd.
            Bredd.Focus()
        End If
        If KeyAscii = 46 Then
            KeyAscii = Asc(",")
        End If
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
    Private Sub Längd_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Längd.Leave
        Dim Meddelande As String = ""
        ' Empty text reads as 0 through Val and passes, unlike Höjd whose lower bound is 1; typed
        ' input cannot go below 0 because Längd_KeyPress strips the minus, so in typing only
        ' values above 100 warn.
        If Val(Längd.Text) > 100 Or Val(Längd.Text) < 0 Then
            Meddelande = "Kontrollera om längden är rimlig"
            System.Windows.Forms.MessageBox.Show(Meddelande, "Orimligt värde?", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If
    End Sub
    Public Sub mnuContens_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuContens.Click
        ' Opens the compiled help file at its default page; the menu handlers below open the same
        ' file at a fixed topic page each.
        System.Windows.Forms.Help.ShowHelp(Me, "KylbehHelp.chm")
    End Sub
    Public Sub mnuHelpOnHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpOnHelp.Click
    End Sub
    Public Sub Mnuinstru_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Mnuinstru.Click
        System.Windows.Forms.Help.ShowHelp(Me, "KylbehHelp.chm", System.Windows.Forms.HelpNavigator.Topic, "html\snabbinstruktion.htm")
    End Sub
    Public Sub mnuPart1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPart1.Click
        System.Windows.Forms.Help.ShowHelp(Me, "KylbehHelp.chm", System.Windows.Forms.HelpNavigator.Topic, "html\allment.htm")
    End Sub
    Public Sub mnuPart2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPart2.Click
        System.Windows.Forms.Help.ShowHelp(Me, "KylbehHelp.chm", System.Windows.Forms.HelpNavigator.Topic, "html\transmission1.htm")
    End Sub
    Public Sub mnuPart3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPart3.Click
        System.Windows.Forms.Help.ShowHelp(Me, "KylbehHelp.chm", System.Windows.Forms.HelpNavigator.Topic, "html\ventilationsverme.htm")
    End Sub
    Public Sub mnuPart4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPart4.Click
        System.Windows.Forms.Help.ShowHelp(Me, "KylbehHelp.chm", System.Windows.Forms.HelpNavigator.Topic, "html\kylbehovvaror.htm")
    End Sub
    Public Sub mnuPart5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPart5.Click
        System.Windows.Forms.Help.ShowHelp(Me, "KylbehHelp.chm", System.Windows.Forms.HelpNavigator.Topic, "html\ovrigvarme.htm")
    End Sub
    Public Sub mnuPart6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPart6.Click
        System.Windows.Forms.Help.ShowHelp(Me, "KylbehHelp.chm", System.Windows.Forms.HelpNavigator.Topic, "html\totalkyl.htm")
    End Sub
    Public Sub Mnuspec_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Mnuspec.Click
        System.Windows.Forms.Help.ShowHelp(Me, "KylbehHelp.chm", System.Windows.Forms.HelpNavigator.Topic, "html\varordatabas.htm")
    End Sub
    Public Sub MnuVGGT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MnuVGGT.Click
        System.Windows.Forms.Help.ShowHelp(Me, "KylbehHelp.chm", System.Windows.Forms.HelpNavigator.Topic, "html\vermegenomgangsmodul.htm")
    End Sub
    Private Sub Mogningsvärme1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Mogningsvärme1.TextChanged
        Const FEL_TYPMISMATCH As Integer = 13
        If isInitializingComponent Then 'Raising the TextChanged event while initializing may cause
            Exit Sub
        End If
        Dim strMessage As String = ""
        On Error GoTo ErrorHandler
        ' VarorVal is set to 3 before the empty check, so it changes on every edit of this field
        ' even when nothing is computed.
        VarorVal = "3"
        If (Mogningsvärme1.Text = "") Or (Viktmogning.Text = "") Then
            Exit Sub
        End If
        ' Value times Viktmogning times 0.001: for example 200 and 500 give 100, shown with one to
        ' five decimals. Writing Mogningsvärmevaror fires its TextChanged, which refreshes
        ' Totaltkylbehovvaror.
        Mogningsvärmevaror.Text = StringsHelper.Format(CDbl(Mogningsvärme1.Text) * CDbl(Viktmogning.Text) * 0.001, "#0.0####")
        Exit Sub
ErrorHandler:
        If Err.Number = FEL_TYPMISMATCH Then
            System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
            Resume Next
        End If
        strMessage = "Oväntat fel #" & Str(Err.Number) & Err.Description
        System.Windows.Forms.MessageBox.Show(strMessage, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        Resume Next
    End Sub
    Private Sub Mogningsvärme1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Mogningsvärme1.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub
    Private Sub Mogningsvärme1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Mogningsvärme1.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Nedkylningvaror.Focus()
        End If
        If KeyAscii = 46 Then
            KeyAscii = Asc(",")
        End If
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
    Private Sub Mogningsvärmevaror_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Mogningsvärmevaror.TextChanged
        Const FEL_TYPMISMATCH As Integer = 13
        If isInitializingComponent Then 'Raising the TextChanged event while initializing may cause
            Exit Sub
        End If
        Dim strMessage As String = ""
        On Error GoTo ErrorHandler
        ' Both parts must hold text; Nedkylningvaror_TextChanged does the same sum, so the total
        ' follows whichever part changes.
        If (Nedkylningvaror.Text = "") Or (Mogningsvärmevaror.Text = "") Then
            Exit Sub
        End If
        ' For example 2.5 and 1.25 give 3.75; the format keeps one to three decimals, so a sum of
        ' 3 still shows one decimal place.
        Totaltkylbehovvaror.Text = StringsHelper.Format(CDbl(Nedkylningvaror.Text) + CDbl(Mogningsvärmevaror.Text), "#0.0##")
        Exit Sub
ErrorHandler:
        If Err.Number = FEL_TYPMISMATCH Then
            System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
            Resume Next
        End If
        strMessage = "Oväntat fel #" & Str(Err.Number) & Err.Description
        System.Windows.Forms.MessageBox.Show(strMessage, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        Resume Next
    End Sub
    Private Sub Mogningsvärmevaror_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Mogningsvärmevaror.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub
    Private Sub Mogningsvärmevaror_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Mogningsvärmevaror.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        ' Delete is blocked only while Varorspec is checked; otherwise the field can be edited
        ' freely.
        If (Varorspec.Checked = True) AndAlso (KeyCode = 46) Then
            KeyCode = 35
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub Mogningsvärmevaror_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Mogningsvärmevaror.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Dim Meddelande As String = ""
        ' With Varorspec checked the field is read-only: Enter goes to Belysning and any other key
        ' is dropped with a message. Without it the field takes numbers and Enter goes to
        ' Nedkylningvaror.
        If (Varorspec.Checked = True) Then
            If KeyAscii = 13 Then
                KeyAscii = 0
                Belysning.Focus()
            Else
                Meddelande = "Detta fält har fått sitt värde beräknat och får ej ändras."
                System.Windows.Forms.MessageBox.Show(Meddelande, "Beräknade fält", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
                KeyAscii = 0
            End If
        Else
            If KeyAscii = 13 Then
                KeyAscii = 0
                Nedkylningvaror.Focus()
            End If
            If KeyAscii = 46 Then
                KeyAscii = Asc(",")
            End If
            If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
                KeyAscii = 0
                System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
            End If
            If KeyAscii = 45 Then
                KeyAscii = 0
            End If
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
    Private Sub Människor_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Människor.TextChanged
        If isInitializingComponent Then 'Raising the TextChanged event while initializing may cause
            Exit Sub
        End If
        ' Each change of this field calls Övrigvärmeavg.
        Call Övrigvärmeavg()
    End Sub
    Private Sub Människor_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Människor.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub
    Private Sub Människor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Människor.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            ' Enter moves from this field to Komptid.
            Komptid.Focus()
        End If
        If KeyAscii = 46 Then
            KeyAscii = Asc(",")
        End If
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
    Private Sub Nedkylningvaror_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Nedkylningvaror.TextChanged
        Const FEL_TYPMISMATCH As Integer = 13
        If isInitializingComponent Then 'Raising the TextChanged event while initializing may cause
            Exit Sub
        End If
        Dim strMessage As String = ""
        On Error GoTo ErrorHandler
        If (Nedkylningvaror.Text = "") Or (Mogningsvärmevaror.Text = "") Then
            Exit Sub
        End If
        Totaltkylbehovvaror.Text = StringsHelper.Format(CDbl(Nedkylningvaror.Text) + CDbl(Mogningsvärmevaror.Text), "#0.0##")
        Exit Sub
ErrorHandler:
        If Err.Number = FEL_TYPMISMATCH Then
            System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
            Resume Next
        End If
        strMessage = "Oväntat fel #" & Str(Err.Number) & Err.Description
        System.Windows.Forms.MessageBox.Show(strMessage, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        Resume Next
    End Sub
    Private Sub Nedkylningvaror_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Nedkylningvaror.Enter
        SendKeys.Send("{Home}")
        SendKeys.Send("+({end})")
    End Sub
    Private Sub Nedkylningvaror_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Nedkylningvaror.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        If (Varorspec.Checked = True) AndAlso (KeyCode = 46) Then
            KeyCode = 35
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub Nedkylningvaror_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Nedkylningvaror.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Dim Meddelande As String = ""
        ' Both branches send Enter to Belysning; Varorspec only decides whether other keys are
        ' refused or filtered as numbers.
        If (Varorspec.Checked = True) Then
            If KeyAscii = 13 Then
                KeyAscii = 0
                Belysning.Focus()
            Else
                Meddelande = "Detta fält har fått sitt värde beräknat och får ej ändras."
                System.Windows.Forms.MessageBox.Show(Meddelande, "Beräknade fält", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
                KeyAscii = 0
            End If
        Else
            If KeyAscii = 13 Then
                KeyAscii = 0
                Belysning.Focus()
            End If
            If KeyAscii = 46 Then
                KeyAscii = Asc(",")
            End If
            If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
                KeyAscii = 0
                System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
            End If
            If KeyAscii = 45 Then
                KeyAscii = 0
            End If
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
    Private Sub Nedkylningvaror_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Nedkylningvaror.Leave
        Dim Referens As String = ""
        ' A lone "-" or "-," is what is left while a negative room temperature is still being
        ' typed. CDbl would fail on it, or on any text that is no number, and this handler has no
        ' error handler.
        If Not IsNumeric(Rumtemp.Text) Or Volym.Text = "" Then
            Exit Sub
        Else
            ' Rumtemp above -1 picks the first set of constants and anything from -1 down the
            ' second, so 0 takes the first branch and -1 the second.
            If CDbl(Rumtemp.Text) > -1 Then
                ' Inlastvikt, Nedkyls and Cpvara and the three text boxes are overwritten on each
                ' leave that gets here; for example Volym 50 and Rumtemp 4 give Inlastvikt 1500,
                ' Nedkyls 14 and Cpvara 3.14.
                Inlastvikt = CStr(CDbl(Volym.Text) * 30)
                Nedkyls = CStr(18 - CDbl(Rumtemp.Text))
                Cpvara = CStr(3.14)
                tempsänk.Text = Nedkyls
                Varuin.Text = Inlastvikt
                spec.Text = Cpvara
                ' Inlastvikt / 24 * Cpvara * Nedkyls / 3600: the example gives 62.5 * 3.14 * 14 /
                ' 3600, about 0.763, rounded to at most three decimals by the format before it is
                ' read back for the comparison.
                Referens = StringsHelper.Format(CDbl(Inlastvikt) / 24 * CDbl(Cpvara) * CDbl(Nedkyls) / 3600, "#0.0##")
                ' Warns when 70 percent of the entered value exceeds the reference, so in the
                ' example any entry above about 1.09 warns; the entry itself is kept.
                If IsNumeric(Nedkylningvaror.Text) Then If CDbl(Nedkylningvaror.Text) * 0.7 > StringsHelper.ToDoubleSafe(Referens) Then System.Windows.Forms.MessageBox.Show("Kontrollera om kylrummet klarar av lasten", "Orimligt värde?", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
            Else
                ' For example Volym 50 and Rumtemp -20 give Inlastvikt 250, Nedkyls 25 and Cpvara
                ' 3, so the reference is 250 / 24 * 3 * 25 / 3600, about 0.217, and entries above
                ' about 0.31 warn.
                Inlastvikt = CStr(CDbl(Volym.Text) * 5)
                Nedkyls = CStr(5 - CDbl(Rumtemp.Text))
                Cpvara = CStr(3)
                tempsänk.Text = Nedkyls
                Varuin.Text = Inlastvikt
                spec.Text = Cpvara
                Referens = StringsHelper.Format(CDbl(Inlastvikt) / 24 * CDbl(Cpvara) * CDbl(Nedkyls) / 3600, "#0.0##")
                If IsNumeric(Nedkylningvaror.Text) Then If CDbl(Nedkylningvaror.Text) * 0.7 > StringsHelper.ToDoubleSafe(Referens) Then System.Windows.Forms.MessageBox.Show("Kontrollera om Frysrummet klarar av lasten", "Orimligt värde?", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub
    Private Sub Netto_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Netto.TextChanged
        If isInitializingComponent Then 'Raising the TextChanged event while initializing may cause
            Exit Sub
        End If
        ' A compressor time is proposed only while Komptid is empty, so a value the user typed is
        ' kept.
        If Komptid.Text = "" Then
            ' Rumtemp below -5 gives 18 and anything else 16; for example -18 gives 18 and 2 gives
            ' 16.
            If CDbl(Rumtemp.Text) < -5 Then
                ' Setting Komptid fires Komptid_TextChanged, which already calls Summaber, so on
                ' this path Summaber runs twice.
                Komptid.Text = CStr(18)
            Else
                Komptid.Text = CStr(16)
            End If
        End If
        Call Summaber()
    End Sub
    Private Sub Netto_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Netto.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        ' Delete is blocked as in Komptidsum, since Netto is a computed field.
        If KeyCode = 46 Then
            KeyCode = 35
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub Netto_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Netto.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Dim Meddelande As String = ""
        ' All keys are dropped here; any key other than Enter also shows the read-only message.
        If KeyAscii = 13 Then
            KeyAscii = 0
        Else
            KeyAscii = 0
            Meddelande = "Detta fält har fått sitt värde beräknat och får ej ändras."
            System.Windows.Forms.MessageBox.Show(Meddelande, "Beräknade fält", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = ChrW(KeyAscii)
    End Sub
End Class
