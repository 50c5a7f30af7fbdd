' Event handlers for one data-entry form that recompute heat loads whenever fields change. Each of
' the six VGT fields calls its own recalculation routine on every text change. A change to Volym
' runs Ventvärme and fills the goods fields, and the value Ventvärme writes into Ventilationsvärme
' in turn triggers Fläkt, Avfrostvärm and Summanetto. Intermediate results are stored as fields of
' the shared KYLBEH1 object, and every TextChanged handler first checks isInitializingComponent so
' nothing is computed while the designer sets initial texts. Editable numeric fields share one
' keystroke filter and an Enter-key focus chain, while Varuin, Ventilationsvärme and Volym refuse
' all typing, so their text changes only when code assigns it.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Math
Imports Microsoft.VisualBasic
Imports Artinsoft.VB6
Imports Artinsoft.VB6.Utils

Partial Friend Class Kylbehov
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Does the work only when the option becomes checked, so unchecking it has no effect; it is
    ''' skipped while the designer initialises the form. Without a room temperature it only warns
    ''' and changes nothing. Otherwise it sets VarorVal to "4", empties and hides the per-item
    ''' inputs, shows both result boxes in silver with their panels, clears the goods total and
    ''' opens Databa1. The body matches Varorspec_Click, so a change to one belongs in the other as
    ''' well.
    ''' </summary>
    Private Sub Varorspec_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Varorspec.CheckedChanged
        ' eventSender is typed Object, so reading Checked works only through late binding, which
        ' Option Strict Off allows.
        If eventSender.Checked Then
            If isInitializingComponent Then
                Exit Sub
            End If
            Dim Meddelande As String = ""
            ' Any runtime error from here on jumps to felhantering, which reports it and then
            ' resumes at the statement after the one that failed.
            On Error GoTo felhantering
            If Rumtemp.Text = "" Then
                MessageBox.Show("Rumstemperaturen måste anges.", "Varor", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                KYLBEH1.VarorVal = "4"
                Lab1.Visible = False
                Lab2.Visible = False
                Lab3.Visible = False
                Pan1.Visible = False
                Pan2.Visible = False
                Pan3.Visible = False
                ' These three texts are emptied before being hidden so that values written by
                ' Volym_TextChanged for another choice do not stay behind the hidden fields.
                tempsänk.Text = ""
                Varuin.Text = ""
                spec.Text = ""
                Varuin.Visible = False
                spec.Visible = False
                tempsänk.Visible = False
                Viktmogning.Visible = False
                Mogningsvärme1.Visible = False
                Mogningsvärmevaror.Visible = True
                Nedkylningvaror.Visible = True
                ' Silver marks the two result boxes as values that are only displayed in this
                ' mode.
                Mogningsvärmevaror.BackColor = System.Drawing.Color.Silver
                Nedkylningvaror.BackColor = System.Drawing.Color.Silver
                Label45.Visible = False
                Label47.Visible = True
                Label1.Visible = False
                Label48.Visible = True
                Panelmogning.Visible = True
                Panelnedkylning.Visible = True
                ' The goods total is cleared because the new mode fills the results in a different
                ' way.
                Totaltkylbehovvaror.Text = ""

                ' Show opens the form without blocking, so this handler finishes while Databa1
                ' stays open.
                Databa1.DefInstance.Show()
            End If
            Exit Sub

            felhantering:
            ' Error 13 is the Visual Basic type-mismatch error, raised here when a text cannot be
            ' converted to a number. It gets a short "check the entered values" message; any other
            ' error shows its number and description. Both branches continue with Resume Next
            ' rather than leaving the handler.
            If Err.Number = 13 Then
                System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
                Resume Next
            Else
                Meddelande = "Oväntat fel #" & Str(Err.Number) & Err.Description
                System.Windows.Forms.MessageBox.Show(Meddelande, System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Resume Next
            End If
        End If
    End Sub


    ''' <summary>
    ''' Same sequence as the CheckedChanged handler above, but with no Checked test, no
    ''' initialisation guard and no error handler.
    ''' </summary>
    Private Sub Varorspec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Varorspec.Click
        If Rumtemp.Text = "" Then
            MessageBox.Show("Rumstemperaturen måste anges.", "Varor", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            KYLBEH1.VarorVal = "4"
            Lab1.Visible = False
            Lab2.Visible = False
            Lab3.Visible = False
            Pan1.Visible = False
            Pan2.Visible = False
            Pan3.Visible = False
            tempsänk.Text = ""
            Varuin.Text = ""
            spec.Text = ""
            Varuin.Visible = False
            spec.Visible = False
            tempsänk.Visible = False
            Viktmogning.Visible = False
            Mogningsvärme1.Visible = False
            Mogningsvärmevaror.Visible = True
            Nedkylningvaror.Visible = True
            Mogningsvärmevaror.BackColor = System.Drawing.Color.Silver
            Nedkylningvaror.BackColor = System.Drawing.Color.Silver
            Label45.Visible = False
            Label47.Visible = True
            Label1.Visible = False
            Label48.Visible = True
            Panelmogning.Visible = True
            Panelnedkylning.Visible = True
            Totaltkylbehovvaror.Text = ""

            Databa1.DefInstance.Show()
        End If
    End Sub

    ''' <summary>
    ''' Marking Delete as handled keeps the Delete key from removing text in this computed field;
    ''' the local KeyCode and Shift values are not used further.
    ''' </summary>
    Private Sub Varuin_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Varuin.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Delete Then
            KeyCode = 35
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Rejects every typed character, including Backspace: Enter is dropped silently, and any other
    ''' key is dropped with a warning that the field is calculated and may not be changed. Together
    ''' with the Delete handling in KeyDown, this leaves the text to be set only from code.
    ''' </summary>
    Private Sub Varuin_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Varuin.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Dim Info As String

        Info = ""

        If KeyAscii = 13 Then
            KeyAscii = 0
        Else
            KeyAscii = 0
            Info = "Detta fält har fått sitt värde beräknat och får ej ändras."
            MessageBox.Show(Info, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        ' Handled stops the TextBox from inserting the character, and KeyChar is also replaced by
        ' Chr(0).
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Runs each time Ventvärme assigns a new value. Ventvärme writes the raw result and then the
    ''' rounded one, so this fires once for the raw text and again whenever the rounded text
    ''' differs.
    ''' </summary>
    Private Sub Ventilationsvärme_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Ventilationsvärme.TextChanged
        If isInitializingComponent Then
            Exit Sub
        End If

        ' The three routines run in this fixed order after every change to the ventilation value.
        Call Fläkt()
        Call Avfrostvärm()
        Call Summanetto()
    End Sub

    ''' <summary>
    ''' Same Delete suppression as for Varuin, keeping the computed value from being erased from the
    ''' keyboard.
    ''' </summary>
    Private Sub Ventilationsvärme_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Ventilationsvärme.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Delete Then
            KeyCode = 35
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Varuin_KeyPress: every key is refused, and all keys except Enter bring a
    ''' warning.
    ''' </summary>
    Private Sub Ventilationsvärme_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Ventilationsvärme.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Dim Info As String

        Info = ""

        If KeyAscii = 13 Then
            KeyAscii = 0
        Else
            KeyAscii = 0
            Info = "Detta fält har fått sitt värde beräknat och får ej ändras."
            MessageBox.Show(Info, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub
    ''' <summary>
    ''' Computes the ventilation value from Volym, Rumtemp, Inkommandeluft and the DörrOfta check
    ''' box, and leaves the rate it uses in KYLBEH1.Nomsättning. The rate is 70/√Volym, raised by a
    ''' factor of 1.25 when the room temperature is 0 or above and by a further 1.5 when DörrOfta is
    ''' checked. The result is Volym × rate/86400 × k × (incoming − room), with k = 2.05 when the
    ''' incoming air is 10 or warmer and 1.85 otherwise. Example: Volym 100, room 4, incoming 25,
    ''' box unchecked gives a rate of 8.75 and a value of 0.436.
    ''' </summary>
    Private Sub Ventvärme()
        Dim Meddelande As String = ""
        On Error GoTo felhantering

        ' Leaves early on inputs that cannot be computed yet: empty fields, a lone "-" or "-,"
        ' while a negative room temperature is being typed, and a volume of "0", for which 70/√0
        ' would be infinite.
        If Rumtemp.Text = "" Or Rumtemp.Text = "-," Or Inkommandeluft.Text = "" Or Volym.Text = "0" Or Volym.Text = "" Or Rumtemp.Text = "-" Then
            Exit Sub
        ElseIf CDbl(Rumtemp.Text) >= 0 Then
            KYLBEH1.Nomsättning = 1.25 * (70 / Sqrt(CDbl(Volym.Text)))
        Else
            KYLBEH1.Nomsättning = 70 / Sqrt(CDbl(Volym.Text))
        End If

        ' The 1.5 factor multiplies whatever rate the branch above produced, so both raises can
        ' apply together: 8.75 becomes 13.125.
        If DörrOfta.Checked = True Then KYLBEH1.Nomsättning = KYLBEH1.Nomsättning * 1.5

        ' A negative temperature difference, when the incoming air is colder than the room, gives
        ' a negative ventilation value; the formula does not clamp it.
        If CDbl(Inkommandeluft.Text) >= 10 Then
            Ventilationsvärme.Text = CStr(CDbl(Volym.Text) * (KYLBEH1.Nomsättning / 3600 / 24) * 2.05 * (CDbl(Inkommandeluft.Text) - CDbl(Rumtemp.Text)))
        Else
            Ventilationsvärme.Text = CStr(CDbl(Volym.Text) * (KYLBEH1.Nomsättning / 3600 / 24) * 1.85 * (CDbl(Inkommandeluft.Text) - CDbl(Rumtemp.Text)))
        End If

        ' The assignment fires Ventilationsvärme_TextChanged once more, with the rounded text.
        Ventilationsvärme.Text = StringsHelper.Format(Ventilationsvärme.Text, "#0.###") 'Avrundar Ventvärme till 3 decimaler

        Exit Sub
        ' Same reporting as in Varorspec_CheckedChanged: a conversion failure such as a
        ' non-numeric Inkommandeluft shows a short message, and execution continues with the next
        ' statement.
        felhantering:
        If Err.Number = 13 Then
            System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
            Resume Next
        Else
            Meddelande = "Oväntat fel #" & Str(Err.Number) & Err.Description
            System.Windows.Forms.MessageBox.Show(Meddelande, System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Resume Next
        End If
    End Sub


    ''' <summary>
    ''' Every edit of this value recalculates through Vägg1; VGT2 to VGT4 call Vägg2 to Vägg4, VGT5
    ''' calls Golv and VGT6 calls Tak.
    ''' </summary>
    Private Sub VGT1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT1.TextChanged
        If isInitializingComponent Then
            Exit Sub
        End If
        Call Vägg1()
    End Sub


    ''' <summary>
    ''' Stores this field's number in the shared KYLBEH1.Väljare before opening värmegenomgångstal;
    ''' VGT2 to VGT6 store 2 to 6 in the same way.
    ''' </summary>
    Private Sub VGT1_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT1.DoubleClick
        KYLBEH1.Väljare = 1
        värmegenomgångstal.DefInstance.Show()
    End Sub

    ''' <summary>
    ''' Home followed by Shift+End selects the whole text on entry, so the first digit typed
    ''' replaces the old value.
    ''' </summary>
    Private Sub VGT1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT1.Enter
        System.Windows.Forms.SendKeys.Send("{Home}")
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub


    ''' <summary>
    ''' Enter moves focus along the chain VGT1, VGT2 … VGT6, Inkommandeluft, and is zeroed first so
    ''' that it does not trigger the warning below. A period is turned into a comma, so either key
    ''' gives the decimal comma. Because And binds tighter than Or, a key is refused with a warning
    ''' when its code is above 57, is '/', or is below 44 and is neither 0 nor Backspace. A minus
    ''' sign passes that test but is then dropped silently, which leaves digits, comma and Backspace
    ''' as the only keys accepted.
    ''' </summary>
    Private Sub VGT1_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VGT1.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            VGT2.Focus()
        End If

        If KeyAscii = 46 Then KeyAscii = 44
        If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 _
            Or KeyAscii = 47 Then
            KeyAscii = 0
            System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If

        ' Dropping '-' without a message keeps these values non-negative.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        ' Handled keeps a refused key out of the text, and KeyChar becomes Chr(0).
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub


    Private Sub VGT1_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT1.Leave
        Dim Meddelande As String
        Meddelande = ""
        ' Values outside 0.0001 to 5 only raise a warning, an empty field too (it counts as 0). The
        ' text is kept and leaving the field is not blocked.
        If Val(VGT1.Text) > 5 Or StringsHelper.ToDoubleSafe(VGT1.Text) < 0.0001 Then
            Meddelande = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(Meddelande, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub


    Private Sub VGT2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT2.TextChanged
        If isInitializingComponent Then
            Exit Sub
        End If
        Call Vägg2()
    End Sub

    Private Sub VGT2_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT2.DoubleClick
        KYLBEH1.Väljare = 2
        värmegenomgångstal.DefInstance.Show()
    End Sub

    Private Sub VGT2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT2.Enter
        System.Windows.Forms.SendKeys.Send("{Home}")
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter as VGT1_KeyPress, except that Enter moves on to VGT3.
    ''' </summary>
    Private Sub VGT2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VGT2.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            VGT3.Focus()
        End If

        If KeyAscii = 46 Then KeyAscii = 44
        If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 _
            Or KeyAscii = 47 Then
            KeyAscii = 0
            System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If

        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub


    ''' <summary>
    ''' Same plausibility warning as VGT1_Leave: it never blocks leaving the field and never changes
    ''' the text.
    ''' </summary>
    Private Sub VGT2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT2.Leave
        Dim Meddelande As String
        Meddelande = ""
        If Val(VGT2.Text) > 5 Or StringsHelper.ToDoubleSafe(VGT2.Text) < 0.0001 Then
            Meddelande = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(Meddelande, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub


    Private Sub VGT3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT3.TextChanged
        If isInitializingComponent Then
            Exit Sub
        End If
        Call Vägg3()
    End Sub


    Private Sub VGT3_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT3.DoubleClick
        KYLBEH1.Väljare = 3
        värmegenomgångstal.DefInstance.Show()
    End Sub

    Private Sub VGT3_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT3.Enter
        System.Windows.Forms.SendKeys.Send("{Home}")
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter, with Enter moving on to VGT4.
    ''' </summary>
    Private Sub VGT3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VGT3.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            VGT4.Focus()
        End If

        If KeyAscii = 46 Then KeyAscii = 44
        If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 _
            Or KeyAscii = 47 Then
            KeyAscii = 0
            System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If

        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub


    Private Sub VGT3_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT3.Leave
        Dim Meddelande As String
        Meddelande = ""
        If Val(VGT3.Text) > 5 Or StringsHelper.ToDoubleSafe(VGT3.Text) < 0.0001 Then
            Meddelande = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(Meddelande, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub


    Private Sub VGT4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT4.TextChanged
        If isInitializingComponent Then
            Exit Sub
        End If
        Call Vägg4()
    End Sub

    Private Sub VGT4_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT4.DoubleClick
        KYLBEH1.Väljare = 4
        värmegenomgångstal.DefInstance.Show()
    End Sub

    Private Sub VGT4_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT4.Enter
        System.Windows.Forms.SendKeys.Send("{Home}")
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter, with Enter moving on to VGT5.
    ''' </summary>
    Private Sub VGT4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VGT4.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            VGT5.Focus()
        End If


        If KeyAscii = 46 Then KeyAscii = 44
        If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 _
            Or KeyAscii = 47 Then
            KeyAscii = 0
            System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If

        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub


    Private Sub VGT4_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT4.Leave
        Dim Meddelande As String
        Meddelande = ""
        If Val(VGT4.Text) > 5 Or StringsHelper.ToDoubleSafe(VGT4.Text) < 0.0001 Then
            Meddelande = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(Meddelande, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub


    Private Sub VGT5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT5.TextChanged
        If isInitializingComponent Then
            Exit Sub
        End If
        Call Golv()
    End Sub

    Private Sub VGT5_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT5.DoubleClick
        KYLBEH1.Väljare = 5
        värmegenomgångstal.DefInstance.Show()
    End Sub

    Private Sub VGT5_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT5.Enter
        System.Windows.Forms.SendKeys.Send("{Home}")
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter, with Enter moving on to VGT6.
    ''' </summary>
    Private Sub VGT5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VGT5.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            VGT6.Focus()
        End If


        If KeyAscii = 46 Then KeyAscii = 44
        If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 _
            Or KeyAscii = 47 Then
            KeyAscii = 0
            System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If

        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub


    Private Sub VGT5_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT5.Leave
        Dim Meddelande As String
        Meddelande = ""
        If Val(VGT5.Text) > 5 Or StringsHelper.ToDoubleSafe(VGT5.Text) < 0.0001 Then
            Meddelande = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(Meddelande, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub


    Private Sub VGT6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT6.TextChanged
        If isInitializingComponent Then
            Exit Sub
        End If

        Call Tak()
    End Sub

    Private Sub VGT6_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT6.DoubleClick
        KYLBEH1.Väljare = 6
        värmegenomgångstal.DefInstance.Show()
    End Sub

    Private Sub VGT6_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT6.Enter
        System.Windows.Forms.SendKeys.Send("{Home}")
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Same filter; Enter leaves the VGT fields and moves on to Inkommandeluft.
    ''' </summary>
    Private Sub VGT6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VGT6.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Inkommandeluft.Focus()
        End If


        If KeyAscii = 46 Then KeyAscii = 44
        If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 _
            Or KeyAscii = 47 Then
            KeyAscii = 0
            System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If

        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub


    Private Sub VGT6_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VGT6.Leave
        Dim Meddelande As String
        Meddelande = ""
        If Val(VGT6.Text) > 5 Or StringsHelper.ToDoubleSafe(VGT6.Text) < 0.0001 Then
            Meddelande = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(Meddelande, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub


    ''' <summary>
    ''' Sets VarorVal to "3" on every edit, even when it then leaves early. When both this field and
    ''' Mogningsvärme1 hold text, Mogningsvärmevaror becomes Mogningsvärme1 × this value × 0.001,
    ''' shown with at least one and at most five decimals. Example: 250 and 40 give 10, shown as
    ''' 10.0. A text that cannot be converted, such as a lone comma, raises error 13, which shows a
    ''' message and then falls through to Exit Sub.
    ''' </summary>
    Private Sub Viktmogning_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Viktmogning.TextChanged
        If isInitializingComponent Then
            Exit Sub
        End If
        Dim Meddelande As String = ""
        On Error GoTo felhantering
        KYLBEH1.VarorVal = "3"
        If Mogningsvärme1.Text = "" Or Viktmogning.Text = "" Then
            Exit Sub
        Else
            Mogningsvärmevaror.Text = StringsHelper.Format(CDbl(Mogningsvärme1.Text) * CDbl(Viktmogning.Text) * 0.001, "#0.0####")
        End If

        Exit Sub
        felhantering:
        If Err.Number = 13 Then
            System.Windows.Forms.MessageBox.Show("Fel, kontrollera inslagna värden", System.Windows.Forms.Application.ProductName)
            Resume Next
        Else
            Meddelande = "Oväntat fel #" & Str(Err.Number) & Err.Description
            System.Windows.Forms.MessageBox.Show(Meddelande, System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Resume Next
        End If
    End Sub

    ''' <summary>
    ''' Selects the whole text on entry, as the VGT fields do.
    ''' </summary>
    Private Sub Viktmogning_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Viktmogning.Enter
        System.Windows.Forms.SendKeys.Send("{Home}")
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub


    ''' <summary>
    ''' Same digit-and-comma filter as the VGT fields; Enter moves on to Mogningsvärme1.
    ''' </summary>
    Private Sub Viktmogning_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Viktmogning.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Mogningsvärme1.Focus()
        End If

        If KeyAscii = 46 Then KeyAscii = 44
        If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 _
            Or KeyAscii = 47 Then
            KeyAscii = 0
            System.Windows.Forms.MessageBox.Show("Använd endast siffror.", "Siffror", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End If

        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Ventvärme always runs first and applies its own guards. The goods values are then filled
    ''' only when Rumtemp is numeric and Volym is not empty. Each checked option chooses a weight
    ''' per volume unit, a temperature drop and a specific heat; the weight, drop and specific heat
    ''' are stored as strings on KYLBEH1 and copied into Varuin, tempsänk and spec. The total is
    ''' weight/24 × specific heat × drop/3600. When neither option is checked, only Ventvärme runs.
    ''' </summary>
    Private Sub Volym_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Volym.TextChanged
        If isInitializingComponent Then
            Exit Sub
        End If
        Ventvärme()

        ' IsNumeric is checked so that the string-to-number comparisons with −1 below cannot fail.
        If Not IsNumeric(Rumtemp.Text) Or Volym.Text = "" Then
            Exit Sub
        End If
        If OmsättningN.Checked Then
            ' With Option Strict Off the text is converted to a number here, so any room
            ' temperature above −1 (0, 4, or even −0.5) takes the first branch.
            If Rumtemp.Text > -1 Then
                KYLBEH1.Inlastvikt = CStr(CDbl(Volym.Text) * 15)
                KYLBEH1.Nedkyls = CStr(18 - CDbl(Rumtemp.Text))
                KYLBEH1.Cpvara = CStr(3.14)
                Me.Varuin.Text = KYLBEH1.Inlastvikt
                Me.spec.Text = KYLBEH1.Cpvara
                Me.tempsänk.Text = KYLBEH1.Nedkyls
                ' Example: Volym 100 and room 4 give a weight of 1500, a drop of 14 and a specific
                ' heat of 3.14, so 1500/24 × 3.14 × 14/3600 = 0.763.
                Totaltkylbehovvaror.Text = StringsHelper.Format((CDbl(KYLBEH1.Inlastvikt) / 24) * CDbl(KYLBEH1.Cpvara) * CDbl(KYLBEH1.Nedkyls) / 3600, "#0.0##")
            Else 'Livsmedelsbox
                ' For −1 or below the rule is 2 per volume unit, a drop of 5 − room and a specific
                ' heat of 3.0. For example, Volym 100 at −20 gives 200, 25 and 0.174.
                KYLBEH1.Inlastvikt = CStr(CDbl(Volym.Text) * 2)
                KYLBEH1.Nedkyls = CStr(5 - CDbl(Rumtemp.Text))
                KYLBEH1.Cpvara = CStr(3.0)
                Me.Varuin.Text = KYLBEH1.Inlastvikt
                Me.spec.Text = KYLBEH1.Cpvara
                Me.tempsänk.Text = KYLBEH1.Nedkyls
                Totaltkylbehovvaror.Text = StringsHelper.Format((CDbl(KYLBEH1.Inlastvikt) / 24) * CDbl(KYLBEH1.Cpvara) * CDbl(KYLBEH1.Nedkyls) / 3600, "#0.0##")
            End If
        End If
        ' This is a separate If rather than an ElseIf. The same rules apply with larger weights
        ' per volume unit: 30 instead of 15 and 5 instead of 2.
        If OmsättningM.Checked Then
            If Rumtemp.Text > -1 Then
                KYLBEH1.Inlastvikt = CStr(CDbl(Volym.Text) * 30)
                KYLBEH1.Nedkyls = CStr(18 - CDbl(Rumtemp.Text))
                KYLBEH1.Cpvara = CStr(3.14)
                Me.Varuin.Text = KYLBEH1.Inlastvikt
                Me.spec.Text = KYLBEH1.Cpvara
                Me.tempsänk.Text = KYLBEH1.Nedkyls
                ' Example: Volym 100 and room 4 give 3000 × 3.14 × 14, spread over 24 and 3600,
                ' which is 1.526.
                Totaltkylbehovvaror.Text = StringsHelper.Format((CDbl(KYLBEH1.Inlastvikt) / 24) * CDbl(KYLBEH1.Cpvara) * CDbl(KYLBEH1.Nedkyls) / 3600, "#0.0##")
            Else
                KYLBEH1.Inlastvikt = CStr(CDbl(Volym.Text) * 5)
                KYLBEH1.Nedkyls = CStr(5 - CDbl(Rumtemp.Text))
                KYLBEH1.Cpvara = CStr(3.0)
                Me.Varuin.Text = KYLBEH1.Inlastvikt
                Me.spec.Text = KYLBEH1.Cpvara
                Me.tempsänk.Text = KYLBEH1.Nedkyls
                Totaltkylbehovvaror.Text = StringsHelper.Format((CDbl(KYLBEH1.Inlastvikt) / 24) * CDbl(KYLBEH1.Cpvara) * CDbl(KYLBEH1.Nedkyls) / 3600, "#0.0##")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Swallows Delete as the other computed fields do.
    ''' </summary>
    Private Sub Volym_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Volym.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Delete Then
            KeyCode = 35
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Volym refuses all typing, so this TextChanged chain runs only when code assigns the volume.
    ''' </summary>
    Private Sub Volym_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Volym.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Dim Info As String

        Info = ""

        If KeyAscii = 13 Then
            KeyAscii = 0
        Else
            KeyAscii = 0
            Info = "Detta fält har fått sitt värde beräknat och får ej ändras."
            MessageBox.Show(Info, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub


End Class
